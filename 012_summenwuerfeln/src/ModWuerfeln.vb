' Rolls and displays five dice using ten picture controls in ZeichneWuerfel, where indexes 1 to 5
' form the first row and i + 5 is the matching second-row die. intAugenZahlen holds the faces at
' indexes 1 to 5, and BildNr maps a face to its image.
Option Explicit
Module ModWuerfeln
    Public BildNr As New ArrayList()
    Public ZeichneWuerfel As New ArrayList()
    Public intAugenZahlen(10) As Integer
    Private rndZufall As New Random()
    Public booWuerfelGesperrt As Boolean = True

    Public Sub LeereWuerfel()
        For i = 1 To 10
            ZeichneWuerfel(i).Image = BildNr(intAugenZahlen(0)).Image
        Next
        Call WuerfelZurueckLegen()
    End Sub

    Public Sub NeuWuerfeln()
        Dim i As Integer
        For i = 1 To 5
            If (ZeichneWuerfel(i).Visible) Then
                ' Only dice visible in the first row are rerolled, and hidden dice keep their
                ' face. Next(1, 7) yields a value from 1 to 6.
                intAugenZahlen(i) = rndZufall.Next(1, 6 + 1)
            End If
        Next i
        WerteInListeSchreiben()
    End Sub

    Public Sub WerteInListeSchreiben()
        Dim i As Integer
        With Form1.LstZahlen
            .Items.Clear()
            For i = 1 To 5
                .Items.Add(intAugenZahlen(i).ToString())
            Next i
        End With
    End Sub

    Public Sub WuerfelAnzeigen()
        Dim i As Integer
        For i = 1 To 5
            ZeichneWuerfel(i).Image = BildNr(intAugenZahlen(i)).Image
            ZeichneWuerfel(i + 5).Image = BildNr(intAugenZahlen(i)).Image
        Next i
    End Sub

    Public Sub WuerfelZurueckLegen()
        For i = 1 To 10
            If (i <= 5) Then
                ZeichneWuerfel(i).Visible = True
            Else
                ZeichneWuerfel(i).Visible = False
            End If
        Next i
    End Sub
    'Ende von ModWuerfeln
End Module
