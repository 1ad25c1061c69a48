''' <summary>
''' Main window whose menu items show fixed messages, open Form3 as a dialog, or open a social page
''' and a bug-report page through Process.Start. Each handler acts alone and shares no state.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub VersionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VersionToolStripMenuItem.Click
        ' ShowDialog keeps this window blocked until Form3 closes.
        Form3.ShowDialog()
    End Sub

    Private Sub TwitterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TwitterToolStripMenuItem.Click
        Process.Start("http://links.example/social")
    End Sub

    Private Sub SubmitABugToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub InfoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InfoToolStripMenuItem.Click
        ' The version shown is a fixed string, so it has to be edited by hand to stay accurate.
        MsgBox("You are using v1.0", MsgBoxStyle.Information, "Info")
    End Sub

    Private Sub SubmitABugToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles SubmitABugToolStripMenuItem.Click
        Process.Start("http://links.example/bugreport")
    End Sub

    Private Sub WhyAreAllTheLinksAdflyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WhyAreAllTheLinksAdflyToolStripMenuItem.Click
        MsgBox("It supports the program", MsgBoxStyle.Information, "Why are all the links adfly?")
    End Sub
End Class
