Module ModPuzzle
    Public ZeichneBilder As New ArrayList ' Hier werden die Bilder immer auf den selben Positionen gezeichnet.
    Public BildNr As New ArrayList ' Enthält die farbigen und sw-Bilder. Idx fängt bei 0 an.
    Public intPosNr(1, 1) As Integer ' 2x2 Int. Matrix.
    Public intAnzahlKlick As Integer = 0 ' Wird hier die Anzahl der Klicks reingeschrieben
    Dim intNeustart As Integer = 0
    ''' <summary>
    ''' Marks indices already drawn so each black-and-white tile is placed once per shuffle.
    ''' </summary>
    Private booGezogen(11) As Boolean ' für die Zufallszahl; s/w u. farbige Bilder.
    ''' <summary>
    ''' Die Picture Box. werden hier den Arrays zugewiesen.
    ''' </summary>
    Public Sub IniArrays()
        ZeichneBilder.Add(Form1.PictureBox0)
        ZeichneBilder.Add(Form1.PictureBox1)
        ZeichneBilder.Add(Form1.PictureBox2)
        ZeichneBilder.Add(Form1.PictureBox3)
        ZeichneBilder.Add(Form1.PictureBox4)
        ZeichneBilder.Add(Form1.PictureBox5)

        ' The order is fixed: index n holds colour tile n, index n+6 its black-and-white version.
        BildNr.Add(FrmPuzzle.PictureBox0)
        BildNr.Add(FrmPuzzle.PictureBox1)
        BildNr.Add(FrmPuzzle.PictureBox2)
        BildNr.Add(FrmPuzzle.PictureBox3)
        BildNr.Add(FrmPuzzle.PictureBox4)
        BildNr.Add(FrmPuzzle.PictureBox5)
        BildNr.Add(FrmPuzzle.PictureBox6)
        BildNr.Add(FrmPuzzle.PictureBox7)
        BildNr.Add(FrmPuzzle.PictureBox8)
        BildNr.Add(FrmPuzzle.PictureBox9)
        BildNr.Add(FrmPuzzle.PictureBox10)
        BildNr.Add(FrmPuzzle.PictureBox11)
    End Sub
    ''' <summary>
    ''' zeichnet die Bilder schwarz weiss
    ''' </summary>
    Public Sub BilderSchwarzWeiss()
        Dim intBildNr As Integer
        For x As Integer = 0 To 11 Step 1
            booGezogen(x) = False
        Next

        For x As Integer = 0 To 5
            ' The upper bound is exclusive, so 6 to 11 are drawn; it loops until an unmarked index
            ' comes up.
            intBildNr = ZufallsZahl(6, 12) ' Die Sw-Bilder liegen zwischen 6 und 11
            ZeichneBilder(x).Image = BildNr(intBildNr).Image
            ' The tag keeps the drawn index: place x holds its own tile when it is x+6, e.g. 8 on
            ' place 2.
            ZeichneBilder(x).Tag = intBildNr
        Next
        ProbeBereitsFarbe()
    End Sub
    Public Function ZufallsZahl(ByVal intTief As Integer, ByVal intHoch As Integer) As Integer
        Dim zz As New Random
        Dim intZ As Integer
        Do While True
            intZ = zz.Next(intTief, intHoch)
            If Not booGezogen(intZ) Then
                booGezogen(intZ) = True
                Exit Do
            End If
        Loop
        Return intZ
    End Function
    Private Sub ProbeBereitsFarbe()
        Dim booProbeNochmalZeichnen As Boolean = False
        For x As Integer = 0 To 5 Step 1
            If ZeichneBilder(x).Tag = (x + 6) Then
                booProbeNochmalZeichnen = True
            End If
        Next
        intNeustart += 1
        If booProbeNochmalZeichnen Then
            ' Reshuffles the board until no tile sits on its own place.
            BilderSchwarzWeiss()
        End If

    End Sub
End Module
