' Handles three parts of the form: a blacksmith exchange list, an Ancient Adena calculator and
' luxury shop crystal-cost captions. Picking a blacksmith item rebuilds the result list, while the
' calculator button multiplies three seal stone counts by fixed rates into a total and a status
' message. Clicking a count box selects its contents, and choosing a luxury item relabels the
' crystal cost and total captions.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub BMitemexchange_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BMitemexchange.SelectedIndexChanged
        ' Cleared on every pick, so only an exact match on the one listed text refills it;
        ' anything else leaves the list empty.
        BMexchangeresult.Items.Clear()
        If BMitemexchange.Text = "ADD FILTER WEAPON HERE" Then
            Status.Text = BMitemexchange.Text + " exchange list created"
            BMexchangeresult.Items.Add("INSERT RESULT WEAPONS HERE")
        End If
    End Sub

    'button executable script for AA Exchange
    Private Sub AAEButton_Click(sender As Object, e As EventArgs) Handles AAEButton.Click
        ' Each box's text is converted to a number on the fly, so an empty or non-numeric box
        ' stops here with a prompt and no total is shown. Rates are blue 3, green 5, red 10: 2
        ' blue, 1 green and 1 red give 6 + 5 + 10 = 21.
        If Not IsNumeric(AAEblue.Text) OrElse Not IsNumeric(AAEgreen.Text) OrElse Not IsNumeric(AAEred.Text) Then Status.Text = "Fill in Seal Stones" : Exit Sub
        ' A decimal count is accepted by the check above and rounded when stored, so 1.5 blue
        ' gives 4.5, stored as 4.
        Dim AAE_BlueTotal As Integer = AAEblue.Text * 3
        Dim AAE_GreenTotal As Integer = AAEgreen.Text * 5
        Dim AAE_RedTotal As Integer = AAEred.Text * 10
        Dim AAE_Total As Integer = AAE_BlueTotal + AAE_GreenTotal + AAE_RedTotal

        AAEtotal.Text = AAE_Total
        Status.Text = AAE_Total & " Ancient Adena exchanged"
    End Sub

    Private Sub AAEblue_Click(sender As Object, e As EventArgs) Handles AAEblue.Click
        ' Selecting everything on click lets typing replace the old count rather than append to
        ' it.
        AAEblue.SelectAll()
    End Sub

    Private Sub AAEgreen_Click(sender As Object, e As EventArgs) Handles AAEgreen.Click
        AAEgreen.SelectAll()
    End Sub

    Private Sub AAEred_Click(sender As Object, e As EventArgs) Handles AAEred.Click
        AAEred.SelectAll()
    End Sub


    Private Sub LSweaponANDarmour_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LSweaponANDarmour.SelectedIndexChanged

        If LSweaponANDarmour.Text = "" Then
            LS1stCrystalCostTXT.Text = "Crystal Cost"
            LS2ndCrystalCostTXT.Text = "Crystal Cost"

            ' These captions copy the cost labels' current text, so the labels must be set first.
            Label64.Text = "Total " + LS1stCrystalCostTXT.Text + " Quantity"
            Label63.Text = "Total " + LS1stCrystalCostTXT.Text + " Cost"
            Label61.Text = "Total " + LS2ndCrystalCostTXT.Text + " Quantity"
            Label60.Text = "Total " + LS2ndCrystalCostTXT.Text + " Cost"
        Else
            ' Every non-empty choice gives the same C and D captions, for example "Total C Crystal
            ' Cost Quantity".
            LS1stCrystalCostTXT.Text = "C Crystal Cost"
            LS2ndCrystalCostTXT.Text = "D Crystal Cost"

            Label64.Text = "Total " + LS1stCrystalCostTXT.Text + " Quantity"
            Label63.Text = "Total " + LS1stCrystalCostTXT.Text + " Cost"
            Label61.Text = "Total " + LS2ndCrystalCostTXT.Text + " Quantity"
            Label60.Text = "Total " + LS2ndCrystalCostTXT.Text + " Cost"
        End If

    End Sub

End Class
