Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the calculate button. It hides the pictures and resets the status, checks the inputs
    ''' in a fixed order, then runs the one branch that matches SCgrade.Text and SCtype.Text. That
    ''' branch writes the ore, crystal, cost and created totals, the cost per shot, a status line
    ''' and one picture. A final check runs after the branches in crystals mode. Values move between
    ''' text and numbers through implicit Visual Basic conversions, which compile only with Option
    ''' Strict Off, so turning that option on would reject most of these lines.
    ''' </summary>
    Private Sub SCcalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SCcalculate.Click


        ' Hides every result picture so that only the one for this click's grade and type can be
        ' shown.
        SCDSS.Visible = False
        ' The five Soul Shot pictures come first. Each one is made visible again only at the end
        ' of its own grade's branch, so a failed check leaves all of them hidden.
        SCCSS.Visible = False
        SCBSS.Visible = False
        SCASS.Visible = False
        SCSSS.Visible = False
        ' SCDSPS through SCSSPS are shown by the five Spirit Shot branches, for grades D, C, B, A
        ' and S in that order.
        SCDSPS.Visible = False
        SCCSPS.Visible = False
        SCBSPS.Visible = False
        SCASPS.Visible = False
        SCSSPS.Visible = False
        ' SCDBSPS through SCSBSPS are shown by the Blessed Spirit Shot branches in the same grade
        ' order. A new grade or type needs a reset here as well as its own branch below.
        SCDBSPS.Visible = False
        SCCBSPS.Visible = False
        SCBBSPS.Visible = False
        SCABSPS.Visible = False
        SCSBSPS.Visible = False
        ' Undoes the red highlight the crystal check may have set on the previous click.
        SCmultiplyer.ForeColor = Color.Black
        ' Emptied first so that any message left after this click was written during this click.
        Status.Text = ""
        ' Black is restored here because each failure path below turns the status red and no other
        ' line sets it back.
        Status.ForeColor = Color.Black

        ' Checked in this order, so only the first missing input is reported.
        If SCgrade.Text = "" Then
            ' Any non-empty grade passes this test. A calculation runs only when the text is
            ' exactly D, C, B, A or S and a matching type is chosen.
            Status.Text = "Select Shot Grade"
            Status.ForeColor = Color.Red
        ElseIf SCtype.Text = "" Then
            ' The type must equal "Soul Shot", "Spirit Shot" or "Blessed Spirit Shot" exactly,
            ' including case and spacing, to reach one of the branches.
            Status.Text = "Select Shot Type"
            Status.ForeColor = Color.Red
        ElseIf Not IsNumeric(SCmultiplyer.Text) OrElse SCmultiplyer.Text < 1 Then
            ' The message reuses the mode label, so in shots mode it reads "Fill in Number of
            ' Shots".
            Status.Text = "Fill in " & Label1.Text
            Status.ForeColor = Color.Red
        ElseIf Not IsNumeric(SCorecost.Text) OrElse Not IsNumeric(SCcrystalcost.Text) OrElse Not IsNumeric(SCcraftcost.Text) Then
            Status.Text = "Fill in Costs"
            Status.ForeColor = Color.Red
        Else
            ' Each grade and type pair has its own branch running the same three-mode calculation.
            ' Only count, ore, itemneeded, the shots-per-craft literals and the picture shown
            ' differ, so a formula change must be repeated in all fifteen branches. A pair with no
            ' branch runs no calculation and leaves the status blank.
            If SCgrade.Text = "D" And SCtype.Text = "Soul Shot" Then
                ' All working values are Integer, so every Double quotient is rounded on
                ' assignment. Totals must fit in Integer (at most 2,147,483,647). For example,
                ' 1,000,000 B-grade soul shot crafts at an ore price of 100 already needs
                ' 5,400,000,000 for ore alone.
                Dim count As Integer
                Dim ore As Integer
                Dim oreneeded As Integer
                ' Set in crystals and shots modes only. Crafts mode keeps its craft count in
                ' itemneeded instead, so the modes derive ore and crystals from different
                ' variables.
                Dim craftsneeded As Integer
                Dim crystalsneeded As Integer
                Dim itemneeded As Integer
                Dim totalcreated As Integer
                ' The sum of ore, crystals and one craftcost per craft, computed separately inside
                ' each mode block.
                Dim totalcost As Integer
                ' Derived after the mode blocks from per-craft figures only, so it is the same
                ' whatever quantity or mode is chosen.
                Dim costpershot As Integer
                ' The three price variables are filled once per click and read by every mode block
                ' and by the cost per shot.
                Dim orecost As Integer
                Dim craftcost As Integer
                Dim crystalcost As Integer
                ' As the mode blocks use them: count is crystals per craft, ore is ore per craft,
                ' and itemneeded is the shots one craft yields.
                count = 1
                ' Ore per craft. It multiplies into oreneeded in all three modes and appears once
                ' in costpershot.
                ore = 3
                itemneeded = 156
                ' Prices must be numeric text. The assignment converts and rounds them to Integer,
                ' so "12.5" becomes 12.
                orecost = SCorecost.Text
                ' These conversions run before any mode block. The IsNumeric checks above are what
                ' keep non-numeric text out of these three assignments.
                crystalcost = SCcrystalcost.Text
                craftcost = SCcraftcost.Text
                ' Label1.Text selects the mode and must equal one of the three strings exactly.
                ' When none matches, the outputs keep their previous values.
                If Label1.Text = "Number of Crystals" Then
                    ' With count 1 the division leaves the entry unchanged, except that a
                    ' fractional entry is rounded with halves going to the even number. So 2.5
                    ' gives 2 crafts and 3.5 gives 4.
                    craftsneeded = SCmultiplyer.Text / count
                    ' 10 crafts at 3 ore each need 30 ore.
                    oreneeded = craftsneeded * ore
                    ' Display only. Nothing later reads this box, unlike SCtotalcrystalsneeded and
                    ' SCtotalcreated.
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = craftsneeded * count
                    ' The check after the branches reads this box back. With count 1 and a whole
                    ' entry it equals the entry, so that check stays quiet.
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    ' craftcost is charged once per craft. For example, 10 crystals with ore 50,
                    ' crystal 100 and craft 200 gives 30*50 + 10*100 + 10*200 = 4500, for 1560 shots.
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = craftsneeded * itemneeded
                    ' itemneeded still holds the yield at this point. Only the crafts block
                    ' reassigns it, and that block cannot run in the same click as this one.
                    SCtotalcreated.Text = totalcreated
                    ' The output text is read back as a number here. This only stops when the
                    ' crystal count rounds to zero crafts. With count 1 the earlier check for
                    ' values below 1 already excludes that.
                    If SCtotalcreated.Text < itemneeded Then
                        Status.ForeColor = Color.Red
                        Status.Text = "Crystal count not valid (need 2 crystals per craft)"
                        ' Leaving here skips the cost per shot, the "Created" status, the picture
                        ' and the check after the branches. The totals written above stay on
                        ' screen, and SCcostpershot keeps its earlier value.
                        Exit Sub
                    End If
                End If
                ' This is a separate If rather than an ElseIf. Label1.Text holds one value at a
                ' time, so at most one of the three blocks runs per click.
                If Label1.Text = "Number of Crafts" Then
                    ' From here on itemneeded holds the craft count, not the shots per craft. That
                    ' is why the yield appears as the literal 156 below and in costpershot, and
                    ' those literals must stay equal to the value set before the mode blocks.
                    itemneeded = SCmultiplyer.Text
                    ' Ore and crystals scale straight from the craft count: 10 crafts need 30 ore
                    ' and 10 crystals.
                    oreneeded = itemneeded * ore
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = itemneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    ' The same formula as the other modes, with itemneeded as the craft count. For
                    ' example, 4 crafts at ore 20, crystal 80 and craft 150 cost 12*20 + 4*80 +
                    ' 4*150 = 240 + 320 + 600 = 1160.
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * itemneeded)
                    SCtotalcost.Text = totalcost
                    ' For example, 10 crafts give 1560 shots.
                    totalcreated = itemneeded * 156
                    ' No minimum test is needed in this mode. The earlier check keeps the entry at
                    ' 1 or more, which rounds to at least one craft, so at least 156 shots are
                    ' reported.
                    SCtotalcreated.Text = totalcreated
                End If
                ' In this branch, only this mode's division can round a valid entry down to zero
                ' crafts, which is why it alone has a minimum test.
                If Label1.Text = "Number of Shots" Then
                    ' The Double quotient is rounded to the nearest whole craft on assignment, so
                    ' output can land above or below the request. For example, 1000 shots gives
                    ' 6.41, which becomes 6 crafts, 936 shots and 18 ore. 250 shots gives 1.60,
                    ' which becomes 2 crafts and 312 shots.
                    craftsneeded = SCmultiplyer.Text / 156
                    ' 1000 shots give 6 crafts and 6 * 3 = 18 ore.
                    oreneeded = ore * craftsneeded
                    SCtotaloreneeded.Text = oreneeded
                    ' Crafts are copied straight into crystals because count is 1 here. The
                    ' blessed branches multiply by count on this line, and this line would need
                    ' the same if count changed.
                    crystalsneeded = craftsneeded
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    ' craftcost is charged once per craft here as well.
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    ' Multiplying back by the yield gives the shots actually made, which is 936
                    ' for the 1000 requested in the trace above.
                    totalcreated = craftsneeded * 156
                    SCtotalcreated.Text = totalcreated
                    ' This compares the raw request, not the rounded craft count. So 100 shots,
                    ' which would round to 1 craft, is still refused. The outputs above are
                    ' already written at this point, which is why they are zeroed below.
                    If SCmultiplyer.Text < 156 Then
                        Status.ForeColor = Color.Red
                        ' The number appended is this branch's yield, the same literal as in the
                        ' test just above, so the two must change together.
                        Status.Text = "Minimum Craft Ammount is " & 156
                        ' Zeroes the figures written above so a refused request does not show
                        ' partial totals.
                        SCtotaloreneeded.Text = 0
                        SCtotalcrystalsneeded.Text = 0
                        SCtotalcost.Text = 0
                        SCtotalcreated.Text = 0
                        ' Unlike the crystals exit above, this exit leaves zeros on screen rather
                        ' than figures, though SCcostpershot still keeps its earlier value.
                        Exit Sub
                    End If
                End If
                ' Spreads the cost of one craft over the shots that craft yields, so it does not
                ' depend on the quantity entered. The result is rounded to whole units. With
                ' crystal 100, ore 50 and craft 200: (1*100 + 3*50 + 200) / 156 = 2.88, shown as
                ' 3.
                costpershot = ((count * crystalcost) + (ore * orecost) + craftcost) / 156
                ' Written in every mode, and also when Label1.Text matched none of them, because
                ' it does not depend on the mode blocks.
                SCcostpershot.Text = costpershot
                ' Reports the shots actually produced after crafts were rounded, which can differ
                ' from the number entered.
                Status.Text = "Created " & SCtotalcreated.Text & " " & SCgrade.Text & " Grade " & SCtype.Text
                ' Reached only when no check exited early, so only a completed result shows its
                ' picture.
                SCDSS.Visible = True
            ElseIf SCgrade.Text = "C" And SCtype.Text = "Soul Shot" Then


                ' These locals are scoped to this branch and start at zero on each click, so
                ' nothing carries over from another branch or an earlier run.
                Dim count As Integer
                Dim ore As Integer
                Dim oreneeded As Integer
                Dim craftsneeded As Integer
                Dim crystalsneeded As Integer
                Dim itemneeded As Integer
                Dim totalcreated As Integer
                Dim totalcost As Integer
                Dim costpershot As Integer
                Dim orecost As Integer
                Dim craftcost As Integer
                Dim crystalcost As Integer
                ' C-grade soul shot uses 15 ore per craft and 476 shots per craft. The literal 476
                ' in the blocks below must match.
                count = 1
                ' 15 ore per craft, so 4 crafts need 60 ore.
                ore = 15
                itemneeded = 476
                orecost = SCorecost.Text
                crystalcost = SCcrystalcost.Text
                craftcost = SCcraftcost.Text
                If Label1.Text = "Number of Crystals" Then
                    ' 4 crystals give 4 crafts, 60 ore, 4 crystals used and 4 * 476 = 1904 shots.
                    craftsneeded = SCmultiplyer.Text / count
                    oreneeded = craftsneeded * ore
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = craftsneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    ' With ore 50, crystal 100 and craft 200, those 4 crafts cost 3000 + 400 + 800
                    ' = 4200.
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = craftsneeded * itemneeded
                    SCtotalcreated.Text = totalcreated
                    ' This cannot fire here, for the same reason as in the D branch: count 1 and
                    ' an entry of at least 1 always give at least one craft.
                    If SCtotalcreated.Text < itemneeded Then
                        Status.ForeColor = Color.Red
                        Status.Text = "Crystal count not valid (need 2 crystals per craft)"
                        Exit Sub
                    End If
                End If
                If Label1.Text = "Number of Crafts" Then
                    ' A fractional entry is rounded here too. 2.5 crafts becomes 2, giving 30 ore,
                    ' 2 crystals and 952 shots.
                    itemneeded = SCmultiplyer.Text
                    oreneeded = itemneeded * ore
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = itemneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * itemneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = itemneeded * 476
                    SCtotalcreated.Text = totalcreated
                End If
                If Label1.Text = "Number of Shots" Then
                    ' 1000 shots give 2.10, so 2 crafts, 30 ore, 2 crystals and 952 shots. 1190
                    ' shots give exactly 2.5, which rounds to the even 2, so again 952 shots, well
                    ' under the request.
                    craftsneeded = SCmultiplyer.Text / 476
                    oreneeded = ore * craftsneeded
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = craftsneeded
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = craftsneeded * 476
                    SCtotalcreated.Text = totalcreated
                    ' The test uses the entry as typed, so 475 shots are refused even though they
                    ' would round to 1 craft.
                    If SCmultiplyer.Text < 476 Then
                        Status.ForeColor = Color.Red
                        Status.Text = "Minimum Craft Ammount is " & 476
                        SCtotaloreneeded.Text = 0
                        SCtotalcrystalsneeded.Text = 0
                        SCtotalcost.Text = 0
                        SCtotalcreated.Text = 0
                        Exit Sub
                    End If
                End If
                ' With crystal 100, ore 50 and craft 200: (100 + 750 + 200) / 476 = 2.21, shown as
                ' 2.
                costpershot = ((count * crystalcost) + (ore * orecost) + craftcost) / 476
                SCcostpershot.Text = costpershot
                ' SCtotalcreated.Text is read back here, so the status reports what the mode block
                ' wrote. If no mode matched, it shows the figure from an earlier click.
                Status.Text = "Created " & SCtotalcreated.Text & " " & SCgrade.Text & " Grade " & SCtype.Text
                SCCSS.Visible = True
            ElseIf SCgrade.Text = "B" And SCtype.Text = "Soul Shot" Then
                Dim count As Integer
                Dim ore As Integer
                Dim oreneeded As Integer
                Dim craftsneeded As Integer
                Dim crystalsneeded As Integer
                Dim itemneeded As Integer
                Dim totalcreated As Integer
                Dim totalcost As Integer
                Dim costpershot As Integer
                Dim orecost As Integer
                Dim craftcost As Integer
                Dim crystalcost As Integer
                ' B-grade soul shot uses 54 ore per craft and 450 shots per craft. The literal 450
                ' below must match.
                count = 1
                ' 54 ore per craft is the largest ore figure among the Soul Shot branches, so
                ' totals grow fastest here.
                ore = 54
                itemneeded = 450
                orecost = SCorecost.Text
                crystalcost = SCcrystalcost.Text
                craftcost = SCcraftcost.Text
                If Label1.Text = "Number of Crystals" Then
                    ' 3 crystals give 3 crafts, 162 ore and 1350 shots.
                    craftsneeded = SCmultiplyer.Text / count
                    oreneeded = craftsneeded * ore
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = craftsneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = craftsneeded * itemneeded
                    SCtotalcreated.Text = totalcreated
                    If SCtotalcreated.Text < itemneeded Then
                        Status.ForeColor = Color.Red
                        Status.Text = "Crystal count not valid (need 2 crystals per craft)"
                        Exit Sub
                    End If
                End If
                If Label1.Text = "Number of Crafts" Then
                    ' 3 crafts need 162 ore and 3 crystals. At ore 50, crystal 100 and craft 200
                    ' the cost is 8100 + 300 + 600 = 9000, for 1350 shots.
                    itemneeded = SCmultiplyer.Text
                    oreneeded = itemneeded * ore
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = itemneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * itemneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = itemneeded * 450
                    SCtotalcreated.Text = totalcreated
                End If
                If Label1.Text = "Number of Shots" Then
                    ' 1000 shots give 2.22, so 2 crafts, 108 ore and 900 shots. 675 shots give
                    ' exactly 1.5, which rounds to 2 crafts and also 900 shots.
                    craftsneeded = SCmultiplyer.Text / 450
                    oreneeded = ore * craftsneeded
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = craftsneeded
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = craftsneeded * 450
                    SCtotalcreated.Text = totalcreated
                    ' The entry is compared as a number, so 449 is refused and 450 passes with
                    ' exactly one craft.
                    If SCmultiplyer.Text < 450 Then
                        Status.ForeColor = Color.Red
                        Status.Text = "Minimum Craft Ammount is " & 450
                        SCtotaloreneeded.Text = 0
                        SCtotalcrystalsneeded.Text = 0
                        SCtotalcost.Text = 0
                        SCtotalcreated.Text = 0
                        Exit Sub
                    End If
                End If
                ' With crystal 100, ore 50 and craft 200: (100 + 2700 + 200) / 450 = 6.67, shown
                ' as 7.
                costpershot = ((count * crystalcost) + (ore * orecost) + craftcost) / 450
                SCcostpershot.Text = costpershot
                Status.Text = "Created " & SCtotalcreated.Text & " " & SCgrade.Text & " Grade " & SCtype.Text
                SCBSS.Visible = True
            ElseIf SCgrade.Text = "A" And SCtype.Text = "Soul Shot" Then
                Dim count As Integer
                Dim ore As Integer
                Dim oreneeded As Integer
                Dim craftsneeded As Integer
                Dim crystalsneeded As Integer
                Dim itemneeded As Integer
                Dim totalcreated As Integer
                Dim totalcost As Integer
                Dim costpershot As Integer
                Dim orecost As Integer
                Dim craftcost As Integer
                Dim crystalcost As Integer
                ' A-grade soul shot uses 36 ore per craft and 300 shots per craft. The literal 300
                ' below must match.
                count = 1
                ' 36 ore per craft, so 5 crafts need 180 ore.
                ore = 36
                itemneeded = 300
                orecost = SCorecost.Text
                crystalcost = SCcrystalcost.Text
                craftcost = SCcraftcost.Text
                If Label1.Text = "Number of Crystals" Then
                    ' 5 crystals give 5 crafts, 180 ore and 1500 shots.
                    craftsneeded = SCmultiplyer.Text / count
                    oreneeded = craftsneeded * ore
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = craftsneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = craftsneeded * itemneeded
                    SCtotalcreated.Text = totalcreated
                    If SCtotalcreated.Text < itemneeded Then
                        Status.ForeColor = Color.Red
                        Status.Text = "Crystal count not valid (need 2 crystals per craft)"
                        Exit Sub
                    End If
                End If
                If Label1.Text = "Number of Crafts" Then
                    ' 4 crafts need 144 ore and 4 crystals and make 1200 shots.
                    itemneeded = SCmultiplyer.Text
                    oreneeded = itemneeded * ore
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = itemneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * itemneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = itemneeded * 300
                    SCtotalcreated.Text = totalcreated
                End If
                If Label1.Text = "Number of Shots" Then
                    ' Halves round to the even number. 750 shots give 2.5, so 2 crafts, 72 ore and
                    ' 600 shots. 1050 shots give 3.5, so 4 crafts, 144 ore and 1200 shots.
                    craftsneeded = SCmultiplyer.Text / 300
                    oreneeded = ore * craftsneeded
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = craftsneeded
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = craftsneeded * 300
                    SCtotalcreated.Text = totalcreated
                    ' 299 shots are refused here and 300 is the smallest entry that passes.
                    If SCmultiplyer.Text < 300 Then
                        Status.ForeColor = Color.Red
                        Status.Text = "Minimum Craft Ammount is " & 300
                        SCtotaloreneeded.Text = 0
                        SCtotalcrystalsneeded.Text = 0
                        SCtotalcost.Text = 0
                        SCtotalcreated.Text = 0
                        Exit Sub
                    End If
                End If
                ' (100 + 1800 + 200) / 300 = 7 exactly, so nothing is lost to rounding with these
                ' prices.
                costpershot = ((count * crystalcost) + (ore * orecost) + craftcost) / 300
                SCcostpershot.Text = costpershot
                Status.Text = "Created " & SCtotalcreated.Text & " " & SCgrade.Text & " Grade " & SCtype.Text
                SCASS.Visible = True
            ElseIf SCgrade.Text = "S" And SCtype.Text = "Soul Shot" Then
                Dim count As Integer
                Dim ore As Integer
                Dim oreneeded As Integer
                Dim craftsneeded As Integer
                Dim crystalsneeded As Integer
                Dim itemneeded As Integer
                Dim totalcreated As Integer
                Dim totalcost As Integer
                Dim costpershot As Integer
                Dim orecost As Integer
                Dim craftcost As Integer
                Dim crystalcost As Integer
                ' S-grade soul shot uses 40 ore per craft and 350 shots per craft. The literal 350
                ' below must match.
                count = 1
                ' 40 ore per craft, so 2 crafts need 80 ore.
                ore = 40
                itemneeded = 350
                orecost = SCorecost.Text
                crystalcost = SCcrystalcost.Text
                craftcost = SCcraftcost.Text
                If Label1.Text = "Number of Crystals" Then
                    ' 3 crystals give 3 crafts, 120 ore and 1050 shots.
                    craftsneeded = SCmultiplyer.Text / count
                    oreneeded = craftsneeded * ore
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = craftsneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = craftsneeded * itemneeded
                    SCtotalcreated.Text = totalcreated
                    If SCtotalcreated.Text < itemneeded Then
                        Status.ForeColor = Color.Red
                        Status.Text = "Crystal count not valid (need 2 crystals per craft)"
                        Exit Sub
                    End If
                End If
                If Label1.Text = "Number of Crafts" Then
                    ' 2 crafts need 80 ore and 2 crystals and make 700 shots. At ore 50, crystal
                    ' 100 and craft 200 the cost is 4000 + 200 + 400 = 4600.
                    itemneeded = SCmultiplyer.Text
                    oreneeded = itemneeded * ore
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = itemneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * itemneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = itemneeded * 350
                    SCtotalcreated.Text = totalcreated
                End If
                If Label1.Text = "Number of Shots" Then
                    ' 1000 shots give 2.86, which rounds up to 3 crafts, 120 ore and 1050 shots,
                    ' more than requested.
                    craftsneeded = SCmultiplyer.Text / 350
                    oreneeded = ore * craftsneeded
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = craftsneeded
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = craftsneeded * 350
                    SCtotalcreated.Text = totalcreated
                    ' 349 shots are refused and 350 passes with one craft.
                    If SCmultiplyer.Text < 350 Then
                        Status.ForeColor = Color.Red
                        Status.Text = "Minimum Craft Ammount is " & 350
                        SCtotaloreneeded.Text = 0
                        SCtotalcrystalsneeded.Text = 0
                        SCtotalcost.Text = 0
                        SCtotalcreated.Text = 0
                        Exit Sub
                    End If
                End If
                ' (100 + 2000 + 200) / 350 = 6.57, shown as 7.
                costpershot = ((count * crystalcost) + (ore * orecost) + craftcost) / 350
                SCcostpershot.Text = costpershot
                Status.Text = "Created " & SCtotalcreated.Text & " " & SCgrade.Text & " Grade " & SCtype.Text
                SCSSS.Visible = True
                'SPIRIT SHOT
            ElseIf SCgrade.Text = "D" And SCtype.Text = "Spirit Shot" Then
                Dim count As Integer
                Dim ore As Integer
                Dim oreneeded As Integer
                Dim craftsneeded As Integer
                Dim crystalsneeded As Integer
                Dim itemneeded As Integer
                Dim totalcreated As Integer
                Dim totalcost As Integer
                Dim costpershot As Integer
                Dim orecost As Integer
                Dim craftcost As Integer
                Dim crystalcost As Integer
                ' D-grade spirit shot uses 3 ore per craft and 100 shots per craft. The literal
                ' 100 below must match.
                count = 1
                ' The same 3 ore per craft as the D Soul Shot branch, but the yield here is 100
                ' rather than 156.
                ore = 3
                itemneeded = 100
                orecost = SCorecost.Text
                crystalcost = SCcrystalcost.Text
                craftcost = SCcraftcost.Text
                If Label1.Text = "Number of Crystals" Then
                    ' 4 crystals give 4 crafts, 12 ore and 400 shots.
                    craftsneeded = SCmultiplyer.Text / count
                    oreneeded = craftsneeded * ore
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = craftsneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = craftsneeded * itemneeded
                    SCtotalcreated.Text = totalcreated
                    If SCtotalcreated.Text < itemneeded Then
                        Status.ForeColor = Color.Red
                        Status.Text = "Crystal count not valid (need 2 crystals per craft)"
                        Exit Sub
                    End If
                End If
                If Label1.Text = "Number of Crafts" Then
                    ' 7 crafts need 21 ore and 7 crystals and make 700 shots.
                    itemneeded = SCmultiplyer.Text
                    oreneeded = itemneeded * ore
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = itemneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * itemneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = itemneeded * 100
                    SCtotalcreated.Text = totalcreated
                End If
                If Label1.Text = "Number of Shots" Then
                    ' 250 shots give 2.5, which rounds to 2 crafts, 6 ore and 200 shots. 350 shots
                    ' give 3.5, which rounds to 4 crafts, 12 ore and 400 shots.
                    craftsneeded = SCmultiplyer.Text / 100
                    oreneeded = ore * craftsneeded
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = craftsneeded
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = craftsneeded * 100
                    SCtotalcreated.Text = totalcreated
                    ' 99 shots are refused and 100 passes with one craft.
                    If SCmultiplyer.Text < 100 Then
                        Status.ForeColor = Color.Red
                        Status.Text = "Minimum Craft Ammount is " & 100
                        SCtotaloreneeded.Text = 0
                        SCtotalcrystalsneeded.Text = 0
                        SCtotalcost.Text = 0
                        SCtotalcreated.Text = 0
                        Exit Sub
                    End If
                End If
                ' (100 + 150 + 200) / 100 = 4.5, which rounds to the even 4, so the shown cost is
                ' just below the exact share.
                costpershot = ((count * crystalcost) + (ore * orecost) + craftcost) / 100
                SCcostpershot.Text = costpershot
                Status.Text = "Created " & SCtotalcreated.Text & " " & SCgrade.Text & " Grade " & SCtype.Text
                SCDSPS.Visible = True
            ElseIf SCgrade.Text = "C" And SCtype.Text = "Spirit Shot" Then


                Dim count As Integer
                Dim ore As Integer
                Dim oreneeded As Integer
                Dim craftsneeded As Integer
                Dim crystalsneeded As Integer
                Dim itemneeded As Integer
                Dim totalcreated As Integer
                Dim totalcost As Integer
                Dim costpershot As Integer
                Dim orecost As Integer
                Dim craftcost As Integer
                Dim crystalcost As Integer
                ' C-grade spirit shot uses 10 ore per craft and 200 shots per craft. The literal
                ' 200 below must match.
                count = 1
                ' 10 ore per craft, so 3 crafts need 30 ore.
                ore = 10
                itemneeded = 200
                orecost = SCorecost.Text
                crystalcost = SCcrystalcost.Text
                craftcost = SCcraftcost.Text
                If Label1.Text = "Number of Crystals" Then
                    ' 3 crystals give 3 crafts, 30 ore and 600 shots.
                    craftsneeded = SCmultiplyer.Text / count
                    oreneeded = craftsneeded * ore
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = craftsneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = craftsneeded * itemneeded
                    SCtotalcreated.Text = totalcreated
                    If SCtotalcreated.Text < itemneeded Then
                        Status.ForeColor = Color.Red
                        Status.Text = "Crystal count not valid (need 2 crystals per craft)"
                        Exit Sub
                    End If
                End If
                If Label1.Text = "Number of Crafts" Then
                    itemneeded = SCmultiplyer.Text
                    oreneeded = itemneeded * ore
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = itemneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    ' 3 crafts at ore 50, crystal 100 and craft 200 cost 1500 + 300 + 600 = 2400,
                    ' for 600 shots.
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * itemneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = itemneeded * 200
                    SCtotalcreated.Text = totalcreated
                End If
                If Label1.Text = "Number of Shots" Then
                    ' 500 shots give 2.5, which rounds to 2 crafts, 20 ore and 400 shots.
                    craftsneeded = SCmultiplyer.Text / 200
                    oreneeded = ore * craftsneeded
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = craftsneeded
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = craftsneeded * 200
                    SCtotalcreated.Text = totalcreated
                    ' 199 shots are refused and 200 passes with one craft.
                    If SCmultiplyer.Text < 200 Then
                        Status.ForeColor = Color.Red
                        Status.Text = "Minimum Craft Ammount is " & 200
                        SCtotaloreneeded.Text = 0
                        SCtotalcrystalsneeded.Text = 0
                        SCtotalcost.Text = 0
                        SCtotalcreated.Text = 0
                        Exit Sub
                    End If
                End If
                ' (100 + 500 + 200) / 200 = 4 exactly.
                costpershot = ((count * crystalcost) + (ore * orecost) + craftcost) / 200
                SCcostpershot.Text = costpershot
                Status.Text = "Created " & SCtotalcreated.Text & " " & SCgrade.Text & " Grade " & SCtype.Text
                SCCSPS.Visible = True
            ElseIf SCgrade.Text = "B" And SCtype.Text = "Spirit Shot" Then
                Dim count As Integer
                Dim ore As Integer
                Dim oreneeded As Integer
                Dim craftsneeded As Integer
                Dim crystalsneeded As Integer
                Dim itemneeded As Integer
                Dim totalcreated As Integer
                Dim totalcost As Integer
                Dim costpershot As Integer
                Dim orecost As Integer
                Dim craftcost As Integer
                Dim crystalcost As Integer
                ' B-grade spirit shot uses 15 ore per craft and 150 shots per craft. The literal
                ' 150 below must match.
                count = 1
                ore = 15
                itemneeded = 150
                orecost = SCorecost.Text
                crystalcost = SCcrystalcost.Text
                craftcost = SCcraftcost.Text
                If Label1.Text = "Number of Crystals" Then
                    ' 4 crystals give 4 crafts, 60 ore and 600 shots.
                    craftsneeded = SCmultiplyer.Text / count
                    oreneeded = craftsneeded * ore
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = craftsneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = craftsneeded * itemneeded
                    SCtotalcreated.Text = totalcreated
                    If SCtotalcreated.Text < itemneeded Then
                        Status.ForeColor = Color.Red
                        Status.Text = "Crystal count not valid (need 2 crystals per craft)"
                        Exit Sub
                    End If
                End If
                If Label1.Text = "Number of Crafts" Then
                    ' 2 crafts need 30 ore and 2 crystals and make 300 shots. At ore 50, crystal
                    ' 100 and craft 200 the cost is 1500 + 200 + 400 = 2100.
                    itemneeded = SCmultiplyer.Text
                    oreneeded = itemneeded * ore
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = itemneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * itemneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = itemneeded * 150
                    SCtotalcreated.Text = totalcreated
                End If
                If Label1.Text = "Number of Shots" Then
                    ' 1000 shots give 6.67, which rounds up to 7 crafts, 105 ore and 1050 shots.
                    craftsneeded = SCmultiplyer.Text / 150
                    oreneeded = ore * craftsneeded
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = craftsneeded
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = craftsneeded * 150
                    SCtotalcreated.Text = totalcreated
                    ' 149 shots are refused and 150 passes with one craft.
                    If SCmultiplyer.Text < 150 Then
                        Status.ForeColor = Color.Red
                        Status.Text = "Minimum Craft Ammount is " & 150
                        SCtotaloreneeded.Text = 0
                        SCtotalcrystalsneeded.Text = 0
                        SCtotalcost.Text = 0
                        SCtotalcreated.Text = 0
                        Exit Sub
                    End If
                End If
                ' (100 + 750 + 200) / 150 = 7 exactly.
                costpershot = ((count * crystalcost) + (ore * orecost) + craftcost) / 150
                SCcostpershot.Text = costpershot
                Status.Text = "Created " & SCtotalcreated.Text & " " & SCgrade.Text & " Grade " & SCtype.Text
                SCBSPS.Visible = True
            ElseIf SCgrade.Text = "A" And SCtype.Text = "Spirit Shot" Then
                Dim count As Integer
                Dim ore As Integer
                Dim oreneeded As Integer
                Dim craftsneeded As Integer
                Dim crystalsneeded As Integer
                Dim itemneeded As Integer
                Dim totalcreated As Integer
                Dim totalcost As Integer
                Dim costpershot As Integer
                Dim orecost As Integer
                Dim craftcost As Integer
                Dim crystalcost As Integer
                ' A-grade spirit shot uses 22 ore per craft and 200 shots per craft. The literal
                ' 200 below must match.
                count = 1
                ' 22 ore per craft, so 5 crafts need 110 ore.
                ore = 22
                itemneeded = 200
                orecost = SCorecost.Text
                crystalcost = SCcrystalcost.Text
                craftcost = SCcraftcost.Text
                If Label1.Text = "Number of Crystals" Then
                    ' 5 crystals give 5 crafts, 110 ore and 1000 shots.
                    craftsneeded = SCmultiplyer.Text / count
                    oreneeded = craftsneeded * ore
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = craftsneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = craftsneeded * itemneeded
                    SCtotalcreated.Text = totalcreated
                    If SCtotalcreated.Text < itemneeded Then
                        Status.ForeColor = Color.Red
                        Status.Text = "Crystal count not valid (need 2 crystals per craft)"
                        Exit Sub
                    End If
                End If
                If Label1.Text = "Number of Crafts" Then
                    ' 5 crafts at ore 50, crystal 100 and craft 200 cost 5500 + 500 + 1000 = 7000,
                    ' for 1000 shots.
                    itemneeded = SCmultiplyer.Text
                    oreneeded = itemneeded * ore
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = itemneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * itemneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = itemneeded * 200
                    SCtotalcreated.Text = totalcreated
                End If
                If Label1.Text = "Number of Shots" Then
                    ' 700 shots give 3.5, which rounds to the even 4 crafts, 88 ore and 800 shots.
                    craftsneeded = SCmultiplyer.Text / 200
                    oreneeded = ore * craftsneeded
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = craftsneeded
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = craftsneeded * 200
                    SCtotalcreated.Text = totalcreated
                    ' 199 shots are refused and 200 passes with one craft.
                    If SCmultiplyer.Text < 200 Then
                        Status.ForeColor = Color.Red
                        Status.Text = "Minimum Craft Ammount is " & 200
                        SCtotaloreneeded.Text = 0
                        SCtotalcrystalsneeded.Text = 0
                        SCtotalcost.Text = 0
                        SCtotalcreated.Text = 0
                        Exit Sub
                    End If
                End If
                ' (100 + 1100 + 200) / 200 = 7 exactly.
                costpershot = ((count * crystalcost) + (ore * orecost) + craftcost) / 200
                SCcostpershot.Text = costpershot
                Status.Text = "Created " & SCtotalcreated.Text & " " & SCgrade.Text & " Grade " & SCtype.Text
                SCASPS.Visible = True
            ElseIf SCgrade.Text = "S" And SCtype.Text = "Spirit Shot" Then
                Dim count As Integer
                Dim ore As Integer
                Dim oreneeded As Integer
                Dim craftsneeded As Integer
                Dim crystalsneeded As Integer
                Dim itemneeded As Integer
                Dim totalcreated As Integer
                Dim totalcost As Integer
                Dim costpershot As Integer
                Dim orecost As Integer
                Dim craftcost As Integer
                Dim crystalcost As Integer
                ' S-grade spirit shot uses 15 ore per craft and 200 shots per craft. The literal
                ' 200 below must match.
                count = 1
                ' The same 15 ore as the B Spirit Shot branch, but with a yield of 200 instead of
                ' 150.
                ore = 15
                itemneeded = 200
                orecost = SCorecost.Text
                crystalcost = SCcrystalcost.Text
                craftcost = SCcraftcost.Text
                If Label1.Text = "Number of Crystals" Then
                    ' 3 crystals give 3 crafts, 45 ore and 600 shots.
                    craftsneeded = SCmultiplyer.Text / count
                    oreneeded = craftsneeded * ore
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = craftsneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = craftsneeded * itemneeded
                    SCtotalcreated.Text = totalcreated
                    If SCtotalcreated.Text < itemneeded Then
                        Status.ForeColor = Color.Red
                        Status.Text = "Crystal count not valid (need 2 crystals per craft)"
                        Exit Sub
                    End If
                End If
                If Label1.Text = "Number of Crafts" Then
                    ' 4 crafts need 60 ore and 4 crystals and make 800 shots.
                    itemneeded = SCmultiplyer.Text
                    oreneeded = itemneeded * ore
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = itemneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * itemneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = itemneeded * 200
                    SCtotalcreated.Text = totalcreated
                End If
                If Label1.Text = "Number of Shots" Then
                    ' 300 shots give 1.5, which rounds to 2 crafts, 30 ore and 400 shots.
                    craftsneeded = SCmultiplyer.Text / 200
                    oreneeded = ore * craftsneeded
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = craftsneeded
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = craftsneeded * 200
                    SCtotalcreated.Text = totalcreated
                    ' 199 shots are refused and 200 passes with one craft.
                    If SCmultiplyer.Text < 200 Then
                        Status.ForeColor = Color.Red
                        Status.Text = "Minimum Craft Ammount is " & 200
                        SCtotaloreneeded.Text = 0
                        SCtotalcrystalsneeded.Text = 0
                        SCtotalcost.Text = 0
                        SCtotalcreated.Text = 0
                        Exit Sub
                    End If
                End If
                ' (100 + 750 + 200) / 200 = 5.25, shown as 5.
                costpershot = ((count * crystalcost) + (ore * orecost) + craftcost) / 200
                SCcostpershot.Text = costpershot
                Status.Text = "Created " & SCtotalcreated.Text & " " & SCgrade.Text & " Grade " & SCtype.Text
                SCSSPS.Visible = True
                'BLESSED SPIRIT SHOT
            ElseIf SCgrade.Text = "D" And SCtype.Text = "Blessed Spirit Shot" Then
                Dim count As Integer
                Dim ore As Integer
                Dim oreneeded As Integer
                Dim craftsneeded As Integer
                Dim crystalsneeded As Integer
                Dim itemneeded As Integer
                Dim totalcreated As Integer
                Dim totalcost As Integer
                Dim costpershot As Integer
                Dim orecost As Integer
                Dim craftcost As Integer
                Dim crystalcost As Integer
                ' Blessed spirit shots take 2 crystals per craft. Crystals mode divides by 2 here
                ' and can round the result, unlike the 1-crystal branches.
                count = 2
                ' 8 ore per craft, so 3 crafts need 24 ore.
                ore = 8
                itemneeded = 100
                orecost = SCorecost.Text
                crystalcost = SCcrystalcost.Text
                craftcost = SCcraftcost.Text
                If Label1.Text = "Number of Crystals" Then
                    ' With count 2 the quotient can end in .5, and assigning it to Integer rounds
                    ' half to even. 5 crystals gives 2.5, so 2 crafts using 4 crystals. 3 crystals
                    ' gives 1.5, so 2 crafts needing 4, which the check after the branches
                    ' reports. 1 crystal gives 0.5, so 0 crafts, which is caught below.
                    craftsneeded = SCmultiplyer.Text / count
                    oreneeded = craftsneeded * ore
                    SCtotaloreneeded.Text = oreneeded
                    ' Can be fewer than entered after rounding down. For example, 5 crystals with
                    ' 2 per craft uses 4.
                    crystalsneeded = craftsneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = craftsneeded * itemneeded
                    SCtotalcreated.Text = totalcreated
                    ' Unlike the 1-crystal branches, this test can fire here. An entry of 1 gives
                    ' 0 crafts, so every total written above is 0, and "0" is below 100.
                    If SCtotalcreated.Text < itemneeded Then
                        Status.ForeColor = Color.Red
                        Status.Text = "Crystal count not valid (need 2 crystals per craft)"
                        Exit Sub
                    End If
                End If
                If Label1.Text = "Number of Crafts" Then
                    ' 3 crafts need 24 ore and 6 crystals. At ore 50, crystal 100 and craft 200
                    ' the cost is 1200 + 600 + 600 = 2400, for 300 shots.
                    itemneeded = SCmultiplyer.Text
                    oreneeded = itemneeded * ore
                    SCtotaloreneeded.Text = oreneeded
                    ' Two crystals per craft, so the cost formula below charges crystalcost twice
                    ' for each craft.
                    crystalsneeded = itemneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * itemneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = itemneeded * 100
                    SCtotalcreated.Text = totalcreated
                End If
                If Label1.Text = "Number of Shots" Then
                    ' 250 shots give 2.5, which rounds to 2 crafts, 16 ore, 4 crystals and 200
                    ' shots.
                    craftsneeded = SCmultiplyer.Text / 100
                    oreneeded = ore * craftsneeded
                    SCtotaloreneeded.Text = oreneeded
                    ' This mode multiplies by count, unlike the 1-crystal branches, so crystals
                    ' stay at two per craft.
                    crystalsneeded = craftsneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = craftsneeded * 100
                    SCtotalcreated.Text = totalcreated
                    ' 99 shots are refused and 100 passes with one craft.
                    If SCmultiplyer.Text < 100 Then
                        Status.ForeColor = Color.Red
                        Status.Text = "Minimum Craft Ammount is " & 100
                        SCtotaloreneeded.Text = 0
                        SCtotalcrystalsneeded.Text = 0
                        SCtotalcost.Text = 0
                        SCtotalcreated.Text = 0
                        Exit Sub
                    End If
                End If
                ' (2*100 + 8*50 + 200) / 100 = 8 exactly.
                costpershot = ((count * crystalcost) + (ore * orecost) + craftcost) / 100
                SCcostpershot.Text = costpershot
                Status.Text = "Created " & SCtotalcreated.Text & " " & SCgrade.Text & " Grade " & SCtype.Text
                SCDBSPS.Visible = True
            ElseIf SCgrade.Text = "C" And SCtype.Text = "Blessed Spirit Shot" Then
                Dim count As Integer
                Dim ore As Integer
                Dim oreneeded As Integer
                Dim craftsneeded As Integer
                Dim crystalsneeded As Integer
                Dim itemneeded As Integer
                Dim totalcreated As Integer
                Dim totalcost As Integer
                Dim costpershot As Integer
                Dim orecost As Integer
                Dim craftcost As Integer
                Dim crystalcost As Integer
                ' C-grade blessed uses 2 crystals and 30 ore per craft and 200 shots per craft.
                ' The literal 200 below must match.
                count = 2
                ' 30 ore per craft, so 2 crafts need 60 ore.
                ore = 30
                itemneeded = 200
                orecost = SCorecost.Text
                crystalcost = SCcrystalcost.Text
                craftcost = SCcraftcost.Text
                If Label1.Text = "Number of Crystals" Then
                    ' 6 crystals give 3 crafts, 90 ore and 600 shots. 7 crystals give 3.5, which
                    ' rounds to 4 crafts needing 8 crystals, and the check after the branches then
                    ' reports it.
                    craftsneeded = SCmultiplyer.Text / count
                    oreneeded = craftsneeded * ore
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = craftsneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = craftsneeded * itemneeded
                    SCtotalcreated.Text = totalcreated
                    ' Only an entry of exactly 1 rounds to zero crafts and exits here. Entries of
                    ' 2 and up give at least one craft.
                    If SCtotalcreated.Text < itemneeded Then
                        Status.ForeColor = Color.Red
                        Status.Text = "Crystal count not valid (need 2 crystals per craft)"
                        Exit Sub
                    End If
                End If
                If Label1.Text = "Number of Crafts" Then
                    ' 2 crafts need 60 ore and 4 crystals and make 400 shots.
                    itemneeded = SCmultiplyer.Text
                    oreneeded = itemneeded * ore
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = itemneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * itemneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = itemneeded * 200
                    SCtotalcreated.Text = totalcreated
                End If
                If Label1.Text = "Number of Shots" Then
                    ' 600 shots give exactly 3 crafts, 90 ore, 6 crystals and 600 shots, with
                    ' nothing lost to rounding.
                    craftsneeded = SCmultiplyer.Text / 200
                    oreneeded = ore * craftsneeded
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = craftsneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = craftsneeded * 200
                    SCtotalcreated.Text = totalcreated
                    ' 199 shots are refused and 200 passes with one craft.
                    If SCmultiplyer.Text < 200 Then
                        Status.ForeColor = Color.Red
                        Status.Text = "Minimum Craft Ammount is " & 200
                        SCtotaloreneeded.Text = 0
                        SCtotalcrystalsneeded.Text = 0
                        SCtotalcost.Text = 0
                        SCtotalcreated.Text = 0
                        Exit Sub
                    End If
                End If
                ' (200 + 1500 + 200) / 200 = 9.5, which rounds to the even 10, just above the
                ' exact share.
                costpershot = ((count * crystalcost) + (ore * orecost) + craftcost) / 200
                SCcostpershot.Text = costpershot
                Status.Text = "Created " & SCtotalcreated.Text & " " & SCgrade.Text & " Grade " & SCtype.Text
                SCCBSPS.Visible = True
            ElseIf SCgrade.Text = "B" And SCtype.Text = "Blessed Spirit Shot" Then
                Dim count As Integer
                Dim ore As Integer
                Dim oreneeded As Integer
                Dim craftsneeded As Integer
                Dim crystalsneeded As Integer
                Dim itemneeded As Integer
                Dim totalcreated As Integer
                Dim totalcost As Integer
                Dim costpershot As Integer
                Dim orecost As Integer
                Dim craftcost As Integer
                Dim crystalcost As Integer
                ' B-grade blessed uses 2 crystals and 16 ore per craft and 100 shots per craft.
                ' The literal 100 below must match.
                count = 2
                ' 16 ore per craft, so 2 crafts need 32 ore.
                ore = 16
                itemneeded = 100
                orecost = SCorecost.Text
                crystalcost = SCcrystalcost.Text
                craftcost = SCcraftcost.Text
                If Label1.Text = "Number of Crystals" Then
                    ' 9 crystals give 4.5, which rounds to 4 crafts using 8 crystals. Since 8 is
                    ' less than 9, the check after the branches stays quiet and one crystal goes
                    ' unused.
                    craftsneeded = SCmultiplyer.Text / count
                    oreneeded = craftsneeded * ore
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = craftsneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = craftsneeded * itemneeded
                    SCtotalcreated.Text = totalcreated
                    If SCtotalcreated.Text < itemneeded Then
                        Status.ForeColor = Color.Red
                        Status.Text = "Crystal count not valid (need 2 crystals per craft)"
                        Exit Sub
                    End If
                End If
                If Label1.Text = "Number of Crafts" Then
                    ' 2 crafts at ore 50, crystal 100 and craft 200 cost 1600 + 400 + 400 = 2400,
                    ' for 200 shots.
                    itemneeded = SCmultiplyer.Text
                    oreneeded = itemneeded * ore
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = itemneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * itemneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = itemneeded * 100
                    SCtotalcreated.Text = totalcreated
                End If
                If Label1.Text = "Number of Shots" Then
                    ' 150 shots give 1.5, which rounds to 2 crafts, 32 ore, 4 crystals and 200
                    ' shots.
                    craftsneeded = SCmultiplyer.Text / 100
                    oreneeded = ore * craftsneeded
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = craftsneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = craftsneeded * 100
                    SCtotalcreated.Text = totalcreated
                    ' 99 shots are refused and 100 passes with one craft.
                    If SCmultiplyer.Text < 100 Then
                        Status.ForeColor = Color.Red
                        Status.Text = "Minimum Craft Ammount is " & 100
                        SCtotaloreneeded.Text = 0
                        SCtotalcrystalsneeded.Text = 0
                        SCtotalcost.Text = 0
                        SCtotalcreated.Text = 0
                        Exit Sub
                    End If
                End If
                ' (200 + 800 + 200) / 100 = 12 exactly.
                costpershot = ((count * crystalcost) + (ore * orecost) + craftcost) / 100
                SCcostpershot.Text = costpershot
                Status.Text = "Created " & SCtotalcreated.Text & " " & SCgrade.Text & " Grade " & SCtype.Text
                SCBBSPS.Visible = True
            ElseIf SCgrade.Text = "A" And SCtype.Text = "Blessed Spirit Shot" Then
                Dim count As Integer
                Dim ore As Integer
                Dim oreneeded As Integer
                Dim craftsneeded As Integer
                Dim crystalsneeded As Integer
                Dim itemneeded As Integer
                Dim totalcreated As Integer
                Dim totalcost As Integer
                Dim costpershot As Integer
                Dim orecost As Integer
                Dim craftcost As Integer
                Dim crystalcost As Integer
                ' A-grade blessed uses 2 crystals and 70 ore per craft and 200 shots per craft.
                ' The literal 200 below must match.
                count = 2
                ' 70 ore per craft is the largest ore figure in this calculation, so 2 crafts
                ' already need 140 ore.
                ore = 70
                itemneeded = 200
                orecost = SCorecost.Text
                crystalcost = SCcrystalcost.Text
                craftcost = SCcraftcost.Text
                If Label1.Text = "Number of Crystals" Then
                    ' 4 crystals give 2 crafts, 140 ore and 400 shots.
                    craftsneeded = SCmultiplyer.Text / count
                    oreneeded = craftsneeded * ore
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = craftsneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = craftsneeded * itemneeded
                    SCtotalcreated.Text = totalcreated
                    If SCtotalcreated.Text < itemneeded Then
                        Status.ForeColor = Color.Red
                        Status.Text = "Crystal count not valid (need 2 crystals per craft)"
                        Exit Sub
                    End If
                End If
                If Label1.Text = "Number of Crafts" Then
                    ' 2 crafts at ore 50, crystal 100 and craft 200 cost 7000 + 400 + 400 = 7800,
                    ' for 400 shots.
                    itemneeded = SCmultiplyer.Text
                    oreneeded = itemneeded * ore
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = itemneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * itemneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = itemneeded * 200
                    SCtotalcreated.Text = totalcreated
                End If
                If Label1.Text = "Number of Shots" Then
                    ' 1000 shots give exactly 5 crafts, 350 ore, 10 crystals and 1000 shots.
                    craftsneeded = SCmultiplyer.Text / 200
                    oreneeded = ore * craftsneeded
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = craftsneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = craftsneeded * 200
                    SCtotalcreated.Text = totalcreated
                    ' 199 shots are refused and 200 passes with one craft.
                    If SCmultiplyer.Text < 200 Then
                        Status.ForeColor = Color.Red
                        Status.Text = "Minimum Craft Ammount is " & 200
                        SCtotaloreneeded.Text = 0
                        SCtotalcrystalsneeded.Text = 0
                        SCtotalcost.Text = 0
                        SCtotalcreated.Text = 0
                        Exit Sub
                    End If
                End If
                ' (200 + 3500 + 200) / 200 = 19.5, which rounds to the even 20.
                costpershot = ((count * crystalcost) + (ore * orecost) + craftcost) / 200
                SCcostpershot.Text = costpershot
                Status.Text = "Created " & SCtotalcreated.Text & " " & SCgrade.Text & " Grade " & SCtype.Text
                SCABSPS.Visible = True
            ElseIf SCgrade.Text = "S" And SCtype.Text = "Blessed Spirit Shot" Then
                Dim count As Integer
                Dim ore As Integer
                Dim oreneeded As Integer
                Dim craftsneeded As Integer
                Dim crystalsneeded As Integer
                Dim itemneeded As Integer
                Dim totalcreated As Integer
                Dim totalcost As Integer
                Dim costpershot As Integer
                Dim orecost As Integer
                Dim craftcost As Integer
                Dim crystalcost As Integer
                ' S-grade blessed uses 2 crystals and 50 ore per craft and 200 shots per craft.
                ' The literal 200 below must match.
                count = 2
                ' 50 ore per craft, so 5 crafts need 250 ore.
                ore = 50
                itemneeded = 200
                orecost = SCorecost.Text
                crystalcost = SCcrystalcost.Text
                craftcost = SCcraftcost.Text
                If Label1.Text = "Number of Crystals" Then
                    ' 10 crystals give 5 crafts, 250 ore and 1000 shots.
                    craftsneeded = SCmultiplyer.Text / count
                    oreneeded = craftsneeded * ore
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = craftsneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = craftsneeded * itemneeded
                    SCtotalcreated.Text = totalcreated
                    If SCtotalcreated.Text < itemneeded Then
                        Status.ForeColor = Color.Red
                        Status.Text = "Crystal count not valid (need 2 crystals per craft)"
                        Exit Sub
                    End If
                End If
                If Label1.Text = "Number of Crafts" Then
                    ' 3 crafts need 150 ore and 6 crystals and make 600 shots.
                    itemneeded = SCmultiplyer.Text
                    oreneeded = itemneeded * ore
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = itemneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * itemneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = itemneeded * 200
                    SCtotalcreated.Text = totalcreated
                End If
                If Label1.Text = "Number of Shots" Then
                    ' 900 shots give 4.5, which rounds to the even 4 crafts, 200 ore, 8 crystals
                    ' and 800 shots.
                    craftsneeded = SCmultiplyer.Text / 200
                    oreneeded = ore * craftsneeded
                    SCtotaloreneeded.Text = oreneeded
                    crystalsneeded = craftsneeded * count
                    SCtotalcrystalsneeded.Text = crystalsneeded
                    totalcost = (oreneeded * orecost) + (crystalsneeded * crystalcost) + (craftcost * craftsneeded)
                    SCtotalcost.Text = totalcost
                    totalcreated = craftsneeded * 200
                    SCtotalcreated.Text = totalcreated
                    ' 199 shots are refused and 200 passes with one craft.
                    If SCmultiplyer.Text < 200 Then
                        Status.ForeColor = Color.Red
                        Status.Text = "Minimum Craft Ammount is " & 200
                        SCtotaloreneeded.Text = 0
                        SCtotalcrystalsneeded.Text = 0
                        SCtotalcost.Text = 0
                        SCtotalcreated.Text = 0
                        Exit Sub
                    End If
                End If
                ' (200 + 2500 + 200) / 200 = 14.5, which rounds to the even 14. So 19.5 in the A
                ' branch rounds up while 14.5 here rounds down.
                costpershot = ((count * crystalcost) + (ore * orecost) + craftcost) / 200
                SCcostpershot.Text = costpershot
                Status.Text = "Created " & SCtotalcreated.Text & " " & SCgrade.Text & " Grade " & SCtype.Text
                SCSBSPS.Visible = True

            End If
            'CHECK IF ENOUGH CRYSTAL

            If Label1.Text = "Number of Crystals" Then

                ' Runs only when no branch exited early, and only in crystals mode. It compares
                ' the crystals the rounded crafts consume with the number entered. For example, 3
                ' entered with 2 per craft rounds to 2 crafts needing 4, so it fires. Val reads
                ' the leading number of each text and gives 0 for empty text.
                If Val(SCtotalcrystalsneeded.Text) > Val(SCmultiplyer.Text) Then
                    ' This replaces the "Created" message. The totals and the picture set by the
                    ' branch stay on screen.
                    Status.Text = "Crystal count not valid (need 2 crystals per craft)"
                    ' Red like the other failure paths. A 1-crystal branch can reach this too: an
                    ' entry of 1.5 rounds to 2 crafts using 2 crystals. When no grade and type
                    ' branch ran on this click, SCtotalcrystalsneeded still holds an earlier
                    ' figure, and the comparison uses that.
                    Status.ForeColor = Color.Red
                    ' Marks the entry box red as well. Only the reset at the start of the next
                    ' click turns it black again.
                    SCmultiplyer.ForeColor = Color.Red
                End If
            End If
        End If





    End Sub


End Class
