Imports System.Linq
Imports dialoge_win

Public Class Test008
    Private f As Form1

    Public Sub New()
        Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
        dialoge_win.My.MyProject.Forms.Form1 = Nothing
        f = dialoge_win.My.MyProject.Forms.Form1
        f.Show()
        Dialoge.Gesehen.Clear()
    End Sub

    ' Answers a message box with OK and keeps its text.
    Private Meldungen As New System.Collections.Generic.List(Of String)
    Private Function Meldung() As Action(Of Form)
        Return Sub(m)
                   Meldungen.Add(Dialoge.MeldungsText(m))
                   Dialoge.Mit(DialogResult.OK)(m)
               End Sub
    End Function

    ' Answers the colour dialog: types a value into one of its boxes (3 = red, 5 = blue), then OK.
    Private Function Farbwahl(box As Integer, wert As String) As Action(Of Form)
        Return Sub(d)
                   Dim feld = Dialoge.Alle(d).OfType(Of TextBox)().ElementAt(box)
                   feld.SelectAll()
                   Tippe(feld, wert)
                   Dialoge.Mit(DialogResult.OK)(d)
               End Sub
    End Function

    <Runtime.InteropServices.DllImport("libc")> Private Shared Function dup(fd As Integer) As Integer
    End Function
    <Runtime.InteropServices.DllImport("libc")> Private Shared Function dup2(fd As Integer, ziel As Integer) As Integer
    End Function
    <Runtime.InteropServices.DllImport("libc")> Private Shared Function seteuid(uid As Integer) As Integer
    End Function
    <Runtime.InteropServices.DllImport("libc")> Private Shared Function chmod(pfad As String, modus As Integer) As Integer
    End Function

    Private Function Textdatei(name As String, inhalt As String) As String
        Dim pfad = Path.GetFullPath(name)
        File.WriteAllText(pfad, inhalt)
        Return pfad
    End Function

    <Fact>
    Sub Oeffnen1ZeigtDenInhaltDerDatei()
        Dim pfad = Textdatei("eins.txt", "Hallo Welt")
        Dialoge.Antworte(Dialoge.Datei(pfad))
        f.CmdOpen1.PerformClick()
        Assert.Equal("Hallo Welt", f.TxtInhalt.Text)
        Assert.Equal(pfad, f.LblName.Text)
        ' A file the user may not read (the test runs as root, so as user "nobody") shows the
        ' error and leaves text and name as they were.
        Dim gesperrt = Textdatei("gesperrt.txt", "geheim")
        chmod(gesperrt, 0)
        Dialoge.Antworte(Sub(d)
                             seteuid(65534)
                             Dialoge.Datei(gesperrt)(d)
                         End Sub, Meldung())
        Try
            f.CmdOpen1.PerformClick()
        Finally
            seteuid(0)
        End Try
        Assert.Equal({"Fehler beim Lesen der Datei"}, Meldungen)
        Assert.Equal("Hallo Welt", f.TxtInhalt.Text)
        Assert.Equal(pfad, f.LblName.Text)
    End Sub

    <Fact>
    Sub Oeffnen2ZeigtDenNamenDerDatei()
        Dim pfad = Textdatei("zwei.txt", "x")
        Dialoge.Antworte(Dialoge.Datei(pfad), Meldung())
        f.CmdOpen2.PerformClick()
        Assert.Equal(pfad, f.LblName.Text)
        Assert.Equal({"Daten lesen"}, Meldungen)
    End Sub

    <Fact>
    Sub Oeffnen3ZeigtNameGroesseUndErstellzeit()
        Dim pfad = Textdatei("drei.txt", "12345")
        Dialoge.Antworte(Dialoge.Datei(pfad), Meldung())
        f.CmdOpen3.PerformClick()
        Assert.Equal(pfad, f.TxtInhalt.Text)
        Assert.StartsWith("Dateiname: drei.txt" & vbCrLf & "Größe: 5 Bytes" & vbCrLf & "Erstellt am: ", Meldungen.Single())
    End Sub

    <Fact>
    Sub Speichern1ZeigtDenGewaehltenNamen()
        Dim pfad = Path.GetFullPath("speichern1.txt")
        File.Delete(pfad)
        Dialoge.Antworte(Dialoge.Datei(pfad), Meldung())
        f.CmdSpeichern1.PerformClick()
        Assert.Equal(pfad, f.LblName.Text)
        Assert.Equal({"Datei erfolgreich gespeichert."}, Meldungen)
    End Sub

    <Fact>
    Sub Speichern2SchreibtDieTestzeile()
        Dim pfad = Path.GetFullPath("speichern2.txt")
        File.Delete(pfad)
        Dialoge.Antworte(Dialoge.Datei(pfad), Dialoge.Mit(DialogResult.OK))
        f.CmdSpeichern2.PerformClick()
        Assert.Equal("Test des Datei Speichern Dialog.", File.ReadAllText(pfad))
        Assert.Equal(pfad, f.LblName.Text)
    End Sub

    <Fact>
    Sub FarbeFaerbtDieSchrift()
        Dialoge.Antworte(Farbwahl(3, "200"))
        f.CmdFarbe.PerformClick()
        Assert.Equal(Color.FromArgb(200, 0, 0).ToArgb(), f.LblFarbe.ForeColor.ToArgb())
    End Sub

    <Fact>
    Sub SchriftSetztDieGewaehlteSchrift()
        ' The size list offers 8 to 20 only (MinSize, MaxSize); 14 and Bold are chosen.
        Dim groessen = ""
        Dialoge.Antworte(Sub(d)
                             Dim listen = Dialoge.Alle(d).OfType(Of ListBox)().ToList()
                             groessen = String.Join(" ", listen(0).Items.Cast(Of Object)())
                             listen(0).SelectedIndex = 5
                             listen(1).SelectedIndex = 1
                             Dialoge.Mit(DialogResult.OK)(d)
                         End Sub)
        f.CmdSchrift.PerformClick()
        Assert.Equal("8 9 10 11 12 14 16 18 20", groessen)
        Assert.Equal(14, f.LblFarbe.Font.Size)
        Assert.True(f.LblFarbe.Font.Bold)
    End Sub

    <Fact>
    Sub HintergrundfarbeFaerbtDasFenster()
        Dialoge.Antworte(Farbwahl(5, "200"))
        f.CmdHintergrund.PerformClick()
        Assert.Equal(Color.FromArgb(0, 0, 200).ToArgb(), f.BackColor.ToArgb())
    End Sub

    <Fact>
    Sub HintergrundbildWirdGesetzt()
        Dim pfad = Path.GetFullPath("bild.png")
        Using b As New Bitmap(4, 4)
            b.Save(pfad, Imaging.ImageFormat.Png)
        End Using
        Dialoge.Antworte(Dialoge.Datei(pfad))
        f.CmdBild.PerformClick()
        Assert.Equal(New Size(4, 4), f.BackgroundImage.Size)
        ' A file with a picture's name but no picture in it shows the error and keeps the picture.
        Dim kaputt = Textdatei("kaputt.png", "kein Bild")
        Dialoge.Antworte(Dialoge.Datei(kaputt), Meldung())
        f.CmdBild.PerformClick()
        Assert.Equal({"Das Bild konnte nicht angezeigt werden."}, Meldungen)
        Assert.Equal(New Size(4, 4), f.BackgroundImage.Size)
    End Sub

    <Fact>
    Sub LaufwerkeFuellenDieListe()
        f.CmdLaufwerke.PerformClick()
        f.CmdLaufwerke.PerformClick()
        Assert.Contains("Name:  /", f.LstLaufwerke.Items.Cast(Of String)())
        Assert.Single(f.LstLaufwerke.Items.Cast(Of String)().Where(Function(s) s = "Name:  /"))
    End Sub

    <Fact>
    Sub DruckerOhneDruckerZeigtDenFehler()
        Dialoge.Antworte(Dialoge.Mit(DialogResult.OK), Meldung())
        f.CmdDrucker.PerformClick()
        Assert.StartsWith("Print:", Dialoge.Gesehen(0))
        Assert.StartsWith("Drucker Fehler: ", Meldungen.Single())
    End Sub

    <Fact>
    Sub SeiteneinrichtungOhneDruckerZeigtDenFehler()
        Dialoge.Antworte(Meldung(), Meldung())
        f.CmdSeite.PerformClick()
        Assert.Equal({"No printers are installed.", "Seiteneinrichtung abgebrochen."}, Meldungen)
    End Sub

    <Fact>
    Sub ExplorerZeigtDenGewaehltenOrdner()
        Dialoge.Antworte(Sub(d)
                             Dim baum = Dialoge.Alle(d).OfType(Of TreeView)().First()
                             baum.SelectedNode = baum.Nodes(0)
                             Dialoge.Mit(DialogResult.OK)(d)
                         End Sub)
        f.CmdExplorer.PerformClick()
        Assert.Equal(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), f.LblPfad.Text)
    End Sub

    <Fact>
    Sub NotePadStartetDenEditor()
        Environment.SetEnvironmentVariable("PATH", Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs")) & ":" & Environment.GetEnvironmentVariable("PATH"))
        ' The stand-in reports its start on its standard output, which it takes from this process.
        Dim pfad = Path.GetFullPath("notepad.txt"), alt = dup(1)
        Using ausgabe As New FileStream(pfad, FileMode.Create)
            dup2(ausgabe.SafeFileHandle.DangerousGetHandle().ToInt32(), 1)
            f.CmdEditor.PerformClick()
            dup2(alt, 1)
        End Using
        Threading.SpinWait.SpinUntil(Function() File.ReadAllText(pfad) <> "", 5000)
        Assert.Equal("notepad (stand-in) started " & vbLf, File.ReadAllText(pfad))
    End Sub

    <Fact>
    Sub FensterSchliessen()
        f.CmdEnde.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class
