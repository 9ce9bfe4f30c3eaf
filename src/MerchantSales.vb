''' <summary>
''' Handles its own Load event with a handler that does no work.
''' </summary>
Public Class MerchantSales

    Private Sub MerchantSales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
