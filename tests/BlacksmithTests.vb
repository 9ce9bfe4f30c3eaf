Imports Xunit

Public Class BlacksmithTests

    <Fact>
    Public Sub SealStonesExchangeForAncientAdena()
        Using d As New FormDriver
            d.OpenTab(d.Form.TabPage3)
            d.Form.AAEblue.Text = "2"
            d.Form.AAEgreen.Text = "1"
            d.Form.AAEred.Text = "1"
            d.Form.AAEButton.PerformClick()
            Assert.Equal("21", d.Form.AAEtotal.Text)
            Assert.Equal("21 Ancient Adena exchanged", d.Form.Status.Text)
        End Using
    End Sub
End Class
