Imports System.Linq
Imports editor_begriffe

Public Class Test004
    ' The program opens its catalogue from its own folder; in the test that is the test's folder.
    Private Function NeuesFenster() As Form1
        ModWinDialoge.strApplicatonPath = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c)
        Dim f = editor_begriffe.My.MyProject.Forms.Form1
        f.Show()
        Return f
    End Function

    <Fact>
    Sub OeffnetDenStandardKatalog()
        Dim f = NeuesFenster()
        Dialoge.Antworte(Dialoge.Mit(DialogResult.OK))   ' the code's own "Daten lesen aus Pfad" note
        f.CmdAlt.PerformClick()
        Assert.Equal(File.ReadAllLines("begriffe_1.beg").Length, f.ListBox1.Items.Count)
        Assert.Contains("SCHMETTERLING", f.ListBox1.Items.Cast(Of String)())
    End Sub
End Class
