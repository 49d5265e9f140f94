Imports System.Linq
Imports System.Reflection
Imports einsiedler

''' <summary>
''' xUnit tests drive the 33-hole board window through button, menu, key and picture clicks, and
''' they check the result by comparing each hole's image by reference with the images held on the
''' hidden FrmEinsiedler form. Each test starts from NeuesFenster, which empties the shared module
''' lists before a new Form1 is loaded. Brett then overwrites the shared booBelegt array so that
''' moves and their outcomes are predictable. Dialogs are answered in advance through Dialoge and
''' counted through its Gesehen list.
''' </summary>
Public Class Test014
    Public Sub New()
        ' The PDF check below uses a relative name, so the working directory must be the test
        ' output folder.
        Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
    End Sub

    ' A fresh board window; IniArrays (at load) appends to the module's lists, so they start empty.
    Private Function NeuesFenster() As Form1
        ZeichneBilder.Clear()
        BildNr.Clear()
        ' Assigning Nothing drops the default instance, so the read on the next line builds a new
        ' Form1 and its load runs again.
        einsiedler.My.MyProject.Forms.Form1 = Nothing
        Dim f = einsiedler.My.MyProject.Forms.Form1
        f.Show()
        Return f
    End Function

    ' A known board instead of the random start hole: a peg where besetzt(hole) is True.
    Private Sub Brett(besetzt As Func(Of Integer, Boolean))
        ' Holes are numbered 1 to 33, so index 0 is never written.
        For i = 1 To 33
            booBelegt(i) = besetzt(i)
        Next
        ZeichneAuswahlAufheben()
    End Sub

    ' The hidden picture holder the board draws with.
    Private ReadOnly Property Bilder As FrmEinsiedler
        Get
            Return einsiedler.My.MyProject.Forms.FrmEinsiedler
        End Get
    End Property

    Private Function Bild(f As Form1, loch As Integer) As Image
        ' The control is looked up by name among the form's direct children, and the cast fails if
        ' no such picture box exists.
        Return CType(f.Controls("PictureBox" & loch), PictureBox).Image
    End Function

    <Fact>
    Sub NeuesSpielLeertEinLoch()
        Dim f = NeuesFenster()
        Assert.NotNull(Bilder.Pic0.Image)
        ' The check runs after both start paths: exactly one hole shows PicFeld, and the other 32
        ' show Pic0, compared by reference with Is.
        Dim einLochLeer = Sub()
                              Dim alle = Enumerable.Range(1, 33).Select(Function(i) Bild(f, i))
                              Assert.Equal(1, alle.Count(Function(b) b Is Bilder.PicFeld.Image))
                              Assert.Equal(32, alle.Count(Function(b) b Is Bilder.Pic0.Image))
                          End Sub
        f.CmdStart.PerformClick()
        einLochLeer()
        f.MnuSpiel_neu.PerformClick()
        einLochLeer()
    End Sub

    <Fact>
    Sub SteinWaehlenZeigtZiele()
        Dim f = NeuesFenster()
        Brett(Function(i) i <> 17)
        Klick(f.PictureBox1)                  ' 1 can't jump: marked sad
        Assert.Same(Bilder.PicTrauer.Image, Bild(f, 1))
        Assert.StartsWith("Keine Möglich zum Springen.", f.LblInfo.Text)
        Klick(f.PictureBox5)                  ' 5 jumps over 10 onto 17
        Assert.Same(Bilder.PicLachen.Image, Bild(f, 5))
        Assert.Same(Bilder.PicFrei.Image, Bild(f, 17))
        ' Choosing another peg puts the previously marked hole 1 back to the plain peg image.
        Assert.Same(Bilder.Pic0.Image, Bild(f, 1))
        Assert.StartsWith("Wähle die Position", f.LblInfo.Text)
    End Sub

    <Fact>
    Sub SprungEntferntDenUebersprungenenStein()
        Dim f = NeuesFenster()
        Brett(Function(i) i <> 17)
        Klick(f.PictureBox5)
        Klick(f.PictureBox17)
        ' After 5 jumps over 10 onto 17, holes 5 and 10 are empty and 17 holds a peg.
        Assert.Same(Bilder.PicFeld.Image, Bild(f, 5))
        Assert.Same(Bilder.PicFeld.Image, Bild(f, 10))
        Assert.Same(Bilder.Pic0.Image, Bild(f, 17))
        Assert.StartsWith("Klicke auf den Stein,", f.LblInfo.Text)
        Assert.Empty(f.LstStern.Items)
    End Sub

    <Fact>
    Sub EinStein()
        Dim f = NeuesFenster()
        ' Only 16 and 17 are pegs, so 16 jumps over 17 onto 18 and leaves a single peg.
        Brett(Function(i) i = 16 OrElse i = 17)
        Klick(f.PictureBox16)
        Klick(f.PictureBox18)
        Assert.Same(Bilder.PicTrauer.Image, Bild(f, 18))
        Assert.StartsWith("Super", f.LblInfo.Text)
    End Sub

    <Fact>
    Sub SoundAusUndAn()
        Dim f = NeuesFenster()
        f.MnuSound_aus.PerformClick()
        Assert.False(f.MnuSound_an.Checked)
        Assert.True(f.MnuSound_aus.Checked)
        f.MnuSound_an.PerformClick()
        Assert.True(f.MnuSound_an.Checked)
        Assert.False(f.MnuSound_aus.Checked)
    End Sub

    <Fact>
    Sub AnleitungAusKnopfMenueUndF1()
        Dim f = NeuesFenster()
        Assert.True(File.Exists("einsiedler_2026.pdf"))
        Dim vorher = Dialoge.Gesehen.Count
        ' Mono can't hand the document to a viewer: the code's own message box shows the error.
        Dialoge.Antworte(Dialoge.Mit(DialogResult.OK), Dialoge.Mit(DialogResult.OK), Dialoge.Mit(DialogResult.OK))
        f.CmdAnleitung.PerformClick()
        f.MnuInfo_Anleitung.PerformClick()
        ' OnKeyDown is protected, so it is invoked through reflection with an F1 key event.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {New KeyEventArgs(Keys.F1)})
        ' Each path must raise exactly one dialog.
        Assert.Equal(vorher + 3, Dialoge.Gesehen.Count)
    End Sub

    <Fact>
    Sub AboutZeigtAllgemeineInformation()
        Dim f = NeuesFenster()
        Dialoge.Antworte(Sub(a) CType(a, FrmAbout).CmdEnde.PerformClick())
        f.MnuInfo_allgemein.PerformClick()
        Assert.StartsWith("Allgemeine Information", Dialoge.Gesehen.Last())
    End Sub

    <Fact>
    Sub BeendenSchliesst()
        Dim f = NeuesFenster()
        f.CmdEnde.PerformClick()
        ' Both the button and the menu item must dispose the window.
        Assert.True(f.IsDisposed)
        f = NeuesFenster()
        f.MnuSpiel_Ende.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    ' A new game forgets the old targets and text, and a click on an old target does not jump.
    <Fact>
    Sub NeuesSpielVergisstDieAlteAuswahl()
        Dim f = NeuesFenster()
        Brett(Function(i) i <> 17)
        Klick(f.PictureBox5)
        f.CmdStart.PerformClick()
        Assert.DoesNotContain("Wähle die Position", f.LblInfo.Text)
        ' The empty holes are counted before the click on the old target and compared after it, so
        ' any jump would change the count.
        Dim leer = Enumerable.Range(1, 33).Count(Function(i) Not booBelegt(i))
        Klick(f.PictureBox17)
        Assert.Equal(leer, Enumerable.Range(1, 33).Count(Function(i) Not booBelegt(i)))
    End Sub
End Class
