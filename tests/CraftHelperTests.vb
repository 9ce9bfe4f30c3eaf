''' <summary>
''' Drives the craft helper tab to check that a click in the grid recalculates it, and that choosing
''' a greater material, directly or through ComboBoxA and ButtonA, fills GMlist.
''' </summary>
Public Class CraftHelperTests

    <Fact>
    Public Sub ClickInTheGridRecalculatesIt()
        Using d As New FormDriver
            d.OpenTab(d.Form.TabPage5)
            d.Form.A1.Text = "150"
            d.Form.A2.Text = "100"
            d.Form.A3.Text = "4"
            ' Text boxes have no PerformClick, so ClickOn raises the click; 150 and 100 should
            ' give 50 in A4, and 50 × 4 gives 200.
            d.ClickOn(d.Form.A3)
            Assert.Equal("50", d.Form.A4.Text)
            Assert.Equal("200", d.Form.A5.Text)
            Assert.Equal("200", d.Form.CHtotal.Text)
            Assert.Equal("Ready", d.Form.Status.Text)

            d.Form.B1.Text = ""
            d.Form.A1.Text = "160"
            d.ClickOn(d.Form.A3)
            Assert.Equal("Fill in every cell", d.Form.Status.Text)
            ' A4 is expected to keep 50 rather than follow the new 160.
            Assert.Equal("50", d.Form.A4.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GreaterMaterialsListTheirMaterials()
        Using d As New FormDriver
            d.OpenTab(d.Form.TabPage5)
            d.Form.GMitem.SelectedItem = "Cokes"
            Assert.Equal({"(3)   Coal", "(3)   Charcoal"}, d.Form.GMlist.Items.Cast(Of String)())

            d.Form.ComboBoxA.SelectedItem = "Steel"
            d.Form.ButtonA.PerformClick()
            Assert.Equal("Steel", d.Form.GMitem.Text)
            Assert.Equal({"(5)   Varnish", "(5)   Iron Ore"}, d.Form.GMlist.Items.Cast(Of String)())
            Assert.Equal("Steel materials list created", d.Form.Status.Text)
        End Using
    End Sub
End Class
