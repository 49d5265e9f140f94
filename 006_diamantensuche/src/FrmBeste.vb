''' <summary>
''' Shows the best-players list; the shared flag booNurAnsehen decides whether OK only closes the
''' form or saves the list first, and whether loading enables the delete button.
''' </summary>
Public Class FrmBeste
    Private Sub FrmBeste_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CmdLoeschen.Text = "Eintäge &löschen"
        CmdOK.Text = "&OK"
        LblSpiel.Text = "Diamantensuche"
        Text = "Beste Spieler"
        ' When viewing only, the delete button's enabled state is left as it was.
        If Not booNurAnsehen Then
            CmdLoeschen.Enabled = True
        End If
    End Sub

    Private Sub CmdOK_Click(sender As Object, e As EventArgs) Handles CmdOK.Click
        ' Clearing the flag means the next opening of this form saves on OK unless a caller sets
        ' it again.
        If booNurAnsehen Then
            booNurAnsehen = False
            Close()
        Else
            SpeichereDatenBesteSpieler()
            Close()
        End If
        CmdLoeschen.Enabled = True
    End Sub

    Private Sub CmdLoeschen_Click(sender As Object, e As EventArgs) Handles CmdLoeschen.Click
        Dim strMeldung As String
        strMeldung = "Bist Du sicher," & vbCrLf & "dass Du alle Einträge löschen möchtest?" & vbCrLf & vbCrLf & "Hinweis:" & vbCrLf & "Alle Einträge werden auf Standardwerte gesetzt." & vbCrLf & "Dein Eintrag in die Liste ist danach nicht mehr möglich!"
        If MessageBox.Show(strMeldung, "Listeneinträge löschen", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
            ' Only runs on an explicit Yes, since No is the default button; the file is recreated
            ' and then read back so the data in memory matches it before closing.
            ErzeugeNeueDateiBesteSpieler()
            LeseDatenBesterSpieler()
            Close()
        End If
    End Sub
End Class
