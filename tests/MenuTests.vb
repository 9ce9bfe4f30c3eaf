''' <summary>
''' Checks the main window's menu and close actions through a FormDriver. Help &gt; About opens one
''' About box, which OK disposes while the main form stays visible. File &gt; Exit and Button8 each
''' dispose the main form.
''' </summary>
Public Class MenuTests

    <Fact>
    Public Sub HelpAboutShowsTitleAndVersionAndOkClosesIt()
        Using d As New FormDriver
            d.Form.AboutToolStripMenuItem.PerformClick()
            ' DoEvents lets pending window messages run, so the About form is listed in OpenForms
            ' before Single looks it up. Single fails unless exactly one About form is open.
            Application.DoEvents()
            Dim box As About = Application.OpenForms.OfType(Of About)().Single()
            Assert.True(box.Visible)
            Assert.Equal("L2Utills 1.0.0.0", box.Label1.Text)
            box.OKButton.PerformClick()
            Application.DoEvents()
            Assert.True(box.IsDisposed)
            Assert.True(d.Form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub FileExitClosesTheMainWindow()
        Using d As New FormDriver
            d.Form.ExitToolStripMenuItem.PerformClick()
            Assert.True(d.Form.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheMainWindow()
        Using d As New FormDriver
            d.Form.Button8.PerformClick()
            Assert.True(d.Form.IsDisposed)
        End Using
    End Sub
End Class
