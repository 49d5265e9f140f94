''' <summary>
''' Sets the about dialog's captions and info text on load. One button opens a web page in the
''' default browser and then closes the dialog; the other button only closes it.
''' </summary>
Public Class FrmAbout
    Private Sub FrmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CmdEnde.Text = "Fe&nster schließen"
        Me.CmdWeb.Text = "Web-Seite"
        Me.Text = "Allgemeine Information"
        Me.Label2.Text = "Spiele programmieren" + vbCrLf _
                       + "mit Visual Studio 2026" + vbCrLf _
                       + "VB.NET Grundkurs"
        Me.Label1.Text = "Max Mustermann" + vbCrLf _
                       + "Musterweg 1" + vbCrLf _
                       + "12345 Musterstadt" + vbCrLf _
                       + "Germany"
    End Sub

    Private Sub CmdWeb_Click(sender As Object, e As EventArgs) Handles CmdWeb.Click
        Dim url As String = "https://www.spieleautor.example"
        Try
            ' Neue Methode mit ProcessStartInfo (funktioniert mit .NET Core/5/6/7)
            Process.Start(New ProcessStartInfo(url) With {.UseShellExecute = True})
        Catch ex As Exception
            ' Fehlerbehandlung (optional)
        End Try
        Me.Close()
    End Sub

    Private Sub CmdEnde_Click(sender As Object, e As EventArgs) Handles CmdEnde.Click
        Me.Close()
    End Sub
End Class
