''' <summary>
''' Runs a letter-guessing game on one window: a term in TxtBegriff is split into its characters,
''' which go into the sorted list LstBuch and the fifteen letter labels, with one entry field for
''' each position of the term. The three letter buttons move random letters from that list into
''' their matching entry fields, and the player types the rest into fields whose key handlers allow
''' only capital letters and move focus to the next empty field. Round count intSpielRunde, the
''' control arrays and the loading and scoring routines are shared state that this form drives.
''' IniArrays has to run before any loop that indexes AlleBuchstaben or AlleEingabeFelder.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' One tooltip component serves every control below; its delays are in milliseconds and it is
    ''' set to balloon style in Load.
    ''' </summary>
    Private Tipp As New System.Windows.Forms.ToolTip

    ''' <summary>
    ''' Info text shown on each letter-button click, built once in Load.
    ''' </summary>
    Private strSortieren As String


    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' Must come before the tooltip loop, which indexes the two control arrays.
        IniArrays()

        IniBesteSpieler()
        LeseDatenBesterSpieler()

        ' The ampersand marks the access-key letter, so "&Begriff anzeigen" answers to Alt+B and
        ' "Be&griff eingeben" to Alt+G.
        CmdBegriff.Text = "&Begriff anzeigen"
        CmdEingabe.Text = "Be&griff eingeben"
        CmdBeenden.Text = "B&eenden"

        CmdBuch1.Text = "&1 Buchstabe"
        CmdBuch2.Text = "&2 Buchstaben"
        CmdBuch3.Text = "&3 Buchstaben"
        CmdOK.Text = "Überne&hmen"

        GroupBox1.Text = "Vorhandene Buchstaben"
        GroupBox2.Text = "Gesuchter Begriff"
        GroupBox3.Text = "Einsortieren"
        GroupBox4.Text = "Aktionen"

        ' Sorted makes the list show a term's letters in alphabetical order, so "HAUS" appears as
        ' A, H, S, U and its spelling is hidden.
        LstBuch.Sorted = True


        Me.Text = "Buchstabensuppe"

        Tipp.AutoPopDelay = 5000
        Tipp.InitialDelay = 1000
        Tipp.ReshowDelay = 500
        Tipp.IsBalloon = True
        Tipp.ShowAlways = False


        Tipp.SetToolTip(CmdBegriff, "Einen Begriff anzeigen")
        Tipp.SetToolTip(CmdEingabe, "Hier klicken um den Begiff einzugeben")
        Tipp.SetToolTip(CmdBeenden, "Das Spiel beenden")
        Tipp.SetToolTip(CmdOK, "Übernehmen")
        Tipp.SetToolTip(CmdBuch1, "Einen Buchstaben einsortieren")
        Tipp.SetToolTip(CmdBuch2, "Zwei Buchstaben einsortieren")
        Tipp.SetToolTip(CmdBuch3, "Drei Buchstaben einsortieren")

        Tipp.SetToolTip(LblBe, "Spielrunde")
        Tipp.SetToolTip(LblRu, "Punkte der Spielrunde")
        Tipp.SetToolTip(LblBo, "Bonuspunkte")
        Tipp.SetToolTip(LblPu, "Aktuelle Gesamtpunktzahl")
        Tipp.SetToolTip(LblInfo, "Texte zur Information")
        Tipp.SetToolTip(PictureBox1, "Symbol des Autors")

        ' Positions 0 to 14 cover all fifteen label and entry-field pairs.
        For intLoop = 0 To 14
            Tipp.SetToolTip(AlleBuchstaben(intLoop), "Buchstabe im Begriff enthalten")
            Tipp.SetToolTip(AlleEingabeFelder(intLoop), "Buchstabe bereits gefunden")

        Next

        MnuSpiel_Anzeigen.Enabled = True
        MnuSpiel_Neu.Enabled = False

        strSortieren = "Sortiere weitere Buchstaben ein," & vbCrLf & "oder wähle > Begriff eingeben <"

        StarteNeuesSpiel()
    End Sub

    ''' <summary>
    ''' Resets the round counter, blanks and disables all fifteen entry fields, zeroes the four
    ''' score labels and disables all four group boxes.
    ''' </summary>
    Private Sub StarteNeuesSpiel()

        intSpielRunde = 0
        For intLoop = 0 To 14
            AlleEingabeFelder(intLoop).Text = ""
            AlleBuchstaben(intLoop).Text = ""
            AlleEingabeFelder(intLoop).Enabled = False
        Next

        LblInfo.Text = "Klicke auf > Begriff eingeben <," & vbCrLf & "oder wähle im Menü > Katalog offnen < für einen Begriffe-Katalog."

        LblPu.Text = "0"
        LblBo.Text = "0"
        LblRu.Text = "0"
        LblBe.Text = "0"

        LblWarnung.Text = ""

        GroupBox1.Enabled = False
        GroupBox2.Enabled = False
        GroupBox3.Enabled = False
        GroupBox4.Enabled = False

    End Sub

    Private Sub CmdBeenden_Click(sender As Object, e As EventArgs) Handles CmdBeenden.Click

        DasSpielBeenden()

    End Sub


    Private Sub CmdBegriff_Click(sender As Object, e As EventArgs) Handles CmdBegriff.Click

        ' Once twenty rounds have been played, the next request for a term starts a new game
        ' first.
        If intSpielRunde >= 20 Then StarteNeuesSpiel()

        EinenBegriffAnzeigen()
    End Sub

    ''' <summary>
    ''' The display button and both menu items are disabled so no second term can be requested while
    ''' one is in play.
    ''' </summary>
    Private Sub EinenBegriffAnzeigen()

        CmdBegriff.Enabled = False
        MnuSpiel_Anzeigen.Enabled = False
        MnuSpiel_Katalog.Enabled = False


        ' Terms are loaded only while LstAlle is still empty.
        If LstAlle.Items.Count = 0 Then LeseDatenAusDatei()

        GroupBox4.Enabled = True
        CmdEingabe.Enabled = True
        CmdOK.Enabled = False

        ' The new round is set up before the next term is shown.
        NeueSpielRunde()
        NeuerBegriff()

    End Sub


    Private Sub NeuerBegriff()
        BegriffAnzeigen()

        GroupBox3.Enabled = True
        GroupBox1.Enabled = True
        GroupBox4.Enabled = True

        CmdOK.Enabled = False
        AlleBuchstabenAnzeigen()
    End Sub
    ''' <summary>
    ''' Copies each character of the term into the sorted list, so label i shows the i-th letter in
    ''' sorted order, not in term order. For "OTTO" the list reads O, O, T, T, and fields 4 to 14
    ''' are hidden.
    ''' </summary>
    Private Sub AlleBuchstabenAnzeigen()


        Dim intLoop As Integer
        Dim charBegriff As Char
        LstBuch.Items.Clear()

        For intLoop = 0 To TxtBegriff.Text.Length - 1
            charBegriff = TxtBegriff.Text(intLoop)
            LstBuch.Items.Add(charBegriff)
        Next

        ' The start index equals the term length, so only fields past the term are hidden.
        For intLoop = LstBuch.Items.Count To 14
            AlleEingabeFelder(intLoop).Visible = False
            AlleBuchstaben(intLoop).Text = ""
        Next


        For intLoop = 0 To TxtBegriff.Text.Length - 1
            AlleBuchstaben(intLoop).Text = LstBuch.Items(intLoop)
            AlleEingabeFelder(intLoop).BackColor = Color.White
            AlleEingabeFelder(intLoop).Enabled = False
            AlleEingabeFelder(intLoop).Visible = True
        Next

        GroupBox3.Enabled = True
        GroupBox4.Enabled = True
        CmdOK.Enabled = False

        ' The button gets its follow-up caption but stays disabled until ProbeKeineEingabe or the
        ' evaluation re-enables it.
        CmdBegriff.Text = "Nächster Begriff"
        CmdBegriff.Enabled = False
        CmdOK.Enabled = False

    End Sub

    Private Sub CmdBuch1_Click(sender As Object, e As EventArgs) Handles CmdBuch1.Click
        LblInfo.Text = strSortieren
        BuchstabenEinsortieren()
    End Sub

    ''' <summary>
    ''' Each call places one letter, so two calls place two.
    ''' </summary>
    Private Sub CmdBuch2_Click(sender As Object, e As EventArgs) Handles CmdBuch2.Click
        LblInfo.Text = strSortieren
        BuchstabenEinsortieren()
        BuchstabenEinsortieren()
    End Sub

    Private Sub CmdBuch3_Click(sender As Object, e As EventArgs) Handles CmdBuch3.Click
        LblInfo.Text = strSortieren
        BuchstabenEinsortieren()
        BuchstabenEinsortieren()
        BuchstabenEinsortieren()
    End Sub

    ''' <summary>
    ''' Picks a random letter from the list and writes it into the first term position holding that
    ''' letter whose field does not already show it. It then removes the letter and redraws the
    ''' labels. For "ANNA", a picked N fills position 1, and a second N goes to position 2 because
    ''' field 1 already shows N.
    ''' </summary>
    Private Sub BuchstabenEinsortieren()

        Dim zufall As New Random
        Dim intLoop, intZahl As Integer


        Dim charBegriff As Char


        Dim charZufallsbuchstabe As Char
        ' A button that places more letters than remain stops when none is left. The upper bound
        ' of Next is exclusive, so any remaining letter can be picked.
        If LstBuch.Items.Count = 0 Then Exit Sub
        intZahl = zufall.Next(0, LstBuch.Items.Count)
        charZufallsbuchstabe = LstBuch.Items(intZahl)

        Dim charZeichen, charText As Char

        For intLoop = 0 To TxtBegriff.Text.Length - 1

            charZeichen = TxtBegriff.Text(intLoop)

            If charZeichen = charZufallsbuchstabe Then

                charText = AlleEingabeFelder(intLoop).Text
                ' Skipping fields that already show the letter spreads repeated letters over their
                ' successive positions.
                If charZufallsbuchstabe <> charText Then
                    AlleEingabeFelder(intLoop).Text = charZufallsbuchstabe
                    Exit For
                End If

            End If

        Next

        ' The letter is removed only after it has been placed, so the list always holds exactly
        ' the letters still unplaced.
        LstBuch.Items.RemoveAt(intZahl)
        LstBuch.Refresh()

        ' All labels are blanked and then refilled from the shortened list, so the remaining
        ' letters close the gap left by the removed one.
        For intLoop = 0 To 14
            AlleBuchstaben(intLoop).Text = ""
        Next

        For intLoop = 0 To LstBuch.Items.Count - 1
            charBegriff = LstBuch.Items(intLoop)
            AlleBuchstaben(intLoop).Text = charBegriff
        Next

        ' Disables a button once fewer letters remain than it would place, so with 4 letters left
        ' the three-letter button is switched off.
        Select Case LstBuch.Items.Count
            Case 0
                CmdBuch1.Enabled = False
            Case 1, 2
                CmdBuch2.Enabled = False
            Case 3, 4, 5
                CmdBuch3.Enabled = False
        End Select

        ProbeKeineEingabe()

    End Sub

    ''' <summary>
    ''' Runs after every placement. When the buttons have placed every letter, the round scores
    ''' nothing, both round score labels go to zero, the term button is enabled again and the
    ''' actions group is disabled.
    ''' </summary>
    Private Sub ProbeKeineEingabe()

        If LstBuch.Items.Count = 0 Then

            Dim strText As String
            strText = "Alle Buchstaben wurden über Schaltflächen eingesetzt." & vbCrLf & "Es werden keine Punkte vergeben."

            MessageBox.Show(strText, "Auswertung")

            LblInfo.Text = strText

            LblWarnung.Text = ""
            CmdBegriff.Enabled = True

            GroupBox4.Enabled = False

            LblRu.Text = "0"
            LblBo.Text = "0"

        End If

    End Sub


    Private Sub MnuSpiel_Anzeigen_Click(sender As Object, e As EventArgs) Handles MnuSpiel_Anzeigen.Click
        If intSpielRunde >= 20 Then StarteNeuesSpiel()

        EinenBegriffAnzeigen()
    End Sub

    Private Sub MnuSpiel_Katalog_Click(sender As Object, e As EventArgs) Handles MnuSpiel_Katalog.Click
        DateiSuchen()
    End Sub

    Private Sub MnuSpiel_Neu_Click(sender As Object, e As EventArgs) Handles MnuSpiel_Neu.Click
        StarteNeuesSpiel()
    End Sub

    Private Sub MnuSpiel_Beenden_Click(sender As Object, e As EventArgs) Handles MnuSpiel_Beenden.Click
        DasSpielBeenden()
    End Sub

    Private Sub MnuSound_An_Click(sender As Object, e As EventArgs) Handles MnuSound_An.Click
        If MnuSound_Aus.Checked Then SoundEinstellungen()
    End Sub

    Private Sub MnuSound_Aus_Click(sender As Object, e As EventArgs) Handles MnuSound_Aus.Click
        If MnuSound_An.Checked Then SoundEinstellungen()
    End Sub

    Private Sub SoundEinstellungen()
        ' Keeps exactly one of the two sound items checked. Each menu item calls this toggle only
        ' while the other one is checked.
        If MnuSound_An.Checked Then
            MnuSound_An.Checked = False
            MnuSound_Aus.Checked = True
        Else
            MnuSound_An.Checked = True
            MnuSound_Aus.Checked = False
        End If
    End Sub

    Private Sub MnuInfo_Allgemeines_Click(sender As Object, e As EventArgs) Handles MnuInfo_Allgemeines.Click
        FrmAbout.Show()
    End Sub

    Private Sub MnuInfo_Beste_Click(sender As Object, e As EventArgs) Handles MnuInfo_Beste.Click
        ' The flag is set before the call so ZeigeBesteSpielerDialog sees it.
        booNurAnsehen = True
        ZeigeBesteSpielerDialog()
    End Sub

    Private Sub MnuInfo_Anleitung_Click(sender As Object, e As EventArgs) Handles MnuInfo_Anleitung.Click
        ZeigeSpielAnleitung()
    End Sub

    Private Sub Form1_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F1 Then ZeigeSpielAnleitung()
    End Sub

    Private Sub ZeigeSpielAnleitung()

        Dim strAnleitung As String

        ' A bare file name, so the shell resolves it against the current working directory.
        strAnleitung = "buchstaben_2026.xps"

        Try
            ' Shell execute opens the file with whatever program is associated with its type, and
            ' any failure is shown as a message rather than thrown.
            Process.Start(New ProcessStartInfo(strAnleitung) With {.UseShellExecute = True})
        Catch ex As Exception
            MessageBox.Show("Fehler:" & vbCrLf & ex.Message, "Buchstabensuppe", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' The info text is set after BuchstabenEingeben, so it replaces any text that routine leaves.
    ''' </summary>
    Private Sub CmdEingabe_Click(sender As Object, e As EventArgs) Handles CmdEingabe.Click
        BuchstabenEingeben()
        LblInfo.Text = "Gib die fehlenden Buchstaben ein."
    End Sub

    ''' <summary>
    ''' Each field handler filters the key first and then passes its own index so focus can move
    ''' past it.
    ''' </summary>
    Private Sub TextBox0_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox0.KeyPress
        NurGrosse(e)
        FokusSetzen(0)
    End Sub

    Private Sub TextBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox1.KeyPress
        NurGrosse(e)
        FokusSetzen(1)
    End Sub

    Private Sub TextBox2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox2.KeyPress
        NurGrosse(e)
        FokusSetzen(2)
    End Sub

    Private Sub TextBox3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox3.KeyPress
        NurGrosse(e)
        FokusSetzen(3)
    End Sub

    Private Sub TextBox4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox4.KeyPress
        NurGrosse(e)
        FokusSetzen(4)
    End Sub

    Private Sub TextBox5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox5.KeyPress
        NurGrosse(e)
        FokusSetzen(5)
    End Sub

    Private Sub TextBox6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox6.KeyPress
        NurGrosse(e)
        FokusSetzen(6)
    End Sub

    Private Sub TextBox7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox7.KeyPress
        NurGrosse(e)
        FokusSetzen(7)
    End Sub

    Private Sub TextBox8_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox8.KeyPress
        NurGrosse(e)
        FokusSetzen(8)
    End Sub

    Private Sub TextBox9_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox9.KeyPress
        NurGrosse(e)
        FokusSetzen(9)
    End Sub

    Private Sub TextBox10_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox10.KeyPress
        NurGrosse(e)
        FokusSetzen(10)
    End Sub

    Private Sub TextBox11_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox11.KeyPress
        NurGrosse(e)
        FokusSetzen(11)
    End Sub

    Private Sub TextBox12_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox12.KeyPress
        NurGrosse(e)
        FokusSetzen(12)
    End Sub

    Private Sub TextBox13_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox13.KeyPress
        NurGrosse(e)
        FokusSetzen(13)
    End Sub

    Private Sub TextBox14_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox14.KeyPress
        NurGrosse(e)
        FokusSetzen(14)
    End Sub

    ''' <summary>
    ''' The parameter is untyped, so KeyChar and Handled are reached through late binding. Codes 65
    ''' to 90 (A to Z) and 8 (Backspace) pass unchanged. Any other lowercase letter, such as ä, is
    ''' turned into its capital, and every remaining key is swallowed by setting Handled. An
    ''' exception also swallows the key.
    ''' </summary>
    Private Sub NurGrosse(e)

        Try
            Select Case Asc(e.KeyChar)
                Case 65 To 90, 8
                Case Else
                    If Char.IsLower(e.KeyChar) Then
                        e.KeyChar = Char.ToUpper(e.KeyChar)
                    Else
                        e.Handled = True
                    End If
            End Select
        Catch ex As Exception
            e.Handled = True
        End Try
    End Sub

    ''' <summary>
    ''' Searches forward from the field after intPosition for the first empty field and selects it.
    ''' With a five-letter term, typing in field 1 while field 2 is filled and field 3 is empty
    ''' moves focus to field 3.
    ''' </summary>
    Private Sub FokusSetzen(intPosition As Integer)

        ' On the term's last field there is no next field to move to.
        If intPosition = TxtBegriff.Text.Length - 1 Then Exit Sub

        Try

            Dim intLoop As Integer

            ' TestBox geht in Textbox (Heikle Sache!)
            For intLoop = intPosition To TxtBegriff.Text.Length - 2

                ' The position is raised before each test, so filled fields are skipped and the
                ' next empty one gets focus, up to the term's last field.
                intPosition += 1
                If AlleEingabeFelder(intPosition).Text = "" Then

                    AlleEingabeFelder(intPosition).Select()

                    Exit For
                End If

            Next

        Catch ex As Exception
        End Try

    End Sub

    Private Sub DasSpielBeenden()

        ' The sound plays before the question is shown.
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

    Private Sub CmdOK_Click(sender As Object, e As EventArgs) Handles CmdOK.Click
        ' All checking and scoring of the typed term is left to ProbeBegriffErraten.
        ProbeBegriffErraten()
    End Sub
End Class
