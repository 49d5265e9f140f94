Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Die Arraylisten werden nur einmal gefüllt.
        IniArrays()
        NeuesSpiel()
    End Sub

    ''' <summary>
    ''' StartWerteSetzen shows the arrow at intVersuche, so it runs with 0 (arrow of row 1);
    ''' Startwert needs 1 afterwards.
    ''' </summary>
    Private Sub NeuesSpiel()
        intVersuche = 0
        StartWerteSetzen()
        GeneriereCode()
        intVersuche = 1
        intAuswahl = 0
        CmdOK.Enabled = False
    End Sub

    Private Sub CmdNeu_Click(sender As Object, e As EventArgs) Handles CmdNeu.Click
        NeuesSpiel()
    End Sub

    Private Sub MnuSpiel_Neu_Click(sender As Object, e As EventArgs) Handles MnuSpiel_Neu.Click
        NeuesSpiel()
    End Sub

    ''' <summary>
    ''' Only a field of the current row that is not locked can be picked.
    ''' </summary>
    Private Sub Feld_Click(sender As Object, e As EventArgs) Handles Label1.Click, Label2.Click,
        Label3.Click, Label4.Click, Label5.Click, Label6.Click, Label7.Click, Label8.Click, Label9.Click,
        Label10.Click, Label11.Click, Label12.Click, Label13.Click, Label14.Click, Label15.Click,
        Label16.Click, Label17.Click, Label18.Click, Label19.Click, Label20.Click, Label21.Click,
        Label22.Click, Label23.Click, Label24.Click, Label25.Click, Label26.Click, Label27.Click,
        Label28.Click, Label29.Click, Label30.Click, Label31.Click, Label32.Click, Label33.Click,
        Label34.Click, Label35.Click, Label36.Click
        Dim intFeld As Integer = Zahlen.IndexOf(sender)
        If booEnde Then Exit Sub
        If intFeld >= Startwert() And intFeld <= Startwert() + 3 And Not booGesperrt(intFeld) Then
            intAuswahl = intFeld
            SpieleSoundBlip()
        End If
    End Sub

    ' Eingabehilfe: die Zahl der Schaltfläche in das gewählte Feld schreiben
    Private Sub CmdZahl_Click(sender As Object, e As EventArgs) Handles CmdZahl1.Click, CmdZahl2.Click,
        CmdZahl3.Click, CmdZahl4.Click, CmdZahl5.Click, CmdZahl6.Click
        If booEnde Or intAuswahl = 0 Then Exit Sub
        Zahlen(intAuswahl).Text = sender.Text
        ProbeAlleZahlenEingegeben()
    End Sub

    ''' <summary>
    ''' Compares the row with the code in LstErgibt. LstCode holds the digits not yet matched, so
    ''' a digit entered twice is marked only once. Black: right digit, right place; white: the
    ''' digit is in the code at another place.
    ''' </summary>
    Private Sub CmdOK_Click(sender As Object, e As EventArgs) Handles CmdOK.Click
        Dim i, intFeld As Integer
        Dim intRichtig As Integer = 0
        intFeld = Startwert()
        For i = 0 To 3
            LstEingabe.Items.Add(Zahlen(intFeld + i).Text)
            If Zahlen(intFeld + i).Text = LstErgibt.Items(i) Then
                Erkannt(intFeld + i).BackColor = Color.Black
                Erkannt(intFeld + i).Visible = True
                LstCode.Items.Remove(Zahlen(intFeld + i).Text)
                intRichtig += 1
            End If
        Next
        For i = 0 To 3
            If Not Erkannt(intFeld + i).Visible And LstCode.Items.Contains(Zahlen(intFeld + i).Text) Then
                Erkannt(intFeld + i).BackColor = Color.White
                Erkannt(intFeld + i).Visible = True
                LstCode.Items.Remove(Zahlen(intFeld + i).Text)
            End If
        Next
        CmdOK.Enabled = False
        intAuswahl = 0
        If intRichtig = 4 Then
            booEnde = True
            SpieleSoundTada()
            LblInfo.Text = "Gratulation! Du hast den Code" & vbCrLf &
                           "in " & intVersuche.ToString & " Versuchen geknackt."
        ElseIf intVersuche >= 9 Then
            ' Nach der neunten Reihe gibt es keine weitere Runde (Startwert wäre 0).
            booEnde = True
            LblInfo.Text = "Leider verloren." & vbCrLf &
                           "Der Code war: " & String.Join(" ", LstErgibt.Items.Cast(Of String)())
        Else
            WeiterNaechsteRunde()
        End If
    End Sub

    Private Sub MnuSound_an_Click(sender As Object, e As EventArgs) Handles MnuSound_an.Click
        SoundEinstellungen()
    End Sub

    Private Sub MnuSound_aus_Click(sender As Object, e As EventArgs) Handles MnuSound_aus.Click
        SoundEinstellungen()
    End Sub

    ''' <summary>
    ''' Both menu items swap the two check marks; sound starts on.
    ''' </summary>
    Private Sub SoundEinstellungen()
        If MnuSound_an.Checked Then
            MnuSound_an.Checked = False
            MnuSound_aus.Checked = True
        Else
            MnuSound_an.Checked = True
            MnuSound_aus.Checked = False
        End If
    End Sub

    Private Sub MnuInfo_Allgemein_Click(sender As Object, e As EventArgs) Handles MnuInfo_Allgemein.Click
        FrmAbout.ShowDialog()
    End Sub

    Private Sub CmdBeenden_Click(sender As Object, e As EventArgs) Handles CmdBeenden.Click
        DasSpielBeenden()
    End Sub

    Private Sub MnuSpiel_Ende_Click(sender As Object, e As EventArgs) Handles MnuSpiel_Ende.Click
        DasSpielBeenden()
    End Sub

    Private Sub DasSpielBeenden()
        SpieleSoundFrage()
        Dim result As DialogResult =
             MessageBox.Show("Bist du sicher," & vbCrLf & "dass du das Spiel beenden möchtest?",
            "Spiel beenden",
             MessageBoxButtons.YesNo,
             MessageBoxIcon.Question,
             MessageBoxDefaultButton.Button2)

        If result = DialogResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
