''' <summary>
''' Drives the blacksmith tab through FormDriver to check the seal stone exchange and the unsealing
''' cost, each first with every box filled and then with one emptied, to check the status message it
''' falls back to.
''' </summary>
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

            d.Form.AAEgreen.Text = ""
            d.Form.AAEButton.PerformClick()
            Assert.Equal("Fill in Seal Stones", d.Form.Status.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingAnItemUnsealsIt()
        Using d As New FormDriver
            d.OpenTab(d.Form.TabPage3)
            d.Form.BMaacost.Text = "2"
            d.Form.BMquantity.Text = "1"
            d.Form.BMitem.SelectedItem = "Imperial Crusader Shield"
            Assert.Equal("282000", d.Form.BMtotalaaneeded.Text)
            ' The expected total cost is the needed Ancient Adena times the cost of 2 typed above:
            ' 282000 × 2 = 564000.
            Assert.Equal("564000", d.Form.BMtotalcost.Text)
            Assert.Equal("Unsealed 1 Imperial Crusader Shield", d.Form.Status.Text)
            Assert.True(d.Form.ICshield.Visible)

            ' With quantity emptied, choosing another item is expected to reset the cost to 0 and
            ' hide the shield picture.
            d.Form.BMquantity.Text = ""
            d.Form.BMitem.SelectedItem = "Imperial Crusader Gaiters"
            Assert.Equal("Fill in Quantity and Cost", d.Form.Status.Text)
            Assert.Equal("0", d.Form.BMtotalcost.Text)
            Assert.False(d.Form.ICshield.Visible)
        End Using
    End Sub
End Class
