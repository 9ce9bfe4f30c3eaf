Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds every output from the current selection and the two text boxes, keeping nothing
    ''' from the previous selection. The unnumbered lines after the resets convert the price and
    ''' quantity text to Double by implicit conversion using the current culture. If either box is
    ''' empty or not a number, the status asks for them after the resets and no branch runs.
    ''' The totals then stay at 0 and no item picture is visible.
    ''' </summary>
    Private Sub BMitem_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BMitem.SelectedIndexChanged
        ' Resetting first means a selection that matches no branch shows "Ready" and zero totals
        ' rather than the previous item's figures.
        Status.Text = "Ready"
        ' The Integer 0 is converted to the text "0". These zeros remain when no branch matches or
        ' when an input box holds no number.
        BMtotalaaneeded.Text = 0
        BMtotalcost.Text = 0
        ' Every picture is hidden before the branches run, so at most one picture is visible
        ' afterwards. A new item needs its picture hidden here as well as shown in its own branch.
        ' Otherwise its picture stays on screen after another item is chosen.
        ICbreast.Visible = False
        ICgaiters.Visible = False
        ICshield.Visible = False
        IChelm.Visible = False
        ICgloves.Visible = False
        ICboots.Visible = False

        DRACleather.Visible = False
        DRAChelm.Visible = False
        DRACgloves.Visible = False
        DRACboots.Visible = False

        ARCANArobe.Visible = False
        ARCANAhelm.Visible = False
        ARCANAgloves.Visible = False
        ARCANAboots.Visible = False

        MAJarmour.Visible = False
        MAJleather.Visible = False
        MAJrobe.Visible = False
        MAJhelm.Visible = False
        MAJgloves.Visible = False
        MAJboots.Visible = False

        NMarmour.Visible = False
        NMleather.Visible = False
        NMrobe.Visible = False
        NMshield.Visible = False
        NMhelm.Visible = False
        NMgloves.Visible = False
        NMboots.Visible = False

        DCbreast.Visible = False
        DCgaiters.Visible = False
        DCleather.Visible = False
        DCleggings.Visible = False
        DCrobe.Visible = False
        DCshield.Visible = False
        DChelm.Visible = False
        DCgloves.Visible = False
        DCboots.Visible = False

        TALarmour.Visible = False
        TALleather.Visible = False
        TALtunic.Visible = False
        TALstockings.Visible = False
        TALhelm.Visible = False
        TALgloves.Visible = False
        TALboots.Visible = False

        ' The jewellery pictures are reset in the same way as the armour pictures, because any
        ' branch below may show one of them.
        TATneck.Visible = False
        TATear.Visible = False
        TATring.Visible = False


        MAJneck.Visible = False
        MAJear.Visible = False
        MAJring.Visible = False

        PHOneck.Visible = False
        PHOear.Visible = False
        PHOring.Visible = False


        If Not IsNumeric(BMaacost.Text) OrElse Not IsNumeric(BMquantity.Text) Then Status.Text = "Fill in Quantity and Cost" : Exit Sub
        'sets aacost as a number
        Dim aacost As Double = BMaacost.Text
        'sets quantity as a number
        Dim quantity As Double = BMquantity.Text
        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "Imperial Crusader Brestplate" Then
            ' This is the amount needed for one item. Multiplying by the Double quantity produces
            ' a Double, so the product is not limited to the Integer range and fractional
            ' quantities are accepted. For example, 2 breastplates need 1072500 × 2 = 2145000.
            Dim aaval As Integer = 1072500
            ' Zero or negative quantities are not rejected. They produce totals of 0 or below, and
            ' the picture and status still update.
            Dim netval As Double = aaval * quantity
            ' The Double is converted to text with current culture formatting, so separators
            ' follow the user's regional settings.
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            ' The cost is the amount needed times the price per unit. With the 2145000 above and a
            ' price of 0.5, the total is 1072500.
            BMtotalcost.Text = totalcost
            ICbreast.Visible = True
            ' The quantity appears as the converted Double, so entering 2 gives "Unsealed 2
            ' Imperial Crusader Brestplate". The item name is copied exactly as it appears in the
            ' list.
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "Imperial Crusader Gaiters" Then
            ' Each item is a separate If rather than an ElseIf, so every comparison is evaluated
            ' on each change. Only one block sets the outputs because all item texts differ. If
            ' two blocks used the same text, the later block would set the totals and both
            ' pictures would be shown.
            Dim aaval As Integer = 672000
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            ICgaiters.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "Imperial Crusader Shield" Then
            Dim aaval As Integer = 282000
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            ICshield.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "Imperial Crusader Helmet" Then
            Dim aaval As Integer = 402750
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            IChelm.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "Imperial Crusader Gloves" Then
            ' Gloves and boots in this set use the same amount, 268500. Each block holds its own
            ' copy, so changing one does not change the other.
            Dim aaval As Integer = 268500
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            ICgloves.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "Imperial Crusader Boots" Then
            Dim aaval As Integer = 268500
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            ICboots.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'Draconic
        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "   Draconic Leather Armour" Then
            ' The comparison is exact, including the three leading spaces. The list entry must
            ' carry the same spaces, or this block never runs and the totals stay 0.
            Dim aaval As Integer = 1305000
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            DRACleather.Visible = True
            ' The item text already starts with three spaces, so with the added " " there are four
            ' spaces between the quantity and the name.
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "   Draconic Helmet" Then
            Dim aaval As Integer = 402750
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            DRAChelm.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "   Draconic Gloves" Then
            Dim aaval As Integer = 268500
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            DRACgloves.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "   Draconic Boots" Then
            Dim aaval As Integer = 268500
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            DRACboots.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'Arcana Major
        'if statements determine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "Major Arcana Robe" Then
            ' The Major Arcana items have no leading spaces, unlike the Draconic items above. Each
            ' text must match its list entry exactly.
            Dim aaval As Integer = 1305000
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            ARCANArobe.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements determine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "Major Arcana Helmet" Then
            Dim aaval As Integer = 402750
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            ARCANAhelm.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "Major Arcana Gloves" Then
            Dim aaval As Integer = 268500
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            ARCANAgloves.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "Major Arcana Boots" Then
            Dim aaval As Integer = 268500
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            ARCANAboots.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'majestic
        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "   Majestic Plate Armour" Then
            ' The Majestic armour entries begin with three spaces, while the Majestic jewellery
            ' entries further down have none. The two groups therefore match different list texts
            ' even though both start with the word Majestic.
            Dim aaval As Integer = 772500
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            MAJarmour.Visible = True
            ' No " " separator is added in the Majestic armour blocks. The item text's leading
            ' spaces still separate the words, so a quantity of 3 gives "Unsealed 3   Majestic
            ' Plate Armour".
            Status.Text = "Unsealed " & quantity & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "   Majestic Leather Armour" Then
            Dim aaval As Integer = 579750
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            MAJleather.Visible = True
            Status.Text = "Unsealed " & quantity & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "   Majestic Robe" Then
            Dim aaval As Integer = 579750
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            MAJrobe.Visible = True
            Status.Text = "Unsealed " & quantity & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "   Majestic Helmet" Then
            Dim aaval As Integer = 198000
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            MAJhelm.Visible = True
            Status.Text = "Unsealed " & quantity & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "   Majestic Gloves" Then
            ' Gloves and boots again share one value, 132000, held separately in each block.
            Dim aaval As Integer = 132000
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            MAJgloves.Visible = True
            Status.Text = "Unsealed " & quantity & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "   Majestic Boots" Then
            Dim aaval As Integer = 132000
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            MAJboots.Visible = True
            Status.Text = "Unsealed " & quantity & BMitem.Text
        End If

        'Nightmare
        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "Nightmare Armour" Then
            ' The Nightmare items use the same amounts as the matching Majestic items but have no
            ' leading spaces. They are therefore matched separately.
            Dim aaval As Integer = 772500
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            NMarmour.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "Nightmare Leather Armour" Then
            Dim aaval As Integer = 579750
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            NMleather.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "Nightmare Robe" Then
            Dim aaval As Integer = 579750
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            NMrobe.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "Nightmare Shield" Then
            Dim aaval As Integer = 138750
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            NMshield.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "Nightmare Helmet" Then
            Dim aaval As Integer = 198000
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            NMhelm.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "Nightmare Gloves" Then
            Dim aaval As Integer = 132000
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            NMgloves.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "Nightmare Boots" Then
            Dim aaval As Integer = 132000
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            NMboots.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If


        'Dark Crystal
        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "   Dark Crystal Brestplate" Then
            ' Like the other spaced groups, this comparison needs the three leading spaces to
            ' match the list entry.
            Dim aaval As Integer = 347250
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            DCbreast.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "   Dark Crystal Gaiters" Then
            Dim aaval As Integer = 216750
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            DCgaiters.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "   Dark Crystal Leather Armour" Then
            Dim aaval As Integer = 260250
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            DCleather.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "   Dark Crystal Leggings" Then
            Dim aaval As Integer = 162750
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            DCleggings.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "   Dark Crystal Robe" Then
            Dim aaval As Integer = 381000
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            DCrobe.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "   Dark Crystal Shield" Then
            ' This is the smallest shield value in the form, 91500. Two shields cost 183000 before
            ' the price is applied.
            Dim aaval As Integer = 91500
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            DCshield.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "   Dark Crystal Helmet" Then
            Dim aaval As Integer = 130500
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            DChelm.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "   Dark Crystal Gloves" Then
            Dim aaval As Integer = 87000
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            DCgloves.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "   Dark Crystal Boots" Then
            Dim aaval As Integer = 87000
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            DCboots.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'Tallum
        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "Tallum Plate Armour" Then
            ' The Tallum entries have no leading spaces and share several amounts with the Dark
            ' Crystal items, such as 260250 and 162750. Each value is still a separate literal.
            Dim aaval As Integer = 507750
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            TALarmour.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "Tallum Leather Armour" Then
            Dim aaval As Integer = 381000
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            TALleather.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "Tallum Tunic" Then
            Dim aaval As Integer = 260250
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            TALtunic.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "Tallum Stockings" Then
            Dim aaval As Integer = 162750
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            TALstockings.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "Tallum Helmet" Then
            Dim aaval As Integer = 130500
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            TALhelm.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "Tallum Gloves" Then
            Dim aaval As Integer = 87000
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            TALgloves.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "Tallum Boots" Then
            Dim aaval As Integer = 87000
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            TALboots.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'Tateossian
        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "   Tateossian Necklace" Then
            ' The jewellery amounts are written exactly as given and are not rounded. They stay
            ' well inside the Integer range before the multiplication by quantity.
            Dim aaval As Integer = 975255
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            TATneck.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "   Tateossian Earring" Then
            Dim aaval As Integer = 731441
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            TATear.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "   Tateossian Ring" Then
            Dim aaval As Integer = 487627
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            TATring.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "Majestic Necklace" Then
            ' This text has no leading spaces, unlike the Majestic armour entries. It shows
            ' MAJneck, which is reset with the other jewellery pictures rather than with the
            ' Majestic armour pictures.
            Dim aaval As Integer = 853669
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            MAJneck.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If
        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "Majestic Earring" Then
            Dim aaval As Integer = 640251
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            MAJear.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If
        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "Majestic Ring" Then
            Dim aaval As Integer = 426834
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            MAJring.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If

        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "   Phoenix Necklace" Then
            ' The Phoenix entries use three leading spaces, like the Tateossian entries, so the
            ' list text must include them for a match.
            Dim aaval As Integer = 855525
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            PHOneck.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If
        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "   Phoenix Earring" Then
            Dim aaval As Integer = 641644
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            PHOear.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If
        'if statements detrmine the aa value of selected item based on quanitity, net value and total price.
        If BMitem.Text = "   Phoenix Ring" Then
            ' This is the last block. If none of the comparisons matched, the outputs keep the
            ' reset values: status "Ready", totals "0" and every picture hidden.
            Dim aaval As Integer = 427763
            Dim netval As Double = aaval * quantity
            BMtotalaaneeded.Text = netval
            'get total cost 
            Dim totalcost As Double = netval * aacost
            BMtotalcost.Text = totalcost
            PHOring.Visible = True
            Status.Text = "Unsealed " & quantity & " " & BMitem.Text
        End If


    End Sub

End Class
