' Shows a fixed-text about dialog: loading fills the captions, title and labels, and both buttons
' close the form, one after opening a web address.
Imports System
Imports System.Diagnostics

Public Class FrmAbout
    Private Sub FrmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CmdHome.Text = "Home-Page"
        ' The ampersand makes the next letter this button's keyboard access key.
        CmdEnde.Text = "F&enster schließen"
        Label2.Text = "Spiele programmieren" & vbNewLine &
                      "mit Visual Studio 2026" & vbNewLine &
                      "VB.NET Grundkurs"
        Me.Text = "Allgemeine Informationen"
        Label1.Text = "Max Mustermann" & vbNewLine &
                      "Beispielweg 1" & vbNewLine &
                      "12345 Musterstadt" & vbNewLine &
                      "Germany"
    End Sub
    Private Sub CmdHome_Click(sender As Object, e As EventArgs) Handles CmdHome.Click
        Dim url As String = "https://www.autor-homepage.example"
        ' UseShellExecute lets the shell open the address with its default handler; any exception
        ' is caught and ignored, so the form closes either way.
        Try
            ' Für neuere .NET-Versionen (Core/5/6/7+) unter Windows:
            Process.Start(New ProcessStartInfo(url) With {.UseShellExecute = True})
        Catch ex As Exception
        End Try
        Me.Close()
    End Sub
    Private Sub CmdEnde_Click(sender As Object, e As EventArgs) Handles CmdEnde.Click
        Me.Close()
    End Sub

End Class
