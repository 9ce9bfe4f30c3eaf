Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works out profit per item, total profit and profit percentage for one sale. The result turns
    ''' red when the total profit is negative. Nothing is updated unless every box read here holds a
    ''' number and the total cost, which the percentage divides by, is not zero.
    ''' </summary>
    Private Sub MMsell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MMsell.Click
        Dim scoststring, spricestring, sprofitstring As String
        Dim sprofitdouble As Double
        ' Price and cost keep their fractions. Despite its name the quantity is an Integer,
        ' rounded as it is read using banker's rounding: 2.5 becomes 2 and 3.5 becomes 4.
        Dim spricedouble, scostdouble As Double, squantityinteger, squantitydouble As Integer
        If Not IsNumeric(MMsalesprice.Text) OrElse Not IsNumeric(MMcosteach.Text) OrElse Not IsNumeric(MMquantity.Text) OrElse Not IsNumeric(MMtotalcost.Text) OrElse MMtotalcost.Text = 0 Then Exit Sub
        ' Text is converted with the current culture, so the decimal and group separators follow
        ' the Windows regional settings.
        spricedouble = MMsalesprice.Text
        scostdouble = MMcosteach.Text
        squantitydouble = MMquantity.Text
        ' Example: a price of 120 and a cost of 100 give a profit of 20 per item. With a quantity
        ' of 5 the total profit is 100.
        sprofitdouble = spricedouble - scostdouble
        MMprofitperitem.Text = sprofitdouble
        ' The product is a Double, so a large quantity can't overflow here. It is kept as text and
        ' converted back to a number for the division below.
        sprofitstring = sprofitdouble * squantitydouble
        MMtotalprofit.Text = sprofitstring
        ' The total cost is taken as typed. Nothing here derives it from cost and quantity, so the
        ' percentage is relative to whatever that box holds.
        scoststring = MMtotalcost.Text
        ' Gives total profit over total cost as a percentage, rounded to two places. A total
        ' profit of 100 on a total cost of 500 gives 20, and 1 on 3 gives 33.33.
        spricestring = Decimal.Round(CDec((sprofitstring / scoststring) * 100), 2, MidpointRounding.AwayFromZero)
        ' The text is converted back to a number for this comparison. A total profit of exactly
        ' zero takes the profit branch and shows 0%.
        If MMtotalprofit.Text < 0 Then
            MMprofitperitem.ForeColor = Drawing.Color.Red
            MMtotalprofit.ForeColor = Drawing.Color.Red
            Status.ForeColor = Drawing.Color.Red
            Status.Text = "Making a loss upon sale"
        Else
            MMprofitperitem.ForeColor = Drawing.Color.Black
            MMtotalprofit.ForeColor = Drawing.Color.Black
            Status.ForeColor = Drawing.Color.Black
            ' Cost and profit appear exactly as held in the text. The cost is shown as typed and
            ' the total profit as formatted from the Double.
            Status.Text = "Making " & spricestring & "% Profit       " & "(Cost: " & scoststring & "  Profit: " & sprofitstring & ")"
        End If
    End Sub

    ''' <summary>
    ''' Recalculates the trade grid. Each of the rows A to L holds five cells. Cell 4 becomes cell 1
    ''' minus cell 2, cell 5 becomes cell 3 times cell 4, and CHtotal receives the sum of all twelve
    ''' cell-5 values.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim a1integer, a2integer, a3integer, a4integer, a5integer, a6integer, a7integer, a8integer, a9integer As Integer
        Dim a10integer, a11integer, a12integer, a13integer, a14integer, a15integer, a16integer, a17integer, a18integer As Integer
        Dim a19integer, a20integer, a21integer, a22integer, a23integer, a24integer, a25integer, a26integer, a27integer As Integer
        Dim a28integer, a29integer, a30integer, a31integer, a32integer, a33integer, a34integer, a35integer, a36integer As Integer
        Dim a37integer, a38integer, a39integer, a40integer, a41integer, a42integer, a43integer, a44integer, a45integer As Integer
        Dim a46integer, a47integer, a48integer, a49integer, a50integer, a51integer, a52integer, a53integer, a54integer As Integer
        Dim a55integer, a56integer, a57integer, a58integer, a59integer, a60integer, a61integer, a62integer, a63integer As Integer
        Dim a64integer, a65integer, a66integer, a67integer, a68integer, a69integer, a70integer, a71integer, a72integer As Integer
        Dim a73integer, a74integer, a75integer, a76integer, a77integer, a78integer, a79integer, a80integer, a81integer As Integer
        Dim a82integer, a83integer, a84integer, a85integer, a86integer, a87integer, a88integer, a89integer, a90integer As Integer
        Dim a91integer, a92integer, a93integer, a94integer, a95integer, a96integer, a97integer, a98integer, a99integer As Integer
        Dim calca4integer, calca5integer, calcb4integer, calcb5integer, calcc4integer, calcc5integer, calcd4integer, calcd5integer As Integer
        Dim calce4integer, calce5integer, calcf4integer, calcf5integer, calcg4integer, calcg5integer, calch4integer, calch5integer As Integer
        Dim calci4integer, calci5integer, calcj4integer, calcj5integer, calck4integer, calck5integer, calcl4integer, calcl5integer As Integer
        Dim calcttintegtest1 As Integer

        ' Every cell is converted to Integer, including the computed 4 and 5 cells, so an empty or
        ' non-numeric cell anywhere stops here with a prompt and leaves the grid unchanged.
        ' Fractions are rounded to whole numbers.
        If GroupBox10.Controls.OfType(Of System.Windows.Forms.TextBox)().Any(Function(cell) cell IsNot CHtotal AndAlso Not IsNumeric(cell.Text)) Then Status.Text = "Fill in every cell" : Exit Sub
        a1integer = A1.Text
        a2integer = A2.Text
        a3integer = A3.Text
        a4integer = A4.Text
        a5integer = A5.Text
        a6integer = B1.Text
        a7integer = B2.Text
        a8integer = B3.Text
        a9integer = B4.Text
        a10integer = B5.Text
        a11integer = C1.Text
        a12integer = C2.Text
        a13integer = C3.Text
        a14integer = C4.Text
        a15integer = C5.Text
        a16integer = D1.Text
        a17integer = D2.Text
        a18integer = D3.Text
        a19integer = D4.Text
        a20integer = D5.Text
        a21integer = E1.Text
        a22integer = E2.Text
        a23integer = E3.Text
        a24integer = E4.Text
        a25integer = E5.Text
        a26integer = F1.Text
        a27integer = F2.Text
        a28integer = F3.Text
        a29integer = F4.Text
        a30integer = F5.Text
        a31integer = G1.Text
        a32integer = G2.Text
        a33integer = G3.Text
        a34integer = G4.Text
        a35integer = G5.Text
        a36integer = H1.Text
        a37integer = H2.Text
        a38integer = H3.Text
        a39integer = H4.Text
        a40integer = H5.Text
        a41integer = I1.Text
        a42integer = I2.Text
        a43integer = I3.Text
        a44integer = I4.Text
        a45integer = I5.Text
        a46integer = J1.Text
        a47integer = J2.Text
        a48integer = J3.Text
        a49integer = J4.Text
        a50integer = J5.Text
        a51integer = K1.Text
        a52integer = K2.Text
        a53integer = K3.Text
        a54integer = K4.Text
        a55integer = K5.Text
        a56integer = L1.Text
        a57integer = L2.Text
        a58integer = L3.Text
        a59integer = L4.Text
        a60integer = L5.Text

        ' Example: A1 = 150, A2 = 100 and A3 = 4 give A4 = 50 and A5 = 200.
        calca4integer = a1integer - a2integer
        A4.Text = calca4integer

        ' Integer arithmetic is overflow-checked, so a product beyond about 2.1 billion throws.
        ' Rows already written keep their new values, while this row's cell 5, the later rows and
        ' CHtotal keep their old ones.
        calca5integer = a3integer * calca4integer
        A5.Text = calca5integer

        calcb4integer = a6integer - a7integer
        B4.Text = calcb4integer

        calcb5integer = a8integer * calcb4integer
        B5.Text = calcb5integer

        calcc4integer = a11integer - a12integer
        C4.Text = calcc4integer

        calcc5integer = a13integer * calcc4integer
        C5.Text = calcc5integer

        calcd4integer = a16integer - a17integer
        D4.Text = calcd4integer

        calcd5integer = a18integer * calcd4integer
        D5.Text = calcd5integer

        calce4integer = a21integer - a22integer
        E4.Text = calce4integer

        calce5integer = a23integer * calce4integer
        E5.Text = calce5integer

        calcf4integer = a26integer - a27integer
        F4.Text = calcf4integer

        calcf5integer = a28integer * calcf4integer
        F5.Text = calcf5integer

        calcg4integer = a31integer - a32integer
        G4.Text = calcg4integer

        calcg5integer = a33integer * calcg4integer
        G5.Text = calcg5integer

        calch4integer = a36integer - a37integer
        H4.Text = calch4integer

        calch5integer = a38integer * calch4integer
        H5.Text = calch5integer

        calci4integer = a41integer - a42integer
        I4.Text = calci4integer

        calci5integer = a43integer * calci4integer
        I5.Text = calci5integer

        calcj4integer = a46integer - a47integer
        J4.Text = calcj4integer

        calcj5integer = a48integer * calcj4integer
        J5.Text = calcj5integer

        calck4integer = a51integer - a52integer
        K4.Text = calck4integer

        calck5integer = a53integer * calck4integer
        K5.Text = calck5integer

        calcl4integer = a56integer - a57integer
        L4.Text = calcl4integer

        calcl5integer = a58integer * calcl4integer
        L5.Text = calcl5integer

        ' The sum is also an Integer and throws on overflow. In that case CHtotal keeps its
        ' previous value.
        calcttintegtest1 = (calca5integer + calcb5integer + calcc5integer + calcd5integer + calce5integer + calcf5integer + _
                                  calcg5integer + calch5integer + calci5integer + calcj5integer + calck5integer + calcl5integer)
        CHtotal.Text = calcttintegtest1

        ' Replaces any message left by the sale calculation or the materials list.
        Status.Text = "Ready"
    End Sub

    ''' <summary>
    ''' Clicking any grid cell selects its text for overtyping and recalculates the whole grid. This
    ''' keeps the totals current without pressing the button. Every cell handler below follows the
    ''' same pattern. Clicking a computed 4 or 5 cell recalculates it at once, so a value typed into
    ''' it doesn't survive the click.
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
    ''' CHtotal is overwritten by the recalculation, so a value typed into it is lost on the click.
    ''' </summary>
    Private Sub CHtotal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHtotal.Click
        CHtotal.SelectAll()
        Button11.PerformClick()
    End Sub

    ''' <summary>
    ''' Rebuilds the materials list for the item named in GMitem. Each entry is the quantity in
    ''' brackets followed by the material name.
    ''' </summary>
    Private Sub GMitem_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GMitem.SelectedIndexChanged
        ' The list is cleared first so entries from the previous item never remain. A name that
        ' matches none of the cases below leaves the list empty.
        GMlist.Items.Clear()

        ' Names are compared with the exact text in GMitem. An entry in GMitem must be spelt the
        ' same way as here for its materials to appear. Every test runs with no early exit, so a
        ' name matched by two blocks would list both sets.
        If GMitem.Text = "Braided Hemp" Then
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

        If GMitem.Text <> "" Then
            Status.Text = (GMitem.Text & " materials list created")
        End If
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        About.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Copies the item chosen in ComboBoxA into GMitem. When the text matches an entry in GMitem,
    ''' the assignment selects it, which raises SelectedIndexChanged and rebuilds GMlist. If that
    ''' entry is already selected, no event fires and the list stays as it is.
    ''' </summary>
    Private Sub ButtonA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA.Click
        GMitem.Text = ComboBoxA.Text
        ' The message is set whether or not GMlist received any entries.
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
