' Handles the shot-cost input boxes and the sale calculation. Pressing a number box selects its
' whole text, and pressing a combo box opens its list. Pressing the sell button reads the sales
' price, cost per shot, total created and total cost from text boxes. It writes profit per shot
' and total profit back to their boxes, then colours the results and sets the status line
' according to the sign of the profit.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Selecting everything on press lets the next typed value replace the old one instead of being
    ''' inserted into it.
    ''' </summary>
    Private Sub SCorecost_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SCorecost.MouseDown
        SCorecost.SelectAll()
    End Sub
    Private Sub SCcrystalcost_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SCcrystalcost.MouseDown
        SCcrystalcost.SelectAll()
    End Sub
    Private Sub SCcraftcost_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SCcraftcost.MouseDown
        SCcraftcost.SelectAll()
    End Sub
    Private Sub SCmultiplyer_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SCmultiplyer.MouseDown
        SCmultiplyer.SelectAll()
    End Sub
    ''' <summary>
    ''' Opening the list on press saves aiming for the drop-down arrow.
    ''' </summary>
    Private Sub SCgrade_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SCgrade.MouseDown
        SCgrade.DroppedDown = True
    End Sub
    Private Sub SCtype_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SCtype.MouseDown
        SCtype.DroppedDown = True
    End Sub
    Private Sub SCsell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SCsell.Click
        ' Nothing is updated unless every box read here holds a number, the cost per shot is above
        ' zero and the total cost, which the percentage divides by, is not zero.
        If IsNumeric(SCcostpershot.Text) AndAlso SCcostpershot.Text > 0 AndAlso IsNumeric(SCsalesprice.Text) AndAlso IsNumeric(SCtotalcreated.Text) AndAlso IsNumeric(SCtotalcost.Text) AndAlso SCtotalcost.Text <> 0 Then
            Dim profitpershot As Double
            Dim roundedpercent As String
            Dim totalprofit As String
            ' Price and cost keep their fractions, so a cost of 0.4 per shot is not rounded away.
            Dim salesprice As Double = SCsalesprice.Text
            Dim costpershot As Double = SCcostpershot.Text
            ' The count is converted to Integer, so a typed 3.6 becomes 4.
            Dim totalcreated As Integer = SCtotalcreated.Text
            profitpershot = (salesprice - costpershot)
            SCprofitpershot.Text = profitpershot

            ' The product is stored as text: a price of 1.5 and cost of 0.5 over 10 shots gives
            ' "10".
            totalprofit = profitpershot * totalcreated
            SCtotalprofit.Text = totalprofit

            Dim totalcost As String = SCtotalcost.Text

            'Percent Profit
            roundedpercent = (Decimal.Round(((totalprofit / totalcost) * 100), 2, MidpointRounding.AwayFromZero))

            ' A profit of exactly zero is not counted as a loss and stays black.
            If SCtotalprofit.Text < 0 Then
                SCprofitpershot.ForeColor = Color.Red
                SCtotalprofit.ForeColor = Color.Red
                Status.ForeColor = Color.Red
                Status.Text = "Making a loss upon sale"
            Else
                SCprofitpershot.ForeColor = Color.Black
                SCtotalprofit.ForeColor = Color.Black
                Status.ForeColor = Color.Black
                Status.Text = "Making " + roundedpercent + "% Profit       (Cost: " + totalcost + "  Profit: " + totalprofit + ")"
            End If
        End If
    End Sub
End Class
