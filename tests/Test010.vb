Imports System.Linq
Imports editor_quiz

Public Class Test010
    Private f As Form1

    ' The program reads fragen.qui from its own folder; in the test that is the test's folder.
    ' IniArray adds the new form's boxes to the module lists on every load, so they start empty.
    Public Sub New()
        ' Relative paths such as fragen.qui, zwei.qui and knopf.qui resolve against the current
        ' directory, so it is set to the test output folder before the form loads.
        Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
        ' Cutting a trailing '/' stores the folder without its final separator; where the
        ' separator is '\' the trim leaves the path unchanged.
        ModDialogeQuiz.strApplicationPath = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c)
        ModDialogeQuiz.Antworten.Clear()
        ModDialogeQuiz.Auswahl.Clear()
        ' Assigning Nothing to a My.Forms default instance disposes it, so the next read builds
        ' and loads a fresh Form1 for this test.
        editor_quiz.My.MyProject.Forms.Form1 = Nothing
        f = editor_quiz.My.MyProject.Forms.Form1
        f.Show()
    End Sub

    ''' <summary>
    ''' Enters one question with four answers and takes it into the list; texte needs at least five
    ''' items or indexing throws. The saved line joins the five texts with ';' and ends with the
    ''' number of the checked radio button, here 2.
    ''' </summary>
    Private Sub Uebernimm(ParamArray texte() As String)
        ' CmdNeu comes first because it enables the input boxes (see
        ' NeuerKatalogGibtDieEingabeFrei).
        f.CmdNeu.PerformClick()
        For i = 0 To 4
            ' The texts go through the module list Antworten, which the form's load filled with
            ' its boxes; index 0 ends up as the first field of the saved line.
            ModDialogeQuiz.Antworten(i).Text = texte(i)
        Next
        f.RadioButton2.Checked = True
        f.CmdOK.PerformClick()
    End Sub

    <Fact>
    Sub NeuerKatalogGibtDieEingabeFrei()
        f.CmdNeu.PerformClick()
        Assert.True(f.TxtA0.Enabled AndAlso f.TxtA4.Enabled)
        Assert.Equal(Color.LightGreen, f.TxtA4.BackColor)
        Assert.False(f.CmdNeu.Enabled)
        Assert.False(f.MnuDatei_neu.Enabled)
    End Sub

    <Fact>
    Sub KatalogOeffnenErsetztDieListeDurchFragenQui()
        Uebernimm("Eins?", "a", "b", "c", "d")
        ' The list is filled at this point, so the delete question comes up and Yes lets the
        ' catalogue replace it.
        Dialoge.Antworte(Dialoge.Mit(DialogResult.Yes))
        f.CmdAlt.PerformClick()
        Assert.StartsWith("Inhalt der Liste löschen", Dialoge.Gesehen.Last())
        ' The entry taken just before is gone: the list holds exactly the file's lines.
        Assert.Equal(File.ReadAllLines("fragen.qui"), f.LstAlleFragen.Items.Cast(Of String)())
        ' The plural wording only matches if fragen.qui has two or more lines; one line gives
        ' "einen Eintrag", none "keine Einträge".
        Assert.Equal("Die List enthält " & f.LstAlleFragen.Items.Count & " Einträge.", f.LblList.Text)
    End Sub

    <Fact>
    Sub KatalogSuchenOeffnetDieGewaehlteDatei()
        Dim pfad = Path.GetFullPath("zwei.qui")
        File.WriteAllLines(pfad, {"Eins?;a;b;c;d;1", "Zwei?;a;b;c;d;2"})
        ' The list is still empty, so no delete question comes first; the file choice is answered,
        ' then the dialog that follows it gets OK.
        Dialoge.Antworte(Dialoge.Datei(pfad), Dialoge.Mit(DialogResult.OK))
        f.CmdSuchen.PerformClick()
        Assert.Equal({"Eins?;a;b;c;d;1", "Zwei?;a;b;c;d;2"}, f.LstAlleFragen.Items.Cast(Of String)())
        Assert.Equal("Die List enthält 2 Einträge.", f.LblList.Text)
    End Sub

    ' Opening asks for read access only, so a catalogue that may only be read (here: one
    ' that another reader shares for reading only) is read, and the search finds its entries.
    <Fact>
    Sub SchreibgeschuetzterKatalogWirdGelesen()
        Dim pfad = Path.GetFullPath("fragen.qui")
        Dim zeilen = File.ReadAllLines(pfad)
        ' FileShare.Read lets other opens succeed only if they ask for read access alone, so the
        ' program's open must not request writing.
        Using leser As New FileStream(pfad, FileMode.Open, FileAccess.Read, FileShare.Read)
            Dialoge.Antworte()
            f.CmdAlt.PerformClick()
            Assert.Equal(zeilen.Length, f.LstAlleFragen.Items.Count)
            ' The first open filled the list, so this time Yes answers the delete question before
            ' the file choice.
            Dialoge.Antworte(Dialoge.Mit(DialogResult.Yes), Dialoge.Datei(pfad), Dialoge.Mit(DialogResult.OK))
            f.CmdSuchen.PerformClick()
            Assert.Equal(zeilen, f.LstAlleFragen.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Sub UebernehmenFuegtDieFrageAlsZeileHinzu()
        Uebernimm("Hauptstadt?", "Rom", "Paris", "Bern", "Wien")
        Assert.Equal({"Hauptstadt?;Rom;Paris;Bern;Wien;2"}, f.LstAlleFragen.Items.Cast(Of String)())
        ' Taking the entry clears the input boxes.
        Assert.Equal("", f.TxtA0.Text)
    End Sub

    <Fact>
    Sub BearbeitenHoltDenEintragZurueckInDieEingabe()
        Uebernimm("Hauptstadt?", "Rom", "Paris", "Bern", "Wien")
        f.LstAlleFragen.SelectedIndex = 0
        f.CmdBearbeiten.PerformClick()
        Assert.Equal({"Hauptstadt?", "Rom", "Paris", "Bern", "Wien", "2"}, {f.TxtA0.Text, f.TxtA1.Text, f.TxtA2.Text, f.TxtA3.Text, f.TxtA4.Text, f.TxtA5.Text})
        Assert.True(f.RadioButton2.Checked)
        ' Editing removes the entry from the list, so one entry taken and edited leaves zero.
        Assert.Equal(0, f.LstAlleFragen.Items.Count)
    End Sub

    <Fact>
    Sub EintragLoeschenEntferntDenGewaehlten()
        Uebernimm("Eins?", "a", "b", "c", "d")
        Uebernimm("Zwei?", "a", "b", "c", "d")
        f.LstAlleFragen.SelectedIndex = 0
        f.CmdLoeschen.PerformClick()
        Assert.Equal({"Zwei?;a;b;c;d;2"}, f.LstAlleFragen.Items.Cast(Of String)())
    End Sub

    <Fact>
    Sub AnzahlZeigtEinenUndKeinenEintrag()
        Uebernimm("Eins?", "a", "b", "c", "d")
        Assert.Equal("Die List enthält einen Eintrag.", f.LblList.Text)
        Assert.True(f.CmdSpeichern.Enabled)
        f.LstAlleFragen.SelectedIndex = 0
        f.CmdLoeschen.PerformClick()
        Assert.Equal("Die List enthält keine Einträge.", f.LblList.Text)
    End Sub

    <Fact>
    Sub SpeichernSchreibtJedenEintragInEineZeileAuchUeberDasMenue()
        Dim pfad1 = Path.GetFullPath("knopf.qui"), pfad2 = Path.GetFullPath("menue.qui")
        ' File.Delete does not throw on a missing file, and removing old copies keeps earlier runs
        ' out of the comparison.
        File.Delete(pfad1) : File.Delete(pfad2)
        Uebernimm("Eins?", "a", "b", "c", "d")
        Uebernimm("Zwei?", "a", "b", "c", "d")
        ' One file answer for the button's save, one for the menu's, in that order.
        Dialoge.Antworte(Dialoge.Datei(pfad1), Dialoge.Datei(pfad2))
        f.CmdSpeichern.PerformClick()
        f.MnuDatei_Speichern.PerformClick()
        Assert.Equal({"Eins?;a;b;c;d;2", "Zwei?;a;b;c;d;2"}, File.ReadAllLines(pfad1))
        Assert.Equal(File.ReadAllLines(pfad1), File.ReadAllLines(pfad2))
    End Sub

    <Fact>
    Sub BeendenSchliesstDasFensterAuchUeberDasMenue()
        f.CmdEnde.PerformClick()
        ' A disposed default instance is rebuilt on the next My.Forms read, which is why the lists
        ' are cleared again before the menu route is tried.
        Assert.True(f.IsDisposed)
        ModDialogeQuiz.Antworten.Clear()
        ModDialogeQuiz.Auswahl.Clear()
        f = editor_quiz.My.MyProject.Forms.Form1
        f.Show()
        f.MnuDatei_Beenden.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class
