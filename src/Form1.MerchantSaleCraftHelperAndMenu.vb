' Adds three calculators and a menu to the main window, each driven only by control events, with
' no fields declared here. The sale calculator reads the price, cost, quantity and total cost
' boxes, then writes profit figures and a coloured message to Status. The grid calculator treats
' rows A to L as five cells each: it derives columns 4 and 5 from columns 1 to 3 and sums column 5
' into CHtotal, and each cell click asks Button11 to rerun it. The materials list rebuilds GMlist
' from fixed text whenever GMitem's selection changes, and ButtonA to ButtonL drive that by
' copying a name from their combo boxes into GMitem. Status is the one control all three write to,
' so whichever handler ran last decides its text.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works out profit per item, total profit and profit percentage for one sale. The result turns
    ''' red when the total profit is negative. Nothing is updated unless every box read here holds a
    ''' number and the total cost, which the percentage divides by, is not zero.
    ''' </summary>
    Private Sub MMsell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MMsell.Click
        ' scoststring and sprofitstring hold numbers as text so they can go straight into the
        ' status message, and VB converts them back to numbers for the percentage division below.
        Dim scoststring, spercentstring, sprofitstring As String
        Dim sprofitdouble As Double
        ' Price and cost keep their fractions. The quantity is an Integer,
        ' rounded as it is read using banker's rounding: 2.5 becomes 2 and 3.5 becomes 4.
        Dim spricedouble, scostdouble As Double, squantityinteger As Integer
        ' OrElse stops at the first test that fails, so MMtotalcost.Text is compared with 0 only
        ' after IsNumeric has passed on it. If that comparison moved earlier, a non-numeric total
        ' cost would raise a conversion error instead of a quiet exit.
        If Not IsNumeric(MMsalesprice.Text) OrElse Not IsNumeric(MMcosteach.Text) OrElse Not IsNumeric(MMquantity.Text) OrElse Not IsNumeric(MMtotalcost.Text) OrElse MMtotalcost.Text = 0 Then Exit Sub
        spricedouble = MMsalesprice.Text
        scostdouble = MMcosteach.Text
        squantityinteger = MMquantity.Text
        ' Profit per item is sales price minus cost each. A price of 12 and a cost of 10 give 2,
        ' and a cost above the price gives a negative figure.
        sprofitdouble = spricedouble - scostdouble
        MMprofitperitem.Text = sprofitdouble
        ' Total profit is the per-item profit times the rounded quantity, kept as text, so 2 per
        ' item over a quantity of 5 gives "10".
        sprofitstring = sprofitdouble * squantityinteger
        MMtotalprofit.Text = sprofitstring
        ' The percentage is taken against the total cost box as typed, not against cost each times
        ' quantity. The two can differ, and the percentage always follows MMtotalcost.
        scoststring = MMtotalcost.Text
        ' Gives total profit over total cost as a percentage, rounded to two places. A total
        ' profit of 100 on a total cost of 500 gives 20, and 1 on 3 gives 33.33.
        spercentstring = Decimal.Round((sprofitstring / scoststring) * 100, 2, MidpointRounding.AwayFromZero)
        ' The test reads back the total profit box written just above, so the sign of total profit
        ' picks the branch. A profit of exactly zero is not a loss and takes the black branch,
        ' giving "Making 0% Profit".
        If MMtotalprofit.Text < 0 Then
            MMprofitperitem.ForeColor = Drawing.Color.Red
            MMtotalprofit.ForeColor = Drawing.Color.Red
            Status.ForeColor = Drawing.Color.Red
            Status.Text = "Making a loss upon sale"
        Else
            ' All three colours are set back to black here, which clears any red left by an
            ' earlier sale that made a loss.
            MMprofitperitem.ForeColor = Drawing.Color.Black
            MMtotalprofit.ForeColor = Drawing.Color.Black
            Status.ForeColor = Drawing.Color.Black
            ' With price 12, cost 10, quantity 5 and total cost 50 the message reads "Making 20%
            ' Profit" followed by "(Cost: 50  Profit: 10)". The loss branch above works out the
            ' percentage but does not show it.
            Status.Text = "Making " & spercentstring & "% Profit       " & "(Cost: " & scoststring & "  Profit: " & sprofitstring & ")"
        End If
    End Sub

    ''' <summary>
    ''' Treats each of rows A to L as five cells. Column 4 becomes column 1 minus column 2, column 5
    ''' becomes column 3 times column 4, and CHtotal gets the sum of all twelve column-5 results.
    ''' Every cell's Click handler below calls this through Button11, so it reruns when any cell or
    ''' the total is clicked.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' One Integer for each cell, named by row letter then column number, filled from the text
        ' box of the same name.
        Dim a1integer, a2integer, a3integer, a4integer, a5integer, b1integer, b2integer, b3integer, b4integer As Integer
        Dim b5integer, c1integer, c2integer, c3integer, c4integer, c5integer, d1integer, d2integer, d3integer As Integer
        Dim d4integer, d5integer, e1integer, e2integer, e3integer, e4integer, e5integer, f1integer, f2integer As Integer
        Dim f3integer, f4integer, f5integer, g1integer, g2integer, g3integer, g4integer, g5integer, h1integer As Integer
        Dim h2integer, h3integer, h4integer, h5integer, i1integer, i2integer, i3integer, i4integer, i5integer As Integer
        Dim j1integer, j2integer, j3integer, j4integer, j5integer, k1integer, k2integer, k3integer, k4integer As Integer
        Dim k5integer, l1integer, l2integer, l3integer, l4integer, l5integer As Integer
        ' The calc variables keep the new column 4 and 5 values, so the total is summed from them
        ' rather than read back from the boxes.
        Dim calca4integer, calca5integer, calcb4integer, calcb5integer, calcc4integer, calcc5integer, calcd4integer, calcd5integer As Integer
        Dim calce4integer, calce5integer, calcf4integer, calcf5integer, calcg4integer, calcg5integer, calch4integer, calch5integer As Integer
        Dim calci4integer, calci5integer, calcj4integer, calcj5integer, calck4integer, calck5integer, calcl4integer, calcl5integer As Integer
        Dim calctotalinteger As Integer

        ' Every cell is converted to Integer, including the computed 4 and 5 cells, so an empty or
        ' non-numeric cell anywhere stops here with a prompt and leaves the grid unchanged.
        ' Fractions are rounded to whole numbers.
        If GroupBox10.Controls.OfType(Of System.Windows.Forms.TextBox)().Any(Function(cell) cell IsNot CHtotal AndAlso Not IsNumeric(cell.Text)) Then Status.Text = "Fill in every cell" : Exit Sub
        ' Columns 4 and 5 are read only so they pass through the same conversion as the other
        ' cells. Their old values are overwritten below and never enter the arithmetic.
        a1integer = A1.Text
        a2integer = A2.Text
        a3integer = A3.Text
        a4integer = A4.Text
        a5integer = A5.Text
        b1integer = B1.Text
        b2integer = B2.Text
        b3integer = B3.Text
        b4integer = B4.Text
        b5integer = B5.Text
        c1integer = C1.Text
        c2integer = C2.Text
        c3integer = C3.Text
        c4integer = C4.Text
        c5integer = C5.Text
        d1integer = D1.Text
        d2integer = D2.Text
        d3integer = D3.Text
        d4integer = D4.Text
        d5integer = D5.Text
        e1integer = E1.Text
        e2integer = E2.Text
        e3integer = E3.Text
        e4integer = E4.Text
        e5integer = E5.Text
        f1integer = F1.Text
        f2integer = F2.Text
        f3integer = F3.Text
        f4integer = F4.Text
        f5integer = F5.Text
        g1integer = G1.Text
        g2integer = G2.Text
        g3integer = G3.Text
        g4integer = G4.Text
        g5integer = G5.Text
        h1integer = H1.Text
        h2integer = H2.Text
        h3integer = H3.Text
        h4integer = H4.Text
        h5integer = H5.Text
        i1integer = I1.Text
        i2integer = I2.Text
        i3integer = I3.Text
        i4integer = I4.Text
        i5integer = I5.Text
        j1integer = J1.Text
        j2integer = J2.Text
        j3integer = J3.Text
        j4integer = J4.Text
        j5integer = J5.Text
        k1integer = K1.Text
        k2integer = K2.Text
        k3integer = K3.Text
        k4integer = K4.Text
        k5integer = K5.Text
        l1integer = L1.Text
        l2integer = L2.Text
        l3integer = L3.Text
        l4integer = L4.Text
        l5integer = L5.Text

        ' Worked row A: A1 of 10 and A2 of 4 give A4 of 6, and with A3 of 3 that makes A5 18. The
        ' other eleven rows repeat the same two steps with their own letters.
        calca4integer = a1integer - a2integer
        A4.Text = calca4integer

        ' Column 5 uses the difference just computed, not the value read from A4, so the
        ' subtraction has to come first in every row.
        calca5integer = a3integer * calca4integer
        A5.Text = calca5integer

        calcb4integer = b1integer - b2integer
        B4.Text = calcb4integer

        calcb5integer = b3integer * calcb4integer
        B5.Text = calcb5integer

        calcc4integer = c1integer - c2integer
        C4.Text = calcc4integer

        calcc5integer = c3integer * calcc4integer
        C5.Text = calcc5integer

        calcd4integer = d1integer - d2integer
        D4.Text = calcd4integer

        calcd5integer = d3integer * calcd4integer
        D5.Text = calcd5integer

        calce4integer = e1integer - e2integer
        E4.Text = calce4integer

        calce5integer = e3integer * calce4integer
        E5.Text = calce5integer

        calcf4integer = f1integer - f2integer
        F4.Text = calcf4integer

        calcf5integer = f3integer * calcf4integer
        F5.Text = calcf5integer

        calcg4integer = g1integer - g2integer
        G4.Text = calcg4integer

        calcg5integer = g3integer * calcg4integer
        G5.Text = calcg5integer

        calch4integer = h1integer - h2integer
        H4.Text = calch4integer

        calch5integer = h3integer * calch4integer
        H5.Text = calch5integer

        calci4integer = i1integer - i2integer
        I4.Text = calci4integer

        calci5integer = i3integer * calci4integer
        I5.Text = calci5integer

        calcj4integer = j1integer - j2integer
        J4.Text = calcj4integer

        calcj5integer = j3integer * calcj4integer
        J5.Text = calcj5integer

        calck4integer = k1integer - k2integer
        K4.Text = calck4integer

        calck5integer = k3integer * calck4integer
        K5.Text = calck5integer

        calcl4integer = l1integer - l2integer
        L4.Text = calcl4integer

        calcl5integer = l3integer * calcl4integer
        L5.Text = calcl5integer

        ' Only the twelve column-5 results are summed. If row A gives 18 and every other row has
        ' column 1 equal to column 2, CHtotal shows 18.
        calctotalinteger = (calca5integer + calcb5integer + calcc5integer + calcd5integer + calce5integer + calcf5integer + _
                                  calcg5integer + calch5integer + calci5integer + calcj5integer + calck5integer + calcl5integer)
        ' CHtotal is only written in this method, never read, which is why the check at the top
        ' leaves it out.
        CHtotal.Text = calctotalinteger

        ' Setting Ready replaces the "Fill in every cell" prompt left by an earlier run that
        ' stopped at the check.
        Status.Text = "Ready"
    End Sub

    ''' <summary>
    ''' Each cell handler from here through CHtotal_Click does the same two things: it selects all
    ''' of the cell's text, then reruns the grid calculation.
    ''' </summary>
    Private Sub A1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A1.Click
        A1.SelectAll()
        ' PerformClick raises Button11's Click only while that button can be selected. If Button11
        ' is disabled or hidden, these clicks only select text. A non-numeric value in any cell
        ' makes every such click show a prompt instead.
        Button11.PerformClick()
    End Sub

    Private Sub A2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A2.Click
        A2.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub A3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A3.Click
        A3.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub A4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A4.Click
        A4.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub A5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A5.Click
        A5.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub B1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B1.Click
        B1.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub B2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B2.Click
        B2.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub B3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B3.Click
        B3.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub B4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B4.Click
        B4.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub B5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B5.Click
        B5.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub C1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1.Click
        C1.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub C2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2.Click
        C2.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub C3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C3.Click
        C3.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub C4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C4.Click
        C4.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub C5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C5.Click
        C5.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub D1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D1.Click
        D1.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub D2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D2.Click
        D2.SelectAll()
        Button11.PerformClick()
    End Sub

    ''' <summary>
    ''' D4 and D5 appear before D3 here. The order has no effect, because each handler is tied to
    ''' its own cell by Handles.
    ''' </summary>
    Private Sub D4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D4.Click
        D4.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub D5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D5.Click
        D5.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub D3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D3.Click
        D3.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub E1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E1.Click
        E1.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub E2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E2.Click
        E2.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub E3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E3.Click
        E3.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub E4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E4.Click
        E4.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub E5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E5.Click
        E5.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub F1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F1.Click
        F1.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub F2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F2.Click
        F2.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub F3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F3.Click
        F3.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub F4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F4.Click
        F4.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub F5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F5.Click
        F5.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub G1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G1.Click
        G1.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub G2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G2.Click
        G2.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub G3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G3.Click
        G3.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub G4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G4.Click
        G4.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub G5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G5.Click
        G5.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub H1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H1.Click
        H1.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub H2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H2.Click
        H2.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub H3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H3.Click
        H3.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub H4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H4.Click
        H4.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub H5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H5.Click
        H5.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub I1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I1.Click
        I1.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub I2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I2.Click
        I2.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub I3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I3.Click
        I3.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub I4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I4.Click
        I4.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub I5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I5.Click
        I5.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub J1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles J1.Click
        J1.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub J2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles J2.Click
        J2.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub J3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles J3.Click
        J3.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub J4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles J4.Click
        J4.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub J5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles J5.Click
        J5.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub K1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K1.Click
        K1.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub K2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K2.Click
        K2.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub K3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K3.Click
        K3.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub K4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K4.Click
        K4.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub K5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K5.Click
        K5.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub L1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L1.Click
        L1.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub L2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L2.Click
        L2.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub L3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L3.Click
        L3.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub L4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L4.Click
        L4.SelectAll()
        Button11.PerformClick()
    End Sub

    Private Sub L5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L5.Click
        L5.SelectAll()
        Button11.PerformClick()
    End Sub

    ''' <summary>
    ''' Clicking the total also recomputes, so once the calculation runs CHtotal shows the sum for
    ''' the grid as it now stands.
    ''' </summary>
    Private Sub CHtotal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHtotal.Click
        CHtotal.SelectAll()
        Button11.PerformClick()
    End Sub

    ''' <summary>
    ''' Rebuilds GMlist from scratch for whatever GMitem shows, so no entries carry over from an
    ''' earlier choice.
    ''' </summary>
    Private Sub GMitem_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GMitem.SelectedIndexChanged
        GMlist.Items.Clear()

        ' Each block compares the whole text with =, and all the item names tested are distinct,
        ' so at most one block adds lines. Text that matches none of them leaves the list empty.
        ' The blocks are separate Ifs rather than ElseIf, so every test runs on each change.
        If GMitem.Text = "Braided Hemp" Then
            ' Entries are plain text: the count in brackets, then the name. Counts under 10 get
            ' three spaces after the bracket and two-digit counts get two, which keeps the names
            ' lined up.
            GMlist.Items.Add("(5)   Stem")
        End If

        If GMitem.Text = "Coarse Bone Powder" Then
            GMlist.Items.Add("(10)  Animal Bones")
        End If

        If GMitem.Text = "Cokes" Then
            GMlist.Items.Add("(3)   Coal")
            GMlist.Items.Add("(3)   Charcoal")
        End If

        If GMitem.Text = "Compound Braid" Then
            GMlist.Items.Add("(5)   Thread")
            GMlist.Items.Add("(5)   Braided Hemp")
        End If

        If GMitem.Text = "Crafted Leather" Then
            GMlist.Items.Add("(4)   Cord")
            GMlist.Items.Add("(4)   Leather")
            GMlist.Items.Add("(4)   Coal")
        End If

        If GMitem.Text = "Cord" Then
            GMlist.Items.Add("(2)   Steel")
            GMlist.Items.Add("(25)  Thread")
        End If

        If GMitem.Text = "Durable Metal Plate" Then
            GMlist.Items.Add("(5)   Metalic Thread")
            GMlist.Items.Add("(5)   Mithril Ore")
        End If

        If GMitem.Text = "High Grade Suede" Then
            GMlist.Items.Add("(3)   Suede")
            GMlist.Items.Add("(1)   Coarse Bone Powder")
        End If

        If GMitem.Text = "Leather" Then
            GMlist.Items.Add("(6)   Animal Skin")
        End If

        If GMitem.Text = "Metal Hardener" Then
            GMlist.Items.Add("(10)  Stem")
            GMlist.Items.Add("(10)  Varnish")
            GMlist.Items.Add("(10)  Iron Ore")
        End If

        If GMitem.Text = "Metalic Fiber" Then
            GMlist.Items.Add("(10)  Thread")
            GMlist.Items.Add("(5)   Iron Ore")
        End If

        If GMitem.Text = "Metalic Thread" Then
            GMlist.Items.Add("(20)  Cord")
            GMlist.Items.Add("(10)  Silver Nuggets")
        End If

        If GMitem.Text = "Oriharukon" Then
            GMlist.Items.Add("(1)   Synthetic Coke")
            GMlist.Items.Add("(12)  Silver Nuggets")
            GMlist.Items.Add("(4)   Oriharukon Ore")
        End If

        If GMitem.Text = "Steel" Then
            GMlist.Items.Add("(5)   Varnish")
            GMlist.Items.Add("(5)   Iron Ore")
        End If

        If GMitem.Text = "Synthetic Cokes" Then
            GMlist.Items.Add("(3)   Cokes")
            GMlist.Items.Add("(1)   Oriharukon Ore")
        End If

        If GMitem.Text = "Varnish Of Purity" Then
            GMlist.Items.Add("(3)   Coarse Bone Powder")
            GMlist.Items.Add("(3)   Varnish")
            GMlist.Items.Add("(1)   Stone Of Purity")
        End If

        If GMitem.Text = "Arcsmith's Anvil" Then
            GMlist.Items.Add("(3)   Maestro Anvil Lock")
            GMlist.Items.Add("(20)  Mold Lubericant")
            GMlist.Items.Add("(10)  Thons")
        End If

        If GMitem.Text = "Artisans Frame" Then
            GMlist.Items.Add("(1)   Steel Mold")
            GMlist.Items.Add("(10)  Adamentite Nugget")
            GMlist.Items.Add("(5)   Varnish Of Purity")
        End If

        If GMitem.Text = "Blacksmith's Frame" Then
            GMlist.Items.Add("(1)   Silver Mold")
            GMlist.Items.Add("(5)   Varnish Of Purity")
            GMlist.Items.Add("(10)  Mithril Ore")
        End If

        If GMitem.Text = "Craftsman Mold" Then
            GMlist.Items.Add("(2)   Artisan Frame")
            GMlist.Items.Add("(20)  Mold Hardener")
            GMlist.Items.Add("(5)   Enria")
        End If

        If GMitem.Text = "Leolin's Mold" Then
            GMlist.Items.Add("(40)  Cord")
            GMlist.Items.Add("(10)  Durable Metal Plate")
            GMlist.Items.Add("(15)  Adamentite Nugget")
        End If

        If GMitem.Text = "Maestro Anvil Lock" Then
            GMlist.Items.Add("(4)   Synthetic Cokes")
            GMlist.Items.Add("(4)   Mold Lubricant")
            GMlist.Items.Add("(4)   Mold Glue")
        End If

        If GMitem.Text = "Maestro Holder" Then
            GMlist.Items.Add("(10)  Varnish Of Purity")
            GMlist.Items.Add("(10)  Mold Lubricant")
            GMlist.Items.Add("(10)  Mold Hardener")
        End If

        If GMitem.Text = "Silver Mold" Then
            GMlist.Items.Add("(5)   Braided Hemp")
            GMlist.Items.Add("(5)   Cokes")
            GMlist.Items.Add("(10)  Silver Nuggets")
        End If

        If GMitem.Text = "Steel Mold" Then
            GMlist.Items.Add("(5)   Braided Hemp")
            GMlist.Items.Add("(5)   Iron Ore")
            GMlist.Items.Add("(5)   Coal")
        End If

        If GMitem.Text = "Warsmith's Holder" Then
            GMlist.Items.Add("(2)   Maestro Holders")
            GMlist.Items.Add("(10)  Mold Glue")
            GMlist.Items.Add("(20)  Thread")
        End If

        If GMitem.Text = "Warsmith's Mold" Then
            GMlist.Items.Add("(1)   Artisan Frame")
            GMlist.Items.Add("(10)  Mold Hardener")
            GMlist.Items.Add("(5)   Enria")
        End If

        ' The message is set for any non-empty text, even text that matched no block and left
        ' GMlist empty. Empty text leaves Status as it was.
        If GMitem.Text <> "" Then
            Status.Text = (GMitem.Text & " materials list created")
        End If
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        About.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Close raises the form's closing events before the window shuts.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Assigning GMitem.Text is what rebuilds GMlist. When the text selects a different entry in
    ''' GMitem, SelectedIndexChanged runs the handler above.
    ''' </summary>
    Private Sub ButtonA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA.Click
        GMitem.Text = ComboBoxA.Text
        ' This runs after any rebuild set off above and writes the same message. So Status reports
        ' a list created even when ComboBoxA was empty or its text matched no material.
        Status.Text = (GMitem.Text & " materials list created")
    End Sub

    Private Sub ButtonB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonB.Click
        GMitem.Text = ComboBoxB.Text
        Status.Text = (GMitem.Text & " materials list created")
    End Sub

    Private Sub ButtonC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonC.Click
        GMitem.Text = ComboBoxC.Text
        Status.Text = (GMitem.Text & " materials list created")
    End Sub

    Private Sub ButtonD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonD.Click
        GMitem.Text = ComboBoxD.Text
        Status.Text = (GMitem.Text & " materials list created")
    End Sub

    Private Sub ButtonE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonE.Click
        GMitem.Text = ComboBoxE.Text
        Status.Text = (GMitem.Text & " materials list created")
    End Sub

    Private Sub ButtonF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonF.Click
        GMitem.Text = ComboBoxF.Text
        Status.Text = (GMitem.Text & " materials list created")
    End Sub

    Private Sub ButtonG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonG.Click
        GMitem.Text = ComboBoxG.Text
        Status.Text = (GMitem.Text & " materials list created")
    End Sub

    ''' <summary>
    ''' ButtonH to ButtonL set no status of their own. Status changes only if the assignment runs
    ''' GMitem_SelectedIndexChanged with non-empty text.
    ''' </summary>
    Private Sub ButtonH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonH.Click
        GMitem.Text = ComboBoxH.Text
    End Sub

    Private Sub ButtonI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonI.Click
        GMitem.Text = ComboBoxI.Text
    End Sub

    Private Sub ButtonJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJ.Click
        GMitem.Text = ComboBoxJ.Text
    End Sub

    Private Sub ButtonK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonK.Click
        GMitem.Text = ComboBoxK.Text
    End Sub

    Private Sub ButtonL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonL.Click
        GMitem.Text = ComboBoxL.Text
    End Sub
End Class
