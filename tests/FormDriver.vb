<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shows the real main window and works it as a user does: the tab first, then typing,
''' choosing and clicking.
''' </summary>
Public Class FormDriver
    Inherits Control

    Public ReadOnly Form As New Form1

    Public Sub New()
        Form.Show()
        Application.DoEvents()
    End Sub

    Public Sub OpenTab(ByVal page As TabPage)
        Form.TabControl1.SelectedTab = page
        Application.DoEvents()
    End Sub

    ''' <summary>A click on a control that has no PerformClick, such as a text box.</summary>
    Public Sub ClickOn(ByVal target As Control)
        InvokeOnClick(target, EventArgs.Empty)
        Application.DoEvents()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not Form.IsDisposed Then Form.Close()
        Application.DoEvents()
        MyBase.Dispose(disposing)
    End Sub
End Class
