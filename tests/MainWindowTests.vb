Imports System.IO
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Drives the main window's menus as a user would; one class so the UI tests run one after another.
''' </summary>
Public Class MainWindowTests
    Implements IDisposable

    Private ReadOnly window As New dorlatix.Form1()

    Public Sub New()
        window.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        window.Dispose()
    End Sub

    Private Function Item(menu As String, entry As String) As ToolStripMenuItem
        Dim top = window.MainMenuStrip.Items.Cast(Of ToolStripMenuItem)().Single(Function(i) i.Text = menu)
        Return top.DropDownItems.Cast(Of ToolStripMenuItem)().Single(Function(i) i.Text = entry)
    End Function

    ''' <summary>
    ''' Clicks the item and ends the modal form it brings up with closeIt; returns that form's caption.
    ''' A form that closeIt leaves open is closed on the next tick, and reported as "still open".
    ''' </summary>
    Private Function CaptionOfModal(menu As String, entry As String, closeIt As Action(Of Form)) As String
        Dim caption As String = Nothing
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick,
            Sub()
                Dim modal = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                If modal Is Nothing Then Return
                If caption Is Nothing Then
                    caption = modal.Text
                    closeIt(modal)
                Else
                    caption = "still open"
                    modal.Close()
                End If
            End Sub
        timer.Start()
        Item(menu, entry).PerformClick()
        timer.Dispose()
        Return caption
    End Function

    <Fact>
    Public Sub InfoShowsTheInfoBox()
        Assert.Equal("Info", CaptionOfModal("About", "Info", Sub(f) f.Close()))
    End Sub

    <Fact>
    Public Sub WhyAdflyShowsItsAnswer()
        Assert.Equal("Why are all the links adfly?", CaptionOfModal("help", "why are all the links adfly?", Sub(f) f.Close()))
    End Sub

    <Fact>
    Public Sub VersionShowsTheAboutDialogAndOkClosesIt()
        Dim pressOk = Sub(f As Form) f.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Ok").PerformClick()
        Assert.Equal("About", CaptionOfModal("About", "Version", pressOk))
    End Sub

    ''' <summary>
    ''' Mono 6.8 never hands a URL to xdg-open, but first tries it as a program path relative to the
    ''' current directory: a recorder placed there shows which URL the item handed to the shell.
    ''' </summary>
    <Theory>
    <InlineData("About", "Twitter", "social")>
    <InlineData("help", "submit a bug", "bugreport")>
    Public Sub LinkHandsItsUrlToTheShell(menu As String, entry As String, page As String)
        Dim dir = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim recorder = Path.Combine(dir, "http:", "links.example", page)
        Dim record = Path.Combine(dir, "record")
        Directory.CreateDirectory(Path.GetDirectoryName(recorder))
        File.WriteAllText(recorder, "#!/bin/sh" & vbLf & "echo ""$0"" > '" & record & "'" & vbLf)
        Process.Start("chmod", "+x " & recorder).WaitForExit()
        Dim before = Environment.CurrentDirectory
        Environment.CurrentDirectory = dir
        Try
            Item(menu, entry).PerformClick()
            For i = 1 To 50
                If File.Exists(record) AndAlso File.ReadAllText(record) <> "" Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Assert.True(File.Exists(record), "the item handed nothing to the shell")
            Assert.Equal(Path.Combine(dir, "http://links.example/" & page), File.ReadAllText(record).Trim())
        Finally
            Environment.CurrentDirectory = before
            Directory.Delete(dir, True)
        End Try
    End Sub

    <Fact>
    Public Sub ProgramStartsAndKeepsRunning()
        ' The base directory, not the shadow copy, holds dorlatix.exe.config with its binding redirects.
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "dorlatix.exe")
        Dim program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False, .RedirectStandardError = True})
        Try
            If program.WaitForExit(4000) Then Assert.Fail("the program ended at once: " & program.StandardError.ReadToEnd())
        Finally
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub
End Class
