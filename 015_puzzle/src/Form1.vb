''' <summary>
''' Runs a six-tile picture puzzle on one form. Each picture box click goes through
''' EinzelBildVerschieben, which ignores tiles already in place and otherwise counts the click.
''' KlickAuswerten stores the first pick and, on the second, lets BilderSortieren swap the two
''' tiles. The picks live in intPosNr and the click count in intAnzahlKlick, which BilderSortieren
''' resets after each swap. A tile is in place when its Tag equals its position, and
''' ProbeSpielBeendet ends the game once all six are.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Bilder Puzzle"
        ' KeyPreview lets the form's KeyDown handler see F1 even while a button has focus.
        Me.KeyPreview = True
        CmdNeu.Text = "&Neues Spiel"
        CmdEnde.Text = "B&eenden"

        'Arrays mit Puzzle-Bildern initialisieren
        IniArrays()

        'Spiel beginnen
        StarteSpiel()
    End Sub

    Private Sub CmdNeu_Click(sender As Object, e As EventArgs) Handles CmdNeu.Click
        'Neues Spiel starten.
        StarteSpiel()
    End Sub

    Private Sub StarteSpiel()
        'Bilder mischen.
        BilderSchwarzWeiss()
        Label1.Text = ""
        LblInfo.Text = "Klicke auf ein Bild um mit dem Sortieren zu beginnen."
        ' New Game stays disabled until ProbeSpielBeendet finds every tile in place.
        CmdNeu.Enabled = False
    End Sub

    Private Sub EinzelBildVerschieben(intPos As Integer, intBild As Integer)
        'Bild einem zweiten Bild zuordnen.
        If ZeichneBilder(intBild).Tag = intBild Then
            Label1.Text = ""
            LblInfo.Text = "Das Bildelement entspricht bereits dem Original"
        Else
            intAnzahlKlick = intAnzahlKlick + 1
            KlickAuswerten(intPos, ZeichneBilder(intBild).Tag)
        End If
    End Sub

    Private Sub KlickAuswerten(intPos As Integer, intNr As Integer)
        'Nachdem zwei Bilder gewählt sind, Bilder sortieren.
        If intAnzahlKlick = 1 Then
            ' Row 0 of intPosNr holds the first pick, with its position in column 0 and its Tag in
            ' column 1; row 1 holds the second pick the same way.
            intPosNr(0, 0) = intPos
            intPosNr(0, 1) = intNr
            Label1.Text = ""
            LblInfo.Text = "Klicke auf die Position " & vbCrLf & "auf die das Bild verschoben werden soll."
        Else
            intPosNr(1, 0) = intPos
            intPosNr(1, 1) = intNr

            BilderSortieren()
        End If
    End Sub

    Private Sub BilderSortieren()
        'Bilder vertauschen, sortieren.
        If intPosNr(0, 1) - 6 = intPosNr(1, 0) Then
            ZeichneBilder(intPosNr(1, 0)).Image = BildNr(intPosNr(0, 1) - 6).Image
            ZeichneBilder(intPosNr(1, 0)).Tag = intPosNr(0, 1) - 6
            LblInfo.Text = "Das erste Bildsegment ist in Farbe."
        Else
            ZeichneBilder(intPosNr(1, 0)).Image = BildNr(intPosNr(0, 1)).Image
            ZeichneBilder(intPosNr(1, 0)).Tag = intPosNr(0, 1)
            LblInfo.Text = "Das erste Bildsegment ist in schwarz-weiß."
        End If

        ' Mirror of the first case: the second tile moves to the first pick's position.
        If intPosNr(1, 1) - 6 = intPosNr(0, 0) Then
            ZeichneBilder(intPosNr(0, 0)).Image = BildNr(intPosNr(1, 1) - 6).Image
            ZeichneBilder(intPosNr(0, 0)).Tag = intPosNr(1, 1) - 6
            Label1.Text = "Das zweite Bildsegment ist in Farbe."
        Else
            ZeichneBilder(intPosNr(0, 0)).Image = BildNr(intPosNr(1, 1)).Image
            ZeichneBilder(intPosNr(0, 0)).Tag = intPosNr(1, 1)
            Label1.Text = "Das zweite Bildsegment ist in schwarz-weiß."
        End If
        ' Resetting the counter makes the next click a new first pick.
        intAnzahlKlick = 0

        ProbeSpielBeendet()
    End Sub

    Private Sub ProbeSpielBeendet()
        'Erst wenn alle Bilder oder Bildsegmente in Farbe sind, sind die Bilder richtig sortiert.
        Dim bProbe As Boolean = True
        ' Only positions 0 to 5 are checked, matching the six picture boxes.
        For intIndex As Integer = 0 To 5
            If ZeichneBilder(intIndex).Tag <> intIndex Then
                bProbe = False
            End If
        Next
        If bProbe Then
            CmdNeu.Enabled = True
            LblInfo.Text = "Alles richtig sortiert."
            Label1.Text = "Klicke auf >Neues Spiel<"
            MessageBox.Show("Gratulation: " & vbCrLf &
                            "Du hast alle Bildsegmente richtig sortiert.", "Bilder Puzzle", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub PictureBox0_Click(sender As Object, e As EventArgs) Handles PictureBox0.Click
        ' Each box passes its own index as both position and image slot.
        EinzelBildVerschieben(0, 0)
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        EinzelBildVerschieben(1, 1)
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        EinzelBildVerschieben(2, 2)
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        EinzelBildVerschieben(3, 3)
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        EinzelBildVerschieben(4, 4)
    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        EinzelBildVerschieben(5, 5)
    End Sub

    Private Sub CmdEnde_Click(sender As Object, e As EventArgs) Handles CmdEnde.Click
        Me.Close()
    End Sub

    Private Sub Form1_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            ' F1 is the only key handled.
            Case Keys.F1
                ZeigeSpielanleitung()
        End Select
    End Sub

    Private Sub ZeigeSpielanleitung()
        ' UseShellExecute opens the document with its associated program; any exception is caught
        ' and ignored, so F1 then shows nothing.
        Try
            'Dokument anzeigen.
            System.Diagnostics.Process.Start(New System.Diagnostics.ProcessStartInfo("bilderpuzzle_2026.xps") With {.UseShellExecute = True})
        Catch ex As Exception
        End Try
    End Sub
End Class
