''' <summary>
''' Fills the about dialog's texts on load; one button closes it, and the other opens a web page
''' before closing it.
''' </summary>
Public Class FrmAbout
    Private Sub FrmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' An ampersand makes the next letter the button's Alt-key shortcut.
        CmdEnde.Text = "F&enster schließen"
        CmdHome.Text = "&Homepage"


        Me.Text = "Allgemeine Information"
        Label1.Text = "VB.NET Grundkurs" & vbCrLf & "Spiele programmieren mit" + vbCrLf + "Visual Studio 2026"
        Label2.Text = "Erika Beispiel" + vbCrLf + "Musterweg 1" + vbCrLf + "12345 Beispielstadt" + vbCrLf + "Germany"

    End Sub

    Private Sub CmdEnde_Click(sender As Object, e As EventArgs) Handles CmdEnde.Click
        Me.Close()
    End Sub

    Private Sub CmdHome_Click(sender As Object, e As EventArgs) Handles CmdHome.Click
        Dim url As String = "https://www.beispiel-autorin.example"
        ' UseShellExecute lets the shell open the URL with its default handler.
        Process.Start(New ProcessStartInfo(url) With {.UseShellExecute = True})
        Me.Close()
    End Sub

End Class
