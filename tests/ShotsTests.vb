''' <summary>
''' Drives the shot calculator on TabPage1. Calculate sets the grade and type, clicks SCchange until
''' Label1 shows the requested mode, fills fixed costs of 50 for ore, 100 for crystals and 200 per
''' craft, sets the quantity and clicks SCcalculate. Totals reads ore, crystals, total cost and
''' shots created in that order, so assertions compare them by position. The tests cover mode
''' cycling, results for D grade soul and blessed spirit shots, refusals, and the profit or loss
''' from SCsell.
''' </summary>
Public Class ShotsTests

    ''' <summary>Ore 50, crystal 100 and craft 200 each time; grade and type stay unset when Nothing.</summary>
    Private Shared Sub Calculate(ByVal d As FormDriver, ByVal grade As String, ByVal type As String,
                                 ByVal mode As String, ByVal quantity As String)
        d.OpenTab(d.Form.TabPage1)
        d.Form.SCgrade.SelectedItem = grade
        d.Form.SCtype.SelectedItem = type
        ' SCchange cycles through three captions, so at most three clicks reach any of them, and
        ' once the caption matches, the remaining passes click nothing.
        For i As Integer = 1 To 3
            If d.Form.Label1.Text <> mode Then d.Form.SCchange.PerformClick()
        Next
        d.Form.SCorecost.Text = "50"
        d.Form.SCcrystalcost.Text = "100"
        d.Form.SCcraftcost.Text = "200"
        d.Form.SCmultiplyer.Text = quantity
        d.Form.SCcalculate.PerformClick()
    End Sub

    Private Shared Function Totals(ByVal d As FormDriver) As String()
        Return {d.Form.SCtotaloreneeded.Text, d.Form.SCtotalcrystalsneeded.Text, d.Form.SCtotalcost.Text, d.Form.SCtotalcreated.Text}
    End Function

    <Fact>
    Public Sub ChangeCyclesTheQuantityCaption()
        Using d As New FormDriver
            d.OpenTab(d.Form.TabPage1)
            Assert.Equal("Number of Shots", d.Form.Label1.Text)
            For Each caption As String In {"Number of Crystals", "Number of Crafts", "Number of Shots"}
                d.Form.SCchange.PerformClick()
                Assert.Equal(caption, d.Form.Label1.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CalculateSoulShotsFromCrystals()
        Using d As New FormDriver
            Calculate(d, "D", "Soul Shot", "Number of Crystals", "10")
            ' 10 crafts use 10 crystals and 30 ore: 30 × 50 + 10 × 100 + 10 × 200 = 4500. The
            ' crafts make 1560 shots, 156 each, and 4500 / 1560 ≈ 2.88 is shown as 3.
            Assert.Equal({"30", "10", "4500", "1560"}, Totals(d))
            Assert.Equal("3", d.Form.SCcostpershot.Text)
            Assert.Equal("Created 1560 D Grade Soul Shot", d.Form.Status.Text)
            Assert.True(d.Form.SCDSS.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub CalculateRefusesNoGradeAndTooFewShots()
        Using d As New FormDriver
            Calculate(d, Nothing, "Soul Shot", "Number of Shots", "100")
            Assert.Equal("Select Shot Grade", d.Form.Status.Text)
            Assert.Equal(Color.Red, d.Form.Status.ForeColor)

            Calculate(d, "D", "Soul Shot", "Number of Shots", "100")
            ' 100 shots is below the 156 made by one craft, so the calculation is refused, the
            ' totals stay 0 and the picture stays hidden.
            Assert.Equal("Minimum Craft Ammount is 156", d.Form.Status.Text)
            Assert.Equal({"0", "0", "0", "0"}, Totals(d))
            Assert.False(d.Form.SCDSS.Visible)

            Calculate(d, "D", "Soul Shot", "Number of Shots", "")
            Assert.Equal("Fill in Number of Shots", d.Form.Status.Text)

            d.Form.SCmultiplyer.Text = "1000"
            d.Form.SCorecost.Text = ""
            d.Form.SCcalculate.PerformClick()
            Assert.Equal("Fill in Costs", d.Form.Status.Text)
            Assert.Equal(Color.Red, d.Form.Status.ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub BlessedSpiritShotsTakeTwoCrystalsPerCraftInEveryMode()
        Using d As New FormDriver
            Calculate(d, "D", "Blessed Spirit Shot", "Number of Shots", "200")
            ' 200 shots are 2 crafts, using 4 crystals and 16 ore: 16 × 50 + 4 × 100 + 2 × 200 =
            ' 1600. That is 1600 / 200 = 8 per shot.
            Assert.Equal({"16", "4", "1600", "200"}, Totals(d))
            Assert.Equal("8", d.Form.SCcostpershot.Text)

            Calculate(d, "D", "Blessed Spirit Shot", "Number of Crafts", "2")
            ' Asking for 2 crafts gives the same totals as asking for 200 shots.
            Assert.Equal({"16", "4", "1600", "200"}, Totals(d))

            ' 3 crystals round to 2 crafts, which need 4.
            Calculate(d, "D", "Blessed Spirit Shot", "Number of Crystals", "3")
            Assert.Equal("Crystal count not valid (need 2 crystals per craft)", d.Form.Status.Text)
            ' Besides the status, the quantity field itself turns red.
            Assert.Equal(Color.Red, d.Form.SCmultiplyer.ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub SellShowsProfitThenLoss()
        Using d As New FormDriver
            Calculate(d, "D", "Soul Shot", "Number of Crystals", "10")
            d.Form.SCsalesprice.Text = "5"
            d.Form.SCsell.PerformClick()
            Assert.Equal("2", d.Form.SCprofitpershot.Text)
            ' The total profit is the profit per shot times the shots created: (5 − 3) × 1560 =
            ' 3120. The percentage is 3120 / 4500 ≈ 69.33%.
            Assert.Equal("3120", d.Form.SCtotalprofit.Text)
            Assert.Equal("Making 69.33% Profit       (Cost: 4500  Profit: 3120)", d.Form.Status.Text)

            d.Form.SCsalesprice.Text = "1"
            d.Form.SCsell.PerformClick()
            ' The total uses the rounded cost per shot of 3: (1 − 3) × 1560 = −3120, not 1560 −
            ' 4500.
            Assert.Equal("-3120", d.Form.SCtotalprofit.Text)
            Assert.Equal("Making a loss upon sale", d.Form.Status.Text)
            Assert.Equal(Color.Red, d.Form.SCtotalprofit.ForeColor)
            Assert.Equal(Color.Red, d.Form.Status.ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub SellKeepsAFractionalCostAndSkipsMissingFigures()
        Using d As New FormDriver
            Calculate(d, "D", "Soul Shot", "Number of Crystals", "10")
            d.Form.SCcostpershot.Text = "0.4"
            d.Form.SCsalesprice.Text = "1"
            d.Form.SCsell.PerformClick()
            ' 1 − 0.4 = 0.6, and 0.6 × 1560 = 936.
            Assert.Equal("0.6", d.Form.SCprofitpershot.Text)
            Assert.Equal("936", d.Form.SCtotalprofit.Text)

            d.Form.SCsalesprice.Text = ""
            d.Form.SCsell.PerformClick()
            d.Form.SCsalesprice.Text = "5"
            d.Form.SCtotalcost.Text = "0"
            d.Form.SCsell.PerformClick()
            ' Neither an empty sales price nor a total cost of 0 overwrites the earlier profit, so
            ' 936 remains.
            Assert.Equal("936", d.Form.SCtotalprofit.Text)
        End Using
    End Sub
End Class
