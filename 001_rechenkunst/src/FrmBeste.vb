''' <summary>
''' Best-players dialog driven by the shared flag ModBesteSpieler.booNurAnsehen. When the flag is
''' set, OK clears it and closes. Otherwise OK calls SpeichereDatenBesteSpieler before closing.
''' After a confirmation, the delete button recreates the data file, reads it back and closes.
''' </summary>
Public Class FrmBeste

    Private Sub FrmBeste_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        CmdLoeschen.Text = "Eintäge &löschen"
        CmdOK.Text = "&OK"
        LblSpiel.Text = "Rechenkünstler"
        Me.Text = "Beste Spieler"
        ' The delete button is enabled here only when the form is not in view-only mode.
        If Not ModBesteSpieler.booNurAnsehen Then
            CmdLoeschen.Enabled = True
        End If

    End Sub

    Private Sub CmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdOK.Click
        If ModBesteSpieler.booNurAnsehen Then
            ModBesteSpieler.booNurAnsehen = False
            Me.Close()
        Else
            SpeichereDatenBesteSpieler()
            Me.Close()
        End If
        CmdLoeschen.Enabled = True
    End Sub

    Private Sub CmdLoeschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdLoeschen.Click
        Dim Meldung As String
        Dim Antwort As DialogResult
        Meldung = "Bist Du sicher," & vbCrLf & _
            "dass Du alle Einträge löschen möchtest?" & vbCrLf & vbCrLf & _
            "Hinweis:" & vbCrLf & _
            "Alle Einträge werden auf Standardwerte gesetzt." & vbCrLf & _
            "Dein Eintrag in die Liste ist danach nicht mehr möglich!"
        ' Button2 makes No the default, so pressing Enter keeps the entries.
        Antwort = MessageBox.Show(Meldung, "Listeneinträge löschen", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
        If Antwort = DialogResult.Yes Then
            ' The file is recreated before LeseDatenBesterSpieler runs, so the read sees the new
            ' file.
            ErzeugeNeueDateiBesteSpieler()
            LeseDatenBesterSpieler()
            Me.Close()
        End If
    End Sub

End Class
