''' <summary>
''' Dialog that closes itself when its button is clicked, which returns control to the window that
''' showed it.
''' </summary>
Public Class Form3

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
