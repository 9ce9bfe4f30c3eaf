Imports Xunit

Public Class LuxShopTests

    Private Shared Sub Calculate(ByVal d As FormDriver, ByVal item As String, ByVal quantity As String)
        d.OpenTab(d.Form.TabPage4)
        d.Form.LSweaponANDarmour.SelectedItem = item
        d.Form.LSQ1.Text = quantity
        d.Form.LS1stCrystalCost.Text = "10"
        d.Form.LS2ndCrystalCost.Text = "2"
        d.Form.Button9.PerformClick()
    End Sub

    <Fact>
    Public Sub DemonsTunicIsPricedUnderItsListedName()
        Using d As New FormDriver
            Calculate(d, "Demon's Tunic", "2")
            Assert.Equal({"368", "3680", "1840", "3680", "3680", "7360"},
                         {d.Form.TextBox41.Text, d.Form.TextBox40.Text, d.Form.TextBox39.Text,
                          d.Form.TextBox38.Text, d.Form.TextBox37.Text, d.Form.TextBox36.Text})
            Assert.Equal("Purchased 2 Demon's Tunic for 3680a each", d.Form.Status.Text)
        End Using
    End Sub
End Class
