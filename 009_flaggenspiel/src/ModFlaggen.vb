''' <summary>
''' Holds the board state of a 16-field pairs game. IniArrays collects the sixteen field picture
''' boxes of Form1 and nine flag picture boxes of FrmFlaggen, so it must run before any other
''' routine indexes them. StarteSpiel deals flags 1 to 8 onto two random fields each, clears the
''' click locks and resets the try counter. ZeichneGrueneFelder covers every field with image 0,
''' Vorschau uncovers them all, and the lock routines flip all sixteen flags together.
''' </summary>
Module ModFlaggen


    Public ZeichneBilder As New ArrayList '16 Feld-Bilder
    ''' <summary>
    ''' Index 0 is the cover image and indexes 1 to 8 are the flags dealt in pairs.
    ''' </summary>
    Public BildNr As New ArrayList       'Flaggen-Bilder
    ''' <summary>
    ''' Flag index for each field, 1 to 8 after StarteSpiel and 0 before the first deal.
    ''' </summary>
    Public intBildFeldPosition(15) As Integer
    Public booGesperrt(15) As Boolean
    Public intVersuche As Integer = 0

    ''' <summary>
    ''' Marks the fields already dealt in the current StarteSpiel, so Feldnummer never picks the
    ''' same field twice.
    ''' </summary>
    Private booGezogen(15) As Boolean
    Private rndZufall As New Random


    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Sub IniArrays()
        Dim MyForm As Form1

        MyForm = Form1 ' Anderer Name: Form1   '

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ZeichneBilder.Add(MyForm.Pic0)
        ZeichneBilder.Add(MyForm.Pic1)
        ZeichneBilder.Add(MyForm.Pic2)
        ZeichneBilder.Add(MyForm.Pic3)
        ZeichneBilder.Add(MyForm.Pic4)
        ZeichneBilder.Add(MyForm.Pic5)
        ZeichneBilder.Add(MyForm.Pic6)
        ZeichneBilder.Add(MyForm.Pic7)
        ZeichneBilder.Add(MyForm.Pic8)
        ZeichneBilder.Add(MyForm.Pic9)
        ZeichneBilder.Add(MyForm.Pic10)
        ZeichneBilder.Add(MyForm.Pic11)
        ZeichneBilder.Add(MyForm.Pic12)
        ZeichneBilder.Add(MyForm.Pic13)
        ZeichneBilder.Add(MyForm.Pic14)
        ZeichneBilder.Add(MyForm.Pic15)
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    
    
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '          AUCH: Andere FORM benutzen
        Dim MyForm2 As FrmFlaggen
        MyForm2 = FrmFlaggen ' Anderer Name: FrmFlaggen

    

        BildNr.Add(MyForm2.PicFlagge0)
        BildNr.Add(MyForm2.PicFlagge1)
        BildNr.Add(MyForm2.PicFlagge2)
        BildNr.Add(MyForm2.PicFlagge3)
        BildNr.Add(MyForm2.PicFlagge4)
        BildNr.Add(MyForm2.PicFlagge5)
        BildNr.Add(MyForm2.PicFlagge6)
        BildNr.Add(MyForm2.PicFlagge7)
        BildNr.Add(MyForm2.PicFlagge8)


    End Sub
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    Public Sub StarteSpiel()
        For I = 0 To 15
            booGezogen(I) = False   'Feldnummer noch nicht gezogen!
            'Alle Bilder sichtbar machen
            ZeichneBilder(I).Visible = True
        Next I

        ' Eight flags with two draws each fill all 16 fields, so each flag lands on exactly two
        ' fields.
        For I = 1 To 8
            For J = 0 To 1
                Dim intFeld As Integer = Feldnummer(0, 16)
                'Feldnummer = Bildnummer
                intBildFeldPosition(intFeld) = I
            Next J
        Next I


        GibKlicksFrei()

        With Form1
            .LblInfo.Text = "Klicke auf ein grünes Feld," & vbCrLf & "oder auf > Vorschau <."
            intVersuche = 0
            .LblVersuch.Text = CType(intVersuche, String)
        End With

    End Sub

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    Private Function Feldnummer(ByVal intTief As Integer, ByVal intHoch As Integer)
        Dim x As Integer

        ' Random.Next excludes its upper bound, so (0, 16) yields 0 to 15. A marked result is
        ' drawn again: if field 5 is taken and Next returns 5, the loop repeats. A 17th call
        ' before booGezogen is reset would never end.
        Do
            x = rndZufall.Next(intTief, intHoch)
            If booGezogen(x) = False Then
                booGezogen(x) = True
                Exit Do
            End If
        Loop

        Feldnummer = x

    End Function

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    Public Sub ZeichneGrueneFelder()
        SpieleSoundWhoosh()
        For I = 0 To 15
            ZeichneBilder(I).Image = BildNr(0).Image
        Next I

    End Sub

    Public Sub Vorschau()
        For I = 0 To 15
            ' The stored flag number is the BildNr index, so a field holding 3 shows PicFlagge3.
            ZeichneBilder(I).Image = BildNr(intBildFeldPosition(I)).Image
        Next I
    End Sub

    Public Sub SperreKlicks()
        For I = 0 To 15
            booGesperrt(I) = True
        Next I
    End Sub

    Public Sub GibKlicksFrei()
        For I = 0 To 15
            booGesperrt(I) = False
        Next I

    End Sub

End Module
