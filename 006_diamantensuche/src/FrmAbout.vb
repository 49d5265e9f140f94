''' <summary>
''' Shows an information window whose texts are set on load, with a button that opens the author's
''' web page in the default browser and a button that closes the window.
''' </summary>
Public Class FrmAbout
    Private Sub FrmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CmdEnde.Text = "Fe&nster schließen"
        CmdWeb.Text = "Web-Seite"
        Me.Text = "Allgemeine Information"
        Label2.Text = "Spiele programmieren" & vbNewLine &
                      "mit Visual Studio 2026" & vbNewLine &
                      "VB.NET Grundkurs"
        Label1.Text = "Max Mustermann" & vbNewLine &
                      "Musterstraße 1" & vbNewLine &
                      "12345 Musterstadt" & vbNewLine &
                      "Germany"
    End Sub

    Private Sub CmdWeb_Click(sender As Object, e As EventArgs) Handles CmdWeb.Click
        Dim strWebSite As String
        strWebSite = "https://www.autorenseite.example"

        Try
            ' UseShellExecute hands the URL to the system's default browser. Any error is ignored,
            ' and the window closes in every case.
            Dim processStartInfo = New ProcessStartInfo(strWebSite)
            processStartInfo.UseShellExecute = True
            Process.Start(processStartInfo)
        Catch ex As Exception
        End Try

        Me.Close()
    End Sub

    Private Sub CmdEnde_Click(sender As Object, e As EventArgs) Handles CmdEnde.Click
        Me.Close()
    End Sub

End Class
