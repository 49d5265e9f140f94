''' <summary>
''' Shows a small about window whose button captions, title and two labels are filled in code when
''' it loads. One button opens a web page in the default browser and then closes the window, and the
''' other only closes it.
''' </summary>
Public Class FrmAbout

    Private Sub FrmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CmdEnde.Text = "Fe&nster schließen"
        CmdWeb.Text = "Web-Seite"
        Me.Text = "Allgemeine Information"
        Label2.Text = "VB.NET Grundkurs" & vbCrLf & "Spiele programmieren" & vbCrLf & "mit Visual Studio 2026"
        Label1.Text = "Max Beispiel" & vbCrLf & "Musterweg 1" & vbCrLf & "12345 Musterstadt" & vbCrLf & "Germany"
    End Sub

    Private Sub CmdWeb_Click(sender As Object, e As EventArgs) Handles CmdWeb.Click
        Dim strUrl As String = "https://www.autor-beispiel.example"
        Try
            ' UseShellExecute lets the shell open the address with its default handler. Any
            ' exception while starting is caught, so the window closes either way.
            Dim psi As New ProcessStartInfo(strUrl) With {
                .UseShellExecute = True
            }
            Process.Start(psi)
        Catch ex As Exception

        End Try
        Me.Close()
    End Sub

    Private Sub CmdEnde_Click(sender As Object, e As EventArgs) Handles CmdEnde.Click
        Me.Close()
    End Sub
End Class
