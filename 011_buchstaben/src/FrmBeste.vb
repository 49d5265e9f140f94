''' <summary>
''' Shows the best-players list. The shared flag ModBesteSpieler.booNurAnsehen picks the mode: in
''' view-only mode OK just clears the flag and closes. Otherwise OK saves the data, and the delete
''' button is enabled so the list can be reset.
''' </summary>
Public Class FrmBeste

    Private Sub FrmBeste_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '--- Nur anschauen ----

        CmdLoeschen.Text = "Eintäge &löschen"
        CmdOk.Text = "&OK"
        LblSpiel.Text = "Buchstabensuppe"

        Me.Text = "Beste Spieler"
        ' The delete button is enabled only when not in view-only mode; otherwise it is left as it
        ' is.
        If ModBesteSpieler.booNurAnsehen = False Then
            CmdLoeschen.Enabled = True
        End If
    End Sub

    Private Sub CmdOk_Click(sender As Object, e As EventArgs) Handles CmdOk.Click
        If ModBesteSpieler.booNurAnsehen = True Then
            '--- Nur ansehen und kein Delete
            ModBesteSpieler.booNurAnsehen = False
            Me.Close()
        Else
            '--- sichern
            ModBesteSpieler.SpeichereDatenBesteSpieler()
            Me.Close()
        End If
        CmdLoeschen.Enabled = True
    End Sub

    Private Sub CmdLoeschen_Click(sender As Object, e As EventArgs) Handles CmdLoeschen.Click
        '--- Alle Spielerdaten löschen

        ModSound.SpieleSoundFrage()
        Dim strNachricht As String
        Dim intAntwort As Integer
        Dim strUeberschrift As String
        strNachricht = "Bist Du sicher," & vbCrLf & "dass Du alle Einträge löschen möchtest?" & vbCrLf & vbCrLf & "Hinweis:" & vbCrLf & "Alle Einträge werden auf Standardwerte gesetzt." & vbCrLf & "Dein Eintrag in die Liste ist danach nicht mehr möglich!"
        strUeberschrift = "Listeneinträge löschen"
        ' Button2 makes No the default, so pressing Enter does not erase the list.
        intAntwort = MessageBox.Show(strNachricht, strUeberschrift, MessageBoxButtons.YesNo, MessageBoxIcon.Warning, Windows.Forms.MessageBoxDefaultButton.Button2)
        ' Only Yes is handled; No leaves the list untouched and the form open.
        Select Case intAntwort

            Case Windows.Forms.DialogResult.Yes

                '--- Einträge löschen --
                ModBesteSpieler.ErzeugeNeueDateiBesteSpieler()
                ' The data is read again right after the file is recreated, so what is held
                ' matches the reset entries.
                ModBesteSpieler.LeseDatenBesterSpieler()
                Me.Close()

                Return

        End Select

    End Sub

End Class
