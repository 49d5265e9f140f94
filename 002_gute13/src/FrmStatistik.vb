''' <summary>
''' Shows the game's win and loss counts and lets the player reset them. The counts come from
''' intGewonnen and intVerloren, which are declared outside this form. A reset runs
''' ErzeugeNeueDateiStatistik and then LeseDatenStatistik, in that order.
''' </summary>
Public Class FrmStatistik
    Private Sub FrmStatistik_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Statistik Grute 13"

        CmdEnde.Text = "F&enster schließen"
        CmdClear.Text = "&Statistik zurücksetzen"

        Label1.Text = "Gute 13"
        Label2.Text = "Klicke auf < Statistik zurücksetzen <," + vbCrLf +
            "oder auf > Fenster schließen <."

        ' The labels are filled only here, when the form loads.
        LblGewonnen.Text = intGewonnen & " Patience(n) gewonnen"
        LblVerloren.Text = intVerloren & " Patience(n) verloren"
    End Sub

    Private Sub CmdClear_Click(sender As Object, e As EventArgs) Handles CmdClear.Click
        Dim strMeldung = "Bist Du sicher," + vbCrLf +
             "dass Du die Werte löschen möchtest?" + vbCrLf + vbCrLf +
             "Hinweis:" + vbCrLf + "Alle Einträge werden auf > Null <."

        Dim theTitle = "Statistik zurücksetzen"
        ' Button2 is "No", so pressing Enter cancels rather than resets.
        Dim intErgebnis = MessageBox.Show(strMeldung, theTitle,
                   MessageBoxButtons.YesNo, MessageBoxIcon.Warning,
                   MessageBoxDefaultButton.Button2)


        ' -  bei > Ja <
        If intErgebnis = DialogResult.Yes Then
            ErzeugeNeueDateiStatistik()

            LeseDatenStatistik()
        End If

        ' The form closes whether or not the reset was confirmed, so the labels never show values
        ' after a reset.
        Me.Close()
    End Sub

    Private Sub CmdEnde_Click(sender As Object, e As EventArgs) Handles CmdEnde.Click
        Me.Close()
    End Sub
End Class
