''' <summary>
''' Runs an eight-stone sliding puzzle on a 3-by-3 grid and keeps the game state in Form1's
''' LstPositionen. Each item index is a grid cell, counted row by row, and each string value is the
''' stone number in that cell, with "0" for the gap. LegePositionenFest must run first: it shuffles
''' stones 1 to 8 into cells 0 to 7 and puts the gap in cell 8. Each click then goes through
''' SchiebeDenSteinInPosition, which moves a stone beside the gap and swaps the two list entries,
''' and then through AllesRichtig, which ends the game once the list reads 1 to 8.
''' </summary>
Module ModSchieben

    ''' <summary>
    ''' Stone controls indexed by stone number 1 to 8. Their Location is set through late binding,
    ''' so each entry used must expose a writable Location.
    ''' </summary>
    Public AlleSteine As New ArrayList
    ''' <summary>
    ''' Counts only successful moves and is reset to 0 when the puzzle is solved.
    ''' </summary>
    Public intVersuche As Integer = 0
    ''' <summary>
    ''' Set to True whenever the game ends or hits an error; this module never sets it back to
    ''' False.
    ''' </summary>
    Public booGesperrt As Boolean = True
    Private Property Location As Point
    Private intSteinPos As Integer
    Private intLeerPosition As Integer

    ' Legt die Positione zufällig fest
    Public Sub LegePositionenFest()
        Dim objZufall As New Random
        ' Indexes 0 to 8 exist, but only 1 to 8 are used, each marking a stone already drawn.
        Dim booAvailable(8) As Boolean
        Dim intTmp As Integer
        Dim intI As Integer = 0
        With Form1
            .LstPositionen.Items.Clear()
            ' Repeated draws are skipped, so the loop ends only after each stone from 1 to 8 has
            ' been added exactly once.
            Do
                intTmp = objZufall.Next(1, 9) ' Die Steine 1 bis 8
                If booAvailable(intTmp) = False Then
                    booAvailable(intTmp) = True
                    .LstPositionen.Items.Add(intTmp.ToString)
                    intI += 1
                End If
            Loop Until intI >= 8
            ' Nur eine gerade Anzahl vertauschter Paare ist lösbar: sonst die ersten zwei Steine tauschen.
            Dim intPaare As Integer = 0
            ' Counts inversions among the eight stones only, because the gap is appended later.
            ' Example: 2,1,3,4,5,6,7,8 has one inversion, so the first two entries are swapped.
            For intA As Integer = 0 To 6
                For intB As Integer = intA + 1 To 7
                    If CInt(.LstPositionen.Items(intA)) > CInt(.LstPositionen.Items(intB)) Then intPaare += 1
                Next
            Next
            If intPaare Mod 2 = 1 Then
                ' Swapping two neighbouring entries changes the inversion count by exactly one,
                ' which makes it even.
                intTmp = CInt(.LstPositionen.Items(0))
                .LstPositionen.Items(0) = .LstPositionen.Items(1)
                .LstPositionen.Items(1) = intTmp.ToString
            End If
            Dim intZ As Integer
            Dim intSteinnummer As Integer
            ' At this point the list holds only the eight stones, so cells 0 to 7 are placed.
            ' Columns start at x 25 and rows at y 40, each 105 pixels apart; for example, cell 4
            ' is column 1, row 1, at (130, 145).
            For intZ = 0 To .LstPositionen.Items.Count - 1
                intSteinnummer = Convert.ToInt32(.LstPositionen.Items(intZ))
                Select Case intZ
                    Case 0
                        AlleSteine(intSteinnummer).Location =
                        New Point(25, 40)
                    Case 1
                        AlleSteine(intSteinnummer).Location =
                        New Point(130, 40)
                    Case 2
                        AlleSteine(intSteinnummer).Location =
                        New Point(235, 40)
                    Case 3
                        AlleSteine(intSteinnummer).Location =
                        New Point(25, 145)
                    Case 4
                        AlleSteine(intSteinnummer).Location =
                        New Point(130, 145)
                    Case 5
                        AlleSteine(intSteinnummer).Location =
                        New Point(235, 145)
                    Case 6
                        AlleSteine(intSteinnummer).Location =
                        New Point(25, 250)
                    Case 7
                        AlleSteine(intSteinnummer).Location =
                        New Point(130, 250)
                End Select
            Next
            ' The gap always starts in the bottom-right cell 8.
            .LstPositionen.Items.Add("0")
            .LblInfo.Text = "Klicke auf den Spielstein," & vbCrLf &
                "den Du verschieben möchtest."
        End With

    End Sub

    ' Aufgrund der Nummer eines anzuklickenden Steins haben wir gespeichert,
    ' wohin der geklickte Stein verschoben werden darf.
    Public Sub SchiebeDenSteinInPosition(intSteinNr)
        ' intSteinNr is the clicked stone's number. The method finds that stone's cell and the
        ' gap's cell by scanning the list, and it allows a move only when the two cells are
        ' horizontal or vertical neighbours.
        Dim intP As Integer
        Dim intJ As Integer
        With Form1
            ' An empty list means the board was never filled, so the game is blocked instead of
            ' indexing into it.
            If .LstPositionen.Items.Count = 0 Then
                MessageBox.Show("Schwerer Fehler:" & vbCrLf &
                    "Das Spiel muss beendet werden!", "Schiebespiel",
                    MessageBoxButtons.OK, MessageBoxIcon.Stop)
                booGesperrt = True
                .LblInfo.ForeColor = Color.DarkRed
                .LblInfo.Text = "Beende das Spiel."
                Exit Sub
            End If

            ' Ermittel die Position des angeklickten Spielsteins
            intSteinPos = -1
            ' Stone numbers are stored as strings, so each item is converted before comparing; the
            ' first match gives the stone's cell.
            For intP = 0 To .LstPositionen.Items.Count - 1
                intJ = Convert.ToInt32(.LstPositionen.Items(intP))
                If intSteinNr = intJ Then
                    intSteinPos = intP
                    Exit For
                End If
            Next
            ' Ermittle die Position des "leeren" Spielsteins
            intLeerPosition = -1
            For intP = 0 To .LstPositionen.Items.Count - 1
                If .LstPositionen.Items(intP) = "0" Then
                    intLeerPosition = intP
                    Exit For
                End If
            Next
            If intSteinNr = -1 Or intLeerPosition = -1 Then
                MessageBox.Show("Schwerer Fehler:" & vbCrLf &
                    "Das Spiel muss beendet werden!", "Schiebespiel",
                    MessageBoxButtons.OK, MessageBoxIcon.Stop)
                booGesperrt = True
                .LblInfo.ForeColor = Color.DarkRed
                .LblInfo.Text = "Beende das Spiel."
                Exit Sub
            End If
            ' Verschiebe den Spielstein, wenn möglich, in die Position,
            ' die momentan als leer gekennzeichnet ist.
            Dim booOK As Boolean = False
            ' Each case lists the cells that touch the gap cell and moves the stone to the gap's
            ' pixel position. Example: with the gap in cell 4, cells 1, 3, 5 and 7 are accepted,
            ' and a stone in cell 0 is rejected because it is only diagonal.
            Select Case intLeerPosition
                Case 0
                    If intSteinPos = 1 Or intSteinPos = 3 Then
                        AlleSteine(intSteinNr).Location =
                            New Point(25, 40)
                        booOK = True
                    End If
                Case 1
                    If intSteinPos = 0 Or intSteinPos = 2 Or
                                     intSteinPos = 4 Then
                        AlleSteine(intSteinNr).Location =
                            New Point(130, 40)
                        booOK = True
                    End If
                Case 2
                    If intSteinPos = 1 Or intSteinPos = 5 Then
                        AlleSteine(intSteinNr).Location =
                            New Point(235, 40)
                        booOK = True
                    End If

                Case 3
                    If intSteinPos = 0 Or intSteinPos = 4 Or
                                     intSteinPos = 6 Then
                        AlleSteine(intSteinNr).Location =
                            New Point(25, 145)
                        booOK = True
                    End If
                Case 4
                    If intSteinPos = 1 Or intSteinPos = 3 Or
                                     intSteinPos = 5 Or intSteinPos = 7 Then
                        AlleSteine(intSteinNr).Location =
                            New Point(130, 145)
                        booOK = True
                    End If
                Case 5
                    If intSteinPos = 2 Or intSteinPos = 4 Or
                                      intSteinPos = 8 Then
                        AlleSteine(intSteinNr).Location =
                            New Point(235, 145)
                        booOK = True
                    End If

                Case 6
                    If intSteinPos = 7 Or intSteinPos = 3 Then
                        AlleSteine(intSteinNr).Location =
                            New Point(25, 250)
                        booOK = True
                    End If
                Case 7
                    If intSteinPos = 6 Or intSteinPos = 4 Or
                                      intSteinPos = 8 Then
                        AlleSteine(intSteinNr).Location =
                            New Point(130, 250)
                        booOK = True
                    End If
                Case 8
                    If intSteinPos = 7 Or intSteinPos = 5 Then
                        AlleSteine(intSteinNr).Location =
                            New Point(235, 250)
                        booOK = True
                    End If
            End Select
            If booOK Then
                .LblInfo.ForeColor = Color.DarkGreen
                .LblInfo.Text = "Der Stein " + intSteinNr.ToString & vbCrLf &
                    "wurde auf die neue Positon bewegt!"
                intVersuche += 1
                .LblA.Text = intVersuche.ToString
                ' The stone's cell receives "0" and the gap's cell receives the stone number. Each
                ' RemoveAt is followed by an Insert at the same index, so the list keeps nine
                ' items and the second index stays valid.
                .LstPositionen.Items.RemoveAt(intSteinPos)
                .LstPositionen.Items.Insert(intSteinPos, "0")
                .LstPositionen.Items.RemoveAt(intLeerPosition)
                .LstPositionen.Items.Insert(intLeerPosition,
                                            intSteinNr.ToString)
            Else
                .LblInfo.ForeColor = Color.DarkRed
                .LblInfo.Text = "Der Stein " + intSteinNr.ToString & " kann nicht bewegt werden."
            End If
        End With
        ' The solved check runs after every click, whether or not the move was valid.
        AllesRichtig()
    End Sub

    ''' <summary>
    ''' Checks every cell except the last: cell i must hold stone i+1, which leaves the gap in cell
    ''' 8. Example: 1,2,3,4,5,6,7,8,0 counts as solved, while 1,2,3,4,5,6,7,0,8 fails at cell 7.
    ''' </summary>
    Private Sub AllesRichtig()
        ' Wenn die 8 Spielsteine in der richtigen Reihenfolge angeordnet sind,
        ' dann ist das Spiel zu Ende!
        Dim booRichtig As Boolean = True
        Dim intX As Integer
        Dim intN As Integer
        With Form1
            For intX = 0 To .LstPositionen.Items.Count - 2
                intN = Convert.ToInt32(.LstPositionen.Items(intX))
                If Not intN = intX + 1 Then
                    booRichtig = False
                    Exit For
                End If
            Next
            If booRichtig Then
                MessageBox.Show("Du hast " + intVersuche.ToString + " Versuche" &
                                " benötigt!", "Schiebespiel")
                ' Re-enables the new-game button and menu item, and the move count is reset only
                ' after it has been shown.
                .CmdNeuesSpiel.Enabled = True
                .MnuSpielNeues.Enabled = True
                .LblInfo.ForeColor = Color.DarkGreen
                .LblInfo.Text = "Das Spiel ist beendet." & vbCrLf &
                    "Klicke auf >Beenden<" & vbCrLf &
                    "oder auf >Neues Spiel<"
                booGesperrt = True

                intVersuche = 0
            End If

        End With
    End Sub

End Module
