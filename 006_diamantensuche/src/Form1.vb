' Runs a diamond-search game on a board of fields numbered 0 to 63: a left click reveals a field
' and a right click toggles a lock on it. The per-field state sits in parallel Boolean arrays
' shared by every method. booEinDiamant says whether a field holds a diamond, and booGefunden,
' booFehler and booFeldMarkiert record what the player has revealed, missed or locked. Control
' runs from the form load, which sets up arrays and draws the board, to the start button, whose
' caption chooses between a new round and a replay of the current layout. From there it goes to
' the per-field mouse handlers, which all pass into ClickLinks or ClickRechts. Each left click
' that changes a field ends in ProbeSpielBeendet, so the end-of-round check always sees the
' updated flags.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets Handles clauses such as CmdNeu.Click and CmdEnde.Click bind the
    ''' event procedures below to these fields.
    ''' </summary>
    Friend WithEvents CmdNeu As System.Windows.Forms.Button
    Friend WithEvents CmdAnleitung As System.Windows.Forms.Button
    Friend WithEvents CmdEnde As System.Windows.Forms.Button
    Friend WithEvents MnuInfo_Allgemein As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MnuInfo_Beste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuSound_An As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuSound_Aus As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MnuInfo_Anleitung As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Hidden at form load and again on every start-button click, so it never carries over into a
    ''' new round.
    ''' </summary>
    Friend WithEvents PicBest As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PicSave As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Builds the first screen. The start button gets a caption that CmdOK_Click treats as a new
    ''' round, the points label starts at 2300 and the rounds label at 0, and the new-game button
    ''' and menu item stay disabled until NeueRunde enables them.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "Diamantensuche"
        CmdOK.Text = "Spiel beginnen"
        CmdOK.Enabled = True
        LblDi.Text = "0"
        CmdNeu.Enabled = False          ' neuer Versuch
        MnuSpiel_Neu.Enabled = False
        LblPu.Text = "2300"             ' Punkte
        LblRu.Text = "0"                ' Runden
        CmdNeu.Text = "&Neues Spiel"
        CmdEnde.Text = "B&eenden"
        CmdAnleitung.Text = "S&pielanleitung"
        MnuSpiel_Weiter.Enabled = False ' Weiter
        ' Array setup and loading the best-player data come before the loop and drawing calls
        ' below, which index the per-field arrays by field number.
        IniArrays()

        iniArraysSpieler()
        LeseDatenBesterSpieler()           ' Daten holen

        ' Marking every field as found makes ClickLinks and ClickRechts leave at their first
        ' guard, so clicks on the board do nothing until the flags are cleared, as
        ' SpielRundeWiederHolen does. The Anzahl labels for all 64 fields are blanked in the same
        ' pass.
        For i As Integer = 0 To 63 ' 0-63 = 64 Eintraege
            Anzahl(i).Text = ""
            booGefunden(i) = True
        Next


        ' With KeyPreview set, the form receives key presses before the focused control does.
        Me.KeyPreview = True
        PicBest.Visible = False
        PicSave.Visible = False
        ZeichneAlleSpielSteine()
        LblInfo.Text = "Klicke auf > Spiel beginnen <"
        ' Because the start button has focus, pressing Enter clicks it.
        CmdOK.Select()   ' focus auf spielbeginnen
        ' The counter starts at 0 so that the first NeueRunde call shows round 1.
        intAnzahlRunden = 0
        AlleDiamantenZeichnen()
    End Sub

    ''' <summary>
    ''' Single entry point for the start button. The miss counter is zeroed, and the save menu and
    ''' best-player picture are cleared, before the branch. The branch compares the caption exactly.
    ''' "Wiederholen" replays the current layout, and any other caption, such as "Spiel beginnen"
    ''' from load or "Weiter" set at each round start, begins a new round. Any code that sets this
    ''' caption must use these exact literals.
    ''' </summary>
    Private Sub CmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdOK.Click

        intFehlVersuche = 0
        MnuSpiel_Save.Enabled = False
        PicBest.Visible = False
        If CmdOK.Text = "Wiederholen" Then
            SpielRundeWiederHolen()
        Else
            NeueRunde()
        End If
    End Sub

    ''' <summary>
    ''' Asks for confirmation with No as the default button (Button2 of YesNo), so pressing Enter
    ''' keeps the current score. On No nothing changes. On Yes the points are set to 0 and the round
    ''' counter to 0 before NeueRunde, which raises the counter to 1.
    ''' </summary>
    Private Sub NeuesSpielBeginnen()
        SpieleSound_Frage()
        If MessageBox.Show("Bist du sicher," & vbCrLf & "dass du ein neues Spiel beginnen möchtest?" & vbCrLf & vbCrLf & "Wichtiger Hinweis:" & vbCrLf & "Alle bisher erzielten Punkte werden gelöscht," & vbCrLf & "wenn du dich für Ja entscheidest.", "Neues Spiel beginnen", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            LblPu.Text = "0"              ' Punkte
            intAnzahlRunden = 0
            NeueRunde()
        End If
    End Sub

    Private Sub CmdNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdNeu.Click

        NeuesSpielBeginnen()
    End Sub

    ''' <summary>
    ''' Starts the next round. The counter is incremented before StarteEineSpielrunde runs, so the
    ''' new round number is already set during that call. Example: after load the counter is 0, so
    ''' the first round shows 1. Three rounds later it shows 4, and after a confirmed new game it
    ''' shows 1 again.
    ''' </summary>
    Private Sub NeueRunde()

        CmdOK.Enabled = True
        intAnzahlRunden += 1
        LblRu.Text = intAnzahlRunden ' Spielrunden
        ' Enabling the new-game button and menu item only here means a new game can only be
        ' requested once at least one round has started.
        CmdNeu.Enabled = True ' Neuer Versuch
        MnuSpiel_Neu.Enabled = True
        StarteEineSpielrunde()
        ' The label is written again after StarteEineSpielrunde so that it shows the counter's
        ' value after that call.
        LblRu.Text = intAnzahlRunden ' Spielrunden
        ' The caption "Weiter" sends the next CmdOK click to NeueRunde rather than to the replay.
        ' The button and its menu item are disabled here, so neither can start another round from
        ' this method's state.
        CmdOK.Text = "Weiter"
        CmdOK.Enabled = False   ' Neuer Versuch
        MnuSpiel_Weiter.Text = "Weiter"
        MnuSpiel_Weiter.Enabled = False
        LblInfo.Text = "Klicke auf eines der Felder." & vbCrLf & "Klick mit rechts sperrt das Feld."
    End Sub

    ''' <summary>
    ''' Replays the current round. The found, missed and locked flags are cleared for all 64 fields,
    ''' but booEinDiamant is left untouched, so the diamonds stay where they were. Unlike NeueRunde,
    ''' it does not increase the round counter or change the points label.
    ''' </summary>
    Private Sub SpielRundeWiederHolen()

        For i As Integer = 0 To 63
            booFeldMarkiert(i) = False
            booFehler(i) = False
            booGefunden(i) = False
        Next i
        ' Also zeroed by CmdOK_Click before this call. Resetting it here keeps the replay correct
        ' if it is reached another way.
        intFehlVersuche = 0
        ZeichneAlleSpielSteine()
        ' When CheckBox1 is ticked, VierDiamanten runs after the board has been redrawn, so it
        ' works on freshly cleared fields.
        If CheckBox1.Checked Then VierDiamanten()
        ' Runs the same check that ClickLinks runs after each click, here on a board with every
        ' flag cleared.
        ProbeSpielBeendet()
        ' Leaves the button in the same state NeueRunde does, so the next enabled click moves on
        ' to a new round instead of replaying again.
        CmdOK.Text = "Weiter"
        CmdOK.Enabled = False   ' Neuer Versuch
        MnuSpiel_Weiter.Text = "Weiter"
        MnuSpiel_Weiter.Enabled = False

    End Sub

    Private Sub CmdEnde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEnde.Click

        SpielBeenden()
    End Sub

    ''' <summary>
    ''' Toggles the lock on a field. Fields already revealed as a diamond or a miss are ignored, so
    ''' a lock image never hides a revealed result. Locking shows BildNr(3) and sets
    ''' booFeldMarkiert, and unlocking restores BildNr(2) and clears it. Right clicks never call
    ''' ProbeSpielBeendet, because locking changes neither the found nor the missed flags.
    ''' </summary>
    Private Sub ClickRechts(ByVal Index As Integer)

        If (booGefunden(Index)) Or (booFehler(Index)) Then Exit Sub

        If booFeldMarkiert(Index) = False Then
            ZeichneDiamanten(Index).Image = BildNr(3).Image ' sperren
            booFeldMarkiert(Index) = True
            LblInfo.ForeColor = Color.DarkMagenta
            LblInfo.Text = "Ein Feld wurde gesperrt."
            Exit Sub
        Else
            ZeichneDiamanten(Index).Image = BildNr(2).Image ' entsperren
            booFeldMarkiert(Index) = False
            LblInfo.ForeColor = Color.Blue
            LblInfo.Text = "Eine Sperrung wurde aufgehoben."
        End If
    End Sub

    ''' <summary>
    ''' Reveals a field. A field already revealed returns at once, so each miss is counted only once
    ''' and clicking it again cannot raise intFehlVersuche. A locked field is refused with a message
    ''' and leaves through Exit Sub before ProbeSpielBeendet.
    ''' </summary>
    Private Sub ClickLinks(ByVal Index As Integer)

        If (booGefunden(Index)) Or (booFehler(Index)) Then Exit Sub

        If booFeldMarkiert(Index) Then
            LblInfo.ForeColor = Color.DarkRed
            LblInfo.Text = "Das gewählte Feld ist blockiert."
            Exit Sub
        End If

        ' A diamond shows BildNr(0) and sets booGefunden. Any other field shows BildNr(4), raises
        ' the miss counter and sets booFehler, so both outcomes make the field hit the guard above
        ' on later clicks.
        If booEinDiamant(Index) Then
            ZeichneDiamanten(Index).Image = BildNr(0).Image
            LblInfo.ForeColor = Color.DarkBlue
            LblInfo.Text = "Einen Diamanten gefunden."
            booGefunden(Index) = True
        Else
            ZeichneDiamanten(Index).Image = BildNr(4).Image
            intFehlVersuche += 1
            booFehler(Index) = True
            LblInfo.ForeColor = Color.DarkRed
            ' Example: the third miss of a round leaves intFehlVersuche at 3 and shows "Das ist
            ' der 3'te Fehlversuch.".
            LblInfo.Text = "Das ist der " & intFehlVersuche & "'te Fehlversuch."
            SpieleSound_Blip()
        End If

        ProbeSpielBeendet()           'Nach jedem Klick prüfen ob alles gefunden ist
    End Sub

    ''' <summary>
    ''' Counts the fields whose booGefunden flag is set by scanning all 64 indices. During a round
    ''' this is the number of diamonds revealed, so three found diamonds return 3. Right after form
    ''' load every flag is True, so it returns 64.
    ''' </summary>
    Private Function ZaehleDiamanten() As Integer

        ' This local Anzahl is the loop counter and shadows the Anzahl label array used in
        ' Form1_Load, so that array cannot be reached under this name inside the function.
        Dim Anzahl As Integer = 0
        Dim Zaehler As Integer = 0
        For Anzahl = 0 To 63
            If booGefunden(Anzahl) Then
                Zaehler += 1
            End If
        Next Anzahl
        Return Zaehler
    End Function

#Region "Spielfeldklicks"
    ''' <summary>
    ''' Each handler passes its own picture box number as the field index. A right click goes to
    ''' ClickRechts, and any other button, including the middle one, goes to ClickLinks. The literal
    ''' index must match both the picture box and the array position, because nothing here checks
    ''' it.
    ''' </summary>
    Private Sub PictureBox0_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox0.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(0) Else ClickLinks(0)
    End Sub

    Private Sub PictureBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(1) Else ClickLinks(1)
    End Sub

    Private Sub PictureBox2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(2) Else ClickLinks(2)
    End Sub

    Private Sub PictureBox3_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(3) Else ClickLinks(3)
    End Sub

    Private Sub PictureBox4_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(4) Else ClickLinks(4)
    End Sub

    Private Sub PictureBox5_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(5) Else ClickLinks(5)
    End Sub

    Private Sub PictureBox6_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox6.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(6) Else ClickLinks(6)
    End Sub

    Private Sub PictureBox7_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox7.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(7) Else ClickLinks(7)
    End Sub

    Private Sub PictureBox8_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox8.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(8) Else ClickLinks(8)
    End Sub

    Private Sub PictureBox9_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox9.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(9) Else ClickLinks(9)
    End Sub

    Private Sub PictureBox10_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox10.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(10) Else ClickLinks(10)
    End Sub

    Private Sub PictureBox11_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox11.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(11) Else ClickLinks(11)
    End Sub

    Private Sub PictureBox12_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox12.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(12) Else ClickLinks(12)
    End Sub

    Private Sub PictureBox13_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox13.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(13) Else ClickLinks(13)
    End Sub

    Private Sub PictureBox14_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox14.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(14) Else ClickLinks(14)
    End Sub

    Private Sub PictureBox15_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox15.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(15) Else ClickLinks(15)
    End Sub

    ''' <summary>
    ''' Same dispatch pattern: a field number typed wrongly in one handler would reveal or lock a
    ''' different field than the one clicked.
    ''' </summary>
    Private Sub PictureBox16_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox16.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(16) Else ClickLinks(16)
    End Sub

    Private Sub PictureBox17_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox17.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(17) Else ClickLinks(17)
    End Sub

    Private Sub PictureBox18_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox18.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(18) Else ClickLinks(18)
    End Sub

    Private Sub PictureBox19_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox19.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(19) Else ClickLinks(19)
    End Sub

    Private Sub PictureBox20_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox20.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(20) Else ClickLinks(20)
    End Sub

    Private Sub PictureBox21_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox21.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(21) Else ClickLinks(21)
    End Sub

    Private Sub PictureBox22_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox22.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(22) Else ClickLinks(22)
    End Sub

    Private Sub PictureBox23_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox23.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(23) Else ClickLinks(23)
    End Sub

    Private Sub PictureBox24_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox24.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(24) Else ClickLinks(24)
    End Sub

    Private Sub PictureBox25_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox25.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(25) Else ClickLinks(25)
    End Sub

    Private Sub PictureBox26_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox26.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(26) Else ClickLinks(26)
    End Sub

    Private Sub PictureBox27_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox27.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(27) Else ClickLinks(27)
    End Sub

    Private Sub PictureBox28_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox28.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(28) Else ClickLinks(28)
    End Sub

    Private Sub PictureBox29_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox29.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(29) Else ClickLinks(29)
    End Sub

    Private Sub PictureBox30_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox30.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(30) Else ClickLinks(30)
    End Sub

    Private Sub PictureBox31_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox31.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(31) Else ClickLinks(31)
    End Sub

    Private Sub PictureBox32_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox32.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(32) Else ClickLinks(32)
    End Sub

    Private Sub PictureBox33_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox33.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(33) Else ClickLinks(33)
    End Sub

    Private Sub PictureBox34_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox34.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(34) Else ClickLinks(34)
    End Sub

    Private Sub PictureBox35_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox35.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(35) Else ClickLinks(35)
    End Sub

    Private Sub PictureBox36_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox36.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(36) Else ClickLinks(36)
    End Sub

    Private Sub PictureBox37_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox37.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(37) Else ClickLinks(37)
    End Sub

    Private Sub PictureBox38_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox38.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(38) Else ClickLinks(38)
    End Sub

    Private Sub PictureBox39_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox39.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(39) Else ClickLinks(39)
    End Sub

    Private Sub PictureBox40_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox40.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(40) Else ClickLinks(40)
    End Sub

    Private Sub PictureBox41_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox41.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(41) Else ClickLinks(41)
    End Sub

    Private Sub PictureBox42_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox42.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(42) Else ClickLinks(42)
    End Sub

    Private Sub PictureBox43_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox43.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(43) Else ClickLinks(43)
    End Sub

    Private Sub PictureBox44_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox44.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(44) Else ClickLinks(44)
    End Sub

    Private Sub PictureBox45_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox45.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(45) Else ClickLinks(45)
    End Sub

    Private Sub PictureBox46_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox46.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(46) Else ClickLinks(46)
    End Sub

    Private Sub PictureBox47_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox47.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(47) Else ClickLinks(47)
    End Sub

    Private Sub PictureBox48_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox48.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(48) Else ClickLinks(48)
    End Sub

    Private Sub PictureBox49_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox49.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(49) Else ClickLinks(49)
    End Sub

    Private Sub PictureBox50_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox50.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(50) Else ClickLinks(50)
    End Sub

    Private Sub PictureBox51_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox51.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(51) Else ClickLinks(51)
    End Sub

    Private Sub PictureBox52_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox52.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(52) Else ClickLinks(52)
    End Sub

    Private Sub PictureBox53_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox53.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(53) Else ClickLinks(53)
    End Sub

    Private Sub PictureBox54_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox54.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(54) Else ClickLinks(54)
    End Sub

    Private Sub PictureBox55_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox55.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(55) Else ClickLinks(55)
    End Sub

    Private Sub PictureBox56_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox56.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(56) Else ClickLinks(56)
    End Sub

    Private Sub PictureBox57_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox57.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(57) Else ClickLinks(57)
    End Sub

    Private Sub PictureBox58_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox58.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(58) Else ClickLinks(58)
    End Sub

    Private Sub PictureBox59_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox59.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(59) Else ClickLinks(59)
    End Sub

    Private Sub PictureBox60_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox60.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(60) Else ClickLinks(60)
    End Sub

    Private Sub PictureBox61_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox61.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(61) Else ClickLinks(61)
    End Sub

    ''' <summary>
    ''' Last handler of the region. Any change to how mouse buttons are dispatched has to be
    ''' repeated in every handler, since each one carries its own copy of the test.
    ''' </summary>
    Private Sub PictureBox62_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox62.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then ClickRechts(62) Else ClickLinks(62)
    End Sub
#End Region


    End Class
