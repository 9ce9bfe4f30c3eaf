Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the calculate button. It reads the quantity and the two crystal unit prices, then
    ''' fills TextBox41 down to TextBox36 and Status for the item named in LSweaponANDarmour. Each
    ''' item has its own If rather than an ElseIf chain, so at most one block runs only because the
    ''' names differ. A second block with a repeated name would also run, and its values would
    ''' overwrite the first.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Every assignment from a Text property, and every product with one, converts the string
        ' at run time, so the boxes are checked for numbers before any block runs.
        Dim CrysCount As Long, CostCrys1 As Long, CostCrys2 As Long, Quantity As Double
        Dim Crys1 As Integer, Crys2 As Integer
        ' SumPrise and FinalPrise are Longs, so results past the Integer limit of about 2.1
        ' billion still fit. For example, quantity 1000 of a 1075 and 5375 item at prices 2000 and
        ' 400 gives 2,150,000,000 for each crystal type, a total of 4,300,000,000. FirstCrysPcs
        ' and SecondCrysPcs can stay Integers because each block sets them to a fixed count, and
        ' the largest count in any block is 5375.
        Dim SumPrise As Long, FinalPrise As Long, FirstCrysPcs As Integer, SecondCrysPcs As Integer
        ' Quantity is a Double, so fractional quantities such as 2.5 are accepted. Empty or
        ' non-numeric text counts as 0, so the check below shows its message.
        Quantity = If(IsNumeric(LSQ1.Text), CDbl(LSQ1.Text), 0)

        ' In a single-line If, every statement after the colon belongs to Then, so Exit Sub runs
        ' only when the quantity is below 1, so "0.5" is rejected and "1" passes. Output boxes
        ' keep whatever the previous run wrote.
        If Quantity < 1 Then Status.Text = ("Input Quantity") : Exit Sub
        ' This check runs after the quantity check, so when both the quantity and the prices are
        ' missing, the status asks for the quantity first. OrElse stops at the first box that
        ' fails. Only the form of the text is tested, so a price of 0 passes and makes that
        ' crystal's cost 0. Both prices are required even when the selected name matches no block
        ' further down.
        If Not IsNumeric(LS1stCrystalCost.Text) OrElse Not IsNumeric(LS2ndCrystalCost.Text) Then Status.Text = ("Input Crystal Cost") : Exit Sub

        ' Names are compared exactly, character for character, with the default binary comparison.
        ' Text that matches no block leaves every output box and Status as the last run left them.
        If LSweaponANDarmour.Text = "Akat Long Bow" Then
            ' FirstCrysPcs and SecondCrysPcs are the per-item counts of the two crystal types. In
            ' every block the second is five times the first, e.g. 1075 × 5 = 5375.
            FirstCrysPcs = 1075 : SecondCrysPcs = 5375
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            ' The Double product is rounded into the Long with ties to even. Quantity 1.5 gives
            ' 1.5 × 1075 = 1612.5, stored as 1612.
            CrysCount = (Quantity * FirstCrysPcs)
            ' CrysCount is reused for the second crystal count two lines down, so the first
            ' count must be shown and used before it is overwritten.
            Me.TextBox41.Text = CrysCount
            ' The price text is converted to Double inside the product, so a fractional price such
            ' as 2.5 is used unrounded; only the product is rounded into the Long. For example,
            ' 1000 items need 1,075,000 crystals here, and a price of 2000 gives 2,150,000,000.
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            ' The Long becomes text with no digit grouping, so 2,150,000,000 shows as 2150000000.
            ' If the product above does not fit in a Long, the conversion throws OverflowException
            ' after TextBox41 has been written, and the remaining boxes keep their values from the
            ' previous run.
            Me.TextBox40.Text = CostCrys1
            ' From here on, CrysCount holds the second crystal count.
            CrysCount = (Quantity * SecondCrysPcs)
            ' The second count is worked out from Quantity again, not as five times the rounded
            ' first count. Quantity 1.5 gives 5375 × 1.5 = 8062.5, stored as 8062, whereas 1612 ×
            ' 5 would be 8060.
            Me.TextBox39.Text = CrysCount
            ' This uses the same conversion as the first cost. At a price of 2, the 8062 crystals
            ' from the step above cost 16124.
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            ' The two costs are added as Longs. Dividing by the Double quantity gives a Double,
            ' which is rounded to the nearest Long with ties going to even. Example: quantity 2,
            ' prices 10 and 2 gives 2150 × 10 + 10750 × 2 = 43000, so 21500 each.
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            ' Quantity has already passed the check for at least 1, so this division never divides
            ' by zero. Because the counts were rounded first, the per-item price can drift from
            ' the exact cost of one item. Quantity 1.5 at prices 10 and 2 gives 16120 + 16124 =
            ' 32244, and 32244 / 1.5 = 21496, while a single item at those prices costs 1075 × 10
            ' + 5375 × 2 = 21500.
            Me.TextBox37.Text = FinalPrise
            ' The total is the unrounded sum, not the per-item price times the quantity. With
            ' quantity 3 and a sum of 3001, the screen shows 1000 each and 3001 in total.
            SumPrise = (CostCrys1 + CostCrys2)
            ' TextBox36 is the last box written. Across the block, the boxes run from TextBox41
            ' down in a fixed order: first count, first cost, second count, second cost, per-item
            ' price and total. Any new block must fill them in that same order.
            Me.TextBox36.Text = SumPrise
            ' The quantity is echoed as typed, so "02" shows as "02"; FinalPrise is the rounded
            ' per-item value.
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' Same steps with smaller counts. Quantity 3 gives 156 first crystals and 780 second; with
        ' prices 10 and 2 that is 1560 + 1560 = 3120, or 1040 each.
        If LSweaponANDarmour.Text = "Aquastone Necklace" Then
            FirstCrysPcs = 52 : SecondCrysPcs = 260
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' These counts are half those of Aquastone Necklace, so at equal prices the per-item cost
        ' is half as well.
        If LSweaponANDarmour.Text = "Aquastone Ring" Then
            ' Quantity 2 gives 52 and 260 crystals, which are the per-item counts of one Aquastone
            ' Necklace.
            FirstCrysPcs = 26 : SecondCrysPcs = 130
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' Chain Boots and Reinforced Mithril Gloves both use 32 and 160; keep the two blocks in
        ' step when changing either.
        If LSweaponANDarmour.Text = "Chain Boots" Then
            ' Quantity 5 gives 160 and 800 crystals. At prices 10 and 2 both costs are 1600, so
            ' the total is 3200 and each item costs 640.
            FirstCrysPcs = 32 : SecondCrysPcs = 160
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' The selected text must read exactly "Chain Gaters" for this block to run. Changing the
        ' spelling here alone makes the item produce no output.
        If LSweaponANDarmour.Text = "Chain Gaters" Then
            ' Quantity 2 gives 158 and 790 crystals. At prices 3 and 1 that is 474 + 790 = 1264,
            ' or 632 each.
            FirstCrysPcs = 79 : SecondCrysPcs = 395
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' Chain Mail Shirt uses 127 and 635 crystals, a pair no other block shares. With a
        ' whole-number quantity and prices 10 and 2, the two cost boxes always show the same
        ' amount. This holds because the second count is exactly five times the first and the
        ' second price is one fifth of the first. Quantity 2 gives 254 × 10 = 2540 and 1270 × 2 =
        ' 2540, so the total is 5080 and each item costs 2540.
        If LSweaponANDarmour.Text = "Chain Mail Shirt" Then
            FirstCrysPcs = 127 : SecondCrysPcs = 635
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' 573 and 2865 are shared by Chakram, Crystal Staff, Crystalized Ice Bow, Cursed Dagger,
        ' Flamberge, Orcish Glaive, Silver Axe and Stormbringer. Changing that group's counts means
        ' editing each of those blocks.
        If LSweaponANDarmour.Text = "Chakram" Then
            ' One item at prices 100 and 20 gives 57300 + 57300 = 114600, which is both the
            ' per-item price and the total.
            FirstCrysPcs = 573 : SecondCrysPcs = 2865
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' Quantity 10 gives 3600 and 18000 crystals. At prices of 100 the total is 2,160,000, or
        ' 216,000 each.
        If LSweaponANDarmour.Text = "Composite Armour" Then
            FirstCrysPcs = 360 : SecondCrysPcs = 1800
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' Composite Boots and Mithril Gauntlets both use 62 and 310.
        If LSweaponANDarmour.Text = "Composite Boots" Then
            ' Quantity 5 gives 310 and 1550 crystals. At prices 4 and 1 the total is 1240 + 1550 =
            ' 2790, or 558 each.
            FirstCrysPcs = 62 : SecondCrysPcs = 310
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' This belongs to the 573 and 2865 group listed at Chakram. For the same inputs it always
        ' fills the six boxes with the same values as Chakram, and only the item name in Status
        ' differs.
        If LSweaponANDarmour.Text = "Crystal Staff" Then
            FirstCrysPcs = 573 : SecondCrysPcs = 2865
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' This is another member of the 573 group. Quantity 3 gives 1719 and 8595 crystals. At
        ' prices 2 and 1 that is 3438 + 8595 = 12033, or 4011 each.
        If LSweaponANDarmour.Text = "Crystalized Ice Bow" Then
            FirstCrysPcs = 573 : SecondCrysPcs = 2865
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' With quantity 1.5, both counts land exactly on a half. 859.5 becomes 860 and 4297.5
        ' becomes 4298, each rounded to its even neighbour. Here both round up, while the 1612.5
        ' of Akat Long Bow rounds down.
        If LSweaponANDarmour.Text = "Cursed Dagger" Then
            FirstCrysPcs = 573 : SecondCrysPcs = 2865
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' 1075 and 5375 are shared by Akat Long Bow, Dark Screamer, Fist Blade, Poleaxe, Sage's
        ' Staff, Sword of Delusion and War Axe. These are the largest counts here.
        If LSweaponANDarmour.Text = "Dark Screamer" Then
            ' Quantity 2 gives 2150 and 10750 crystals. With both prices at 1, the total is 12900,
            ' or 6450 each.
            FirstCrysPcs = 1075 : SecondCrysPcs = 5375
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' The name contains an apostrophe, and the comparison needs the same character. A
        ' typographic apostrophe in the selected text would not match.
        If LSweaponANDarmour.Text = "Demon's Stockings" Then
            ' Quantity 2 gives 230 and 1150 crystals. At prices 8 and 2 that is 1840 + 2300 =
            ' 4140, or 2070 each.
            FirstCrysPcs = 115 : SecondCrysPcs = 575
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' As with Demon's Stockings, the apostrophe in the name must match the selected text
        ' exactly. Quantity 2 at prices 3 and 1 gives 368 × 3 = 1104 and 1840 × 1 = 1840, a total
        ' of 2944, or 1472 each.
        If LSweaponANDarmour.Text = "Demon's Tunic" Then
            FirstCrysPcs = 184 : SecondCrysPcs = 920
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' Quantity 5 gives 370 and 1850 crystals. At prices 10 and 1 that is 3700 + 1850 = 5550,
        ' or 1110 each.
        If LSweaponANDarmour.Text = "Earring of Binding" Then
            FirstCrysPcs = 74 : SecondCrysPcs = 370
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' Eldrake has the smallest counts after the two Aquastone items and Chain Boots with
        ' Reinforced Mithril Gloves. Quantity 7 at prices 9 and 4 gives 238 × 9 = 2142 and 1190 ×
        ' 4 = 4760, a total of 6902, or 986 each.
        If LSweaponANDarmour.Text = "Eldrake" Then
            FirstCrysPcs = 34 : SecondCrysPcs = 170
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' This is part of the 1075 group named at Dark Screamer. One item with both prices at 1
        ' fills the boxes with 1075, 1075, 5375, 5375, 6450 and 6450.
        If LSweaponANDarmour.Text = "Fist Blade" Then
            FirstCrysPcs = 1075 : SecondCrysPcs = 5375
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' Quantity 2.5 gives 1432.5 and 7162.5 crystals, stored as 1432 and 7162. With both prices
        ' at 1 the total is 8594. The per-item price 8594 / 2.5 = 3437.6 shows as 3438, yet 3438 ×
        ' 2.5 = 8595 is one more than the total in TextBox36.
        If LSweaponANDarmour.Text = "Flamberge" Then
            FirstCrysPcs = 573 : SecondCrysPcs = 2865
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' Karmian Stockings and Tempered Mithril Gaters both use 59 and 295.
        If LSweaponANDarmour.Text = "Karmian Stockings" Then
            ' Quantity 4 gives 236 and 1180 crystals. At prices 5 and 1 both costs are 1180, so
            ' the total is 2360 and each item costs 590.
            FirstCrysPcs = 59 : SecondCrysPcs = 295
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' Karmian Tunic and Mithril Shirt both use 95 and 475.
        If LSweaponANDarmour.Text = "Karmian Tunic" Then
            ' Quantity 2 gives 190 and 950 crystals. At prices 5 and 1 both costs are 950, for
            ' 1900 in total and 950 each.
            FirstCrysPcs = 95 : SecondCrysPcs = 475
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' This shares 62 and 310 with Composite Boots. Quantity 3 gives 186 and 930 crystals. With
        ' both prices at 2 the total is 372 + 1860 = 2232, or 744 each.
        If LSweaponANDarmour.Text = "Mithril Gauntlets" Then
            FirstCrysPcs = 62 : SecondCrysPcs = 310
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' This shares 95 and 475 with Karmian Tunic. Quantity 3 at prices 7 and 3 gives 285 × 7 =
        ' 1995 and 1425 × 3 = 4275, a total of 6270, or 2090 each.
        If LSweaponANDarmour.Text = "Mithril Shirt" Then
            FirstCrysPcs = 95 : SecondCrysPcs = 475
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' Quantity 4 gives 156 and 780 crystals. At prices 11 and 2 that is 1716 + 1560 = 3276, or
        ' 819 each.
        If LSweaponANDarmour.Text = "Moonstone Earring" Then
            FirstCrysPcs = 39 : SecondCrysPcs = 195
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' A fractional price rounds each cost on its own. One item with both prices at 0.5 gives
        ' 99 × 0.5 = 49.5, stored as 50, and 495 × 0.5 = 247.5, stored as 248. The total is
        ' therefore 298, although 594 crystals at 0.5 come to 297.
        If LSweaponANDarmour.Text = "Necklace of Mermaid" Then
            FirstCrysPcs = 99 : SecondCrysPcs = 495
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' Quantity 10 gives 5730 and 28650 crystals. At prices 1000 and 200, each cost is
        ' 5,730,000, so the total is 11,460,000.
        If LSweaponANDarmour.Text = "Orcish Glaive" Then
            FirstCrysPcs = 573 : SecondCrysPcs = 2865
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' Large quantities stay exact in the Long results. Quantity 100 gives 107500 and 537500
        ' crystals. At prices 10000 and 2000 each cost is 1,075,000,000, so the total of
        ' 2,150,000,000 is past the Integer limit and the per-item price is 21,500,000.
        If LSweaponANDarmour.Text = "Poleaxe" Then
            FirstCrysPcs = 1075 : SecondCrysPcs = 5375
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' This shares 32 and 160 with Chain Boots. One item at prices 10 and 2 gives 320 + 320 =
        ' 640.
        If LSweaponANDarmour.Text = "Reinforced Mithril Gloves" Then
            FirstCrysPcs = 32 : SecondCrysPcs = 160
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' Quantity 2 gives 98 and 490 crystals. At prices 20 and 4 both costs are 1960, so the
        ' total is 3920 and each item costs 1960.
        If LSweaponANDarmour.Text = "Ring of Ages" Then
            FirstCrysPcs = 49 : SecondCrysPcs = 245
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' As with the Demon's items, the apostrophe must match the selected text. This block also
        ' belongs to the 1075 group, so it gives the same boxes as Dark Screamer for the same
        ' inputs.
        If LSweaponANDarmour.Text = "Sage's Staff" Then
            FirstCrysPcs = 1075 : SecondCrysPcs = 5375
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' One item at prices 3 and 1 gives 1719 + 2865 = 4584.
        If LSweaponANDarmour.Text = "Silver Axe" Then
            FirstCrysPcs = 573 : SecondCrysPcs = 2865
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' Quantity 4 gives 2292 and 11460 crystals. At prices 5 and 1 both costs are 11460, so the
        ' total is 22920 and each item costs 5730.
        If LSweaponANDarmour.Text = "Stormbringer" Then
            FirstCrysPcs = 573 : SecondCrysPcs = 2865
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' Quantity 3 gives 3225 and 16125 crystals. With both prices at 1 the total is 19350, or
        ' 6450 each.
        If LSweaponANDarmour.Text = "Sword of Delusion" Then
            FirstCrysPcs = 1075 : SecondCrysPcs = 5375
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' The name must be spelled "Gaters" as written here, while the Theca block further down
        ' expects "Gaiters", so each must match its own combo text. Quantity 2 at prices 6 and 2
        ' gives 118 × 6 = 708 and 590 × 2 = 1180, a total of 1888, or 944 each.
        If LSweaponANDarmour.Text = "Tempered Mithril Gaters" Then
            FirstCrysPcs = 59 : SecondCrysPcs = 295
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' Quantity 4 gives 828 and 4140 crystals. At prices 5 and 1 the total is 4140 + 4140 =
        ' 8280, or 2070 each.
        If LSweaponANDarmour.Text = "Theca Leather Armour" Then
            FirstCrysPcs = 207 : SecondCrysPcs = 1035
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' One item with both prices at 1 gives 129 + 645 = 774.
        If LSweaponANDarmour.Text = "Theca Leather Gaiters" Then
            FirstCrysPcs = 129 : SecondCrysPcs = 645
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' Quantity 3 gives 195 and 975 crystals. At prices 4 and 1 that is 780 + 975 = 1755, or
        ' 585 each.
        If LSweaponANDarmour.Text = "Tower Shield" Then
            FirstCrysPcs = 65 : SecondCrysPcs = 325
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

        ' The counts fit a Long far past Integer range. Quantity 1,000,000 gives 1,075,000,000 and
        ' 5,375,000,000 crystals, and the second count is shown in full in TextBox39.
        If LSweaponANDarmour.Text = "War Axe" Then
            FirstCrysPcs = 1075 : SecondCrysPcs = 5375
            Crys1 = LS1stCrystalCost.Text
            Crys2 = LS2ndCrystalCost.Text
            CrysCount = (Quantity * FirstCrysPcs)
            Me.TextBox41.Text = CrysCount
            CostCrys1 = (CrysCount * LS1stCrystalCost.Text)
            Me.TextBox40.Text = CostCrys1
            CrysCount = (Quantity * SecondCrysPcs)
            Me.TextBox39.Text = CrysCount
            CostCrys2 = (CrysCount * LS2ndCrystalCost.Text)
            Me.TextBox38.Text = CostCrys2
            FinalPrise = ((CostCrys1 + CostCrys2) / Quantity)
            Me.TextBox37.Text = FinalPrise
            SumPrise = (CostCrys1 + CostCrys2)
            Me.TextBox36.Text = SumPrise
            Status.Text = "Purchased " & LSQ1.Text & " " & LSweaponANDarmour.Text & " for " & FinalPrise & "a each"
        End If

    End Sub

End Class
