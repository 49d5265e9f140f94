Imports System.Collections.Generic
Imports System.Linq
Imports puzzle

''' <summary>
''' xUnit tests for a six-place picture sorter whose places 0 to 5 are the ZeichneBilder boxes. A
''' tile tagged p + 6 carries the black-and-white image BildNr(p + 6) and belongs at place p. A
''' click on a tile and then on a place moves it, and the tests read the tags to find tiles.
''' </summary>
Public Class Test015

    Public Sub New()
        Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
    End Sub

    ' A fresh window: IniArrays fills the lists again on load, so the old boxes go first.
    Private Function NeuesFenster() As Form1
        ModPuzzle.ZeichneBilder.Clear()
        ModPuzzle.BildNr.Clear()
        ' The shared click counter is reset, so a half-finished selection from an earlier test
        ' does not carry over.
        ModPuzzle.intAnzahlKlick = 0
        puzzle.My.MyProject.Forms.Form1 = Nothing
        Dim f = puzzle.My.MyProject.Forms.Form1
        f.Show()
        Return f
    End Function

    ' A PictureBox has no public click path.
    Private Sub Klick(f As Form1, platz As Integer)
        ' Find searches nested controls too, and the first match is used.
        Dialoge.Klick(f.Controls.Find("PictureBox" & platz, True)(0))
    End Sub

    Private Function Platz(bild As Integer) As Integer
        ' First throws if no place holds the tag.
        Return Enumerable.Range(0, 6).First(Function(p) ZeichneBilder(p).Tag = bild)
    End Function

    ' Every place shows a black-and-white tile that is not its own.
    Private Sub AssertGemischt()
        ' The sorted tags equal 6 to 11, so they are a permutation of the six tiles.
        Assert.Equal({6, 7, 8, 9, 10, 11}, Enumerable.Range(0, 6).Select(Function(p) CInt(ZeichneBilder(p).Tag)).OrderBy(Function(t) t).ToArray())
        For p = 0 To 5
            ' No place may start with its own tile.
            Assert.NotEqual(p + 6, CInt(ZeichneBilder(p).Tag))
            Assert.Same(BildNr(ZeichneBilder(p).Tag).Image, ZeichneBilder(p).Image)
        Next
    End Sub

    <Fact>
    Sub StartMischtDieBilder()
        Dim f = NeuesFenster()
        AssertGemischt()
        Assert.False(f.CmdNeu.Enabled)
        Assert.Equal("Klicke auf ein Bild um mit dem Sortieren zu beginnen.", f.LblInfo.Text)
    End Sub

    <Fact>
    Sub ZweiBilderTauschen()
        Dim f = NeuesFenster()
        ' Platz(9) finds the place holding the tile for place 3.
        Dim von = Platz(6 + 3)
        Klick(f, von)
        Assert.StartsWith("Klicke auf die Position", f.LblInfo.Text)
        Klick(f, 3)
        Assert.Equal("Das erste Bildsegment ist in Farbe.", f.LblInfo.Text)
        Assert.Same(puzzle.My.MyProject.Forms.FrmPuzzle.PictureBox3.Image, f.PictureBox3.Image)
        ' A second click on the already placed tile only reports that it matches.
        Klick(f, 3)
        Assert.Equal("Das Bildelement entspricht bereits dem Original", f.LblInfo.Text)
    End Sub

    <Fact>
    Sub AllesSortiertIstGeloest()
        Dim f = NeuesFenster()
        Dim texte As New List(Of String)
        Dialoge.Antworte(Sub(d)
                             texte.Add(Dialoge.MeldungsText(d))
                             Dialoge.Mit(DialogResult.OK)(d)
                         End Sub)
        For p = 0 To 5
            ' A placed tile is taken to carry tag p; for example, p = 2 finds tile 8, clicks it,
            ' then clicks place 2.
            If ZeichneBilder(p).Tag <> p Then Klick(f, Platz(p + 6)) : Klick(f, p)
        Next
        ' Exactly one congratulation box must appear for the whole run.
        Assert.Equal({"Gratulation: " & vbCrLf & "Du hast alle Bildsegmente richtig sortiert."}, texte)
        Assert.Equal("Alles richtig sortiert.", f.LblInfo.Text)
        Assert.True(f.CmdNeu.Enabled)
    End Sub

    <Fact>
    Sub NeuesSpielMischtNeu()
        Dim f = NeuesFenster()
        ' PerformClick does nothing on a disabled button.
        f.CmdNeu.Enabled = True ' as after a solved puzzle
        f.CmdNeu.PerformClick()
        AssertGemischt()
        Assert.False(f.CmdNeu.Enabled)
        Assert.Equal("", f.Label1.Text)
    End Sub

    <Fact>
    Sub BeendenSchliesst()
        Dim f = NeuesFenster()
        f.CmdEnde.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class
