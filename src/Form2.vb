''' <summary>
''' Moves the user from this window to Form1 on a Button1 click by showing Form1's default instance
''' and hiding this one, which stays loaded for later reuse; the Label2 click handler does nothing.
''' </summary>
Public Class Form2

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.Show()
        Me.Hide()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub
End Class
