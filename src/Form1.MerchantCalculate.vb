' Prices one purchase of an item paid for in scrolls and a currency, and writes the breakdown to
' the form. On each click the handler hides every item control and clears Status. It then checks
' that an item is chosen, that the quantity is a number of at least 1 and that both prices are
' numbers, and shows a red prompt for the first check that fails. For the item text that matches,
' it takes that item's fixed per-unit scroll count and currency count and scales them by the
' quantity and the prices to fill the six result fields. Last, it writes a "Purchased" line to
' Status and shows the one control tied to that item.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every click recomputes everything from the current text of the item, quantity and price
    ''' fields; no result from an earlier click is read back.
    ''' </summary>
    Private Sub MMcalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MMcalculate.Click
        ' Every item control is hidden first, so after a successful run only the chosen item's
        ' control is visible; when a check below fails, all of them stay hidden.
        MMead.Visible = False
        MMeac.Visible = False
        MMeab.Visible = False
        MMeaa.Visible = False
        MMewd.Visible = False
        MMewc.Visible = False
        MMewb.Visible = False
        MMbsoe.Visible = False
        MMbrez.Visible = False
        MMgemstoneA.Visible = False
        MMgemstoneS.Visible = False
        MMcrystalA.Visible = False
        MMcrystalS.Visible = False
        MMlowdye.Visible = False
        MMhighdye.Visible = False
        ' Status is reset to an empty black line so a message from an earlier click does not
        ' linger when no later branch writes one.
        Status.Text = ""
        Status.ForeColor = Color.Black

        ' Only an empty item text is rejected here. Any other text that matches none of the item
        ' blocks below passes the checks but writes nothing, so Status stays empty and the result
        ' fields keep their previous values.
        If MMitem.Text = "" Then
            Status.Text = "Select Item"
            Status.ForeColor = Color.Red
        Else
            ' Empty, non-numeric, 0 and negative quantities stop here with a red prompt, and so do
            ' prices that are not numbers.
            If Not IsNumeric(MMquantity.Text) OrElse MMquantity.Text < 1 Then
                Status.Text = "Fill in Quantity"
                Status.ForeColor = Color.Red
            ElseIf Not IsNumeric(MMscrollcost.Text) OrElse Not IsNumeric(MMaacost.Text) Then
                Status.Text = "Fill in Costs"
                Status.ForeColor = Color.Red
            Else
                'set up all variables
                Dim scrollcost As Integer
                ' The conversion to Integer rounds to a whole number and sends halves to the even
                ' neighbour, so a scroll price of 2.5 is used as 2 and 3.5 as 4. Every scroll figure
                ' below uses this rounded price.
                scrollcost = MMscrollcost.Text
                ' The currency price is kept as a Double, so unlike the scroll price it keeps its
                ' fraction: 0.5 stays 0.5.
                Dim aac As Double
                aac = MMaacost.Text
                ' The quantity stays a String, and each multiplication below converts it to a
                ' number again. A quantity such as 1.5 passes the check above and is used as 1.5,
                ' and Status shows it exactly as typed.
                Dim qua As String
                qua = MMquantity.Text

                ' Each item has its own If block rather than an ElseIf chain, and because the item
                ' texts all differ, at most one block runs. The blocks repeat the same steps and
                ' differ only in their two per-unit counts and the control they show.
                If MMitem.Text = "Weapon Enchant D" Then
                    Dim sq, aaq As Integer
                    ' In every enchant block the currency count is 500 times the scroll count: 100
                    ' and 50000 here, 220 and 110000 for Weapon Enchant C, and so on down to 12
                    ' and 6000 for Armour Enchant D.
                    sq = 100
                    aaq = 50000

                    Dim totscrollq, totaaq As Integer
                    ' The quantity is converted to a number for the product, and the result is
                    ' stored in an Integer; quantity 3 gives 300 scrolls.
                    totscrollq = sq * qua
                    MMtotalscrollquantity.Text = totscrollq

                    Dim totsc As Integer
                    ' Both operands are Integer, so a product beyond 2147483647 raises an
                    ' OverflowException instead of giving a total. With scrollcost 2 and 300
                    ' scrolls the result is 600.
                    totsc = scrollcost * totscrollq
                    MMtotalscrollcost.Text = totsc


                    ' Quantity 3 gives 150000 here. Because the target is an Integer, a product
                    ' above 2147483647 raises an OverflowException, which at 50000 per item starts
                    ' at a quantity of 42950.
                    totaaq = aaq * qua
                    MMtotalaaquantity.Text = totaaq

                    Dim totaac As Double
                    ' The Double product is turned into a Decimal and rounded to two places, with
                    ' halves going away from zero. So 1234.565 becomes 1234.57, not the 1234.56
                    ' that banker's rounding gives. With aac 0.5 and 150000 units the result is
                    ' 75000.
                    totaac = Decimal.Round(aac * totaaq, 2, MidpointRounding.AwayFromZero)
                    MMtotalaacost.Text = totaac

                    Dim ept As Double
                    ' This is the cost of one item, built from unit values: the scroll count times
                    ' the whole-number scroll price, plus the currency count times the currency
                    ' price. Weapon Enchant D with scrollcost 2 and aac 0.5 gives 100 * 2 + 50000 * 0.5
                    ' = 25200.
                    ept = Decimal.Round(sq * scrollcost + aaq * aac, 2, MidpointRounding.AwayFromZero)
                    ' The cost-each field shows the rounded per-item figure, and the total below
                    ' is derived from that same figure.
                    MMcosteach.Text = ept


                    Dim tot As Double
                    ' The total is the rounded per-item cost times the quantity, not the sum of
                    ' the two total fields, so rounding is applied to each item and again to the
                    ' product. With Weapon Enchant D, scrollcost 2, aac 0.5 and quantity 3, ept is
                    ' 25200 and tot is 75600, which matches 600 + 75000.
                    tot = Decimal.Round(ept * qua, 2, MidpointRounding.AwayFromZero)
                    MMtotalcost.Text = tot

                    ' The message joins the quantity text and the item text with spaces, for
                    ' example "Purchased 3 Weapon Enchant D".
                    Status.Text = "Purchased " + qua + " " + MMitem.Text
                    Status.ForeColor = Color.Black
                    ' Only this item's control is made visible; all the others were hidden at the
                    ' start of the handler.
                    MMewd.Visible = True
                End If


                If MMitem.Text = "Weapon Enchant C" Then
                    Dim sq, aaq As Integer
                    ' Weapon Enchant C uses 220 scrolls and 110000 currency per item. With
                    ' scrollcost 3, aac 0.2 and quantity 2, the fields read 440, 1320, 220000 and
                    ' 44000; each item costs 660 + 22000 = 22660, and the total is 45320.
                    sq = 220
                    aaq = 110000

                    Dim totscrollq, totaaq As Integer
                    totscrollq = sq * qua
                    MMtotalscrollquantity.Text = totscrollq

                    Dim totsc As Integer
                    totsc = scrollcost * totscrollq
                    MMtotalscrollcost.Text = totsc


                    ' At 110000 per item, the Integer currency count overflows from a quantity of
                    ' 19523 upward.
                    totaaq = aaq * qua
                    MMtotalaaquantity.Text = totaaq

                    Dim totaac As Double
                    totaac = Decimal.Round(aac * totaaq, 2, MidpointRounding.AwayFromZero)
                    MMtotalaacost.Text = totaac

                    Dim ept As Double
                    ept = Decimal.Round(sq * scrollcost + aaq * aac, 2, MidpointRounding.AwayFromZero)
                    MMcosteach.Text = ept


                    Dim tot As Double
                    tot = Decimal.Round(ept * qua, 2, MidpointRounding.AwayFromZero)
                    MMtotalcost.Text = tot

                    Status.Text = "Purchased " + qua + " " + MMitem.Text
                    Status.ForeColor = Color.Black
                    MMewc.Visible = True
                End If

                If MMitem.Text = "Weapon Enchant B" Then
                    Dim sq, aaq As Integer
                    ' Weapon Enchant B has the largest counts of any item, 1000 scrolls and 500000
                    ' currency. With scrollcost 100, a quantity of 21475 pushes the Integer scroll
                    ' cost past its range.
                    sq = 1000
                    aaq = 500000

                    Dim totscrollq, totaaq As Integer
                    totscrollq = sq * qua
                    MMtotalscrollquantity.Text = totscrollq

                    Dim totsc As Integer
                    totsc = scrollcost * totscrollq
                    MMtotalscrollcost.Text = totsc


                    ' At 500000 per item, a quantity of 4295 or more overflows the currency count,
                    ' even when the scroll cost is still in range.
                    totaaq = aaq * qua
                    MMtotalaaquantity.Text = totaaq

                    Dim totaac As Double
                    totaac = Decimal.Round(aac * totaaq, 2, MidpointRounding.AwayFromZero)
                    MMtotalaacost.Text = totaac

                    Dim ept As Double
                    ' With scrollcost 1 and aac 0.01, each item costs 1000 + 5000 = 6000.
                    ept = Decimal.Round(sq * scrollcost + aaq * aac, 2, MidpointRounding.AwayFromZero)
                    MMcosteach.Text = ept


                    Dim tot As Double
                    tot = Decimal.Round(ept * qua, 2, MidpointRounding.AwayFromZero)
                    MMtotalcost.Text = tot

                    Status.Text = "Purchased " + qua + " " + MMitem.Text
                    Status.ForeColor = Color.Black
                    MMewb.Visible = True
                End If

                If MMitem.Text = "Armour Enchant D" Then
                    Dim sq, aaq As Integer
                    ' Armour Enchant D has the smallest counts: 12 scrolls and 6000 currency per
                    ' item. With scrollcost 5, aac 0.5 and quantity 4, the fields read 48 scrolls
                    ' costing 240 and 24000 currency costing 12000; each item costs 3060 and the
                    ' total is 12240.
                    sq = 12
                    aaq = 6000

                    Dim totscrollq, totaaq As Integer
                    totscrollq = sq * qua
                    MMtotalscrollquantity.Text = totscrollq

                    Dim totsc As Integer
                    totsc = scrollcost * totscrollq
                    MMtotalscrollcost.Text = totsc


                    totaaq = aaq * qua
                    MMtotalaaquantity.Text = totaaq

                    Dim totaac As Double
                    totaac = Decimal.Round(aac * totaaq, 2, MidpointRounding.AwayFromZero)
                    MMtotalaacost.Text = totaac

                    Dim ept As Double
                    ept = Decimal.Round(sq * scrollcost + aaq * aac, 2, MidpointRounding.AwayFromZero)
                    MMcosteach.Text = ept


                    Dim tot As Double
                    tot = Decimal.Round(ept * qua, 2, MidpointRounding.AwayFromZero)
                    MMtotalcost.Text = tot

                    Status.Text = "Purchased " + qua + " " + MMitem.Text
                    Status.ForeColor = Color.Black
                    MMead.Visible = True
                End If


                If MMitem.Text = "Armour Enchant C" Then
                    Dim sq, aaq As Integer
                    ' Armour Enchant C uses 30 scrolls and 15000 currency per item; with
                    ' scrollcost 2 and aac 0.1, each item costs 60 + 1500 = 1560.
                    sq = 30
                    aaq = 15000

                    Dim totscrollq, totaaq As Integer
                    totscrollq = sq * qua
                    MMtotalscrollquantity.Text = totscrollq

                    Dim totsc As Integer
                    totsc = scrollcost * totscrollq
                    MMtotalscrollcost.Text = totsc


                    totaaq = aaq * qua
                    MMtotalaaquantity.Text = totaaq

                    Dim totaac As Double
                    totaac = Decimal.Round(aac * totaaq, 2, MidpointRounding.AwayFromZero)
                    MMtotalaacost.Text = totaac

                    Dim ept As Double
                    ept = Decimal.Round(sq * scrollcost + aaq * aac, 2, MidpointRounding.AwayFromZero)
                    MMcosteach.Text = ept


                    Dim tot As Double
                    tot = Decimal.Round(ept * qua, 2, MidpointRounding.AwayFromZero)
                    MMtotalcost.Text = tot

                    Status.Text = "Purchased " + qua + " " + MMitem.Text
                    Status.ForeColor = Color.Black
                    MMeac.Visible = True
                End If

                If MMitem.Text = "Armour Enchant B" Then
                    Dim sq, aaq As Integer
                    ' Armour Enchant B uses 160 scrolls and 80000 currency per item; the currency
                    ' count overflows from a quantity of 26844.
                    sq = 160
                    aaq = 80000

                    Dim totscrollq, totaaq As Integer
                    totscrollq = sq * qua
                    MMtotalscrollquantity.Text = totscrollq

                    Dim totsc As Integer
                    totsc = scrollcost * totscrollq
                    MMtotalscrollcost.Text = totsc


                    totaaq = aaq * qua
                    MMtotalaaquantity.Text = totaaq

                    Dim totaac As Double
                    totaac = Decimal.Round(aac * totaaq, 2, MidpointRounding.AwayFromZero)
                    MMtotalaacost.Text = totaac

                    Dim ept As Double
                    ept = Decimal.Round(sq * scrollcost + aaq * aac, 2, MidpointRounding.AwayFromZero)
                    MMcosteach.Text = ept


                    Dim tot As Double
                    tot = Decimal.Round(ept * qua, 2, MidpointRounding.AwayFromZero)
                    MMtotalcost.Text = tot

                    Status.Text = "Purchased " + qua + " " + MMitem.Text
                    Status.ForeColor = Color.Black
                    MMeab.Visible = True
                End If

                If MMitem.Text = "Armour Enchant A" Then
                    Dim sq, aaq As Integer
                    ' Armour Enchant A uses 480 scrolls and 240000 currency per item; the currency
                    ' count overflows from a quantity of 8948.
                    sq = 480
                    aaq = 240000

                    Dim totscrollq, totaaq As Integer
                    totscrollq = sq * qua
                    MMtotalscrollquantity.Text = totscrollq

                    Dim totsc As Integer
                    totsc = scrollcost * totscrollq
                    MMtotalscrollcost.Text = totsc


                    totaaq = aaq * qua
                    MMtotalaaquantity.Text = totaaq

                    Dim totaac As Double
                    totaac = Decimal.Round(aac * totaaq, 2, MidpointRounding.AwayFromZero)
                    MMtotalaacost.Text = totaac

                    Dim ept As Double
                    ept = Decimal.Round(sq * scrollcost + aaq * aac, 2, MidpointRounding.AwayFromZero)
                    MMcosteach.Text = ept


                    Dim tot As Double
                    tot = Decimal.Round(ept * qua, 2, MidpointRounding.AwayFromZero)
                    MMtotalcost.Text = tot

                    Status.Text = "Purchased " + qua + " " + MMitem.Text
                    Status.ForeColor = Color.Black
                    MMeaa.Visible = True
                End If



                'AA
                If MMitem.Text = "Gemstones A" Then
                    ' From here on every item has a scroll count of 0. The scroll fields show 0,
                    ' and each item's cost is the currency count times aac alone: Gemstones A with
                    ' aac 0.5 and quantity 2 gives 15000 each and 30000 in total.
                    Dim sq, aaq As Integer
                    sq = 0
                    aaq = 30000

                    Dim totscrollq, totaaq As Integer
                    ' The scroll lines still run, so both scroll fields are overwritten with 0
                    ' instead of keeping figures from an earlier item.
                    totscrollq = sq * qua
                    MMtotalscrollquantity.Text = totscrollq

                    Dim totsc As Integer
                    totsc = scrollcost * totscrollq
                    MMtotalscrollcost.Text = totsc

                    totaaq = aaq * qua
                    MMtotalaaquantity.Text = totaaq

                    Dim totaac As Double
                    totaac = Decimal.Round(aac * totaaq, 2, MidpointRounding.AwayFromZero)
                    MMtotalaacost.Text = totaac

                    Dim ept As Double
                    ept = Decimal.Round(sq * scrollcost + aaq * aac, 2, MidpointRounding.AwayFromZero)
                    MMcosteach.Text = ept


                    Dim tot As Double
                    tot = Decimal.Round(ept * qua, 2, MidpointRounding.AwayFromZero)
                    MMtotalcost.Text = tot

                    Status.Text = "Purchased " + qua + " " + MMitem.Text
                    Status.ForeColor = Color.Black
                    MMgemstoneA.Visible = True
                End If

                If MMitem.Text = "Gemstones S" Then
                    Dim sq, aaq As Integer
                    sq = 0
                    ' Gemstones S uses 100000 currency per item; a quantity of 21475 or more
                    ' overflows the currency count.
                    aaq = 100000

                    Dim totscrollq, totaaq As Integer
                    totscrollq = sq * qua
                    MMtotalscrollquantity.Text = totscrollq

                    Dim totsc As Integer
                    totsc = scrollcost * totscrollq
                    MMtotalscrollcost.Text = totsc

                    totaaq = aaq * qua
                    MMtotalaaquantity.Text = totaaq

                    Dim totaac As Double
                    totaac = Decimal.Round(aac * totaaq, 2, MidpointRounding.AwayFromZero)
                    MMtotalaacost.Text = totaac

                    Dim ept As Double
                    ept = Decimal.Round(sq * scrollcost + aaq * aac, 2, MidpointRounding.AwayFromZero)
                    MMcosteach.Text = ept


                    Dim tot As Double
                    tot = Decimal.Round(ept * qua, 2, MidpointRounding.AwayFromZero)
                    MMtotalcost.Text = tot

                    Status.Text = "Purchased " + qua + " " + MMitem.Text
                    Status.ForeColor = Color.Black
                    MMgemstoneS.Visible = True
                End If

                If MMitem.Text = "Crystals A" Then
                    Dim sq, aaq As Integer
                    sq = 0
                    ' Crystals A uses 15000 currency per item; aac 0.2 with quantity 10 gives 3000
                    ' each and 30000 in total.
                    aaq = 15000

                    Dim totscrollq, totaaq As Integer
                    totscrollq = sq * qua
                    MMtotalscrollquantity.Text = totscrollq

                    Dim totsc As Integer
                    totsc = scrollcost * totscrollq
                    MMtotalscrollcost.Text = totsc

                    totaaq = aaq * qua
                    MMtotalaaquantity.Text = totaaq

                    Dim totaac As Double
                    totaac = Decimal.Round(aac * totaaq, 2, MidpointRounding.AwayFromZero)
                    MMtotalaacost.Text = totaac

                    Dim ept As Double
                    ept = Decimal.Round(sq * scrollcost + aaq * aac, 2, MidpointRounding.AwayFromZero)
                    MMcosteach.Text = ept


                    Dim tot As Double
                    tot = Decimal.Round(ept * qua, 2, MidpointRounding.AwayFromZero)
                    MMtotalcost.Text = tot

                    Status.Text = "Purchased " + qua + " " + MMitem.Text
                    Status.ForeColor = Color.Black
                    MMcrystalA.Visible = True
                End If

                If MMitem.Text = "Crystals S" Then
                    Dim sq, aaq As Integer
                    sq = 0
                    ' Crystals S uses 25000 currency per item, so with aac 0.2 each item costs
                    ' 5000.
                    aaq = 25000

                    Dim totscrollq, totaaq As Integer
                    totscrollq = sq * qua
                    MMtotalscrollquantity.Text = totscrollq

                    Dim totsc As Integer
                    totsc = scrollcost * totscrollq
                    MMtotalscrollcost.Text = totsc

                    totaaq = aaq * qua
                    MMtotalaaquantity.Text = totaaq

                    Dim totaac As Double
                    totaac = Decimal.Round(aac * totaaq, 2, MidpointRounding.AwayFromZero)
                    MMtotalaacost.Text = totaac

                    Dim ept As Double
                    ept = Decimal.Round(sq * scrollcost + aaq * aac, 2, MidpointRounding.AwayFromZero)
                    MMcosteach.Text = ept


                    Dim tot As Double
                    tot = Decimal.Round(ept * qua, 2, MidpointRounding.AwayFromZero)
                    MMtotalcost.Text = tot

                    Status.Text = "Purchased " + qua + " " + MMitem.Text
                    Status.ForeColor = Color.Black
                    MMcrystalS.Visible = True
                End If


                ' The dye item texts have two spaces before each sign, and the comparison needs
                ' them exactly as written.
                If MMitem.Text = "Dye  +1  -1" Then
                    Dim sq, aaq As Integer
                    sq = 0
                    aaq = 60000

                    Dim totscrollq, totaaq As Integer
                    totscrollq = sq * qua
                    MMtotalscrollquantity.Text = totscrollq

                    Dim totsc As Integer
                    totsc = scrollcost * totscrollq
                    MMtotalscrollcost.Text = totsc

                    totaaq = aaq * qua
                    MMtotalaaquantity.Text = totaaq

                    Dim totaac As Double
                    totaac = Decimal.Round(aac * totaaq, 2, MidpointRounding.AwayFromZero)
                    MMtotalaacost.Text = totaac

                    Dim ept As Double
                    ept = Decimal.Round(sq * scrollcost + aaq * aac, 2, MidpointRounding.AwayFromZero)
                    MMcosteach.Text = ept


                    Dim tot As Double
                    tot = Decimal.Round(ept * qua, 2, MidpointRounding.AwayFromZero)
                    MMtotalcost.Text = tot

                    Status.Text = "Purchased " + qua + " " + MMitem.Text
                    Status.ForeColor = Color.Black
                    ' Dye +1 -1 is the only dye that shows MMlowdye; the +2, +3 and +4 dyes all
                    ' show MMhighdye.
                    MMlowdye.Visible = True
                End If

                If MMitem.Text = "Dye  +2  -2" Then
                    Dim sq, aaq As Integer
                    sq = 0
                    aaq = 72000

                    Dim totscrollq, totaaq As Integer
                    totscrollq = sq * qua
                    MMtotalscrollquantity.Text = totscrollq

                    Dim totsc As Integer
                    totsc = scrollcost * totscrollq
                    MMtotalscrollcost.Text = totsc


                    totaaq = aaq * qua
                    MMtotalaaquantity.Text = totaaq

                    Dim totaac As Double
                    totaac = Decimal.Round(aac * totaaq, 2, MidpointRounding.AwayFromZero)
                    MMtotalaacost.Text = totaac

                    Dim ept As Double
                    ept = Decimal.Round(sq * scrollcost + aaq * aac, 2, MidpointRounding.AwayFromZero)
                    MMcosteach.Text = ept


                    Dim tot As Double
                    tot = Decimal.Round(ept * qua, 2, MidpointRounding.AwayFromZero)
                    MMtotalcost.Text = tot

                    Status.Text = "Purchased " + qua + " " + MMitem.Text
                    Status.ForeColor = Color.Black
                    MMhighdye.Visible = True
                End If

                If MMitem.Text = "Dye  +3  -3" Then
                    Dim sq, aaq As Integer
                    sq = 0
                    ' Dye +3 -3 uses 108000 currency per item, so a quantity above 19884 overflows
                    ' the currency count.
                    aaq = 108000

                    Dim totscrollq, totaaq As Integer
                    totscrollq = sq * qua
                    MMtotalscrollquantity.Text = totscrollq

                    Dim totsc As Integer
                    totsc = scrollcost * totscrollq
                    MMtotalscrollcost.Text = totsc


                    totaaq = aaq * qua
                    MMtotalaaquantity.Text = totaaq

                    Dim totaac As Double
                    totaac = Decimal.Round(aac * totaaq, 2, MidpointRounding.AwayFromZero)
                    MMtotalaacost.Text = totaac

                    Dim ept As Double
                    ept = Decimal.Round(sq * scrollcost + aaq * aac, 2, MidpointRounding.AwayFromZero)
                    MMcosteach.Text = ept


                    Dim tot As Double
                    tot = Decimal.Round(ept * qua, 2, MidpointRounding.AwayFromZero)
                    MMtotalcost.Text = tot

                    Status.Text = "Purchased " + qua + " " + MMitem.Text
                    Status.ForeColor = Color.Black
                    MMhighdye.Visible = True
                End If

                If MMitem.Text = "Dye  +4  -4" Then
                    Dim sq, aaq As Integer
                    sq = 0
                    ' Dye +4 -4 uses 174000 currency per item; the currency count overflows from a
                    ' quantity of 12342.
                    aaq = 174000

                    Dim totscrollq, totaaq As Integer
                    totscrollq = sq * qua
                    MMtotalscrollquantity.Text = totscrollq

                    Dim totsc As Integer
                    totsc = scrollcost * totscrollq
                    MMtotalscrollcost.Text = totsc


                    totaaq = aaq * qua
                    MMtotalaaquantity.Text = totaaq

                    Dim totaac As Double
                    totaac = Decimal.Round(aac * totaaq, 2, MidpointRounding.AwayFromZero)
                    MMtotalaacost.Text = totaac

                    Dim ept As Double
                    ept = Decimal.Round(sq * scrollcost + aaq * aac, 2, MidpointRounding.AwayFromZero)
                    MMcosteach.Text = ept


                    Dim tot As Double
                    tot = Decimal.Round(ept * qua, 2, MidpointRounding.AwayFromZero)
                    MMtotalcost.Text = tot

                    Status.Text = "Purchased " + qua + " " + MMitem.Text
                    Status.ForeColor = Color.Black
                    MMhighdye.Visible = True
                End If

                If MMitem.Text = "Blessed Scroll Of Escape" Then
                    Dim sq, aaq As Integer
                    sq = 0
                    ' Blessed Scroll Of Escape uses 150000 currency per item; the currency count
                    ' overflows from a quantity of 14317.
                    aaq = 150000

                    Dim totscrollq, totaaq As Integer
                    totscrollq = sq * qua
                    MMtotalscrollquantity.Text = totscrollq

                    Dim totsc As Integer
                    totsc = scrollcost * totscrollq
                    MMtotalscrollcost.Text = totsc


                    totaaq = aaq * qua
                    MMtotalaaquantity.Text = totaaq

                    Dim totaac As Double
                    totaac = Decimal.Round(aac * totaaq, 2, MidpointRounding.AwayFromZero)
                    MMtotalaacost.Text = totaac

                    Dim ept As Double
                    ept = Decimal.Round(sq * scrollcost + aaq * aac, 2, MidpointRounding.AwayFromZero)
                    MMcosteach.Text = ept


                    Dim tot As Double
                    tot = Decimal.Round(ept * qua, 2, MidpointRounding.AwayFromZero)
                    MMtotalcost.Text = tot

                    Status.Text = "Purchased " + qua + " " + MMitem.Text
                    Status.ForeColor = Color.Black
                    MMbsoe.Visible = True
                End If

                If MMitem.Text = "Blessed Scroll Of Resurrection" Then
                    Dim sq, aaq As Integer
                    sq = 0
                    ' Blessed Scroll Of Resurrection uses 400000 currency per item; a quantity of
                    ' 5369 or more overflows the currency count.
                    aaq = 400000

                    Dim totscrollq, totaaq As Integer
                    totscrollq = sq * qua
                    MMtotalscrollquantity.Text = totscrollq

                    Dim totsc As Integer
                    totsc = scrollcost * totscrollq
                    MMtotalscrollcost.Text = totsc


                    totaaq = aaq * qua
                    MMtotalaaquantity.Text = totaaq

                    Dim totaac As Double
                    totaac = Decimal.Round(aac * totaaq, 2, MidpointRounding.AwayFromZero)
                    MMtotalaacost.Text = totaac

                    Dim ept As Double
                    ept = Decimal.Round(sq * scrollcost + aaq * aac, 2, MidpointRounding.AwayFromZero)
                    MMcosteach.Text = ept

                    Dim tot As Double
                    ' The total is the last field written in each block. If an earlier step raises
                    ' an exception, the fields written before that step already hold new values,
                    ' while the later ones keep their old ones.
                    tot = Decimal.Round(ept * qua, 2, MidpointRounding.AwayFromZero)
                    MMtotalcost.Text = tot

                    Status.Text = "Purchased " + qua + " " + MMitem.Text
                    Status.ForeColor = Color.Black
                    MMbrez.Visible = True
                End If
            End If
        End If
    End Sub

End Class
