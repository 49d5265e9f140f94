' An about dialog that sets its caption, button texts and labels in code when it loads. Both
' buttons close it, but the web button first asks the shell to open a fixed address.
Imports System.Diagnostics
Public Class FrmAbout
    Private Sub FrmAbout_Load(sender As Object, e As EventArgs) _
    Handles MyBase.Load

        CmdEnde.Text = "Fe&nster schließen"
        CmdWeb.Text = "Web-Seite"
        Me.Text = "Allgemeine Information"
        Label2.Text = "Spiele programmieren" & vbCrLf &
                  "mit Visual Basic 2026" & vbCrLf &
                  "VB.NET Grundkurs"
        Label1.Text = "Max Beispiel" & vbCrLf &
                  "Musterweg 1" & vbCrLf &
                  "12345 Musterstadt" & vbCrLf &
                  "Germany"

    End Sub

    Private Sub CmdWeb_Click(sender As Object, e As EventArgs) _
    Handles CmdWeb.Click

        Dim url As String = "https://www.beispielautor.example"

        Try
            ' With UseShellExecute set, the shell opens the URL with its registered handler
            ' instead of trying to run it as a program.
            Process.Start(New ProcessStartInfo(url) With {.UseShellExecute = True})
        Catch ex As Exception
            'Ignorieren
        End Try
        ' Runs even when the launch failed, so the dialog always closes.
        Me.Close()

    End Sub

    Private Sub CmdEnde_Click(sender As Object, e As EventArgs) _
    Handles CmdEnde.Click

        Me.Close()

    End Sub

End Class
