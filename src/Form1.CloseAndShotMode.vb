' Closes the form from one button and rotates Label1's caption through three counting modes from
' another.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button8.Click
        Me.Close()
    End Sub

    Private Sub SCchange_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SCchange.Click
        ' A caption matching none of the three texts stays unchanged; otherwise each click
        ' advances one step, with shots wrapping back to crystals.
        If (Label1.Text = "Number of Crystals") Then
            Label1.Text = "Number of Crafts"
        ElseIf (Label1.Text = "Number of Crafts") Then
            Label1.Text = "Number of Shots"
        ElseIf (Label1.Text = "Number of Shots") Then
            Label1.Text = "Number of Crystals"
        End If
    End Sub

End Class
