''' <summary>
''' Main window of a board game played on 33 clickable fields, numbered 1 to 33 by their PictureBox
''' handlers. A click starts a move through ProbeSteinBewegen while LstStern is empty; otherwise
''' WerteZuWeisen checks the click against LstStern. LstStern and LstLeer are read as parallel
''' lists, matched by index. A matching click updates the occupancy array booBelegt for the clicked
''' field, the paired LstLeer field and the field in intAuswahl, then calls ZeichneNachSprung. The
''' remaining handlers start a new game through ZeichneDasSpielfeld, open the instructions PDF,
''' switch the sound menu checks, show FrmAbout and close the window.
''' </summary>
Public Class Form1
    Private ZeichneBilder As New ArrayList

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        IniArrays()

        ' The ampersand in each Text marks the next letter as the Alt access key, so Alt+E, Alt+P
        ' and Alt+N work like clicks on these buttons.
        CmdEnde.Text = "B&eenden"
        CmdAnleitung.Text = "S&pielanleitung"
        CmdStart.Text = "&Neues Spiel"
        CmdStart.Enabled = True
        Me.Text = "Einsiedler"

        ZeichneDasSpielfeld()

        LblInfo.Text = "Klicke auf den Spielstein," & vbNewLine &
                       "den du bewegen möchtest." 'vbNewLine = neue Zeile

        ' Without KeyPreview, the form's KeyDown handler would not see F1 while a button or other
        ' control has focus, and F1 would not open the instructions.
        Me.KeyPreview = True  ' Tastendrücke abfragen (F1)
    End Sub

    Private Sub CmdEnde_Click(sender As Object, e As EventArgs) Handles CmdEnde.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' All 33 handlers differ only in the number they pass. That number is the board position that
    ''' WerteZuWeisen compares with the LstStern entries and uses as an index into booBelegt.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' An empty LstStern means no target fields are listed, so the click is treated as choosing
        ' a stone to move rather than a destination.
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(1)
        Else
            WerteZuWeisen(1)
        End If
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(2)
        Else
            WerteZuWeisen(2)
        End If
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(3)
        Else
            WerteZuWeisen(3)
        End If
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(4)
        Else
            WerteZuWeisen(4)
        End If
    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(5)
        Else
            WerteZuWeisen(5)
        End If
    End Sub

    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(6)
        Else
            WerteZuWeisen(6)
        End If
    End Sub

    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(7)
        Else
            WerteZuWeisen(7)
        End If
    End Sub

    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(8)
        Else
            WerteZuWeisen(8)
        End If
    End Sub

    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(9)
        Else
            WerteZuWeisen(9)
        End If
    End Sub

    Private Sub PictureBox10_Click(sender As Object, e As EventArgs) Handles PictureBox10.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(10)
        Else
            WerteZuWeisen(10)
        End If
    End Sub

    Private Sub PictureBox11_Click(sender As Object, e As EventArgs) Handles PictureBox11.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(11)
        Else
            WerteZuWeisen(11)
        End If
    End Sub

    Private Sub PictureBox12_Click(sender As Object, e As EventArgs) Handles PictureBox12.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(12)
        Else
            WerteZuWeisen(12)
        End If
    End Sub

    Private Sub PictureBox13_Click(sender As Object, e As EventArgs) Handles PictureBox13.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(13)
        Else
            WerteZuWeisen(13)
        End If
    End Sub

    Private Sub PictureBox14_Click(sender As Object, e As EventArgs) Handles PictureBox14.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(14)
        Else
            WerteZuWeisen(14)
        End If
    End Sub

    Private Sub PictureBox15_Click(sender As Object, e As EventArgs) Handles PictureBox15.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(15)
        Else
            WerteZuWeisen(15)
        End If
    End Sub

    Private Sub PictureBox16_Click(sender As Object, e As EventArgs) Handles PictureBox16.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(16)
        Else
            WerteZuWeisen(16)
        End If
    End Sub

    Private Sub PictureBox17_Click(sender As Object, e As EventArgs) Handles PictureBox17.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(17)
        Else
            WerteZuWeisen(17)
        End If
    End Sub

    Private Sub PictureBox18_Click(sender As Object, e As EventArgs) Handles PictureBox18.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(18)
        Else
            WerteZuWeisen(18)
        End If
    End Sub


    Private Sub PictureBox19_Click(sender As Object, e As EventArgs) Handles PictureBox19.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(19)
        Else
            WerteZuWeisen(19)
        End If
    End Sub

    Private Sub PictureBox20_Click(sender As Object, e As EventArgs) Handles PictureBox20.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(20)
        Else
            WerteZuWeisen(20)
        End If
    End Sub

    Private Sub PictureBox21_Click(sender As Object, e As EventArgs) Handles PictureBox21.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(21)
        Else
            WerteZuWeisen(21)
        End If
    End Sub

    Private Sub PictureBox22_Click(sender As Object, e As EventArgs) Handles PictureBox22.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(22)
        Else
            WerteZuWeisen(22)
        End If
    End Sub

    Private Sub PictureBox23_Click(sender As Object, e As EventArgs) Handles PictureBox23.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(23)
        Else
            WerteZuWeisen(23)
        End If
    End Sub

    Private Sub PictureBox24_Click(sender As Object, e As EventArgs) Handles PictureBox24.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(24)
        Else
            WerteZuWeisen(24)
        End If
    End Sub

    Private Sub PictureBox25_Click(sender As Object, e As EventArgs) Handles PictureBox25.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(25)
        Else
            WerteZuWeisen(25)
        End If
    End Sub

    Private Sub PictureBox26_Click(sender As Object, e As EventArgs) Handles PictureBox26.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(26)
        Else
            WerteZuWeisen(26)
        End If
    End Sub

    Private Sub PictureBox27_Click(sender As Object, e As EventArgs) Handles PictureBox27.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(27)
        Else
            WerteZuWeisen(27)
        End If
    End Sub

    Private Sub PictureBox28_Click(sender As Object, e As EventArgs) Handles PictureBox28.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(28)
        Else
            WerteZuWeisen(28)
        End If
    End Sub

    Private Sub PictureBox29_Click(sender As Object, e As EventArgs) Handles PictureBox29.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(29)
        Else
            WerteZuWeisen(29)
        End If
    End Sub

    Private Sub PictureBox30_Click(sender As Object, e As EventArgs) Handles PictureBox30.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(30)
        Else
            WerteZuWeisen(30)
        End If
    End Sub

    Private Sub PictureBox31_Click(sender As Object, e As EventArgs) Handles PictureBox31.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(31)
        Else
            WerteZuWeisen(31)
        End If
    End Sub

    Private Sub PictureBox32_Click(sender As Object, e As EventArgs) Handles PictureBox32.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(32)
        Else
            WerteZuWeisen(32)
        End If
    End Sub

    Private Sub PictureBox33_Click(sender As Object, e As EventArgs) Handles PictureBox33.Click
        If LstStern.Items.Count = 0 Then
            ProbeSteinBewegen(33)
        Else
            WerteZuWeisen(33)
        End If
    End Sub

    ''' <summary>
    ''' The button and the MnuSpiel_neu menu item both call only ZeichneDasSpielfeld, the same call
    ''' Form1_Load makes; IniArrays is not run again here.
    ''' </summary>
    Private Sub CmdStart_Click(sender As Object, e As EventArgs) Handles CmdStart.Click
        ZeichneDasSpielfeld()

    End Sub

    Private Sub MnuInfo_allgemein_Click(sender As Object, e As EventArgs) Handles MnuInfo_allgemein.Click
        ' ShowDialog is modal, so Form1 takes no clicks until FrmAbout is closed.
        FrmAbout.ShowDialog()

    End Sub

    ''' <summary>
    ''' Finishes or rejects a move for the clicked field. If the field is in LstStern, the field at
    ''' the same index in LstLeer and the field in intAuswahl become free, and the clicked field
    ''' becomes occupied. Otherwise the click is handed to ProbeSteinBewegen as a new selection.
    ''' </summary>
    Private Sub WerteZuWeisen(intPosition As Integer)
        Dim zaehler As Integer
        Dim intWert As Integer
        Dim intPositionLeer As Integer

        ' Linear search over LstStern. On an empty list the loop body never runs and the click
        ' falls through to ProbeSteinBewegen.
        For zaehler = 0 To LstStern.Items.Count - 1
            'Prüfen ob im Listfeld Stern die Leerstelle ist
            intWert = Convert.ToInt32(LstStern.Items(zaehler))
            ' Example: if LstStern holds 3 and 17 and LstLeer holds 9 and 16, a click on 17
            ' matches index 1. Field 16 is then set free, field 17 occupied and intAuswahl free.
            If intWert = intPosition Then
                'Die Position steht im Listfeld Stern.
                'Prüfen, welches Feld frei ist. Gleicher Index
                intPositionLeer = Convert.ToInt32(LstLeer.Items(zaehler))
                'Die neue Leerposition als leer definieren
                booBelegt(intPositionLeer) = False
                ' The three assignments run in this order, so if two positions were equal, the
                ' later assignment would decide that field's state.
                booBelegt(intWert) = True
                booBelegt(intAuswahl) = False
                ' Only the first matching entry is applied. Exit Sub keeps the code after the loop
                ' from also treating the target field as a new selection.
                ZeichneNachSprung()
                ' Sub Verlassen
                Exit Sub
            End If
        Next

        ' If no listed target matched, the board is redrawn first and then the click is handed to
        ' ProbeSteinBewegen.
        ZeichneNachSprung()

        ' The clicked field is passed unchanged, the same way the handlers pass it when LstStern
        ' is empty.
        ProbeSteinBewegen(intPosition)
    End Sub

    'Anleitung
    Private Sub ZeigeSpielanleitung()

        ' A bare file name is resolved against the process's current working directory, so the PDF
        ' must sit there.
        Dim strPDF As String = "einsiedler_2026.pdf"

        Try
            ' With UseShellExecute the operating system opens the document with the program
            ' associated with .pdf files. Without it, .NET would try to run the file as an
            ' executable.
            Process.Start(New ProcessStartInfo(strPDF) With {.UseShellExecute = True})
        Catch ex As Exception
            ' If the file is missing or no program is associated with .pdf, the exception message
            ' is shown and the game keeps running.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub MnuInfo_Anleitung_Click(sender As Object, e As EventArgs) _
        Handles MnuInfo_Anleitung.Click


        ZeigeSpielanleitung()

    End Sub

    Private Sub CmdAnleitung_Click(sender As Object, e As EventArgs) _
        Handles CmdAnleitung.Click


        ZeigeSpielanleitung()

    End Sub

    ' Test, welche Taste gedrückt wird
    Private Sub Form1_KeyDown(sender As Object, e As KeyEventArgs) _
        Handles MyBase.KeyDown
        ' F1 is the third way to reach ZeigeSpielanleitung, alongside the menu item and
        ' CmdAnleitung. Other keys are ignored.
        If e.KeyCode = Keys.F1 Then
            ZeigeSpielanleitung()
        End If
    End Sub

    Private Sub MnuSound_an_Click(sender As Object, e As EventArgs) _
        Handles MnuSound_an.Click
        ' Clicking the sound-on item while it is already checked changes nothing, so repeated
        ' clicks cannot switch sound off by accident.
        If MnuSound_aus.Checked Then SoundEinstellungen()
    End Sub

    ''' <summary>
    ''' Each menu item calls this method only while the other one is checked. Every call flips both
    ''' check marks, so exactly one of them stays checked. Sound starts as on, because the designer
    ''' checks MnuSound_an.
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

    Private Sub MnuSound_aus_Click(sender As Object, e As EventArgs) _
        Handles MnuSound_aus.Click
        ' Mirrors MnuSound_an_Click: clicking the sound-off item while it is already checked does
        ' nothing.
        If MnuSound_an.Checked Then SoundEinstellungen()
    End Sub

    Private Sub MnuSpiel_neu_Click(sender As Object, e As EventArgs) _
        Handles MnuSpiel_neu.Click
        ' Same call as CmdStart_Click, so the menu and the button start a new game in the same
        ' way.
        ZeichneDasSpielfeld()
    End Sub

    Private Sub MnuSpiel_Ende_Click(sender As Object, e As EventArgs) _
        Handles MnuSpiel_Ende.Click
        ' Same action as CmdEnde_Click: closing this window is all that both the menu item and the
        ' button do.
        Me.Close()
    End Sub
End Class
