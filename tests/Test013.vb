Imports System.Linq
Imports code_knacken

Public Class Test013
    Private f As Form1

    Public Sub New()
        Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
        ' Load fills the module's lists once per program; a fresh window needs them empty.
        code_knacken.My.MyProject.Forms.Form1 = Nothing
        ' Zahlen, Erkannt and Pfeile are module lists that load fills.
        Zahlen.Clear() : Erkannt.Clear() : Pfeile.Clear()
        f = code_knacken.My.MyProject.Forms.Form1
        f.Show()
    End Sub

    Private Function Feld(n As Integer) As Label
        ' Fields are Label1 to Label36: nine rows of four, row by row.
        Return CType(f.Controls("Label" & n), Label)
    End Function

    Private Function Marke(n As Integer) As PictureBox
        ' PictureBox1 to PictureBox4 are the markers for the first row.
        Return CType(f.Controls("PictureBox" & n), PictureBox)
    End Function

    Private Sub Tippe(n As Integer, ziffer As String)
        ' A digit button writes only into a field picked first by clicking it.
        Klick(Feld(n))
        CType(f.GroupBox1.Controls("CmdZahl" & ziffer), Button).PerformClick()
    End Sub

    ' Fills the four fields of row r (1 to 9) with the digits and presses "Code richtig".
    Private Sub Reihe(r As Integer, ziffern As String)
        For i = 0 To 3
            ' Row r, position i maps to field 4(r − 1) + 1 + i; row 3 uses Label9 to Label12.
            Tippe(4 * (r - 1) + 1 + i, ziffern(i))
        Next
        f.CmdOK.PerformClick()
    End Sub

    Private Function Code() As String
        ' LstErgibt holds the secret code one digit per item; joining gives the four-digit string.
        Return String.Join("", f.LstErgibt.Items.Cast(Of String)())
    End Function

    <Fact>
    Sub NeuesSpielStelltDieErsteReiheBereit()
        Tippe(1, "5")
        f.CmdNeu.PerformClick()
        Assert.Equal("0", Feld(1).Text)
        Assert.False(Feld(5).Visible)
        Assert.True(f.PicPfeil0.Visible)
        Assert.False(f.PicPfeil1.Visible)
        ' The code has four different digits, all from 1 to 6.
        Assert.Equal(4, Code().Distinct().Count())
        Assert.True(Code().All(Function(c) "123456".Contains(c)))
        Assert.False(f.CmdOK.Enabled)
        Assert.Equal(strKlick, f.LblInfo.Text)
    End Sub

    <Fact>
    Sub FeldWaehlenNurInDerAktuellenReihe()
        ' Without a picked field the digit button changes nothing.
        CType(f.GroupBox1.Controls("CmdZahl2"), Button).PerformClick()   ' no field picked yet
        Assert.Equal("0", Feld(1).Text)
        Tippe(3, "4")
        Assert.Equal("4", Feld(3).Text)
        Reihe(1, "1111")
        Tippe(1, "2")   ' row 1 is locked now
        Assert.Equal("1", Feld(1).Text)
        ' Field 6 is the second field of row 2, now the open row.
        Tippe(6, "2")
        Assert.Equal("2", Feld(6).Text)
    End Sub

    <Fact>
    Sub VolleReiheGibtCodeRichtigFrei()
        Tippe(1, "1") : Tippe(2, "2") : Tippe(3, "3")
        Assert.False(f.CmdOK.Enabled)
        Tippe(4, "4")
        Assert.True(f.CmdOK.Enabled)
        Assert.Equal(strRichtig, f.LblInfo.Text)
    End Sub

    <Fact>
    Sub GewinntMitDemRichtigenCode()
        Reihe(1, Code())
        For n = 1 To 4
            ' Four black markers mean four right digits in the right places.
            Assert.True(Marke(n).Visible)
            Assert.Equal(Color.Black, Marke(n).BackColor)
        Next
        Assert.Contains("geknackt", f.LblInfo.Text)
        Assert.False(f.CmdOK.Enabled)
        Assert.False(Feld(5).Visible)
        ' Picks a digit other than the code's first, so an accepted input would show up as a
        ' change.
        Tippe(1, If(Code()(0) = "1"c, "2", "1"))   ' no input after the end
        Assert.Equal(Code()(0).ToString, Feld(1).Text)
    End Sub

    <Fact>
    Sub VerliertNachNeunFalschenReihen()
        Dim c = Code()
        ' A code of four distinct digits from six always leaves a digit outside it.
        Dim x = "123456".First(Function(z) Not c.Contains(z))
        ' Code 3516 gives x = 2 and the guess 5322: two code digits in swapped places and no
        ' match, so two white markers and no black one.
        Dim falsch = c(1) & c(0) & x & x
        Reihe(1, falsch)
        Assert.Equal(Color.White, Marke(1).BackColor)
        Assert.Equal(Color.White, Marke(2).BackColor)
        Assert.True(Marke(1).Visible And Marke(2).Visible)
        Assert.False(Marke(3).Visible Or Marke(4).Visible)
        Assert.True(Feld(5).Visible And f.PicPfeil1.Visible)
        Assert.Equal(Color.Yellow, Feld(1).BackColor)
        ' Rows 2 to 9 use up all nine rows, which ends the game lost.
        For r = 2 To 9
            Reihe(r, falsch)
        Next
        Assert.Equal("Leider verloren." & vbCrLf & "Der Code war: " & String.Join(" ", c.Select(Function(z) z.ToString())), f.LblInfo.Text)
        Assert.False(f.CmdOK.Enabled)
    End Sub

    <Fact>
    Sub SoundAnUndAus()
        f.MnuSound_aus.PerformClick()
        Assert.False(f.MnuSound_an.Checked)
        Assert.True(f.MnuSound_aus.Checked)
        f.MnuSound_an.PerformClick()
        Assert.True(f.MnuSound_an.Checked)
        Assert.False(f.MnuSound_aus.Checked)
    End Sub

    <Fact>
    Sub AllgemeinesZeigtFrmAbout()
        Dialoge.Antworte(Sub(d) CType(d, FrmAbout).CmdEnde.PerformClick())
        f.MnuInfo_Allgemein.PerformClick()
        Assert.StartsWith("Allgemeine Information", Dialoge.Gesehen.Last())
    End Sub

    <Fact>
    Sub BeendenFragtErst()
        ' The first question gets No, so the window stays; the menu's question gets Yes.
        Dialoge.Antworte(Dialoge.Mit(DialogResult.No), Dialoge.Mit(DialogResult.Yes))
        f.CmdBeenden.PerformClick()
        Assert.StartsWith("Spiel beenden", Dialoge.Gesehen.Last())
        Assert.True(f.Visible)
        f.MnuSpiel_Ende.PerformClick()
        Assert.False(f.Visible)
    End Sub
End Class
