''' <summary>
''' Shows the quiz's best-players window, whose behaviour depends on the shared flag booNurAnsehen.
''' When it is set, deleting is disabled and OK clears the flag and closes; otherwise OK calls
''' SpeichereDatenBesteSpieler before closing. Delete asks for confirmation, then recreates and
''' rereads the list before closing.
''' </summary>
Public Class FrmBeste
    Private Sub FrmBeste_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Zuweisung Textbausteine
        CmdLoeschen.Text = "&Alle Einträge löschen"
        'Zuweisung Kurzbezeichner
        CmdOK.Text = "&OK"
        LblSpiel.Text = "Quiz"                          'Spielbezeichnung
        ' The caller must set the flag before the form loads, because it decides whether deleting
        ' is offered.
        If (booNurAnsehen = True) Then
            CmdLoeschen.Enabled = False
        Else
            CmdLoeschen.Enabled = True
        End If
        Me.Text = "Beste Spieler"
    End Sub
    Private Sub CmdOK_Click(sender As Object, e As EventArgs) Handles CmdOK.Click
        'Form Beste Spieler Benutzung
        If (booNurAnsehen = True) Then
            ' Without this reset, every later opening would stay view-only.
            booNurAnsehen = False                       'notwendiges Zurücksetzen
            Me.Close()
        Else
            SpeichereDatenBesteSpieler()
            Me.Close()

        End If
        CmdLoeschen.Enabled = True                      'Wieder aktivieren
    End Sub
    Private Sub CmdLoeschen_Click(sender As Object, e As EventArgs) Handles CmdLoeschen.Click
        Dim intAntwort As DialogResult
        intAntwort = MessageBox.Show("Sind Sie sicher," + vbCrLf +
                                     "dass Sie alle Einträge löschen möchten?" + vbCrLf + vbCrLf +
                                     "Hinweis:" + vbCrLf +
                                     "Alle Einträge werden auf Standardwerte gesetzt." + vbCrLf +
                                     "Dein Eintrag in die Liste ist danach nicht mehr möglich!",
                                     "Listeneinträge löschen",
                                     MessageBoxButtons.YesNo,
                                     MessageBoxIcon.Exclamation,
                                     MessageBoxDefaultButton.Button2)
        ' Only Yes proceeds, and No is the default button, so pressing Enter leaves the list
        ' unchanged.
        If intAntwort = DialogResult.Yes Then
            ErzeugeNeueDateiBesteSpieler()
            ' Reading comes after the file is recreated, so it picks up the recreated entries.
            LeseDatenBesterSpieler()
            Me.Close()
        End If
    End Sub

End Class
