''' <summary>
''' Keeps the shared state of a code-guessing game on Form1. Three index lists map to its controls:
''' number labels 0–36, feedback boxes 0–36 and arrows 0–8. Lock flags and an attempt counter sit
''' alongside them. IniArrays must run before any other routine, since every routine looks controls
''' up through these lists. GeneriereCode draws four distinct digits from 1 to 6 into the code list
''' and a hidden copy. Each attempt uses a row of four labels starting at 1, 5, 9 … 33 (from
''' Startwert). WeiterNaechsteRunde opens the next row, restores the code list from the hidden copy,
''' and locks the previous row.
''' </summary>
Module ModCodeKnacker
    Public intAuswahl As Integer
    Public Zahlen As New ArrayList
    Public Pfeile As New ArrayList
    Public Erkannt As New ArrayList
    ''' <summary>
    ''' Indices 0–36, parallel to Zahlen. True marks a field of an earlier row that is coloured
    ''' yellow.
    ''' </summary>
    Public booGesperrt(36) As Boolean
    ''' <summary>
    ''' Attempt number, which picks the active row through Startwert and the visible arrow.
    ''' </summary>
    Public intVersuche As Integer = 0
    Public booEnde As Boolean = False
    Public strKlick As String = "Klicke auf ein Feld neben dem Pfeil" + vbCrLf _
                              + "und danach auf eine Zahl in der Eingabehilfe."
    Public strRichtig As String = "Klicke auf die Schaltfläche > Code richtig <."

    ''' <summary>
    ''' Flags for digits 0–6. Only 1–6 are ever drawn, so index 0 stays False.
    ''' </summary>
    Private booGezogen(6) As Boolean
    Private rndZufall As New Random

    Sub IniArrays()
        ' Arraylisten mit den Feldern füllen
        With Form1
            ' Das erste Feld ist Null (Index 0)
            ' Kennzeichnungsfelder der Eingabehilfe
            Zahlen.Add(.Label0)     ' 0
            Zahlen.Add(.Label1)     ' 1
            Zahlen.Add(.Label2)     ' 2
            Zahlen.Add(.Label3)     ' 3
            Zahlen.Add(.Label4)     ' 4
            Zahlen.Add(.Label5)     ' 5
            Zahlen.Add(.Label6)     ' 6
            Zahlen.Add(.Label7)     ' 7
            Zahlen.Add(.Label8)     ' 8
            Zahlen.Add(.Label9)     ' 9
            Zahlen.Add(.Label10)    ' 10
            Zahlen.Add(.Label11)    ' 11
            Zahlen.Add(.Label12)    ' 12
            Zahlen.Add(.Label13)    ' 13
            Zahlen.Add(.Label14)    ' 14
            Zahlen.Add(.Label15)    ' 15
            Zahlen.Add(.Label16)    ' 16
            Zahlen.Add(.Label17)    ' 17
            Zahlen.Add(.Label18)    ' 18
            Zahlen.Add(.Label19)    ' 19
            Zahlen.Add(.Label20)    ' 20
            Zahlen.Add(.Label21)    ' 21
            Zahlen.Add(.Label22)    ' 22
            Zahlen.Add(.Label23)    ' 23
            Zahlen.Add(.Label24)    ' 24
            Zahlen.Add(.Label25)    ' 25
            Zahlen.Add(.Label26)    ' 26
            Zahlen.Add(.Label27)    ' 27
            Zahlen.Add(.Label28)    ' 28
            Zahlen.Add(.Label29)    ' 29
            Zahlen.Add(.Label30)    ' 30
            Zahlen.Add(.Label31)    ' 31
            Zahlen.Add(.Label32)    ' 32
            Zahlen.Add(.Label33)    ' 33
            Zahlen.Add(.Label34)    ' 34
            Zahlen.Add(.Label35)    ' 35
            Zahlen.Add(.Label36)    ' 36
            ' Feedback-Felder
            Erkannt.Add(.PictureBox0)   ' 0
            Erkannt.Add(.PictureBox1)   ' 1
            Erkannt.Add(.PictureBox2)   ' 2
            Erkannt.Add(.PictureBox3)   ' 3
            Erkannt.Add(.PictureBox4)   ' 4
            Erkannt.Add(.PictureBox5)   ' 5
            Erkannt.Add(.PictureBox6)   ' 6
            Erkannt.Add(.PictureBox7)   ' 7
            Erkannt.Add(.PictureBox8)   ' 8
            Erkannt.Add(.PictureBox9)   ' 9
            Erkannt.Add(.PictureBox10)  ' 10
            Erkannt.Add(.PictureBox11)  ' 11
            Erkannt.Add(.PictureBox12)  ' 12
            Erkannt.Add(.PictureBox13)  ' 13
            Erkannt.Add(.PictureBox14)  ' 14
            Erkannt.Add(.PictureBox15)  ' 15
            Erkannt.Add(.PictureBox16)  ' 16
            Erkannt.Add(.PictureBox17)  ' 17
            Erkannt.Add(.PictureBox18)  ' 18
            Erkannt.Add(.PictureBox19)  ' 19
            Erkannt.Add(.PictureBox20)  ' 20
            Erkannt.Add(.PictureBox21)  ' 21
            Erkannt.Add(.PictureBox22)  ' 22
            Erkannt.Add(.PictureBox23)  ' 23
            Erkannt.Add(.PictureBox24)  ' 24
            Erkannt.Add(.PictureBox25)  ' 25
            Erkannt.Add(.PictureBox26)  ' 26
            Erkannt.Add(.PictureBox27)  ' 27
            Erkannt.Add(.PictureBox28)  ' 28
            Erkannt.Add(.PictureBox29)  ' 29
            Erkannt.Add(.PictureBox30)  ' 30
            Erkannt.Add(.PictureBox31)  ' 31
            Erkannt.Add(.PictureBox32)  ' 32
            Erkannt.Add(.PictureBox33)  ' 33
            Erkannt.Add(.PictureBox34)  ' 34
            Erkannt.Add(.PictureBox35)  ' 35
            Erkannt.Add(.PictureBox36)  ' 36
            ' Pfeile neben der Eingabehilfe
            Pfeile.Add(.PicPfeil0)  ' 0
            Pfeile.Add(.PicPfeil1)  ' 1
            Pfeile.Add(.PicPfeil2)  ' 2
            Pfeile.Add(.PicPfeil3)  ' 3
            Pfeile.Add(.PicPfeil4)  ' 4
            Pfeile.Add(.PicPfeil5)  ' 5
            Pfeile.Add(.PicPfeil6)  ' 6
            Pfeile.Add(.PicPfeil7)  ' 7
            Pfeile.Add(.PicPfeil8)  ' 8
        End With
        ' These entries are appended after the lists above. They land at indices 37–38 of Zahlen
        ' and Erkannt and 9–10 of Pfeile, so lookups with 0–36 and 0–8 still reach the intended
        ' controls.
        With Form1
            Zahlen.Add(.Label0)
            Zahlen.Add(.Label1)
            Erkannt.Add(.PictureBox0)
            Erkannt.Add(.PictureBox1)
            Pfeile.Add(.PicPfeil0)
            Pfeile.Add(.PicPfeil1)
        End With
    End Sub

    ''' <summary>
    ''' Resets every label to "0" and hides rows 2–9 (fields 5–36). Fields 1–4 stay visible and
    ''' light blue.
    ''' </summary>
    Sub StartWerteSetzen()
        Dim i As Integer
        booEnde = False
        For i = 1 To 36
            Zahlen(i).Text = "0"
        Next
        For i = 5 To 36
            Zahlen(i).Visible = False
            Erkannt(i).Visible = False
            booGesperrt(i) = False
        Next
        PfeileAusblenden()
        ' Hides arrows 1–8 after PfeileAusblenden ran. The arrow it showed therefore stays visible
        ' only when intVersuche is 0.
        For i = 1 To 8
            Pfeile(i).Visible = False
            Erkannt(i).Visible = False
            booGesperrt(i) = False
        Next
        For i = 1 To 4
            Zahlen(i).BackColor = Color.LightBlue
        Next
    End Sub
    ''' <summary>
    ''' Flags are cleared first, so four draws from six values always finish. For example, draws 3,
    ''' 5, 1, 6 leave "3","5","1","6" in both LstCode and LstErgibt.
    ''' </summary>
    Sub GeneriereCode()
        Dim i, Wert As Integer
        For i = 0 To 6
            booGezogen(i) = False
        Next
        With Form1
            .LstCode.Items.Clear()
            .LstErgibt.Items.Clear()
            .LblInfo.Text = strKlick
        End With
        For i = 1 To 4
            Wert = Zufallszahl(1, 7)
            booGezogen(Wert) = True
        Next
    End Sub
    ''' <summary>
    ''' Random.Next excludes intHoch, so (1, 7) yields 1–6. The function repeats the draw until it
    ''' gets an unmarked digit and adds it to both lists itself. The caller marks the returned digit
    ''' before the next call, which prevents repeats.
    ''' </summary>
    Function Zufallszahl(intTief As Integer, intHoch As Integer)
        Dim ProbeWert As Object
        With Form1
            Do
                ProbeWert = rndZufall.Next(intTief, intHoch)
                If booGezogen(ProbeWert) = False Then
                    .LstCode.Items.Add(ProbeWert.ToString)
                    ' im geheimen Fach die Ergebnisliste mitlaufend füllen
                    .LstErgibt.Items.Add(ProbeWert.ToString)
                    Exit Do
                End If
            Loop
        End With
        Zufallszahl = ProbeWert
    End Function

    ''' <summary>
    ''' Maps attempt n (1–9) to 4·(n−1)+1; attempt 3 gives 9, the row of fields 9–12. Any other
    ''' attempt value leaves 0.
    ''' </summary>
    Function Startwert() As Integer
        ' Zahl von 1 bis 36; erster Tipp in der Runde
        Dim intWert As Integer
        Select Case intVersuche
            Case 1
                intWert = 1
            Case 2
                intWert = 5
            Case 3
                intWert = 9
            Case 4
                intWert = 13
            Case 5
                intWert = 17
            Case 6
                intWert = 21
            Case 7
                intWert = 25
            Case 8
                intWert = 29
            Case 9
                intWert = 33
        End Select
        Startwert = intWert
    End Function

    ''' <summary>
    ''' Counts labels in the current row no longer showing "0". Only when all four are set does it
    ''' enable and focus CmdOK. With fewer set, nothing changes.
    ''' </summary>
    Sub ProbeAlleZahlenEingegeben()
        Dim intWert, i As Integer
        Dim intZaehler As Integer = 0
        intWert = Startwert()
        For i = intWert To intWert + 3
            If Zahlen(i).Text <> "0" Then
                intZaehler += 1
            End If
        Next
        With Form1
            If intZaehler >= 4 Then
                .CmdOK.Enabled = True
                .LblInfo.Text = strRichtig
                .CmdOK.Select()
            End If
        End With
    End Sub

    ''' <summary>
    ''' Requires intVersuche between 1 and 8 on entry. At 0 the locking loop reaches Zahlen(-1);
    ''' beyond 8 Startwert returns 0 and the same happens. Example: 1 becomes 2, fields 5–8 open,
    ''' arrow 1 shows, and fields 4 down to 1 turn yellow and locked.
    ''' </summary>
    Sub WeiterNaechsteRunde()
        Dim i, intWert As Integer
        intVersuche += 1
        With Form1
            ' alte Werte löschen
            .LstCode.Items.Clear()
            .LstEingabe.Items.Clear()
            ' neue Werte in die Listboxen schreiben
            For i = 0 To .LstErgibt.Items.Count - 1
                .LstCode.Items.Add(.LstErgibt.Items(i))
            Next
            .LblInfo.Text = strKlick
        End With
        intWert = Startwert()
        For i = intWert To intWert + 3
            Zahlen(i).Visible = True
            Zahlen(i).BackColor = Color.LightBlue
            booGesperrt(i) = False
        Next
        For i = 0 To 8
            Pfeile(i).Visible = False
        Next
        Pfeile(intVersuche - 1).Visible = True
        For i = intWert - 1 To intWert - 4 Step -1
            Zahlen(i).BackColor = Color.Yellow
            booGesperrt(i) = True
        Next
    End Sub

    ''' <summary>
    ''' Hides all nine arrows, then shows the arrow whose index equals intVersuche.
    ''' </summary>
    Sub PfeileAusblenden()
        Dim i As Integer
        For i = 0 To 8
            Pfeile(i).Visible = False
        Next
        Pfeile(intVersuche).Visible = True
    End Sub
End Module
