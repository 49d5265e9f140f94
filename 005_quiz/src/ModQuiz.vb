' Runs one quiz game of intMAXFRAGEN questions on Form1. FrageAuswaehlen resets the answer fields
' through GrundEinstellung, then draws a random line from LstAlleFragen and removes it.
' FrageAntwortenSplitten spreads the line's semicolon parts over the Antworten controls.
' ProbeIstAntwortRichtig takes the chosen index, marks the right and wrong fields and adds the
' points from PunkteVergeben to intAllePunkte. ProbeSpielEnde then hands over to the high-score
' check once the question count is reached.
Imports quiz.ModSound

Module ModQuiz
    Public Const intMAXFRAGEN As Integer = 20
    ''' <summary>
    ''' Holds the answer controls by index; after splitting, index 5 holds the number of the right
    ''' answer.
    ''' </summary>
    Public Antworten As New ArrayList
    Public Auswahl As New ArrayList
    Public intAnzahlFragen As Integer = 0
    Public intAllePunkte As Integer = 0
    Public intAntwortAufFrage As Integer = 0
    Public booAusgeblendet(4) As Boolean
    ''' <summary>
    ''' Counts the answers hidden for the current question; PunkteVergeben scales the points by it.
    ''' </summary>
    Public intAusblenden As Integer = 0

    '---------------------------------------------------------------
    Public Sub FrageAuswaehlen()
        GrundEinstellung()
        intAnzahlFragen += 1
        Dim Zufallszahl As New Random
        With Form1
            Dim iMax As Integer = .LstAlleFragen.Items.Count - 1
            .LblNr.Text = intAnzahlFragen.ToString
            ' The upper bound is exclusive, so any index from 0 to Count-1 can be drawn.
            Dim iZuf As Integer = Zufallszahl.Next(0, iMax + 1)
            .TxtAktuell.Text = .LstAlleFragen.Items(iZuf)
            ' Removing the drawn line means no question repeats while the list lasts.
            .LstAlleFragen.Items.RemoveAt(iZuf)
        End With
        FrageAntwortenSplitten()
    End Sub
    '------------------------------------------------------------
    'Zerlegt Frage und Antwort in 6 durch Semikolon getrennte 
    'Teilstrings die an string() im Array Antworten
    'angehängt werden.
    Private Sub FrageAntwortenSplitten()
        '-------------------------------------------
        Dim i As Integer
        Dim intGesuchteAnzahlListinhalte As Integer
        With Form1
            ' A line is expected to have six parts, e.g. t;a;b;c;d;2, and each part goes to the
            ' Antworten entry of the same index; the last part, here 2, marks Antworten(2) as
            ' right.
            Dim [string]() As String = .TxtAktuell.Text.Split(";")
            intGesuchteAnzahlListinhalte = [string].Count - 1
            For i = 0 To intGesuchteAnzahlListinhalte
                Antworten(i).Text = [string](i)
            Next
            .CmdFrage.Enabled = False : .MnuSpiel_Frage.Enabled = False
            .CmdAusblenden.Enabled = True
            .LblInfo.Text = "Klicken Sie auf >A<, >B<, >C< oder >D<wenn Sie meinen die richtige Antwort zu wissen." & vbNewLine &
                                "Sie können auch eine falsche Antwort ausblenden."
        End With
    End Sub

    '---------------------------------------------------------------
    Public Sub GrundEinstellung()
        Dim i As Integer
        For i = 0 To 4
            ' Only entries 0 to 4 are cleared; entry 5 keeps the last answer number until the next
            ' split.
            Antworten(i).Enabled = False : Antworten(i).BackColor = Color.White
            Antworten(i).ForeColor = Color.Black : Antworten(i).Text = ""
            Auswahl(i).Enabled = False : booAusgeblendet(i) = False
        Next
        With Form1
            .CmdAusblenden.Enabled = False : .LblNr.Text = intAnzahlFragen.ToString
            .LblPunkte.Text = intAllePunkte.ToString
        End With
    End Sub

    '-------------------------------------------------------------------
    Public Sub ProbeIstAntwortRichtig(ByVal intAntwort As Integer)
        Dim strInfo As String
        Dim intPunkte As Integer = 0
        Dim intRichtigeAntwort As Integer = 0
        ' The index of the right answer comes from the sixth split part.
        intRichtigeAntwort = Convert.ToInt32(Antworten(5).Text)
        Antworten(intRichtigeAntwort).BackColor = Color.LightGreen
        If intAntwort = intRichtigeAntwort Then
            SpieleSound_Blipp()
            strInfo = "Die Antwort ist richtig!"
            intPunkte = PunkteVergeben()
        Else
            SpieleSound_Fehler()
            strInfo = "Die Antwort ist falsch!"
            Antworten(intAntwort).BackColor = Color.Red
        End If
        Dim i As Integer
        For i = 0 To 4
            Auswahl(i).Enabled = False
        Next
        With Form1
            ' A wrong answer adds 0, because intPunkte starts at 0.
            intAllePunkte += intPunkte
            .LblInfo.Text = strInfo & " Sie haben " & intPunkte.ToString & "  Punkte erhalten." & vbNewLine &
                        "Klicken Sie auf die Schaltfläche >Nächste &Frage<"
            .LblPunkte.Text = intAllePunkte.ToString
            .CmdFrage.Text = "Nächste &Frage" : .CmdFrage.Enabled = True
            .MnuSpiel_Frage.Text = "Nächste &Frage"
            .MnuSpiel_Frage.Enabled = True
            .CmdFrage.Focus() : .CmdAusblenden.Enabled = False
        End With
        ' This runs last, after LblPunkte is updated, so the high-score check reads the final
        ' total.
        ProbeSpielEnde()
    End Sub

    ''' <summary>
    ''' Each hidden answer halves the reward: 40, 20 and 10 points, then 0 from three hidden answers
    ''' on, so 20 questions give at most 800.
    ''' </summary>
    Public Function PunkteVergeben() As Integer
        If intAusblenden = 0 Then
            PunkteVergeben = 40
        ElseIf intAusblenden = 1 Then
            PunkteVergeben = 20
        ElseIf intAusblenden = 2 Then
            PunkteVergeben = 10
        Else
            PunkteVergeben = 0
        End If
    End Function


    '--------------------------------------------------
    Private Sub ProbeSpielEnde()
        Dim frm As Form1 = Form1
        '-------------------------------
        If intAnzahlFragen >= intMAXFRAGEN Then
            frm.MnuSpiel_Frage.Enabled = False
            ' With fewer than 20 questions left in the list, no further game can be played, so the
            ' question button is disabled. The game end and the high-score check run either way.
            If frm.LstAlleFragen.Items.Count < intMAXFRAGEN Then
                frm.CmdFrage.Enabled = False
            End If
            'Spiel ist beendet.
            booNurAnsehen = False
            frm.CmdFrage.Text = "&Neues Spiel"
            ' It is called before the end text is set, so that text appears only after the
            ' high-score dialogs close.
            ProbeEintragAlsBesterSpieler()
            frm.LblInfo.Text = "Das Spiel ist beendet" & vbNewLine &
                "Klicken Sie auf" & vbNewLine & ">Neus Spiel< um ein neues Spiel zu beginnen."
        End If
        frm = Nothing

    End Sub


End Module
