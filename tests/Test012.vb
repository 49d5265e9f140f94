Imports System.Linq
Imports System.Reflection
Imports summen_wuerfeln

Public Class Test012
    ''' <summary>A loaded die: the dice in play show these faces in turn.</summary>
    Private Class Gezinkt
        Inherits Random
        ''' <summary>
        ''' Faces handed out in a cycle; a single face makes every die show it.
        ''' </summary>
        Public Augen() As Integer = {1}
        ''' <summary>
        ''' The call counter is never reset, so a newly set array lines up with the first die only
        ''' when the calls so far are a multiple of its length; the tests keep this by rolling five
        ''' dice with five faces or by using a single face.
        ''' </summary>
        Private n As Integer
        ''' <summary>
        ''' minValue and maxValue are ignored, so a face outside the requested range is returned as
        ''' set; the tests rely on the dice being drawn through this overload.
        ''' </summary>
        Public Overrides Function [Next](minValue As Integer, maxValue As Integer) As Integer
            n += 1
            ' With Augen = {2, 2, 3, 5, 6} and n going 1 to 5, the indices are 0 to 4 and the dice
            ' show 2, 2, 3, 5, 6.
            Return Augen((n - 1) Mod Augen.Length)
        End Function
    End Class

    Private ReadOnly w As New Gezinkt

    Public Sub New()
        Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
        ' Reflection writes the private shared field rndZufall of ModWuerfeln, so the game draws
        ' from the loaded die; being shared, it is replaced for every test instance.
        GetType(Form1).Assembly.GetType("summen_wuerfeln.ModWuerfeln").GetField("rndZufall", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, w)
    End Sub

    ' A fresh window as at program start (the module lists are filled again by Form1_Load).
    Private Function NeuesFenster() As Form1
        summen_wuerfeln.My.MyProject.Forms.Form1 = Nothing
        ' These module lists are shared and Form1_Load adds to them again, so they are emptied
        ' before the new window loads.
        ZeichneWuerfel.Clear() : BildNr.Clear() : Ausgewaehlt.Clear() : ZurueckSetzen.Clear() : SummenAnzeigen.Clear()
        ' Restores the start state in which clicking a die does nothing until the first roll.
        booWuerfelGesperrt = True
        Dim f = summen_wuerfeln.My.MyProject.Forms.Form1
        f.Show()
        Return f
    End Function

    Private Sub Wuerfle(f As Form1, ParamArray augen() As Integer)
        w.Augen = augen
        f.CmdWuerfeln.PerformClick()
    End Sub

    ' Six rounds: round k rolls k, k, k, k, 7-k and takes the k's (4 k), 84 in all.
    Private Sub SpieleGanzesSpiel(f As Form1)
        For k = 1 To 6
            ' Round 3 rolls 3, 3, 3, 3, 4 and takes 12; the six rounds give 4 × (1 + 2 + … + 6) =
            ' 84.
            Wuerfle(f, k, k, k, k, 7 - k)
            ' The sixth choice ends the game and shows the closing note, so its answer must be set
            ' before the click.
            If k = 6 Then Dialoge.Antworte(Dialoge.Mit(DialogResult.OK))   ' "Das Spiel ist beendet!"
            ' Index k of Ausgewaehlt is taken as the button for the k's.
            CType(Ausgewaehlt(k), Button).PerformClick()
        Next
    End Sub

    <Fact>
    Sub StartZeigtLeereWuerfel()
        Dim f = NeuesFenster()
        Assert.Equal(11, ZeichneWuerfel.Count)
        ' Places 1 to 5 hold the dice in play; place 6 appears only once a die is put aside (see
        ' AbgelegterWuerfelBehaeltSeineAugen).
        Assert.True(f.PicWuerfel5.Visible)
        Assert.False(f.PicWuerfel6.Visible)
        Assert.Same(summen_wuerfeln.My.MyProject.Forms.FrmWuerfel.Pic0.Image, f.PicWuerfel1.Image)
        Assert.Equal("0", f.LblSumme.Text)
        Assert.StartsWith("Klicke auf >Würfeln<", f.LblInfo.Text)
        Assert.True(f.CmdWuerfeln.Enabled)
        Assert.False(f.CmdNeu.Enabled)
    End Sub

    <Fact>
    Sub WuerfelnZeigtSummenUndEndetNachDreiWuerfen()
        Dim f = NeuesFenster()
        Wuerfle(f, 2, 2, 3, 5, 6)
        Assert.Equal({"2", "2", "3", "5", "6"}, f.LstZahlen.Items.Cast(Of String)())
        ' Each sum adds the dice of that face: two 2s give 4, one 3 gives 3, no 4 gives 0.
        Assert.Equal({"0", "4", "3", "0", "5", "6"}, {f.LblSumme1.Text, f.LblSumme2.Text, f.LblSumme3.Text, f.LblSumme4.Text, f.LblSumme5.Text, f.LblSumme6.Text})
        Assert.True(f.CmdSumme2.Enabled)
        Assert.Same(summen_wuerfeln.My.MyProject.Forms.FrmWuerfel.Pic6.Image, f.PicWuerfel5.Image)
        Wuerfle(f, 1, 2, 3, 4, 5)
        Assert.True(f.CmdWuerfeln.Enabled)
        ' The third roll disables the roll button.
        Wuerfle(f, 1, 2, 3, 4, 5)
        Assert.False(f.CmdWuerfeln.Enabled)
    End Sub

    <Fact>
    Sub AbgelegterWuerfelBehaeltSeineAugen()
        Dim f = NeuesFenster()
        Klick(f.PicWuerfel1)                 ' before the first roll the dice are locked
        Assert.True(f.PicWuerfel1.Visible)
        Wuerfle(f, 4, 1, 1, 1, 1)
        Klick(f.PicWuerfel1)
        Assert.False(f.PicWuerfel1.Visible)
        Assert.True(f.PicWuerfel6.Visible)
        ' Only four dice are still in play; a single face fits any count, and the kept 4 stays
        ' first in the list.
        Wuerfle(f, 2)
        Assert.Equal({"4", "2", "2", "2", "2"}, f.LstZahlen.Items.Cast(Of String)())
        Klick(f.PicWuerfel6)
        Assert.True(f.PicWuerfel1.Visible)
        Assert.False(f.PicWuerfel6.Visible)
    End Sub

    <Fact>
    Sub GanzesSpielMitSechsSummen()
        Dim f = NeuesFenster()
        Dialoge.Gesehen.Clear()
        SpieleGanzesSpiel(f)
        Assert.Equal("84", f.LblSumme.Text)
        Assert.StartsWith("Summen würfeln", Dialoge.Gesehen.Last())
        Assert.True(f.CmdNeu.Enabled)
        Assert.False(f.CmdWuerfeln.Enabled)
    End Sub

    <Fact>
    Sub AuswahlZuruecknehmen()
        Dim f = NeuesFenster()
        Wuerfle(f, 3, 3, 3, 1, 2)
        f.CmdSumme3.PerformClick()
        Assert.Equal("9", f.LblSumme.Text)
        Assert.StartsWith("Du hast die 3'er gewählt.", f.LblInfo.Text)
        ' Once a sum is chosen, the other sum buttons are disabled until the choice is taken back.
        Assert.False(f.CmdSumme1.Enabled)
        Klick(f.PicZurueck3)
        Assert.False(f.PicZurueck3.Visible)
        Assert.Equal("0", f.LblSumme.Text)
        Assert.True(f.CmdSumme3.Enabled)
        f.CmdSumme1.PerformClick()
        Assert.Equal("1", f.LblSumme.Text)
        Assert.True(f.PicZurueck1.Visible)
    End Sub

    <Fact>
    Sub FuenfGleicheGebenBonus()
        Dim f = NeuesFenster()
        Dialoge.Gesehen.Clear()
        Dialoge.Antworte(Dialoge.Mit(DialogResult.OK))
        Wuerfle(f, 6)
        Assert.Equal("20", f.LblBonus.Text)
        Assert.Contains("BONUS", Dialoge.Gesehen.Last())
        f.CmdSumme6.PerformClick()
        ' Five sixes count 30, plus the bonus of 20 gives 50.
        Assert.Equal("50", f.LblSumme.Text)
    End Sub

    ' Seen: with all five dice kept, a roll changed nothing and added the bonus again (40).
    <Fact>
    Sub OhneWuerfelImSpielKeinWurf()
        Dim f = NeuesFenster()
        Dialoge.Antworte(Dialoge.Mit(DialogResult.OK))
        Wuerfle(f, 5)
        For Each p In {f.PicWuerfel1, f.PicWuerfel2, f.PicWuerfel3, f.PicWuerfel4, f.PicWuerfel5}
            Klick(p)
        Next
        ' No answers are set because no bonus note is expected from a roll that changes nothing.
        Dialoge.Antworte()
        Wuerfle(f, 5)
        Assert.Equal("20", f.LblBonus.Text)
        ' The counter stays at 1: the second click counted no roll.
        Assert.Equal(1, intAnzahlGewuerfelt)
    End Sub

    <Fact>
    Sub NeuesSpielNachSpielende()
        Dim f = NeuesFenster()
        SpieleGanzesSpiel(f)
        f.MnuSpiel_neu.PerformClick()
        Assert.Equal({"0", "0", "0"}, {f.LblSumme.Text, f.LblSumme6.Text, f.LblBonus.Text})
        Assert.True(f.CmdWuerfeln.Enabled)
        Assert.False(f.CmdNeu.Enabled)
        Assert.StartsWith("Klicke auf >Würfeln<", f.LblInfo.Text)
    End Sub

    <Fact>
    Sub SoundAusUndAn()
        Dim f = NeuesFenster()
        f.MnuSound_Aus.PerformClick()
        Assert.False(f.MnuSound_An.Checked)
        Assert.True(f.MnuSound_Aus.Checked)
        f.MnuSound_An.PerformClick()
        Assert.True(f.MnuSound_An.Checked)
    End Sub

    <Fact>
    Sub AllgemeinesZeigtFrmAbout()
        Dim f = NeuesFenster()
        ' The about window is closed as soon as it shows, so the modal call returns.
        Dialoge.Antworte(Sub(d) d.Close())
        f.MnuInfo_Allgemein.PerformClick()
        Assert.StartsWith("Allgemeine Information", Dialoge.Gesehen.Last())
    End Sub

    <Fact>
    Sub BeendenSchliesstDasFenster()
        Dim f = NeuesFenster()
        f.CmdEnde.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class
