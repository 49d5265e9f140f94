''' <summary>
''' Runs a 33-hole peg-jumping board on Form1. booBelegt holds which holes are filled, ZeichneBilder
''' holds one picture box per hole, and BildNr holds the images a hole can show. IniArrays has to
''' run first so that hole numbers map to picture boxes; ZeichneDasSpielfeld then sets up a board
''' with one random empty hole. A click on a peg goes to ProbeSteinBewegen, which looks up that
''' hole's legal jumps in a fixed table, lists the jumped-over holes in LstLeer and the landing
''' holes in LstStern, and marks them through MarkiereSprung. ZeichneNachSprung redraws the board
''' from booBelegt as it stands, clears the lists and runs the end check, which reuses the same jump
''' table through GehtsNochWeiter.
''' </summary>
Module ModEinsiedler

    ''' <summary>
    ''' Picture boxes indexed by hole number: IniArrays puts Pic0 at index 0 so that PictureBox n
    ''' lands at index n. The loops here touch only indices 1 to 33, and items are read late-bound
    ''' through .Image.
    ''' </summary>
    Public ZeichneBilder As New ArrayList
    ''' <summary>
    ''' Source images, used by index: 0 for a filled hole, 1 for a landing target, 2 for an empty
    ''' hole, 3 for the picked peg that can jump, and 4 for a peg with no jump and for the pegs left
    ''' at the end.
    ''' </summary>
    Public BildNr As New ArrayList
    ''' <summary>
    ''' True where a hole holds a peg. Indices 1 to 33 are the holes; index 0 is declared but never
    ''' set here. Every drawing routine redraws from this array, so it is the one record of the
    ''' board state.
    ''' </summary>
    Public booBelegt(33) As Boolean
    ''' <summary>
    ''' Set by MarkiereSprung once at least one jump is found for the current pick.
    ''' ProbeSteinBewegen resets it before searching and reads it afterwards to report a peg that
    ''' cannot move.
    ''' </summary>
    Public booSprungErkannt As Boolean = False
    ''' <summary>
    ''' Hole jumped over by the last jump that was found. When a peg has two or more jumps this
    ''' keeps only the last one, while LstLeer keeps all of them.
    ''' </summary>
    Public intEntfernen As Integer = 0
    ''' <summary>
    ''' Hole of the peg picked last, set before the search. MarkiereSprung draws this hole with
    ''' image 3.
    ''' </summary>
    Public intAuswahl As Integer = 0
    ''' <summary>
    ''' Out-value of GehtsNochWeiter. That routine only ever sets it to True, so ProbeSpielEnde
    ''' resets it to False before its scan.
    ''' </summary>
    Public booWeiter As Boolean = False

    ''' <summary>
    ''' Fills both lists and must run before any other routine here, since they all index
    ''' ZeichneBilder and BildNr. A second call would append duplicates behind the first entries and
    ''' leave indices 0 to 34 unchanged.
    ''' </summary>
    Public Sub IniArrays()

        ' The order of these Add calls is the mapping from hole number to picture box, so keep it
        ' when adding or renaming controls.
        With Form1
            ZeichneBilder.Add(.Pic0)
            ZeichneBilder.Add(.PictureBox1)
            ZeichneBilder.Add(.PictureBox2)
            ZeichneBilder.Add(.PictureBox3)
            ZeichneBilder.Add(.PictureBox4)
            ZeichneBilder.Add(.PictureBox5)
            ZeichneBilder.Add(.PictureBox6)
            ZeichneBilder.Add(.PictureBox7)
            ZeichneBilder.Add(.PictureBox8)
            ZeichneBilder.Add(.PictureBox9)
            ZeichneBilder.Add(.PictureBox10)
            ZeichneBilder.Add(.PictureBox11)
            ZeichneBilder.Add(.PictureBox12)
            ZeichneBilder.Add(.PictureBox13)
            ZeichneBilder.Add(.PictureBox14)
            ZeichneBilder.Add(.PictureBox15)
            ZeichneBilder.Add(.PictureBox16)
            ZeichneBilder.Add(.PictureBox17)
            ZeichneBilder.Add(.PictureBox18)
            ZeichneBilder.Add(.PictureBox19)
            ZeichneBilder.Add(.PictureBox20)
            ZeichneBilder.Add(.PictureBox21)
            ZeichneBilder.Add(.PictureBox22)
            ZeichneBilder.Add(.PictureBox23)
            ZeichneBilder.Add(.PictureBox24)
            ZeichneBilder.Add(.PictureBox25)
            ZeichneBilder.Add(.PictureBox26)
            ZeichneBilder.Add(.PictureBox27)
            ZeichneBilder.Add(.PictureBox28)
            ZeichneBilder.Add(.PictureBox29)
            ZeichneBilder.Add(.PictureBox30)
            ZeichneBilder.Add(.PictureBox31)
            ZeichneBilder.Add(.PictureBox32)
            ZeichneBilder.Add(.PictureBox33)
            ZeichneBilder.Add(.PictureBox34)
        End With

        ' These images come from FrmEinsiedler, not Form1; only their Image property is read when
        ' drawing the board.
        With FrmEinsiedler
            BildNr.Add(.Pic0)
            BildNr.Add(.PicFrei)
            BildNr.Add(.PicFeld)
            BildNr.Add(.PicLachen)
            BildNr.Add(.PicTrauer)
        End With

    End Sub

    ''' <summary>
    ''' Starts a game: fills all 33 holes with pegs, then empties one hole at random, and drops
    ''' the targets and the text of the last pick.
    ''' </summary>
    Public Sub ZeichneDasSpielfeld()
        Dim intNr As Integer

        ' Every hole is filled first so that StartPunkt can empty exactly one. Starting at 1
        ' leaves ZeichneBilder(0) untouched.
        For intNr = 1 To 33
            ZeichneBilder(intNr).Image = BildNr(0).Image
            booBelegt(intNr) = True
        Next

        ' Must follow the fill loop; otherwise the loop would refill the hole that StartPunkt just
        ' emptied.
        StartPunkt()

        ' Clears LstStern and LstLeer so that targets from the previous game are not taken for
        ' this one. The board itself has already been fully redrawn above.
        AuswahlAufheben()
        With Form1
            .LblInfo.ForeColor = Drawing.Color.Blue
            .LblInfo.Text = "Klicke auf den Spielstein," & vbNewLine &
                            "den du bewegen möchtest."
        End With

    End Sub

    ''' <summary>
    ''' Empties one random hole and draws it as empty. It changes only that one hole, so the board
    ''' has to be full beforehand.
    ''' </summary>
    Private Sub StartPunkt()
        Dim intPosition As Integer
        Dim s As New Random

        ' Random.Next(1, 34) excludes the upper bound, so the result is a hole from 1 to 33, each
        ' equally likely. A new Random is created on each call.
        intPosition = s.Next(1, 34)
        booBelegt(intPosition) = False
        ' BildNr(2) is the same empty-hole image that the redraw routines use for holes set to
        ' False.
        ZeichneBilder(intPosition).Image = BildNr(2).Image

    End Sub

    ''' <summary>
    ''' Handles a click on a hole: it finds every legal jump for the peg there and shows them, or it
    ''' marks the peg as stuck. A jump is legal when the neighbouring hole in a direction is filled
    ''' and the hole beyond it is empty. The offsets fit holes numbered row by row in rows of 3, 3,
    ''' 7, 7, 7, 3 and 3, so a vertical step is 3, 5 or 7 depending on the rows crossed. Each Case
    ''' lists only directions that stay on the board. It only shows the choice and does not change
    ''' booBelegt.
    ''' </summary>
    Public Sub ProbeSteinBewegen(ByVal intPosition As Integer)
        Dim intNr As Integer

        ' A click on an empty hole does nothing: no lists are cleared and no label changes, so an
        ' earlier pick stays shown.
        If booBelegt(intPosition) = False Then Exit Sub
        intNr = intPosition
        ' Set before the search so that MarkiereSprung can draw the picked peg.
        intAuswahl = intPosition
        ' Reset so that an earlier pick cannot make this peg look movable.
        booSprungErkannt = False

        With Form1

            ' LstLeer and LstStern are parallel: the n-th entry of LstLeer is the hole jumped over
            ' for the n-th landing hole in LstStern. Both are cleared so that only this peg's
            ' jumps remain.
            .LstLeer.Items.Clear()
            .LstStern.Items.Clear()

            ' Each Case groups holes that share the same directions. Holes 9 to 11, 16 to 18 and
            ' 23 to 25 test four directions, while 2, 5, 14, 15, 19, 20, 29 and 32 test only one.
            Select Case intNr
                Case 2
                    ' Example: a peg in 2, with 5 filled and 10 empty, can jump down over 5 into
                    ' 10, so LstLeer gets 5 and LstStern gets 10.
                    If booBelegt(intNr + 3) = True And booBelegt(intNr + 8) = False Then
                        intEntfernen = intNr + 3
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr + 8))
                        MarkiereSprung()
                    End If
                Case 5
                    ' 5 jumps down over 10 into 17: the first step is +5 into the wide rows, then
                    ' +7 within them, which gives 12 in all.
                    If booBelegt(intNr + 5) = True And booBelegt(intNr + 12) = False Then
                        intEntfernen = intNr + 5
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr + 12))
                        MarkiereSprung()
                    End If
                Case 14, 15
                    ' 14 and 15 sit at the left end of their row, so only a jump to the right
                    ' fits; from 14 the target is 16.
                    If booBelegt(intNr + 1) = True And booBelegt(intNr + 2) = False Then
                        intEntfernen = intNr + 1
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr + 2))
                        MarkiereSprung()
                    End If
                Case 19, 20
                    ' 19 and 20 sit at the right end of their row, so only a jump to the left
                    ' fits.
                    If booBelegt(intNr - 1) = True And booBelegt(intNr - 2) = False Then
                        intEntfernen = intNr - 1
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr - 2))
                        MarkiereSprung()
                    End If
                Case 29
                    ' 29 goes up over 24 into 17: −5 back into the wide rows, then −7 within them.
                    If booBelegt(intNr - 5) = True And booBelegt(intNr - 12) = False Then
                        intEntfernen = intNr - 5
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr - 12))
                        MarkiereSprung()
                    End If
                Case 32
                    ' 32 goes up over 29 into 24: −3 within the narrow rows, then −5 into the wide
                    ' rows.
                    If booBelegt(intNr - 3) = True And booBelegt(intNr - 8) = False Then
                        intEntfernen = intNr - 3
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr - 8))
                        MarkiereSprung()
                    End If
                Case 1
                    'Richtung rechts bzw. nach unten
                    If booBelegt(intNr + 1) = True And booBelegt(intNr + 2) = False Then
                        intEntfernen = intNr + 1
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr + 2))
                        MarkiereSprung()
                    End If
                    ' Down from 1: over 4 (+3) into 9 (+5 more).
                    If booBelegt(intNr + 3) = True And booBelegt(intNr + 8) = False Then
                        intEntfernen = intNr + 3
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr + 8))
                        MarkiereSprung()
                    End If
                Case 3
                    'Richtung nach links bzw. unten
                    If booBelegt(intNr - 1) = True And booBelegt(intNr - 2) = False Then
                        intEntfernen = intNr - 1
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr - 2))
                        MarkiereSprung()
                    End If
                    If booBelegt(intNr + 3) = True And booBelegt(intNr + 8) = False Then
                        intEntfernen = intNr + 3
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr + 8))
                        MarkiereSprung()
                    End If
                ' 4 jumps down over 9 into 16, or right over 5 into 6.
                Case 4
                    If booBelegt(intNr + 5) = True And booBelegt(intNr + 12) = False Then
                        intEntfernen = intNr + 5
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr + 12))
                        MarkiereSprung()
                    End If
                    If booBelegt(intNr + 1) = True And booBelegt(intNr + 2) = False Then
                        intEntfernen = intNr + 1
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr + 2))
                        MarkiereSprung()
                    End If
                Case 6
                    ' 6 jumps down over 11 into 18, or left over 5 into 4.
                    If booBelegt(intNr + 5) = True And booBelegt(intNr + 12) = False Then
                        intEntfernen = intNr + 5
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr + 12))
                        MarkiereSprung()
                    End If
                    If booBelegt(intNr - 1) = True And booBelegt(intNr - 2) = False Then
                        intEntfernen = intNr - 1
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr - 2))
                        MarkiereSprung()
                    End If
                ' 7 and 8 jump down over 14 or 15 into 21 or 22, at +7 per row in the wide rows,
                ' or to the right. A left jump from 8 would leave its row, so none is listed.
                Case 7, 8
                    If booBelegt(intNr + 7) = True And booBelegt(intNr + 14) = False Then
                        intEntfernen = intNr + 7
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr + 14))
                        MarkiereSprung()
                    End If
                    If booBelegt(intNr + 1) = True And booBelegt(intNr + 2) = False Then
                        intEntfernen = intNr + 1
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr + 2))
                        MarkiereSprung()
                    End If
                Case 12, 13
                    If booBelegt(intNr + 7) = True And booBelegt(intNr + 14) = False Then
                        intEntfernen = intNr + 7
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr + 14))
                        MarkiereSprung()
                    End If
                    If booBelegt(intNr - 1) = True And booBelegt(intNr - 2) = False Then
                        intEntfernen = intNr - 1
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr - 2))
                        MarkiereSprung()
                    End If
                Case 21, 22
                    If booBelegt(intNr - 7) = True And booBelegt(intNr - 14) = False Then
                        intEntfernen = intNr - 7
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr - 14))
                        MarkiereSprung()
                    End If
                    If booBelegt(intNr + 1) = True And booBelegt(intNr + 2) = False Then
                        intEntfernen = intNr + 1
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr + 2))
                        MarkiereSprung()
                    End If
                ' 26 and 27 jump left or up; for example, 27 goes up over 20 into 13.
                Case 26, 27
                    If booBelegt(intNr - 1) = True And booBelegt(intNr - 2) = False Then
                        intEntfernen = intNr - 1
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr - 2))
                        MarkiereSprung()
                    End If
                    If booBelegt(intNr - 7) = True And booBelegt(intNr - 14) = False Then
                        intEntfernen = intNr - 7
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr - 14))
                        MarkiereSprung()
                    End If
                ' 28 goes up over 23 into 16 (−5, then −7) or right over 29 into 30.
                Case 28
                    'Oben links
                    If booBelegt(intNr - 5) = True And booBelegt(intNr - 12) = False Then
                        intEntfernen = intNr - 5
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr - 12))
                        MarkiereSprung()
                    End If
                    'Nach Rechts
                    If booBelegt(intNr + 1) = True And booBelegt(intNr + 2) = False Then
                        intEntfernen = intNr + 1
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr + 2))
                        MarkiereSprung()
                    End If
                ' 30 goes up over 25 into 18 or left over 29 into 28.
                Case 30
                    'Oben links
                    If booBelegt(intNr - 5) = True And booBelegt(intNr - 12) = False Then
                        intEntfernen = intNr - 5
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr - 12))
                        MarkiereSprung()
                    End If
                    'Nach Links
                    If booBelegt(intNr - 1) = True And booBelegt(intNr - 2) = False Then
                        intEntfernen = intNr - 1
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr - 2))
                        MarkiereSprung()
                    End If
                Case 31
                    'Nach oben
                    If booBelegt(intNr - 3) = True And booBelegt(intNr - 8) = False Then
                        intEntfernen = intNr - 3
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr - 8))
                        MarkiereSprung()
                    End If
                    'Nach rechts
                    If booBelegt(intNr + 1) = True And booBelegt(intNr + 2) = False Then
                        intEntfernen = intNr + 1
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr + 2))
                        MarkiereSprung()
                    End If

                ' 9 to 11 lie just under the top arm, so the jump up uses −5 then −3 (9 over 4
                ' into 1), while the jump down stays in the wide rows at +7 each.
                Case 9, 10, 11

                    'Oben links
                    If booBelegt(intNr - 5) = True And booBelegt(intNr - 8) = False Then
                        intEntfernen = intNr - 5
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr - 8))
                        MarkiereSprung()
                    End If
                    'Nach links
                    If booBelegt(intNr - 1) = True And booBelegt(intNr - 2) = False Then
                        intEntfernen = intNr - 1
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr - 2))
                        MarkiereSprung()
                    End If
                    'Nach Rechts
                    If booBelegt(intNr + 1) = True And booBelegt(intNr + 2) = False Then
                        intEntfernen = intNr + 1
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr + 2))
                        MarkiereSprung()
                    End If
                    'Nah nach unten rechts
                    If booBelegt(intNr + 7) = True And booBelegt(intNr + 14) = False Then
                        intEntfernen = intNr + 7
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr + 14))
                        MarkiereSprung()
                    End If

                ' 16 to 18 are in the middle row: up is −7 then −5 (16 over 9 into 4), and down is
                ' +7 then +5 (16 over 23 into 28).
                Case 16, 17, 18

                    'Oben links
                    If booBelegt(intNr - 7) = True And booBelegt(intNr - 12) = False Then
                        intEntfernen = intNr - 7
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr - 12))
                        MarkiereSprung()
                    End If
                    'Nach links
                    If booBelegt(intNr - 1) = True And booBelegt(intNr - 2) = False Then
                        intEntfernen = intNr - 1
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr - 2))
                        MarkiereSprung()
                    End If
                    'Nach Rechts
                    If booBelegt(intNr + 1) = True And booBelegt(intNr + 2) = False Then
                        intEntfernen = intNr + 1
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr + 2))
                        MarkiereSprung()
                    End If
                    'Nach unten rechts
                    If booBelegt(intNr + 7) = True And booBelegt(intNr + 12) = False Then
                        intEntfernen = intNr + 7
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr + 12))
                        MarkiereSprung()
                    End If

                ' 23 to 25 lie just above the bottom arm: down is +5 then +3 (23 over 28 into 31),
                ' and up is −7 twice.
                Case 23, 24, 25

                    'Nach links
                    If booBelegt(intNr - 1) = True And booBelegt(intNr - 2) = False Then
                        intEntfernen = intNr - 1
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr - 2))
                        MarkiereSprung()
                    End If
                    'Oben links
                    If booBelegt(intNr - 7) = True And booBelegt(intNr - 14) = False Then
                        intEntfernen = intNr - 7
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr - 14))
                        MarkiereSprung()
                    End If
                    'Nach Rechts
                    If booBelegt(intNr + 1) = True And booBelegt(intNr + 2) = False Then
                        intEntfernen = intNr + 1
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr + 2))
                        MarkiereSprung()
                    End If
                    'Nach unten
                    If booBelegt(intNr + 5) = True And booBelegt(intNr + 8) = False Then
                        intEntfernen = intNr + 5
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr + 8))
                        MarkiereSprung()
                    End If

                ' 33 goes up over 30 into 25 or left over 32 into 31.
                Case 33
                    'Nach oben
                    If booBelegt(intNr - 3) = True And booBelegt(intNr - 8) = False Then
                        intEntfernen = intNr - 3
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr - 8))
                        MarkiereSprung()
                    End If
                    'Nach links
                    If booBelegt(intNr - 1) = True And booBelegt(intNr - 2) = False Then
                        intEntfernen = intNr - 1
                        .LstLeer.Items.Add(CStr(intEntfernen))
                        .LstStern.Items.Add(CStr(intNr - 2))
                        MarkiereSprung()
                    End If
                ' Reached only for a filled index that is missing from the table. booSprungErkannt
                ' then stays False, so the no-jump branch below still runs.
                Case Else
                    MsgBox("Nicht erkannt  " & intNr)
            End Select

            ' No legal jump: the peg gets image 4, the label asks for another peg, and intAuswahl
            ' still names this hole. The mark stays until the next full redraw, for example by
            ' MarkiereSprung or ZeichneNachSprung.
            If booSprungErkannt = False Then
                If booBelegt(intNr) = True Then
                    ZeichneBilder(intNr).Image = BildNr(4).Image
                End If
                .LblInfo.ForeColor = Drawing.Color.DarkRed
                .LblInfo.Text = "Keine Möglich zum Springen." & vbNewLine &
                                "Klicke auf einen anderen Stein."
                SpieleSoundBlip()
            End If
        End With
    End Sub

    ''' <summary>
    ''' Called once per jump found, so with two jumps it runs twice. Each run first redraws the
    ''' whole board from booBelegt, then marks every landing hole now in LstStern and the picked
    ''' peg, so after the last call all targets are shown. The redraw also removes image 4 left on
    ''' an earlier peg that could not move.
    ''' </summary>
    Public Sub MarkiereSprung()
        Dim intNr As Integer
        Dim intPos As Integer

        ZeichneAuswahlAufheben()
        booSprungErkannt = True

        With Form1
            ' Convert.ToInt32 turns back into a number the text that ProbeSteinBewegen stored with
            ' CStr.
            For intNr = 0 To .LstStern.Items.Count - 1
                intPos = Convert.ToInt32(.LstStern.Items(intNr))
                ZeichneBilder(intPos).Image = BildNr(1).Image
            Next

            .LblInfo.ForeColor = Drawing.Color.Blue
            .LblInfo.Text = "Wähle die Position " & vbNewLine &
                            "auf die der Stein springen soll."
        End With

        ' Drawn last so that the picked peg keeps image 3 on top of the redraw.
        ZeichneBilder(intAuswahl).Image = BildNr(3).Image

    End Sub

    ''' <summary>
    ''' Shows the board after a jump by drawing each hole from booBelegt as it stands, so the filled
    ''' and emptied holes must already be set there. It then clears the target lists and runs the
    ''' end check, which may overwrite the label text set here.
    ''' </summary>
    Public Sub ZeichneNachSprung()
        Dim intNr As Integer

        ' A full redraw, rather than only the changed holes, also removes the targets and the
        ' image 3 of the picked peg.
        For intNr = 1 To 33
            If booBelegt(intNr) = True Then
                ZeichneBilder(intNr).Image = BildNr(0).Image
            Else
                ZeichneBilder(intNr).Image = BildNr(2).Image
            End If
        Next

        SpieleSoundHop()

        With Form1
            .LblInfo.ForeColor = Drawing.Color.DarkRed
            .LblInfo.Text = "Klicke auf den Stein," & vbNewLine &
                            "den du bewegen möchtest."
        End With

        AuswahlAufheben()

        ' Runs last so that its end message replaces the prompt above when no jump is left.
        ProbeSpielEnde()

    End Sub

    ''' <summary>
    ''' Decides whether the game is over. It counts the pegs and, only when 8 or fewer are left,
    ''' asks GehtsNochWeiter hole by hole whether any peg can still jump. With no jump left, it
    ''' marks the remaining pegs and rates the result by their number.
    ''' </summary>
    Private Sub ProbeSpielEnde()
        Dim intNr As Integer
        Dim intEnde As Integer = 0
        Dim intFeld As Integer = 0

        ' intEnde becomes the number of pegs still on the board.
        For intNr = 1 To 33
            If booBelegt(intNr) = True Then
                intEnde += 1
            End If
        Next

        ' With 9 or more pegs the scan is skipped and the routine returns without a message, even
        ' if no jump is possible.
        If intEnde <= 8 Then
            ' Reset here because GehtsNochWeiter never sets False.
            booWeiter = False

            'Ist ein Sprung noch möglich
            For intNr = 1 To 33
                If booBelegt(intNr) = True Then
                    GehtsNochWeiter(intNr)
                    ' One movable peg is enough, so the scan stops at the first one.
                    If booWeiter = True Then Exit For
                End If
            Next

            If booWeiter = False Then
                'Spielfeld zeichnen und Ergebnis festmachen
                For intNr = 1 To 33
                    ' intFeld counts the same filled holes as intEnde, this time while marking
                    ' each of them with image 4.
                    If booBelegt(intNr) = True Then
                        ZeichneBilder(intNr).Image = BildNr(4).Image
                        intFeld += 1
                    End If
                Next

                With Form1
                    .LblInfo.ForeColor = Drawing.Color.DarkRed
                    ' Example: one peg left gives the top message with the Tada sound, two pegs
                    ' give the near-miss message, and three give the Blip sound with their own
                    ' text. Any other count falls to Case Else.
                    Select Case intFeld
                        Case 1
                            SpieleSoundTada()
                            .LblInfo.Text = "Super" & vbNewLine &
                                            "Das ist Spitze."
                        Case 2
                            SpieleSoundTada()
                            .LblInfo.Text = "Du hast das Ziel ganz knapp verfehlt." & vbNewLine &
                                            "Das ist eine tolle Leistung."
                        Case 3
                            SpieleSoundBlip()
                            .LblInfo.Text = "Drei Steine übrig." & vbNewLine &
                                            "Eine gute Leistung."
                        Case Else
                            SpieleSoundBlip()
                            .LblInfo.Text = "Es sind keine Sprünge mehr möglich." & vbNewLine &
                                            "Klicke auf > Neues Spiel < oder > Beenden <."
                    End Select
                End With

            End If

        End If
    End Sub

    ''' <summary>
    ''' Holds the same jump table as ProbeSteinBewegen, without drawing or lists. It sets booWeiter
    ''' to True when the peg at intPos has a legal jump and leaves it unchanged otherwise. Both
    ''' tables must agree, or the end check and the click check would judge the same board
    ''' differently. A number with no Case, such as 0, has no effect.
    ''' </summary>
    Private Sub GehtsNochWeiter(ByVal intPos As Integer)
        Dim intNr As Integer

        intNr = intPos
        Select Case intNr
            Case 2
                ' Same test as in the click check: the neighbour must be filled and the hole
                ' beyond must be empty; here that is 2 over 5 into 10.
                If booBelegt(intNr + 3) = True And booBelegt(intNr + 8) = False Then
                    booWeiter = True
                End If
            Case 5
                If booBelegt(intNr + 5) = True And booBelegt(intNr + 12) = False Then
                    booWeiter = True
                End If
            Case 14, 15
                If booBelegt(intNr + 1) = True And booBelegt(intNr + 2) = False Then
                    booWeiter = True

                End If
            Case 19, 20
                If booBelegt(intNr - 1) = True And booBelegt(intNr - 2) = False Then
                    booWeiter = True
                End If
            Case 29
                If booBelegt(intNr - 5) = True And booBelegt(intNr - 12) = False Then
                    booWeiter = True
                End If
            Case 32
                If booBelegt(intNr - 3) = True And booBelegt(intNr - 8) = False Then
                    booWeiter = True
                End If
            ' Later tests in a Case still run after one succeeds, which does not change the
            ' result, since booWeiter only ever becomes True.
            Case 1
                'Richtung rechts bzw. nach unten
                If booBelegt(intNr + 1) = True And booBelegt(intNr + 2) = False Then
                    booWeiter = True
                End If
                If booBelegt(intNr + 3) = True And booBelegt(intNr + 8) = False Then
                    booWeiter = True
                End If
            Case 3
                'Richtung nach links bzw. unten
                If booBelegt(intNr - 1) = True And booBelegt(intNr - 2) = False Then
                    booWeiter = True
                End If
                If booBelegt(intNr + 3) = True And booBelegt(intNr + 8) = False Then
                    booWeiter = True
                End If
            Case 4
                If booBelegt(intNr + 5) = True And booBelegt(intNr + 12) = False Then
                    booWeiter = True
                End If
                If booBelegt(intNr + 1) = True And booBelegt(intNr + 2) = False Then
                    booWeiter = True
                End If
            Case 6
                If booBelegt(intNr + 5) = True And booBelegt(intNr + 12) = False Then
                    booWeiter = True
                End If
                If booBelegt(intNr - 1) = True And booBelegt(intNr - 2) = False Then
                    booWeiter = True
                End If
            Case 7, 8
                If booBelegt(intNr + 7) = True And booBelegt(intNr + 14) = False Then
                    booWeiter = True
                End If
                If booBelegt(intNr + 1) = True And booBelegt(intNr + 2) = False Then
                    booWeiter = True
                End If
            Case 12, 13
                If booBelegt(intNr + 7) = True And booBelegt(intNr + 14) = False Then
                    booWeiter = True
                End If
                If booBelegt(intNr - 1) = True And booBelegt(intNr - 2) = False Then
                    booWeiter = True
                End If
            Case 21, 22
                If booBelegt(intNr - 7) = True And booBelegt(intNr - 14) = False Then
                    booWeiter = True
                End If
                If booBelegt(intNr + 1) = True And booBelegt(intNr + 2) = False Then
                    booWeiter = True
                End If
            Case 26, 27
                If booBelegt(intNr - 1) = True And booBelegt(intNr - 2) = False Then
                    booWeiter = True
                End If
                If booBelegt(intNr - 7) = True And booBelegt(intNr - 14) = False Then
                    booWeiter = True
                End If
            Case 28
                'Oben links
                If booBelegt(intNr - 5) = True And booBelegt(intNr - 12) = False Then
                    booWeiter = True
                End If
                'Nach Rechts
                If booBelegt(intNr + 1) = True And booBelegt(intNr + 2) = False Then
                    booWeiter = True
                End If
            Case 30
                'Oben links
                If booBelegt(intNr - 5) = True And booBelegt(intNr - 12) = False Then
                    booWeiter = True
                End If
                'Nach Links
                If booBelegt(intNr - 1) = True And booBelegt(intNr - 2) = False Then
                    booWeiter = True
                End If
            Case 31
                'Nach oben
                If booBelegt(intNr - 3) = True And booBelegt(intNr - 8) = False Then
                    booWeiter = True
                End If
                'Nach rechts
                If booBelegt(intNr + 1) = True And booBelegt(intNr + 2) = False Then
                    booWeiter = True
                End If
            ' 9 to 11 test up (−5, then −3), left, right and down (+7, then +7), the same four
            ' directions as in ProbeSteinBewegen.
            Case 9, 10, 11
                'Oben links
                If booBelegt(intNr - 5) = True And booBelegt(intNr - 8) = False Then
                    booWeiter = True
                End If
                'Nach links
                If booBelegt(intNr - 1) = True And booBelegt(intNr - 2) = False Then
                    booWeiter = True
                End If
                'Nach Rechts
                If booBelegt(intNr + 1) = True And booBelegt(intNr + 2) = False Then
                    booWeiter = True
                End If
                'Nah nach unten rechts
                If booBelegt(intNr + 7) = True And booBelegt(intNr + 14) = False Then
                    booWeiter = True
                End If
            ' Middle row: up is −7 then −5, and down is +7 then +5, matching the click check.
            Case 16, 17, 18
                'Oben links
                If booBelegt(intNr - 7) = True And booBelegt(intNr - 12) = False Then
                    booWeiter = True
                End If
                'Nach links
                If booBelegt(intNr - 1) = True And booBelegt(intNr - 2) = False Then
                    booWeiter = True
                End If
                'Nach Rechts
                If booBelegt(intNr + 1) = True And booBelegt(intNr + 2) = False Then
                    booWeiter = True
                End If
                'Nach unten rechts
                If booBelegt(intNr + 7) = True And booBelegt(intNr + 12) = False Then
                    booWeiter = True
                End If
            Case 23, 24, 25
                'Nach links
                If booBelegt(intNr - 1) = True And booBelegt(intNr - 2) = False Then
                    booWeiter = True
                End If
                'Oben links
                If booBelegt(intNr - 7) = True And booBelegt(intNr - 14) = False Then
                    booWeiter = True
                End If
                'Nach Rechts
                If booBelegt(intNr + 1) = True And booBelegt(intNr + 2) = False Then
                    booWeiter = True
                End If
                'Nach unten
                If booBelegt(intNr + 5) = True And booBelegt(intNr + 8) = False Then
                    booWeiter = True
                End If
            Case 33
                'Nach oben
                If booBelegt(intNr - 3) = True And booBelegt(intNr - 8) = False Then
                    booWeiter = True
                End If
                'Nach links
                If booBelegt(intNr - 1) = True And booBelegt(intNr - 2) = False Then
                    booWeiter = True
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Redraws all 33 holes from booBelegt alone, which removes every target, pick or stuck mark.
    ''' It leaves LstStern and LstLeer as they are.
    ''' </summary>
    Public Sub ZeichneAuswahlAufheben()
        Dim intNr As Integer

        For intNr = 1 To 33
            If booBelegt(intNr) = True Then
                ZeichneBilder(intNr).Image = BildNr(0).Image
            Else
                ZeichneBilder(intNr).Image = BildNr(2).Image
            End If
        Next

    End Sub

    ''' <summary>
    ''' Clears the target lists only. The board is not redrawn, so marks stay on screen until a
    ''' routine such as ZeichneAuswahlAufheben or ZeichneNachSprung draws it again.
    ''' </summary>
    Public Sub AuswahlAufheben()

        With Form1
            .LstStern.Items.Clear()
            .LstLeer.Items.Clear()
        End With

    End Sub

End Module
