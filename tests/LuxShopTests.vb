''' <summary>
''' Drives the calculators on TabPage4 through a FormDriver and checks their six output boxes and
''' the Status text. Calculate picks an item, sets the quantity, fixes the first and second crystal
''' costs at 10 and 2, and clicks Button9. The soul crystal calculator is driven directly through
''' LSsoulcrystals, LSQ2, the third and fourth cost fields and Button10, and it writes into the same
''' six boxes that Results reads. The validation test reuses one driver, so each click sees whatever
''' the previous step left in the fields.
''' </summary>
Public Class LuxShopTests

    ''' <summary>
    ''' With the costs fixed at 10 and 2, the expected totals in each test depend only on the item
    ''' and the quantity.
    ''' </summary>
    Private Shared Sub Calculate(ByVal d As FormDriver, ByVal item As String, ByVal quantity As String)
        d.OpenTab(d.Form.TabPage4)
        d.Form.LSweaponANDarmour.SelectedItem = item
        d.Form.LSQ1.Text = quantity
        d.Form.LS1stCrystalCost.Text = "10"
        d.Form.LS2ndCrystalCost.Text = "2"
        d.Form.Button9.PerformClick()
    End Sub

    ''' <summary>
    ''' The order matters because assertions compare these arrays by position: quantity and cost for
    ''' each crystal kind, then the cost of each item, then the overall total.
    ''' </summary>
    Private Shared Function Results(ByVal d As FormDriver) As String()
        Return {d.Form.TextBox41.Text, d.Form.TextBox40.Text, d.Form.TextBox39.Text,
                d.Form.TextBox38.Text, d.Form.TextBox37.Text, d.Form.TextBox36.Text}
    End Function

    <Fact>
    Public Sub DemonsTunicIsPricedUnderItsListedName()
        Using d As New FormDriver
            Calculate(d, "Demon's Tunic", "2")
            ' 368 × 10 = 3680 and 1840 × 2 = 3680, which sum to a total of 7360. Divided by the
            ' quantity of 2, that gives 3680 each.
            Assert.Equal({"368", "3680", "1840", "3680", "3680", "7360"}, Results(d))
            Assert.Equal("Purchased 2 Demon's Tunic for 3680a each", d.Form.Status.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingAnItemRelabelsCostsAndCalculatePricesIt()
        Using d As New FormDriver
            Calculate(d, "Aquastone Necklace", "3")
            ' Selecting an item is enough to rewrite the captions to the crystal grades that item
            ' uses, here C and D.
            Assert.Equal("C Crystal Cost", d.Form.LS1stCrystalCostTXT.Text)
            Assert.Equal("D Crystal Cost", d.Form.LS2ndCrystalCostTXT.Text)
            Assert.Equal("Total C Crystal Cost Quantity", d.Form.Label64.Text)
            ' 156 × 10 = 1560 and 780 × 2 = 1560, for a total of 3120. Divided by 3, that gives
            ' 1040 each.
            Assert.Equal({"156", "1560", "780", "1560", "1040", "3120"}, Results(d))
            Assert.Equal("Purchased 3 Aquastone Necklace for 1040a each", d.Form.Status.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SoulCrystalsRelabelByLevelAndCalculatePricesThem()
        Using d As New FormDriver
            d.OpenTab(d.Form.TabPage4)
            ' Choosing a soul crystal changes the labels without any click, and Red lvl (10) shows
            ' B and C captions.
            d.Form.LSsoulcrystals.SelectedItem = "Red lvl (10)"
            Assert.Equal("Total B Crystal Quantity", d.Form.Label64.Text)
            Assert.Equal("Total C Crystal Cost", d.Form.Label60.Text)

            d.Form.LSsoulcrystals.SelectedItem = "Blue lvl (10)"
            d.Form.LSQ2.Text = "2"
            d.Form.LS3rdCrystalCost.Text = "1000"
            d.Form.LS4thCrystalCost.Text = "200"
            d.Form.Button10.PerformClick()
            ' 100 × 1000 = 100000 and 300 × 200 = 60000, for a total of 160000. Divided by LSQ2 =
            ' 2, that gives 80000 each.
            Assert.Equal({"100", "100000", "300", "60000", "80000", "160000"}, Results(d))
            Assert.Equal("Purchased 2 Blue lvl (10) for 80000a each", d.Form.Status.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BothCalculatorsRefuseAMissingOrLowQuantityAndAMissingCost()
        Using d As New FormDriver
            Calculate(d, "Aquastone Necklace", "0")
            Assert.Equal("Input Quantity", d.Form.Status.Text)
            Assert.Equal("0", d.Form.TextBox36.Text)
            Calculate(d, "Aquastone Necklace", "")
            Assert.Equal("Input Quantity", d.Form.Status.Text)
            ' The fields are set directly because Calculate would refill both costs and undo the
            ' emptied one.
            d.Form.LSQ1.Text = "3"
            d.Form.LS2ndCrystalCost.Text = ""
            d.Form.Button9.PerformClick()
            Assert.Equal("Input Crystal Cost", d.Form.Status.Text)

            ' The third and fourth costs are still empty here, yet the status asks for a quantity,
            ' so the quantity check runs before the cost check.
            d.Form.LSsoulcrystals.SelectedItem = "Blue lvl (10)"
            d.Form.LSQ2.Text = "0"
            d.Form.Button10.PerformClick()
            Assert.Equal("Input Quantity", d.Form.Status.Text)
            d.Form.LSQ2.Text = ""
            d.Form.Button10.PerformClick()
            Assert.Equal("Input Quantity", d.Form.Status.Text)
            d.Form.LSQ2.Text = "2"
            d.Form.LS3rdCrystalCost.Text = ""
            d.Form.Button10.PerformClick()
            Assert.Equal("Input Crystal Cost", d.Form.Status.Text)
            ' No refused click in this sequence writes a total, so it keeps its starting value of
            ' 0.
            Assert.Equal("0", d.Form.TextBox36.Text)
        End Using
    End Sub
End Class
