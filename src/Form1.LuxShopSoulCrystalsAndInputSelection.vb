' Works out what a batch of soul crystals costs from a quantity, a chosen crystal type and two
' crystal prices, and makes the form's input boxes select their whole text when clicked.
' Button10's handler checks the quantity and both prices. It then takes the per-item counts of the
' two crystals for the chosen colour and level, and multiplies them by the quantity and by each
' price. It writes the counts, the two subtotals, the cost per item and the grand total into six
' text boxes, with a summary in the status line. The mouse-down handlers share no state, and each
' one acts only on its own box.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the quantity from LSQ2, the prices from LS3rdCrystalCost and LS4thCrystalCost, and the
    ''' type from the text of LSsoulcrystals. Results go to TextBox41 (count of the first crystal),
    ''' TextBox40 (its cost), TextBox39 (count of the second), TextBox38 (its cost), TextBox37 (cost
    ''' per item) and TextBox36 (total), in the same order in every branch.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Empty or non-numeric text counts as 0, so the quantity check below reports it.
        Dim LSQ2b As Double = If(IsNumeric(LSQ2.Text), CDbl(LSQ2.Text), 0)
        ' Levels 10, 8 and 7 of one colour share one group of variables: c1quantity to c6 for
        ' blue, c7 to c16 for red and c17 to c26 for green. Level 9 has its own groups, c27 to
        ' c56. Since a click matches at most one label, shared variables never carry values
        ' between branches.
        Dim c1quantity As Integer
        Dim c2quantity As Integer
        Dim c3cost As Integer
        Dim c4cost As Integer
        Dim c1 As Integer
        Dim c2 As Integer
        Dim c3 As Integer
        Dim c4 As Integer
        Dim c5 As Integer
        Dim c6 As Integer
        Dim c7 As Integer
        Dim c8 As Integer
        Dim c9 As Integer
        Dim c10 As Integer
        Dim c11 As Integer
        Dim c12 As Integer
        Dim c13 As Integer
        Dim c14 As Integer
        Dim c15 As Integer
        Dim c16 As Integer
        Dim c17 As Integer
        Dim c18 As Integer
        Dim c19 As Integer
        Dim c20 As Integer
        Dim c21 As Integer
        Dim c22 As Integer
        Dim c23 As Integer
        Dim c24 As Integer
        Dim c25 As Integer
        Dim c26 As Integer
        Dim c27 As Integer
        Dim c28 As Integer
        Dim c29 As Integer
        Dim c30 As Integer
        Dim c31 As Integer
        Dim c32 As Integer
        Dim c33 As Integer
        Dim c34 As Integer
        Dim c35 As Integer
        Dim c36 As Integer
        Dim c37 As Integer
        Dim c38 As Integer
        Dim c39 As Integer
        Dim c40 As Integer
        Dim c41 As Integer
        Dim c42 As Integer
        Dim c43 As Integer
        Dim c44 As Integer
        Dim c45 As Integer
        Dim c46 As Integer
        Dim c47 As Integer
        Dim c48 As Integer
        Dim c49 As Integer
        Dim c50 As Integer
        Dim c51 As Integer
        Dim c52 As Integer
        Dim c53 As Integer
        Dim c54 As Integer
        Dim c55 As Integer
        Dim c56 As Integer
        ' Stopping here below 1 also keeps a zero quantity away from the per-item division
        ' further down.
        If LSQ2b < 1 Then
            Status.Text = "Input Quantity"
            Exit Sub
        Else
            ' Each type has its own If rather than ElseIf, but the combo text can equal only one
            ' label. When no label matches, the status stays "Ready" and the result boxes keep
            ' their previous values. Both crystal prices must be numbers before any branch runs.
            If Not IsNumeric(LS3rdCrystalCost.Text) OrElse Not IsNumeric(LS4thCrystalCost.Text) Then Status.Text = "Input Crystal Cost" : Exit Sub
            Status.Text = "Ready"
            ' Level 10 uses 50 of the first crystal and 150 of the second per item. For example,
            ' quantity 3 with prices 7 and 2 gives c1 = 150, c2 = 1050, c3 = 450, c4 = 900, c5 =
            ' 1950 / 3 = 650 and c6 = 1950, and the status reads "Purchased 3 Blue lvl (10) for
            ' 650a each".
            If LSsoulcrystals.Text = "Blue lvl (10)" Then
                c1quantity = 50
                c2quantity = 150
                c3cost = LS3rdCrystalCost.Text
                c4cost = LS4thCrystalCost.Text
                ' LSQ2b is a Double, so a fractional quantity passes the check, and storing the
                ' product in an Integer rounds it to the nearest whole number, with ties going to
                ' the even one: 1.25 × 50 = 62.5 is stored as 62.
                c1 = LSQ2b * c1quantity
                TextBox41.Text = c1
                ' Multiplying by the box's text converts that text to a number at run time, which
                ' the IsNumeric check above allows. The product is rounded into an Integer, so 50
                ' items at 0.25 gives 12.5, stored as 12. Totals beyond the Integer range raise an
                ' overflow error when assigned.
                c2 = c1 * LS3rdCrystalCost.Text
                TextBox40.Text = c2
                c3 = LSQ2b * c2quantity
                TextBox39.Text = c3
                c4 = c3 * LS4thCrystalCost.Text
                TextBox38.Text = c4
                ' Cost per item is both subtotals added and divided back by the quantity, which
                ' the check above keeps at 1 or more. The quotient is rounded into an Integer, so
                ' 1001 / 3 shows as 334.
                c5 = (c2 + c4) / LSQ2b
                TextBox37.Text = c5
                c6 = c2 + c4
                TextBox36.Text = c6
                ' The message repeats the quantity exactly as typed in LSQ2, not the parsed
                ' number, followed by the rounded per-item cost and the suffix "a".
                Status.Text = "Purchased " & LSQ2.Text & " " & LSsoulcrystals.Text & " for " & c5 & "a each"
            End If
            ' The red and green branches repeat the blue arithmetic with their own variables, and
            ' they write the same six boxes and the status line.
            If LSsoulcrystals.Text = "Red lvl (10)" Then
                c7 = 50
                c8 = 150
                c9 = LS3rdCrystalCost.Text
                c10 = LS4thCrystalCost.Text
                c11 = LSQ2b * c7
                TextBox41.Text = c11
                c12 = c11 * LS3rdCrystalCost.Text
                TextBox40.Text = c12
                c13 = LSQ2b * c8
                TextBox39.Text = c13
                c14 = c13 * LS4thCrystalCost.Text
                TextBox38.Text = c14
                c15 = (c12 + c14) / LSQ2b
                TextBox37.Text = c15
                c16 = c12 + c14
                TextBox36.Text = c16
                Status.Text = "Purchased " & LSQ2.Text & " " & LSsoulcrystals.Text & " for " & c15 & "a each"
            End If
            If LSsoulcrystals.Text = "Green lvl (10)" Then
                c17 = 50
                c18 = 150
                c19 = LS3rdCrystalCost.Text
                c20 = LS4thCrystalCost.Text
                c21 = LSQ2b * c17
                TextBox41.Text = c21
                c22 = c21 * LS3rdCrystalCost.Text
                TextBox40.Text = c22
                c23 = LSQ2b * c18
                TextBox39.Text = c23
                c24 = c23 * LS4thCrystalCost.Text
                TextBox38.Text = c24
                c25 = (c22 + c24) / LSQ2b
                TextBox37.Text = c25
                c26 = c22 + c24
                TextBox36.Text = c26
                Status.Text = "Purchased " & LSQ2.Text & " " & LSsoulcrystals.Text & " for " & c25 & "a each"
            End If
            ' Level 9 uses 44 and 135 items per crystal. At quantity 2 with prices 10 and 3: 88 ×
            ' 10 = 880 and 270 × 3 = 810, so the total is 1690 and the cost per item is 845.
            If LSsoulcrystals.Text = "Blue lvl (9)" Then
                c27 = 44
                c28 = 135
                c29 = LS3rdCrystalCost.Text
                c30 = LS4thCrystalCost.Text
                c31 = LSQ2b * c27
                TextBox41.Text = c31
                c32 = c31 * LS3rdCrystalCost.Text
                TextBox40.Text = c32
                c33 = LSQ2b * c28
                TextBox39.Text = c33
                c34 = c33 * LS4thCrystalCost.Text
                TextBox38.Text = c34
                c35 = (c32 + c34) / LSQ2b
                TextBox37.Text = c35
                c36 = c32 + c34
                TextBox36.Text = c36
                Status.Text = "Purchased " & LSQ2.Text & " " & LSsoulcrystals.Text & " for " & c35 & "a each"
            End If
            If LSsoulcrystals.Text = "Red lvl (9)" Then
                c37 = 44
                c38 = 135
                c39 = LS3rdCrystalCost.Text
                c40 = LS4thCrystalCost.Text
                c41 = LSQ2b * c37
                TextBox41.Text = c41
                c42 = c41 * LS3rdCrystalCost.Text
                TextBox40.Text = c42
                c43 = LSQ2b * c38
                TextBox39.Text = c43
                c44 = c43 * LS4thCrystalCost.Text
                TextBox38.Text = c44
                c45 = (c42 + c44) / LSQ2b
                TextBox37.Text = c45
                c46 = c42 + c44
                TextBox36.Text = c46
                Status.Text = "Purchased " & LSQ2.Text & " " & LSsoulcrystals.Text & " for " & c45 & "a each"
            End If
            If LSsoulcrystals.Text = "Green lvl (9)" Then
                c47 = 44
                c48 = 135
                c49 = LS3rdCrystalCost.Text
                c50 = LS4thCrystalCost.Text
                c51 = LSQ2b * c47
                TextBox41.Text = c51
                c52 = c51 * LS3rdCrystalCost.Text
                TextBox40.Text = c52
                c53 = LSQ2b * c48
                TextBox39.Text = c53
                c54 = c53 * LS4thCrystalCost.Text
                TextBox38.Text = c54
                c55 = (c52 + c54) / LSQ2b
                TextBox37.Text = c55
                c56 = c52 + c54
                TextBox36.Text = c56
                Status.Text = "Purchased " & LSQ2.Text & " " & LSsoulcrystals.Text & " for " & c55 & "a each"
            End If
            ' Level 8 uses 120 and 567 items per crystal and reuses the level-10 blue variables.
            ' With quantity 1 and both prices 1, the counts are 120 and 567, and both the total
            ' and the cost per item are 687.
            If LSsoulcrystals.Text = "Blue lvl (8)" Then
                c1quantity = 120
                c2quantity = 567
                c3cost = LS3rdCrystalCost.Text
                c4cost = LS4thCrystalCost.Text
                c1 = LSQ2b * c1quantity
                TextBox41.Text = c1
                c2 = c1 * LS3rdCrystalCost.Text
                TextBox40.Text = c2
                c3 = LSQ2b * c2quantity
                TextBox39.Text = c3
                c4 = c3 * LS4thCrystalCost.Text
                TextBox38.Text = c4
                c5 = (c2 + c4) / LSQ2b
                TextBox37.Text = c5
                c6 = c2 + c4
                TextBox36.Text = c6
                Status.Text = "Purchased " & LSQ2.Text & " " & LSsoulcrystals.Text & " for " & c5 & "a each"
            End If
            If LSsoulcrystals.Text = "Red lvl (8)" Then
                c7 = 120
                c8 = 567
                c9 = LS3rdCrystalCost.Text
                c10 = LS4thCrystalCost.Text
                c11 = LSQ2b * c7
                TextBox41.Text = c11
                c12 = c11 * LS3rdCrystalCost.Text
                TextBox40.Text = c12
                c13 = LSQ2b * c8
                TextBox39.Text = c13
                c14 = c13 * LS4thCrystalCost.Text
                TextBox38.Text = c14
                c15 = (c12 + c14) / LSQ2b
                TextBox37.Text = c15
                c16 = c12 + c14
                TextBox36.Text = c16
                Status.Text = "Purchased " & LSQ2.Text & " " & LSsoulcrystals.Text & " for " & c15 & "a each"
            End If
            If LSsoulcrystals.Text = "Green lvl (8)" Then
                c17 = 120
                c18 = 567
                c19 = LS3rdCrystalCost.Text
                c20 = LS4thCrystalCost.Text
                c21 = LSQ2b * c17
                TextBox41.Text = c21
                c22 = c21 * LS3rdCrystalCost.Text
                TextBox40.Text = c22
                c23 = LSQ2b * c18
                TextBox39.Text = c23
                c24 = c23 * LS4thCrystalCost.Text
                TextBox38.Text = c24
                c25 = (c22 + c24) / LSQ2b
                TextBox37.Text = c25
                c26 = c22 + c24
                TextBox36.Text = c26
                Status.Text = "Purchased " & LSQ2.Text & " " & LSsoulcrystals.Text & " for " & c25 & "a each"
            End If
            ' Level 7 uses 100 and 500 items per crystal. Quantity 4 at prices 5 and 1 gives 400 ×
            ' 5 = 2000 and 2000 × 1 = 2000, so the total is 4000 and the cost per item is 1000.
            If LSsoulcrystals.Text = "Blue lvl (7)" Then
                c1quantity = 100
                c2quantity = 500
                c3cost = LS3rdCrystalCost.Text
                c4cost = LS4thCrystalCost.Text
                c1 = LSQ2b * c1quantity
                TextBox41.Text = c1
                c2 = c1 * LS3rdCrystalCost.Text
                TextBox40.Text = c2
                c3 = LSQ2b * c2quantity
                TextBox39.Text = c3
                c4 = c3 * LS4thCrystalCost.Text
                TextBox38.Text = c4
                c5 = (c2 + c4) / LSQ2b
                TextBox37.Text = c5
                c6 = c2 + c4
                TextBox36.Text = c6
                Status.Text = "Purchased " & LSQ2.Text & " " & LSsoulcrystals.Text & " for " & c5 & "a each"
            End If
            If LSsoulcrystals.Text = "Red lvl (7)" Then
                c7 = 100
                c8 = 500
                c9 = LS3rdCrystalCost.Text
                c10 = LS4thCrystalCost.Text
                c11 = LSQ2b * c7
                TextBox41.Text = c11
                c12 = c11 * LS3rdCrystalCost.Text
                TextBox40.Text = c12
                c13 = LSQ2b * c8
                TextBox39.Text = c13
                c14 = c13 * LS4thCrystalCost.Text
                TextBox38.Text = c14
                c15 = (c12 + c14) / LSQ2b
                TextBox37.Text = c15
                c16 = c12 + c14
                TextBox36.Text = c16
                Status.Text = "Purchased " & LSQ2.Text & " " & LSsoulcrystals.Text & " for " & c15 & "a each"
            End If
            If LSsoulcrystals.Text = "Green lvl (7)" Then
                c17 = 100
                c18 = 500
                c19 = LS3rdCrystalCost.Text
                c20 = LS4thCrystalCost.Text
                c21 = LSQ2b * c17
                TextBox41.Text = c21
                c22 = c21 * LS3rdCrystalCost.Text
                TextBox40.Text = c22
                c23 = LSQ2b * c18
                TextBox39.Text = c23
                c24 = c23 * LS4thCrystalCost.Text
                TextBox38.Text = c24
                c25 = (c22 + c24) / LSQ2b
                TextBox37.Text = c25
                c26 = c22 + c24
                TextBox36.Text = c26
                Status.Text = "Purchased " & LSQ2.Text & " " & LSsoulcrystals.Text & " for " & c25 & "a each"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Selecting the whole text on mouse down means typing after a click replaces the old value
    ''' instead of inserting into it. Each handler below does the same for its own box only.
    ''' </summary>
    Private Sub LS1stCrystalCost_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LS1stCrystalCost.MouseDown
        LS1stCrystalCost.SelectAll()
    End Sub

    Private Sub LS2ndCrystalCost_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LS2ndCrystalCost.MouseDown
        LS2ndCrystalCost.SelectAll()
    End Sub

    Private Sub LSQ1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LSQ1.MouseDown
        LSQ1.SelectAll()
    End Sub

    Private Sub LS3rdCrystalCost_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LS3rdCrystalCost.MouseDown
        LS3rdCrystalCost.SelectAll()
    End Sub

    Private Sub LS4thCrystalCost_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LS4thCrystalCost.MouseDown
        LS4thCrystalCost.SelectAll()
    End Sub

    Private Sub LSQ2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LSQ2.MouseDown
        LSQ2.SelectAll()
    End Sub

    Private Sub BMaacost_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BMaacost.MouseDown
        BMaacost.SelectAll()
    End Sub

    Private Sub BMquantity_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BMquantity.MouseDown
        BMquantity.SelectAll()
    End Sub

    Private Sub MMscrollcost_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MMscrollcost.MouseDown
        MMscrollcost.SelectAll()
    End Sub

    Private Sub MMaacost_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MMaacost.MouseDown
        MMaacost.SelectAll()
    End Sub

    Private Sub MMquantity_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MMquantity.MouseDown
        MMquantity.SelectAll()
    End Sub
End Class
