''' <summary>
''' Shows the best-players list for the guessing game, either view-only or editable depending on the
''' shared flag booNurAnsehen. OK either clears that flag or saves the list before closing, and the
''' delete button, once confirmed, resets the list to defaults and reloads it.
''' </summary>
Public Class FrmBeste
    Private Sub FrmBeste_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        CmdLoeschen.Text = "Eintäge &löschen"
        CmdOk.Text = "&OK"
        LblSpiel.Text = "Begriffe raten"
        Me.Text = "Beste Spieler"
        ' The delete button is enabled here only in editable mode.
        If Not booNurAnsehen Then
            CmdLoeschen.Enabled = True
        End If
    End Sub

    Private Sub CmdOk_Click(sender As System.Object, e As System.EventArgs) Handles CmdOk.Click
        If booNurAnsehen Then
            ' Clears the view-only flag so it does not stay set after this form closes.
            booNurAnsehen = False
            Me.Close()
        Else
            SpeichereDatenBesteSpieler()
            Me.Close()
        End If
        ' Runs after Close has been called.
        CmdLoeschen.Enabled = True
    End Sub

    Private Sub CmdLoeschen_Click(sender As System.Object, e As System.EventArgs) Handles CmdLoeschen.Click
        Dim strText, strUeberschrift As String
        Dim dlgLoeschen As DialogResult

        strText = "Bist Du sicher," & vbCrLf &
            "dass Du alle Einträge löschen möchtest?" & vbCrLf & vbCrLf &
            "Hinweis:" & vbCrLf &
            "Alle Einträge werden auf Standardwerte gesetzt." & vbCrLf &
            "Dein Eintrag in die Liste ist danach nicht mehr möglich!"
        strUeberschrift = "Listeneinträge löschen"
        ' Button2 makes No the default, so pressing Enter does not delete.
        dlgLoeschen = MessageBox.Show(strText, strUeberschrift, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
        If (dlgLoeschen = DialogResult.Yes) Then
            ' The file is recreated first so that the following read loads the default entries.
            ErzeugeNeueDateiBesteSpieler()
            LeseDatenBesterSpieler()
            Me.Close()
        End If
    End Sub
End Class
