''' <summary>
''' An information dialog that sets its captions when it loads; one button opens a web page in the
''' default browser and closes, the other only closes.
''' </summary>
Public Class FrmAbout
    Private Sub FrmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The ampersand makes N the button's keyboard access key.
        CmdEnde.Text = "Fe&nster schließen"
        CmdWeb.Text = "Web-Seite"
        Me.Text = "Allgemeine Information"
        Label2.Text = "Spiele programmieren" & vbCrLf & "mit Visual Studio 2026" & vbCrLf & "VB.NET Grundkurs"
        Label1.Text = "Max Mustermann" & vbCrLf & "Musterstraße 1" & vbCrLf & "12345 Musterstadt" & vbCrLf & "Germany"
    End Sub

    Private Sub CmdWeb_Click(sender As Object, e As EventArgs) Handles CmdWeb.Click
        Dim strUrl As String = "https://www.muster-autor.example"

        Try
            ' UseShellExecute lets the system hand the address to its default browser.
            Process.Start(New ProcessStartInfo(strUrl) With {
            .UseShellExecute = True
        })
        Catch ex As Exception
        End Try

        ' Runs whether or not the launch succeeded.
        Me.Close()
    End Sub

    Private Sub CmdEnde_Click(sender As Object, e As EventArgs) Handles CmdEnde.Click
        Me.Close()
    End Sub

End Class
