Imports System.Linq
Imports gute_13

Public Class Test002
    ' Karten: 1-13 Karo, 14-26 Herz, 27-39 Pik, 40-52 Kreuz; je Zwei ... Zehn, Bube, Dame, König, As.
    Sub New()
        ' Relative file names, such as the guide checked in OeffnetDieSpielanleitung, then resolve
        ' in the folder the tests run from.
        Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
    End Sub

    ' A fresh Form1 deals anew in its Load; IniArray appends, so the lists start empty.
    Private Function NeuesFenster() As Form1
        ' Setting the default instance to Nothing drops the old window, so the next read of Form1
        ' builds a new one.
        gute_13.My.MyProject.Forms.Form1 = Nothing
        ZeichneKarte.Clear() : MarkierteKarte.Clear() : KartenNr.Clear()
        Dim f = gute_13.My.MyProject.Forms.Form1
        ' Show raises Load, so the window has already dealt its ten cards and 42-card stock when
        ' it is returned.
        f.Show()
        Return f
    End Function

    ' Lays the given cards on the table and in the stock, as the deal would.
    Private Function Tisch(offen() As String, talon() As String) As Form1
        Dim f = NeuesFenster()
        f.LstOffen.Items.Clear() : f.LstOffen.Items.AddRange(offen)
        f.LstTalon.Items.Clear() : f.LstTalon.Items.AddRange(talon)
        ' Drawing comes after both lists are filled, so the pictures show these cards and not the
        ' fresh deal.
        ZeichneDasSpielfeld()
        ' Places run from 0 to 9; with six given cards, places 6 to 9 are hidden so that only the
        ' given cards stay on view.
        For i = offen.Length To 9 : ZeichneKarte(i).Visible = False : Next
        ' The stock label is set to the count, for example "1" for a one-card stock, as the deal
        ' would show it.
        f.LblTalon.Text = CStr(f.LstTalon.Items.Count)
        Return f
    End Function

    ' Clicks the cards at these places of the table.
    Private Sub Klick(ParamArray pos() As Integer)
        For Each i In pos
            ' ZeichneKarte holds the table's pictures by place, so a place number picks the card
            ' control to click.
            Dialoge.Klick(ZeichneKarte(i))
        Next
    End Sub

    Private Sub StatistikNull()
        ' Zeroing and saving makes the statistics list read {"1","0"} after exactly one won game.
        intGewonnen = 0 : intVerloren = 0 : SpeichereDatenStatistik()
    End Sub

    <Fact>
    Sub GibtZumStartZehnKartenAus()
        Dim f = NeuesFenster()
        Assert.Equal(10, f.LstOffen.Items.Count)
        Assert.Equal(42, f.LstTalon.Items.Count)
        Assert.Equal("42", f.LblTalon.Text)
        ' 52 distinct numbers across the table and the stock show that each card is dealt once.
        Assert.Equal(52, f.LstOffen.Items.Cast(Of String)().Concat(f.LstTalon.Items.Cast(Of String)()).Distinct().Count())
        Assert.Equal(10, FreiKarten())
        ' The statistics window lists two counts, won then lost, as the reset test reads
        ' {"0","0"}.
        Assert.Equal(2, gute_13.My.MyProject.Forms.FrmStatistik.ListBox1.Items.Count)
        Assert.NotNull(f.PictureBox0.Image)
    End Sub

    <Fact>
    Sub MarkiertUndHebtAuf()
        ' By the card table, card 11 is the Queen of diamonds and card 13 the Ace; the sums below
        ' show that the Queen counts 12 and the Ace 1.
        Dim f = Tisch({"11", "13", "1", "2", "3", "4", "5", "6", "7", "8"}, {"14"})
        Klick(0)
        Assert.True(f.PicM0.Visible)
        Assert.Equal("12", f.LblWa.Text)
        Assert.Equal("Karo Dame gewählt.", f.LblInfo.Text)
        ' Place 1 adds the Ace and place 0 takes the Queen away again, so the sum drops from 12 to
        ' 1 and the mark on place 0 goes.
        Klick(1, 0)
        Assert.False(f.PicM0.Visible)
        Assert.Equal("1", f.LblWa.Text)
    End Sub

    <Fact>
    Sub LegtDreizehnAbUndFuelltAusDemTalon()
        Dim f = Tisch({"11", "13", "1", "2", "3", "4", "5", "6", "7", "8"}, {"14", "15", "16"})
        Klick(0)
        ' The Queen alone sums to 12, so the discard is refused.
        f.CmdAblegen.PerformClick()
        Assert.Equal("Die Summe der markierten Karten" & vbNewLine & "entspricht nicht 13.", f.LblInfo.Text)
        Klick(1)
        ' Queen 12 plus Ace 1 make 13; both go, two stock cards fill places 0 and 1, and one card
        ' stays in the stock.
        f.CmdAblegen.PerformClick()
        Assert.Equal("2 Karten wurden erfolgreich abgelegt.", f.LblInfo.Text)
        Assert.Equal({"15", "14"}, {f.LstOffen.Items(0), f.LstOffen.Items(1)})
        Assert.Equal("1", f.LblTalon.Text)
        ' The assertion needs the very Image object of FrmKarten52, not an equal copy.
        Assert.Same(gute_13.My.MyProject.Forms.FrmKarten52.PictureBox11.Image, f.PictureBox11.Image)
    End Sub

    <Fact>
    Sub NeuesSpielNachDemEnde()
        ' The Queen and the Ace make 13 on a table with an empty stock; OK answers every box that
        ' comes up.
        Dim f = Tisch({"11", "13", "7", "4", "9", "2"}, {})
        StatistikNull()
        Dialoge.Antworte(Dialoge.Mit(DialogResult.OK))
        Klick(0, 1)
        f.CmdAblegen.PerformClick()
        ' Once the game has ended, CmdNeu is enabled, and pressing it deals a full table and stock
        ' again.
        Assert.True(f.CmdNeu.Enabled)
        f.CmdNeu.PerformClick()
        Assert.Equal(10, FreiKarten())
        Assert.Equal(42, f.LstTalon.Items.Count)
        Assert.True(f.PictureBox10.Visible)
        Assert.True(f.CmdAblegen.Enabled)
        Assert.False(f.MnuSpiel_Neu.Enabled)
    End Sub

    <Fact>
    Sub StatistikZeigtUndSetztZurueck()
        NeuesFenster()
        intGewonnen = 2 : intVerloren = 3 : SpeichereDatenStatistik()
        ' BeginInvoke defers the click on CmdClear until the statistics window's modal loop runs;
        ' Yes then confirms the clearing.
        Dialoge.Antworte(Sub(s) s.BeginInvoke(Sub() CType(s, FrmStatistik).CmdClear.PerformClick()), Dialoge.Mit(DialogResult.Yes))
        ' Boxes seen before this point are skipped, so index vorher is the first box of this
        ' action.
        Dim vorher = Dialoge.Gesehen.Count
        gute_13.My.MyProject.Forms.Form1.MnuInfo_Statistik.PerformClick()
        Assert.Contains("2 Patience(n) gewonnen", Dialoge.Gesehen(vorher))
        Assert.Contains("3 Patience(n) verloren", Dialoge.Gesehen(vorher))
        Assert.Equal({"0", "0"}, gute_13.My.MyProject.Forms.FrmStatistik.ListBox1.Items.Cast(Of String)().ToArray())
    End Sub

    <Fact>
    Sub SchaltetDenSoundUm()
        Dim f = NeuesFenster()
        Assert.True(f.MnuSound_An.Checked)
        f.MnuSound_Aus.PerformClick()
        Assert.False(f.MnuSound_An.Checked)
        Assert.True(f.MnuSound_Aus.Checked)
        f.MnuSound_An.PerformClick()
        Assert.True(f.MnuSound_An.Checked)
        Assert.False(f.MnuSound_Aus.Checked)
    End Sub

    <Fact>
    Sub ZeigtDasInfoFenster()
        Dim f = NeuesFenster()
        Dialoge.Antworte(Dialoge.Mit(DialogResult.Cancel))
        f.MnuInfo_allgemein.PerformClick()
        Assert.StartsWith("Allgemeine Information", Dialoge.Gesehen.Last())
    End Sub

    <Fact>
    Sub OeffnetDieSpielanleitung()
        Dim f = NeuesFenster()
        Assert.True(File.Exists("gute13_2026.xps"))
        Dim vorher = Dialoge.Gesehen.Count
        Dialoge.Antworte(Dialoge.Mit(DialogResult.OK))
        f.CmdAnleitung.PerformClick()
        ' Mono here cannot hand the document to a viewer: the code's own error box shows.
        Assert.StartsWith("Gute 13", Dialoge.Gesehen(vorher))
    End Sub

    <Fact>
    Sub BeendenFragtWaehrendDesSpiels()
        Dim f = NeuesFenster()
        ' The box from CmdEnde gets No and the window stays; the box from the menu gets Yes and
        ' the window is disposed.
        Dialoge.Antworte(Dialoge.Mit(DialogResult.No), Dialoge.Mit(DialogResult.Yes))
        f.CmdEnde.PerformClick()
        Assert.StartsWith("Spiel beenden", Dialoge.Gesehen.Last())
        Assert.False(f.IsDisposed)
        f.MnuSpiel_Ende.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    ' Slip 1: the stock was sorted as text.
    <Fact>
    Sub TalonBehaeltDieReihenfolge()
        ' Card 12, the King, is worth 13 alone; as text "10" would sort before "9", but place 0
        ' must receive "9".
        Dim f = Tisch({"12", "13", "1", "2", "3", "4", "5", "6", "7", "8"}, {"9", "10"})
        Klick(0)
        f.CmdAblegen.PerformClick()
        Assert.Equal("9", f.LstOffen.Items(0))
    End Sub

    ' Slip 2: more marked cards than the stock holds.
    <Fact>
    Sub MehrMarkiertAlsImTalon()
        ' Card 9 counts 10, card 1 counts 2 and card 13 counts 1, and 10 + 2 + 1 = 13. Three
        ' places empty but the stock holds one card, so 10 - 3 + 1 = 8 cards remain.
        Dim f = Tisch({"9", "1", "13", "2", "3", "4", "5", "6", "7", "8"}, {"14"})
        Klick(0, 1, 2)
        f.CmdAblegen.PerformClick()
        Assert.Equal(8, FreiKarten())
        Assert.Contains("14", f.LstOffen.Items.Cast(Of String)())
        Assert.Equal(0, f.LstTalon.Items.Count)
    End Sub

    ' Slip 3: a game that ends after a king went was counted twice.
    <Fact>
    Sub KoenigZumSchlussZaehltEinmal()
        ' Card 25 is the King of hearts; after the Queen and the Ace go, five cards remain, and
        ' the count of 4 shows the King leaves as well.
        Dim f = Tisch({"11", "13", "25", "7", "4", "9", "2"}, {})
        StatistikNull()
        Dim vorher = Dialoge.Gesehen.Count
        Dialoge.Antworte(Dialoge.Mit(DialogResult.OK))
        Klick(0, 1)
        f.CmdAblegen.PerformClick()
        Assert.Equal(4, FreiKarten())
        ' Exactly one box appears and the won count rises by one.
        Assert.Equal(vorher + 1, Dialoge.Gesehen.Count)
        Assert.Equal({"1", "0"}, gute_13.My.MyProject.Forms.FrmStatistik.ListBox1.Items.Cast(Of String)().ToArray())
        Assert.StartsWith("Glückwusch!", f.LblInfo.Text)
    End Sub

    ' Slip 4: discarding every card left the table empty.
    <Fact>
    Sub LegtAlleRestlichenKartenAb()
        ' The four Aces (13, 26, 39, 52) count 1 each and card 8, the Nine of diamonds, counts 9,
        ' and 4 + 9 = 13, so all five go at once.
        Dim f = Tisch({"13", "26", "39", "52", "8"}, {})
        StatistikNull()
        Dialoge.Antworte(Dialoge.Mit(DialogResult.OK))
        Klick(0, 1, 2, 3, 4)
        f.CmdAblegen.PerformClick()
        Assert.Equal(0, FreiKarten())
        Assert.True(f.CmdNeu.Enabled)
        Assert.StartsWith("Glückwusch!", f.LblInfo.Text)
        Assert.Equal({"1", "0"}, gute_13.My.MyProject.Forms.FrmStatistik.ListBox1.Items.Cast(Of String)().ToArray())
    End Sub
End Class
