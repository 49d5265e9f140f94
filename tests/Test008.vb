Imports dialoge_win

Public Class Test008
    <Fact>
    Sub NotePadStartetDenEditor()
        Environment.SetEnvironmentVariable("PATH", Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs")) & ":" & Environment.GetEnvironmentVariable("PATH"))
        Dim f = dialoge_win.My.MyProject.Forms.Form1
        f.Show()
        f.CmdEditor.PerformClick()
    End Sub
End Class
