''' <summary>
''' Kleinste Gastgeber-Form für die Bestenliste: TextBox1 hält die Punktzahl, die
''' ProbeEintragAlsBesterSpieler liest.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        iniArraysSpieler()
        LeseDatenBesterSpieler()           ' Daten holen
    End Sub

    Private Sub CmdAnsehen_Click(sender As Object, e As EventArgs) Handles CmdAnsehen.Click
        booNurAnsehen = True
        ZeigeBesteSpielerDialog()
    End Sub

    Private Sub CmdEintragen_Click(sender As Object, e As EventArgs) Handles CmdEintragen.Click
        ProbeEintragAlsBesterSpieler()
    End Sub
End Class
