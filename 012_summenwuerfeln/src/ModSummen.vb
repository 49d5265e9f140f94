''' <summary>
''' Keeps the score sheet of a five-dice game with six face categories plus a bonus field at index 7
''' of SummenAnzeigen. After a roll, ErgebnisAuswerten fills each still-open category with the
''' points it would score and enables its choice control. Choosing one calls
''' AuswahlDerSummenAuswerten, which fixes that category and updates the total, then hands over to
''' ProbeWeiterWuerfeln to either unlock the next roll or end the game. The three control lists and
''' booAusgewaehlteSumme are indexed 1 to 6 by face value, and StarteNeuesSpiel resets all of this
''' shared state for a new game.
''' </summary>
Module ModSummen
    Public Ausgewaehlt As New ArrayList()
    Public ZurueckSetzen As New ArrayList()
    Public SummenAnzeigen As New ArrayList()
    Public Const intMAXIMAL As Integer = 3
    Public booAusgewaehlteSumme(6) As Boolean
    Public intAnzahlGewuerfelt As Integer = 0

    Public Sub AuswahlDerSummenAuswerten(ByVal intAktuelleAuswahl As Integer)
        Dim i As Integer
        Dim intSumme As Integer = 0
        ' Locks the dice and shows all five current faces in the first row while hiding the second
        ' row, so the scored result is what stays on screen.
        booWuerfelGesperrt = True
        For i = 1 To 5
            ZeichneWuerfel(i + 5).Visible = False
            ZeichneWuerfel(i).Image = BildNr(intAugenZahlen(i)).Image
            ZeichneWuerfel(i).Visible = True
        Next i
        booAusgewaehlteSumme(intAktuelleAuswahl) = True
        ZurueckSetzen(intAktuelleAuswahl).Visible = True
        ' The total is rebuilt from scratch each time as the sum of every chosen category's shown
        ' points plus the bonus. For example, ones = 3 and sixes = 18 with a bonus of 20 give 41.
        For i = 1 To 6
            If (booAusgewaehlteSumme(i) = True) Then
                intSumme = intSumme + Convert.ToInt32(SummenAnzeigen(i).Text)
            End If
        Next
        intSumme = intSumme + Convert.ToInt32(SummenAnzeigen(7).Text)
        Form1.LblSumme.Text = intSumme.ToString()
        Call ProbeWeiterWuerfeln(intAktuelleAuswahl)
    End Sub

    Public Sub ErgebnisAuswerten()
        Dim i As Integer
        Dim intAugenSumme(6) As Integer

        ' Open categories are zeroed first, while fixed ones keep the points they were chosen
        ' with.
        For i = 1 To 6
            If (Not booAusgewaehlteSumme(i)) Then
                SummenAnzeigen(i).Text = "0"
            End If
        Next

        ' Each die adds its face value to its own category, so the faces 3, 3, 5, 1, 3 give threes
        ' 9, fives 5, ones 1 and 0 for the rest.
        For i = 1 To 5
            Select Case intAugenZahlen(i)
                Case 1
                    intAugenSumme(1) += 1
                Case 2
                    intAugenSumme(2) += 2
                Case 3
                    intAugenSumme(3) += 3
                Case 4
                    intAugenSumme(4) += 4
                Case 5
                    intAugenSumme(5) += 5
                Case 6
                    intAugenSumme(6) += 6
            End Select
        Next

        For i = 1 To 6
            If (Not booAusgewaehlteSumme(i)) Then
                SummenAnzeigen(i).Text = intAugenSumme(i).ToString()
                Ausgewaehlt(i).Enabled = True
            End If
        Next

        ' Five equal faces add 20 to the bonus field on every roll where they occur. The sound
        ' plays only if the menu option is checked, and any playback failure is ignored.
        Dim booFuenfGleiche As Boolean = True
        Dim intBoni As Integer = 20
        For i = 2 To 5
            If (intAugenZahlen(1) <> intAugenZahlen(i)) Then
                booFuenfGleiche = False
            End If
        Next

        If booFuenfGleiche Then
            SummenAnzeigen(7).Text = (Convert.ToInt32(SummenAnzeigen(7).Text) + intBoni).ToString()
            If (Form1.MnuSound_An.Checked) Then
                Try
                    My.Computer.Audio.Play("TADA.WAV", AudioPlayMode.Background)
                Catch ex As Exception
                End Try
            End If
            ' ShowDialog blocks until that form is closed.
            FrmTransparent.ShowDialog()
        End If

    End Sub

    Public Sub ProbeWeiterWuerfeln(ByVal intAktuelleAuswahl As Integer)
        Dim j As Integer = 0
        With Form1
            ' All choice controls are locked until the next roll, and the game ends once all six
            ' categories are fixed.
            For i = 1 To 6
                Ausgewaehlt(i).Enabled = False
                If (booAusgewaehlteSumme(i) = True) Then
                    j += 1
                End If
            Next
            If (j >= 6) Then
                SpielBeendet()
            Else
                ZurueckSetzen(intAktuelleAuswahl).Visible = True
                .CmdWuerfeln.Enabled = True
                .CmdWuerfeln.Focus()
                ' Resets the roll counter for the next turn.
                intAnzahlGewuerfelt = 0
                booAusgewaehlteSumme(intAktuelleAuswahl) = True
                .LblInfo.Text = "Du hast die " & intAktuelleAuswahl.ToString() & "'er gewählt." & vbNewLine &
                                "Du kannst würfeln, oder die Auswahl zurücknehmen."
            End If
        End With
    End Sub

    Public Sub SpielBeendet()
        VerbergeRuecknahme()
        ' The message box is modal, so the new-game controls are enabled only after it is closed.
        MessageBox.Show("Das Spiel ist beendet!", "Summen würfeln")
        With Form1
            .LblInfo.Text = "Klicke auf >Neues Spiel<" & vbNewLine &
                         "um zu beginnen."
            .CmdNeu.Visible = True
            .CmdNeu.Enabled = True
            .MnuSpiel_neu.Enabled = True
            .CmdNeu.Focus()
            .CmdWuerfeln.Enabled = False
        End With
    End Sub
    Public Sub VerbergeRuecknahme()
        For i = 1 To 6
            ZurueckSetzen(i).Visible = False
        Next
    End Sub
    Public Sub StarteNeuesSpiel()
        intAnzahlGewuerfelt = 0
        With Form1
            ' Clears all six categories and the bonus. It then shows the five first-row dice with
            ' image 0 and hides the second row.
            For i = 1 To 6
                ZurueckSetzen(i).Visible = False
                SummenAnzeigen(i).Text = "0"
                booAusgewaehlteSumme(i) = False
                Ausgewaehlt(i).Enabled = False
            Next i
            SummenAnzeigen(7).Text = "0"
            For i = 1 To 10
                If (i <= 5) Then
                    ZeichneWuerfel(i).Visible = True
                    ZeichneWuerfel(i).Image = BildNr(0).Image
                Else
                    ZeichneWuerfel(i).Visible = False
                End If
            Next
            .LblSumme.Text = "0"
            .LblInfo.Text = "Klicke auf >Würfeln<" & vbNewLine &
                             "um zu beginnen."
            .CmdWuerfeln.Enabled = True
            .CmdWuerfeln.Focus()
            .CmdNeu.Enabled = False
            .MnuSpiel_neu.Enabled = False
        End With
    End Sub
    'Ende von ModSummen
End Module
