Imports System.Linq
Imports beste_spieler

Public Class Test003
    ''' <summary>
    ''' The default list holds five names, then their five scores from highest to lowest.
    ''' </summary>
    Const Standard = "Mia,Zenvobex,Lea,Jonas,Finn,400,350,300,200,100"

    Public Sub New()
        Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
    End Sub

    ' Frischer Programmstart: neue Host-Form, Flag wie beim Start.
    Private Function Neu() As Form1
        beste_spieler.My.MyProject.Forms.Form1 = Nothing
        NameSpieler.Clear() : BesteWerte.Clear()
        ' This is the value at program start; while it is set, the list opens for viewing only, as
        ' ZeigtDieListeNurAn checks.
        booNurAnsehen = True
        Dim f = beste_spieler.My.MyProject.Forms.Form1
        f.Show()
        Return f
    End Function

    ' Start mit der Standardliste.
    Private Function Start() As Form1
        Dim f = Neu()
        ' Writes the default file, then reads it into the lists, so each test starts from
        ' Standard.
        ErzeugeNeueDateiBesteSpieler() : LeseDatenBesterSpieler()
        Return f
    End Function

    Private Function Beste() As FrmBeste
        Return beste_spieler.My.MyProject.Forms.FrmBeste
    End Function

    Private Function Liste() As String
        ' Joins the file's lines with commas, the same form as Standard.
        Return String.Join(",", File.ReadAllLines(strDateiBeste))
    End Function

    Private Sub Eintragen(f As Form1, punkte As String, name As String, feld As Integer)
        f.TextBox1.Text = punkte
        ' Yes accepts the offered place; the second answer types the name into field feld of the
        ' entry window and confirms it.
        Dialoge.Antworte(Dialoge.Mit(DialogResult.Yes), Sub(d)
                                                            CType(NameSpieler(feld), TextBox).Text = name
                                                            Beste().CmdOk.PerformClick()
                                                        End Sub)
        f.CmdEintragen.PerformClick()
    End Sub

    <Fact>
    Sub LaedtDieListeBeimStart()
        Start()
        ' With the file gone, a fresh start has to write the default list again.
        File.Delete(strDateiBeste)
        Neu()
        Assert.Equal(Standard, Liste())
        Assert.Equal("Finn", Beste().LstNamen.Items(4))
    End Sub

    <Fact>
    Sub ZeigtDieListeNurAn()
        Dim f = Start()
        Dim gesehen = ""
        Dialoge.Antworte(Sub(d)
                             gesehen = Beste().TxtSpieler0.Text & Beste().TxtSpieler0.Enabled & Beste().CmdLoeschen.Enabled
                             Dialoge.Mit(DialogResult.OK)(d)
                         End Sub)
        f.CmdAnsehen.PerformClick()
        ' Viewing shows the first name but leaves the name field and the delete button disabled,
        ' and the file stays unchanged.
        Assert.Equal("MiaFalseFalse", gesehen)
        Assert.Equal(Standard, Liste())
    End Sub

    <Fact>
    Sub TraegtDenErstenSpielerEinUndSpeichert()
        Dim f = Start()
        ' 250 lies between 300 and 200, so it takes the fourth place, field 3; the lowest score,
        ' 100, drops out with its name.
        Eintragen(f, "250", "Ada", 3)
        Assert.Equal("Mia,Zenvobex,Lea,Ada,Jonas,400,350,300,250,200", Liste())
    End Sub

    <Fact>
    Sub NachDemEintragGiltDerNeueFuenftePlatz()
        Dim f = Start()
        Eintragen(f, "250", "Ada", 3)
        f.TextBox1.Text = "150"
        ' After that entry the fifth place holds 200, so 150 misses it; No answers a place if one
        ' is offered anyway, and OK answers the note.
        Dialoge.Antworte(Sub(d) Dialoge.Mit(If(d.Text = "Eintrag möglich", DialogResult.No, DialogResult.OK))(d))
        f.CmdEintragen.PerformClick()
        Assert.StartsWith("Eintrag nicht möglich", Dialoge.Gesehen.Last())
    End Sub

    <Fact>
    Sub LoeschtDieListe()
        Dim f = Start()
        Eintragen(f, "250", "Ada", 3)
        f.TextBox1.Text = "500"
        ' The answers are Yes to the place, a deferred click on CmdLoeschen in the entry window,
        ' and Yes to the confirmation.
        Dialoge.Antworte(Dialoge.Mit(DialogResult.Yes), Sub(d) d.BeginInvoke(Sub() Beste().CmdLoeschen.PerformClick()), Dialoge.Mit(DialogResult.Yes))
        f.CmdEintragen.PerformClick()
        Assert.Equal(Standard, Liste())
        Assert.Equal("Jonas", Beste().LstNamen.Items(3))
    End Sub
End Class
