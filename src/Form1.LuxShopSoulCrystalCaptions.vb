' Relabels the crystal-cost captions whenever a different soul crystal is picked in
' LSsoulcrystals. The handler matches the picked entry's exact text to two crystal grade names and
' writes them into LS3rdCrystalCostTXT and LS4thCrystalCostTXT. It then builds the four "Total ...
' Quantity" and "Total ... Cost" labels by reading those two boxes back. Level 9 and 10 crystals
' of every colour map to B and C, levels 7 and 8 map to C and D, and empty text resets both boxes
' to the plain word "Crystal".
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The If blocks are tested one after another rather than as an ElseIf chain, but each compares
    ''' against a different literal, so at most one block runs per selection. Text spelled
    ''' differently from every literal matches nothing, and all six captions then keep whatever the
    ''' previous selection set.
    ''' </summary>
    Private Sub LSsoulcrystals_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles LSsoulcrystals.SelectedIndexChanged
        ' Empty text puts back the generic captions, so Label64 reads "Total Crystal Quantity" and
        ' Label60 reads "Total Crystal Cost".
        If LSsoulcrystals.Text = "" Then
            LS3rdCrystalCostTXT.Text = "Crystal"
            LS4thCrystalCostTXT.Text = "Crystal"
            ' Each label is built from the text box rather than from the literal, so the two box
            ' assignments must run first. If the order were swapped, the labels would show the
            ' previous selection's grade names.
            Label64.Text = "Total " & LS3rdCrystalCostTXT.Text & " Quantity"
            Label63.Text = "Total " & LS3rdCrystalCostTXT.Text & " Cost"
            Label61.Text = "Total " & LS4thCrystalCostTXT.Text & " Quantity"
            Label60.Text = "Total " & LS4thCrystalCostTXT.Text & " Cost"
        End If
        ' In the level 10 entries, colour does not change the result. Red, Green and Blue all give
        ' "B Crystal" for the third cost and "C Crystal" for the fourth.
        If LSsoulcrystals.Text = "Red lvl (10)" Then
            LS3rdCrystalCostTXT.Text = "B Crystal"
            LS4thCrystalCostTXT.Text = "C Crystal"
            Label64.Text = "Total " & LS3rdCrystalCostTXT.Text & " Quantity"
            Label63.Text = "Total " & LS3rdCrystalCostTXT.Text & " Cost"
            Label61.Text = "Total " & LS4thCrystalCostTXT.Text & " Quantity"
            Label60.Text = "Total " & LS4thCrystalCostTXT.Text & " Cost"
        End If
        If LSsoulcrystals.Text = "Green lvl (10)" Then
            LS3rdCrystalCostTXT.Text = "B Crystal"
            LS4thCrystalCostTXT.Text = "C Crystal"
            Label64.Text = "Total " & LS3rdCrystalCostTXT.Text & " Quantity"
            Label63.Text = "Total " & LS3rdCrystalCostTXT.Text & " Cost"
            Label61.Text = "Total " & LS4thCrystalCostTXT.Text & " Quantity"
            Label60.Text = "Total " & LS4thCrystalCostTXT.Text & " Cost"
        End If
        If LSsoulcrystals.Text = "Blue lvl (10)" Then
            LS3rdCrystalCostTXT.Text = "B Crystal"
            LS4thCrystalCostTXT.Text = "C Crystal"
            Label64.Text = "Total " & LS3rdCrystalCostTXT.Text & " Quantity"
            Label63.Text = "Total " & LS3rdCrystalCostTXT.Text & " Cost"
            Label61.Text = "Total " & LS4thCrystalCostTXT.Text & " Quantity"
            Label60.Text = "Total " & LS4thCrystalCostTXT.Text & " Cost"
        End If
        ' Level 9 uses the same B and C pair as level 10, for every colour.
        If LSsoulcrystals.Text = "Red lvl (9)" Then
            LS3rdCrystalCostTXT.Text = "B Crystal"
            LS4thCrystalCostTXT.Text = "C Crystal"
            Label64.Text = "Total " & LS3rdCrystalCostTXT.Text & " Quantity"
            Label63.Text = "Total " & LS3rdCrystalCostTXT.Text & " Cost"
            Label61.Text = "Total " & LS4thCrystalCostTXT.Text & " Quantity"
            Label60.Text = "Total " & LS4thCrystalCostTXT.Text & " Cost"
        End If
        If LSsoulcrystals.Text = "Green lvl (9)" Then
            LS3rdCrystalCostTXT.Text = "B Crystal"
            LS4thCrystalCostTXT.Text = "C Crystal"
            Label64.Text = "Total " & LS3rdCrystalCostTXT.Text & " Quantity"
            Label63.Text = "Total " & LS3rdCrystalCostTXT.Text & " Cost"
            Label61.Text = "Total " & LS4thCrystalCostTXT.Text & " Quantity"
            Label60.Text = "Total " & LS4thCrystalCostTXT.Text & " Cost"
        End If
        If LSsoulcrystals.Text = "Blue lvl (9)" Then
            LS3rdCrystalCostTXT.Text = "B Crystal"
            LS4thCrystalCostTXT.Text = "C Crystal"
            Label64.Text = "Total " & LS3rdCrystalCostTXT.Text & " Quantity"
            Label63.Text = "Total " & LS3rdCrystalCostTXT.Text & " Cost"
            Label61.Text = "Total " & LS4thCrystalCostTXT.Text & " Quantity"
            Label60.Text = "Total " & LS4thCrystalCostTXT.Text & " Cost"
        End If
        ' From level 8 down, both grades drop one step. For example, "Red lvl (8)" sets the boxes
        ' to "C Crystal" and "D Crystal". The labels become "Total C Crystal Quantity", "Total C
        ' Crystal Cost", "Total D Crystal Quantity" and "Total D Crystal Cost".
        If LSsoulcrystals.Text = "Red lvl (8)" Then
            LS3rdCrystalCostTXT.Text = "C Crystal"
            LS4thCrystalCostTXT.Text = "D Crystal"
            Label64.Text = "Total " & LS3rdCrystalCostTXT.Text & " Quantity"
            Label63.Text = "Total " & LS3rdCrystalCostTXT.Text & " Cost"
            Label61.Text = "Total " & LS4thCrystalCostTXT.Text & " Quantity"
            Label60.Text = "Total " & LS4thCrystalCostTXT.Text & " Cost"
        End If
        If LSsoulcrystals.Text = "Green lvl (8)" Then
            LS3rdCrystalCostTXT.Text = "C Crystal"
            LS4thCrystalCostTXT.Text = "D Crystal"
            Label64.Text = "Total " & LS3rdCrystalCostTXT.Text & " Quantity"
            Label63.Text = "Total " & LS3rdCrystalCostTXT.Text & " Cost"
            Label61.Text = "Total " & LS4thCrystalCostTXT.Text & " Quantity"
            Label60.Text = "Total " & LS4thCrystalCostTXT.Text & " Cost"
        End If
        If LSsoulcrystals.Text = "Blue lvl (8)" Then
            LS3rdCrystalCostTXT.Text = "C Crystal"
            LS4thCrystalCostTXT.Text = "D Crystal"
            Label64.Text = "Total " & LS3rdCrystalCostTXT.Text & " Quantity"
            Label63.Text = "Total " & LS3rdCrystalCostTXT.Text & " Cost"
            Label61.Text = "Total " & LS4thCrystalCostTXT.Text & " Quantity"
            Label60.Text = "Total " & LS4thCrystalCostTXT.Text & " Cost"
        End If
        ' Level 7 repeats the level 8 pair of C and D for all three colours.
        If LSsoulcrystals.Text = "Red lvl (7)" Then
            LS3rdCrystalCostTXT.Text = "C Crystal"
            LS4thCrystalCostTXT.Text = "D Crystal"
            Label64.Text = "Total " & LS3rdCrystalCostTXT.Text & " Quantity"
            Label63.Text = "Total " & LS3rdCrystalCostTXT.Text & " Cost"
            Label61.Text = "Total " & LS4thCrystalCostTXT.Text & " Quantity"
            Label60.Text = "Total " & LS4thCrystalCostTXT.Text & " Cost"
        End If
        If LSsoulcrystals.Text = "Green lvl (7)" Then
            LS3rdCrystalCostTXT.Text = "C Crystal"
            LS4thCrystalCostTXT.Text = "D Crystal"
            Label64.Text = "Total " & LS3rdCrystalCostTXT.Text & " Quantity"
            Label63.Text = "Total " & LS3rdCrystalCostTXT.Text & " Cost"
            Label61.Text = "Total " & LS4thCrystalCostTXT.Text & " Quantity"
            Label60.Text = "Total " & LS4thCrystalCostTXT.Text & " Cost"
        End If
        ' This is the last recognised entry. The handler knows twelve crystal texts (three colours
        ' times levels 7 to 10) plus the empty case, and no other entry changes any caption.
        If LSsoulcrystals.Text = "Blue lvl (7)" Then
            LS3rdCrystalCostTXT.Text = "C Crystal"
            LS4thCrystalCostTXT.Text = "D Crystal"
            Label64.Text = "Total " & LS3rdCrystalCostTXT.Text & " Quantity"
            Label63.Text = "Total " & LS3rdCrystalCostTXT.Text & " Cost"
            Label61.Text = "Total " & LS4thCrystalCostTXT.Text & " Quantity"
            Label60.Text = "Total " & LS4thCrystalCostTXT.Text & " Cost"
        End If


    End Sub
End Class
