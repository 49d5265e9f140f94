Imports System.Linq
Imports flaggen_spiel

Public Class Test009
    Public Sub New()
        Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
    End Sub

    ' A new game in the one window (the module registers its fields at the window's first load).
    Private Function NeuesSpiel() As Form1
        Dim f = flaggen_spiel.My.MyProject.Forms.Form1
        f.Show()
        f.CmdNeu.PerformClick()
        Return f
    End Function

    Private Function Feld(f As Form1, n As Integer) As PictureBox
        Return CType(f.Controls("Pic" & n), PictureBox)
    End Function

    ' A PictureBox has no public click: raise its Click event as the mouse would.
    Private Sub Klicke(f As Form1, n As Integer)
        Klick(Feld(f, n))
    End Sub

    Private Sub WarteAufTimer(f As Form1)
        Dim ende = Date.Now.AddSeconds(10)
        Do While f.Timer1.Enabled AndAlso Date.Now < ende
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    Private Function Gruen(f As Form1, n As Integer) As Boolean
        Return Feld(f, n).Image Is BildNr(0).Image
    End Function

    Private Function Flagge(f As Form1, n As Integer) As Boolean
        Return Feld(f, n).Image Is BildNr(intBildFeldPosition(n)).Image
    End Function

    Private Function Partner(n As Integer) As Integer
        Return Enumerable.Range(0, 16).First(Function(i) i <> n AndAlso intBildFeldPosition(i) = intBildFeldPosition(n))
    End Function

    <Fact>
    Sub NeuesSpielVerteiltDieFlaggenUndDecktAllesZu()
        Dim f = NeuesSpiel()
        Klicke(f, 0) : Klicke(f, Partner(0))   ' a found pair disappears ...
        f.CmdNeu.PerformClick()                 ' ... and comes back with the new game
        Assert.Equal(16, ZeichneBilder.Count)
        Assert.NotNull(BildNr(0).Image)
        Assert.All(Enumerable.Range(0, 16), Sub(i) Assert.True(Feld(f, i).Visible AndAlso Gruen(f, i)))
        Assert.All(Enumerable.Range(1, 8), Sub(n) Assert.Equal(2, intBildFeldPosition.Count(Function(x) x = n)))
        Assert.Equal("0", f.LblVersuch.Text)
        Assert.Equal("Klicke auf ein grünes Feld," & vbCrLf & "oder auf > Vorschau <.", f.LblInfo.Text)
    End Sub

    <Fact>
    Sub VorschauZeigtAlleFlaggenUndDecktSieWiederZu()
        Dim f = NeuesSpiel()
        Klicke(f, 5)                            ' a begun turn is dropped by the preview
        f.CmdVorschau.PerformClick()
        Assert.All(Enumerable.Range(0, 16), Sub(i) Assert.True(Flagge(f, i)))
        Klicke(f, 0) : Klicke(f, 1)             ' locked while the preview runs
        Assert.Equal("0", f.LblVersuch.Text)
        WarteAufTimer(f)
        Assert.All(Enumerable.Range(0, 16), Sub(i) Assert.True(Gruen(f, i)))
        Assert.Equal("Klicke auf ein grünes Feld," & vbCrLf & "oder auf > Vorschau <.", f.LblInfo.Text)
        Klicke(f, 0)
        Assert.True(Flagge(f, 0))
    End Sub

    <Fact>
    Sub EinKlickDecktEinFeldAuf()
        Dim f = NeuesSpiel()
        Klicke(f, 5)
        Assert.True(Flagge(f, 5))
        Klicke(f, 5)                            ' the same field again is no second field
        Assert.Equal("0", f.LblVersuch.Text)
        Assert.True(Gruen(f, 6))
    End Sub

    <Fact>
    Sub KeinPaarWirdNachKurzerZeitWiederZugedeckt()
        Dim f = NeuesSpiel()
        Dim b = Enumerable.Range(1, 15).First(Function(i) intBildFeldPosition(i) <> intBildFeldPosition(0))
        Dim c = Enumerable.Range(1, 15).First(Function(i) i <> b)
        Klicke(f, 0) : Klicke(f, b)
        Assert.Equal("1", f.LblVersuch.Text)
        Assert.True(Flagge(f, 0) AndAlso Flagge(f, b))
        Klicke(f, c)                            ' clicks are locked until both are covered
        Assert.True(Gruen(f, c))
        WarteAufTimer(f)
        Assert.True(Gruen(f, 0) AndAlso Gruen(f, b))
        Klicke(f, c)
        Assert.True(Flagge(f, c))
    End Sub

    <Fact>
    Sub EinPaarVerschwindet()
        Dim f = NeuesSpiel()
        Dim b = Partner(3)
        Klicke(f, 3) : Klicke(f, b)
        Assert.Equal("1", f.LblVersuch.Text)
        Assert.False(Feld(f, 3).Visible OrElse Feld(f, b).Visible)
    End Sub

    <Fact>
    Sub EinGanzesSpielBisZumSieg()
        Dim f = NeuesSpiel()
        Klicke(f, 0) : Klicke(f, Enumerable.Range(1, 15).First(Function(i) intBildFeldPosition(i) <> intBildFeldPosition(0)))
        WarteAufTimer(f)
        For n = 0 To 15
            If Feld(f, n).Visible Then Klicke(f, n) : Klicke(f, Partner(n))
        Next
        Assert.All(Enumerable.Range(0, 16), Sub(i) Assert.False(Feld(f, i).Visible))
        Assert.Equal("9", f.LblVersuch.Text)
        Assert.Equal("Gewonnen! Alle Paare gefunden" & vbCrLf & "mit 9 Versuchen.", f.LblInfo.Text)
    End Sub

    <Fact>
    Sub SoundAnUndAusTauschenDenHaken()
        Dim f = NeuesSpiel()
        f.MnuSound_Aus.PerformClick()
        Assert.False(f.MnuSound_An.Checked)
        Assert.True(f.MnuSound_Aus.Checked)
        f.MnuSound_An.PerformClick()
        Assert.True(f.MnuSound_An.Checked)
        Assert.False(f.MnuSound_Aus.Checked)
    End Sub

    <Fact>
    Sub BeendenFragtErst()
        Dim f = NeuesSpiel()
        Dialoge.Antworte(Dialoge.Mit(DialogResult.No), Dialoge.Mit(DialogResult.Yes))
        f.CmdEnde.PerformClick()
        Assert.StartsWith("Spiel beenden", Dialoge.Gesehen.Last())
        Assert.False(f.IsDisposed)
        f.MnuSpiel_beenden.PerformClick()
        Assert.True(f.IsDisposed)
        ' The program ends with its window; a later window registers its own fields again.
        ZeichneBilder.Clear()
        BildNr.Clear()
    End Sub
End Class
