Imports System.Linq
Imports editor_begriffe

Public Class Test004
    ''' <summary>
    ''' xUnit makes a new instance of the class for every test, so each test gets its own fresh
    ''' window.
    ''' </summary>
    Private f As Form1

    ' The program opens its catalogue from its own folder; in the test that is the test's folder.
    Public Sub New()
        Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
        ' BaseDirectory ends with a separator, and a trailing "/" is trimmed off the path handed
        ' to the program.
        ModWinDialoge.strApplicationPath = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c)
        ' Dropping the default instance makes the next read build a new Form1.
        editor_begriffe.My.MyProject.Forms.Form1 = Nothing
        f = editor_begriffe.My.MyProject.Forms.Form1
        f.Show()
    End Sub

    <Fact>
    Sub NeuerKatalogGibtDieEingabeFrei()
        ' A new catalogue enables the input and disables starting or opening another one.
        f.CmdNeu.PerformClick()
        Assert.True(f.TxtEingabe.Enabled)
        Assert.False(f.CmdNeu.Enabled)
        Assert.False(f.MnuDatei_open.Enabled)
    End Sub

    <Fact>
    Sub EingabeNimmtNurGrossbuchstabenUndPrueftDieLaenge()
        f.CmdNeu.PerformClick()
        ' Lower case becomes upper case and the digit and the hyphen are dropped, which leaves
        ' eight letters; OK stays off at 8 letters, comes on at 9 and is off again at 16.
        Tippe(f.TxtEingabe, "ab1c-defgh")
        Assert.Equal("ABCDEFGH", f.TxtEingabe.Text)
        Assert.Equal("Der Begriff hat 8 Buchstaben.", f.LblInfo.Text)
        Assert.False(f.CmdOk.Enabled)
        Tippe(f.TxtEingabe, "i")
        Assert.True(f.CmdOk.Enabled)
        Tippe(f.TxtEingabe, "JKLMNOP")
        Assert.False(f.CmdOk.Enabled)
    End Sub

    Private Sub Uebernimm(begriff As String)
        Tippe(f.TxtEingabe, begriff)
        f.CmdOk.PerformClick()
    End Sub

    <Fact>
    Sub UebernehmenFuegtHinzuUndLehntDoppelteAb()
        f.CmdNeu.PerformClick()
        Uebernimm("LEUCHTTURM")
        Assert.Equal({"LEUCHTTURM"}, f.ListBox1.Items.Cast(Of String)())
        Assert.True(f.CmdSpeichern.Enabled)
        ' The same term a second time is refused, and the list keeps one entry.
        Uebernimm("LEUCHTTURM")
        Assert.Equal(1, f.ListBox1.Items.Count)
        Assert.Contains("existiert bereits", f.LblInfo.Text)
    End Sub

    <Fact>
    Sub LoeschenLeertNurDieEingabe()
        f.CmdNeu.PerformClick()
        Tippe(f.TxtEingabe, "SCHNEEMANN")
        ' Cancelling empties the input and disables OK; the list is not touched.
        f.CmdAbbruch.PerformClick()
        Assert.Equal("", f.TxtEingabe.Text)
        Assert.False(f.CmdOk.Enabled)
    End Sub

    <Fact>
    Sub BearbeitenHoltDenEintragZurueckInDieEingabe()
        f.CmdNeu.PerformClick()
        Uebernimm("SCHNEEMANN")
        f.ListBox1.SelectedIndex = 0
        ' Editing takes the selected term out of the list and puts it back into the input.
        f.CmdBearbeiten.PerformClick()
        Assert.Equal("SCHNEEMANN", f.TxtEingabe.Text)
        Assert.Equal(0, f.ListBox1.Items.Count)
    End Sub

    <Fact>
    Sub EintragLoeschenEntferntDenGewaehlten()
        f.CmdNeu.PerformClick()
        Uebernimm("SCHNEEMANN")
        Uebernimm("LEUCHTTURM")
        f.ListBox1.SelectedItem = "SCHNEEMANN"
        f.CmdLoeschen.PerformClick()
        Assert.Equal({"LEUCHTTURM"}, f.ListBox1.Items.Cast(Of String)())
        Assert.Equal("Die Liste hat noch 1 Einträge.", f.LblListe.Text)
    End Sub

    <Fact>
    Sub SuchenUndWeiterSpringenZumNaechstenTreffer()
        ' OK answers the note that is shown when the old catalogue is read.
        Dialoge.Antworte(Dialoge.Mit(DialogResult.OK))
        f.CmdAlt.PerformClick()
        Tippe(f.TextBox1, "SCH")
        ' The search selects the first match, and the next match is SCHNEEMANN, so the entries
        ' come in sorted order.
        f.CmdSuchen.PerformClick()
        Assert.Equal("SCHMETTERLING", f.ListBox1.SelectedItem)
        f.CmdNext.PerformClick()
        Assert.Equal("SCHNEEMANN", f.ListBox1.SelectedItem)
        ' With the text changed to "X", searching on finds nothing and the label says so.
        Tippe(f.TextBox1, "X")
        f.CmdNext.PerformClick()
        Assert.Equal("Es wurde kein Eintrag gefunden.", f.LblListe.Text)
    End Sub

    <Fact>
    Sub KatalogSuchenOeffnetDieGewaehlteDatei()
        Dim pfad = Path.GetFullPath("zwei.beg")
        ' The terms are written out of order, and the list shows them sorted.
        File.WriteAllLines(pfad, {"WASSERFALL", "EISENBAHN"})
        ' The file dialog is answered with this path and the note that follows with OK.
        Dialoge.Antworte(Dialoge.Datei(pfad), Dialoge.Mit(DialogResult.OK))
        f.CmdKatalog.PerformClick()
        Assert.Equal({"EISENBAHN", "WASSERFALL"}, f.ListBox1.Items.Cast(Of String)())
        Assert.Equal("Die Listen hat 2 Einträge.", f.LblListe.Text)
    End Sub

    ' The catalogue is opened for reading only, so a file that may only be read (here one that
    ' a reader holds open for reading only) is loaded into the editor.
    <Fact>
    Sub KatalogDerNurGelesenWerdenDarf()
        Dialoge.Antworte(Dialoge.Mit(DialogResult.OK))      ' the code's "Daten lesen aus Pfad" note
        ' The stream lets others read the file but not write it while it is open.
        Using leser As New FileStream("begriffe_1.beg", FileMode.Open, FileAccess.Read, FileShare.Read)
            f.CmdAlt.PerformClick()
        End Using
        ' Every line of the catalogue becomes one entry.
        Assert.Equal(File.ReadAllLines("begriffe_1.beg").Length, f.ListBox1.Items.Count)
    End Sub

    <Fact>
    Sub OhneKatalogLaesstNeinDenEditorLaufen()
        ' The program's path now points at a new empty folder, so no catalogue is found there.
        ModWinDialoge.strApplicationPath = Directory.CreateDirectory("ohne").FullName
        ' The OK would answer a read after the No, so the test ends either way.
        Dialoge.Antworte(Dialoge.Mit(DialogResult.No), Dialoge.Mit(DialogResult.OK))
        f.CmdAlt.PerformClick()
        Assert.StartsWith("Katalog nicht gefunden", Dialoge.Gesehen.Last())
        Assert.Equal(0, f.ListBox1.Items.Count)
    End Sub

    <Fact>
    Sub SpeichernSchreibtJedenEintragInEineZeile()
        Dim pfad = Path.GetFullPath("neu.beg")
        ' Deleting first means the file read below comes only from this save.
        File.Delete(pfad)
        f.CmdNeu.PerformClick()
        Uebernimm("SCHNEEMANN")
        Uebernimm("LEUCHTTURM")
        Dialoge.Antworte(Dialoge.Datei(pfad))
        f.CmdSpeichern.PerformClick()
        ' The two terms are written sorted, one per line.
        Assert.Equal({"LEUCHTTURM", "SCHNEEMANN"}, File.ReadAllLines(pfad))
    End Sub

    <Fact>
    Sub BeendenSchliesstDasFensterAuchUeberDasMenue()
        f.CmdEnde.PerformClick()
        Assert.True(f.IsDisposed)
        ' After CmdEnde disposed the window, reading the default instance builds a new one, so the
        ' menu's exit can be tested.
        f = editor_begriffe.My.MyProject.Forms.Form1
        f.Show()
        f.MnuDatei_Ende.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class
