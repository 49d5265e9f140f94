Imports System.Collections.Generic
Imports System.Linq
Imports System.Reflection
Imports schiebespiel_2026

Public Class Test007

    Public Sub New()
        Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
    End Sub

    ' A fresh window: Form1_Load fills AlleSteine again, so the old tiles go first.
    Private Function NeuesFenster() As Form1
        ModSchieben.AlleSteine.Clear()
        schiebespiel_2026.My.MyProject.Forms.Form1 = Nothing
        Dim f = schiebespiel_2026.My.MyProject.Forms.Form1
        f.Show()
        Return f
    End Function

    ' Reads a message box's text, then answers.
    Private Texte As New List(Of String)
    Private Function Lies(ergebnis As DialogResult) As Action(Of Form)
        Return Sub(d)
                   Texte.Add(Dialoge.MeldungsText(d))
                   Dialoge.Mit(ergebnis)(d)
               End Sub
    End Function

    Private Function Brett(f As Form1) As String
        Return String.Join(" ", f.LstPositionen.Items.Cast(Of String)())
    End Function

    <Fact>
    Sub NeuesSpielLegtAlleSteine()
        Dim f = NeuesFenster()
        f.CmdNeuesSpiel.PerformClick()
        Assert.Equal(9, f.LstPositionen.Items.Count)
        Assert.Equal("0", f.LstPositionen.Items(8))
        Assert.Equal({"1", "2", "3", "4", "5", "6", "7", "8"}, f.LstPositionen.Items.Cast(Of String)().Take(8).OrderBy(Function(s) s).ToArray())
        Assert.False(f.CmdNeuesSpiel.Enabled)
        Assert.Equal(New Point(235, 40), f.Controls.Find("Pic" & f.LstPositionen.Items(2), True)(0).Location)
    End Sub

    <Fact>
    Sub SteinNebenDerLueckeWirdVerschoben()
        Dim f = NeuesFenster()
        f.MnuSpielNeues.PerformClick()
        Dim fern = f.Controls.Find("Pic" & f.LstPositionen.Items(0), True)(0)
        Klick(fern)
        Assert.Contains("kann nicht bewegt werden", f.LblInfo.Text)
        Dim nah = f.Controls.Find("Pic" & f.LstPositionen.Items(7), True)(0)
        Klick(nah)
        Assert.Equal(New Point(235, 250), nah.Location)
        Assert.Contains("wurde auf die neue Positon bewegt", f.LblInfo.Text)
        Assert.Equal("1", f.LblA.Text)
    End Sub

    <Fact>
    Sub LetzterZugGewinnt()
        Dim f = NeuesFenster()
        f.CmdNeuesSpiel.PerformClick()
        f.LstPositionen.Items.Clear()
        f.LstPositionen.Items.AddRange({"1", "2", "3", "4", "5", "6", "7", "0", "8"})
        Dialoge.Antworte(Lies(DialogResult.OK))
        Klick(f.Pic8)
        Assert.Equal({"Du hast 1 Versuche benötigt!"}, Texte)
        Assert.True(f.CmdNeuesSpiel.Enabled)
        Klick(f.Pic5)
        Assert.Equal("1 2 3 4 5 6 7 8 0", Brett(f))
    End Sub

    <Fact>
    Sub BeendenFragtErst()
        Dim f = NeuesFenster()
        Dialoge.Antworte(Dialoge.Mit(DialogResult.No), Dialoge.Mit(DialogResult.Yes))
        f.CmdBeenden.PerformClick()
        Assert.False(f.IsDisposed)
        f.MnuSpielBeenden.PerformClick()
        Assert.Contains("Schiebespiel beenden", Dialoge.Gesehen.Last())
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Sub InfoZeigtFrmAbout()
        Dim f = NeuesFenster()
        Dialoge.Antworte(Sub(d) CType(d, FrmAbout).CmdEnde.PerformClick())
        f.MnuInfoAllgemein.PerformClick()
        Assert.StartsWith("Allgemeine Information", Dialoge.Gesehen.Last())
    End Sub

    <Fact>
    Sub AnleitungOeffnetXps()
        Dim f = NeuesFenster()
        Assert.True(File.Exists("schiebespiel_2026.xps"))
        ' Mono here cannot hand a document to the desktop: the code's own error box appears.
        Dialoge.Antworte(Lies(DialogResult.OK), Lies(DialogResult.OK), Lies(DialogResult.OK))
        f.MnuInfoSpielanleitung.PerformClick()
        Klick(f.PicAnleitung)
        GetType(Form1).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {New KeyEventArgs(Keys.F1)})
        Assert.Equal(3, Texte.Where(Function(s) s.StartsWith("Fehler:")).Count())
    End Sub

    <Fact>
    Sub JedesSpielIstLoesbar()
        Dim f = NeuesFenster()
        For i = 1 To 40
            f.CmdNeuesSpiel.Enabled = True
            f.CmdNeuesSpiel.PerformClick()
            Dim s = f.LstPositionen.Items.Cast(Of String)().Take(8).Select(Function(x) CInt(x)).ToArray()
            Dim paare = Enumerable.Range(0, 8).Sum(Function(a) Enumerable.Range(a + 1, 7 - a).Count(Function(b) s(a) > s(b)))
            Assert.True(paare Mod 2 = 0, "unlösbar: " & Brett(f))
        Next
    End Sub

    <Fact>
    Sub NeuesSpielSetztZuegeZurueck()
        Dim f = NeuesFenster()
        f.CmdNeuesSpiel.PerformClick()
        Klick(f.Controls.Find("Pic" & f.LstPositionen.Items(7), True)(0))
        Assert.Equal("1", f.LblA.Text)
        f.CmdNeuesSpiel.Enabled = True
        f.CmdNeuesSpiel.PerformClick()
        Assert.Equal("0", f.LblA.Text)
    End Sub
End Class
