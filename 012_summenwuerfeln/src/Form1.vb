Public Class Form1

#Region "Start / Ende"
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Text = "Summen würfeln"

        ' Index 0 ist nur Platzhalter, die Listen werden ab 1 gelesen.
        ' 1-5 sind die Würfel im Spiel, 6-10 die Reihe der abgelegten Würfel.
        ZeichneWuerfel.AddRange(New Object() {Nothing, PicWuerfel1, PicWuerfel2, PicWuerfel3, PicWuerfel4, PicWuerfel5,
                                              PicWuerfel6, PicWuerfel7, PicWuerfel8, PicWuerfel9, PicWuerfel10})
        ' BildNr(0) ist der leere Würfel, 1-6 die Augenzahlen.
        BildNr.AddRange(New Object() {FrmWuerfel.Pic0, FrmWuerfel.Pic1, FrmWuerfel.Pic2, FrmWuerfel.Pic3,
                                      FrmWuerfel.Pic4, FrmWuerfel.Pic5, FrmWuerfel.Pic6})
        Ausgewaehlt.AddRange(New Object() {Nothing, CmdSumme1, CmdSumme2, CmdSumme3, CmdSumme4, CmdSumme5, CmdSumme6})
        ZurueckSetzen.AddRange(New Object() {Nothing, PicZurueck1, PicZurueck2, PicZurueck3, PicZurueck4, PicZurueck5, PicZurueck6})
        ' Index 7 ist der Bonus.
        SummenAnzeigen.AddRange(New Object() {Nothing, LblSumme1, LblSumme2, LblSumme3, LblSumme4, LblSumme5, LblSumme6, LblBonus})

        LeereWuerfel()
        StarteNeuesSpiel()
    End Sub

    Private Sub CmdEnde_Click(sender As Object, e As EventArgs) Handles CmdEnde.Click, MnuSpiel_beenden.Click
        Close()
    End Sub
#End Region

#Region "Neues Spiel"
    Private Sub CmdNeu_Click(sender As Object, e As EventArgs) Handles CmdNeu.Click, MnuSpiel_neu.Click
        StarteNeuesSpiel()
    End Sub
#End Region

#Region "Würfeln"
    Private Sub CmdWuerfeln_Click(sender As Object, e As EventArgs) Handles CmdWuerfeln.Click
        ' Liegen alle fünf Würfel in der Ablage, gibt es nichts zu würfeln.
        If Not (PicWuerfel1.Visible Or PicWuerfel2.Visible Or PicWuerfel3.Visible Or PicWuerfel4.Visible Or PicWuerfel5.Visible) Then
            LblInfo.Text = "Alle Würfel sind abgelegt." & vbNewLine & "Nimm einen zurück oder wähle eine Summe."
            Exit Sub
        End If

        ' Nach dem Würfeln kann die letzte Auswahl nicht mehr zurückgenommen werden.
        VerbergeRuecknahme()
        intAnzahlGewuerfelt += 1
        NeuWuerfeln()
        WuerfelAnzeigen()
        booWuerfelGesperrt = False
        If intAnzahlGewuerfelt >= intMAXIMAL Then
            CmdWuerfeln.Enabled = False
            LblInfo.Text = "Du hast " & intMAXIMAL.ToString() & " mal gewürfelt." & vbNewLine & "Wähle eine Summe."
        Else
            LblInfo.Text = "Klicke auf einen Würfel, um ihn abzulegen," & vbNewLine & "würfle weiter oder wähle eine Summe."
        End If
        ErgebnisAuswerten()
    End Sub

    ''' <summary>
    ''' Ein Klick auf Würfel i (1-5) legt ihn ab: er erscheint als Würfel i+5 in der Ablage.
    ''' Ein Klick auf Würfel i+5 bringt ihn zurück ins Spiel.
    ''' </summary>
    Private Sub PicWuerfel_Click(sender As Object, e As EventArgs) Handles PicWuerfel1.Click, PicWuerfel2.Click, PicWuerfel3.Click,
            PicWuerfel4.Click, PicWuerfel5.Click, PicWuerfel6.Click, PicWuerfel7.Click, PicWuerfel8.Click, PicWuerfel9.Click, PicWuerfel10.Click
        If booWuerfelGesperrt Then Exit Sub
        Dim i As Integer = ZeichneWuerfel.IndexOf(sender)
        Dim j As Integer = If(i <= 5, i + 5, i - 5)
        ZeichneWuerfel(i).Visible = False
        ZeichneWuerfel(j).Visible = True
    End Sub
#End Region

#Region "Summe wählen / zurücknehmen"
    Private Sub CmdSumme_Click(sender As Object, e As EventArgs) Handles CmdSumme1.Click, CmdSumme2.Click, CmdSumme3.Click,
            CmdSumme4.Click, CmdSumme5.Click, CmdSumme6.Click
        AuswahlDerSummenAuswerten(Ausgewaehlt.IndexOf(sender))
    End Sub

    ''' <summary>
    ''' Nimmt die gerade gewählte Summe zurück: sie ist wieder offen, und mit demselben Wurf
    ''' muss erneut eine der offenen Summen gewählt werden.
    ''' </summary>
    Private Sub PicZurueck_Click(sender As Object, e As EventArgs) Handles PicZurueck1.Click, PicZurueck2.Click, PicZurueck3.Click,
            PicZurueck4.Click, PicZurueck5.Click, PicZurueck6.Click
        Dim i As Integer = ZurueckSetzen.IndexOf(sender)
        Dim intSumme As Integer = Convert.ToInt32(SummenAnzeigen(7).Text)
        booAusgewaehlteSumme(i) = False
        ZurueckSetzen(i).Visible = False
        For j = 1 To 6
            If booAusgewaehlteSumme(j) Then
                intSumme += Convert.ToInt32(SummenAnzeigen(j).Text)
            Else
                Ausgewaehlt(j).Enabled = True
            End If
        Next
        LblSumme.Text = intSumme.ToString()
        CmdWuerfeln.Enabled = False
        LblInfo.Text = "Die " & i.ToString() & "'er sind zurückgenommen." & vbNewLine & "Wähle eine Summe."
    End Sub
#End Region

#Region "Sound / Info"
    Private Sub MnuSound_An_Click(sender As Object, e As EventArgs) Handles MnuSound_An.Click, MnuSound_Aus.Click
        SoundEinstellungen()
    End Sub

    Private Sub SoundEinstellungen()
        ' Hält genau einen der beiden Einträge markiert.
        If MnuSound_An.Checked Then
            MnuSound_An.Checked = False
            MnuSound_Aus.Checked = True
        Else
            MnuSound_An.Checked = True
            MnuSound_Aus.Checked = False
        End If
    End Sub

    Private Sub MnuInfo_Allgemein_Click(sender As Object, e As EventArgs) Handles MnuInfo_Allgemein.Click
        FrmAbout.ShowDialog()
    End Sub
#End Region

End Class
