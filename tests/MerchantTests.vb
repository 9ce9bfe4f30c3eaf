''' <summary>
''' Exercises the calculator on TabPage2. Calculate picks an item, sets a scroll cost of 2, an AA
''' cost of 0.5 and a quantity, then clicks MMcalculate. The tests check the six totals, the Status
''' text and colour, and the item picture, and then feed the calculated cost each into MMsell to
''' check the profit figures.
''' </summary>
Public Class MerchantTests

    Private Shared Sub Calculate(ByVal d As FormDriver, ByVal item As String, ByVal quantity As String)
        d.OpenTab(d.Form.TabPage2)
        d.Form.MMitem.SelectedItem = item
        d.Form.MMscrollcost.Text = "2"
        d.Form.MMaacost.Text = "0.5"
        d.Form.MMquantity.Text = quantity
        d.Form.MMcalculate.PerformClick()
    End Sub

    <Fact>
    Public Sub CalculateWeaponEnchantD()
        Using d As New FormDriver
            Calculate(d, "Weapon Enchant D", "3")
            ' 300 scrolls × 2 = 600 and 150000 AA × 0.5 = 75000, for a total of 75600. Divided by
            ' 3 items, that gives 25200 each.
            Assert.Equal({"300", "600", "150000", "75000", "25200", "75600"},
                         {d.Form.MMtotalscrollquantity.Text, d.Form.MMtotalscrollcost.Text, d.Form.MMtotalaaquantity.Text,
                          d.Form.MMtotalaacost.Text, d.Form.MMcosteach.Text, d.Form.MMtotalcost.Text})
            Assert.Equal("Purchased 3 Weapon Enchant D", d.Form.Status.Text)
            Assert.True(d.Form.MMewd.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub CalculateRefusesNoItemAndNoQuantity()
        Using d As New FormDriver
            ' A missing item is reported even though the quantity is valid, so the item is checked
            ' first.
            Calculate(d, Nothing, "3")
            Assert.Equal("Select Item", d.Form.Status.Text)
            Assert.Equal(Color.Red, d.Form.Status.ForeColor)

            Calculate(d, "Weapon Enchant D", "0")
            Assert.Equal("Fill in Quantity", d.Form.Status.Text)
            ' The picture stays hidden when the calculation is refused.
            Assert.False(d.Form.MMewd.Visible)

            Calculate(d, "Weapon Enchant D", "")
            Assert.Equal("Fill in Quantity", d.Form.Status.Text)

            ' The fields are set directly, because Calculate would restore the scroll cost.
            d.Form.MMquantity.Text = "3"
            d.Form.MMscrollcost.Text = ""
            d.Form.MMcalculate.PerformClick()
            Assert.Equal("Fill in Costs", d.Form.Status.Text)
            Assert.Equal(Color.Red, d.Form.Status.ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub SellShowsProfit()
        Using d As New FormDriver
            ' Before a calculation the total cost is 0, so there is no percentage to show.
            d.OpenTab(d.Form.TabPage2)
            d.Form.MMsell.PerformClick()
            Assert.Equal("Ready", d.Form.Status.Text)

            Calculate(d, "Weapon Enchant D", "3")
            d.Form.MMsalesprice.Text = "30000"
            d.Form.MMsell.PerformClick()
            ' 30000 − 25200 = 4800 per item, and 4800 × 3 = 14400. Then 14400 / 75600 ≈ 19.05%.
            Assert.Equal("4800", d.Form.MMprofitperitem.Text)
            Assert.Equal("14400", d.Form.MMtotalprofit.Text)
            Assert.Equal("Making 19.05% Profit       (Cost: 75600  Profit: 14400)", d.Form.Status.Text)

            ' Sell reads the cost each from the text box itself and keeps the fraction: 30000 −
            ' 25200.5 = 4799.5.
            d.Form.MMcosteach.Text = "25200.5"
            d.Form.MMsell.PerformClick()
            Assert.Equal("4799.5", d.Form.MMprofitperitem.Text)
        End Using
    End Sub
End Class
