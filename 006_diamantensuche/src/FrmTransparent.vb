''' <summary>
''' On load, the form is painted Aqua and that colour becomes its transparency key, so the
''' background shows through. The label text is set, and a timer is started whose first tick, after
''' 1200 milliseconds, closes the form.
''' </summary>
Public Class FrmTransparent
    Private Sub FrmTransparent_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetzeAufTransparent()
        FensterSchliessen()
        Label1.Text = "Geschafft"
    End Sub

    Private Sub SetzeAufTransparent()
        'Form auf transparent setzen

        BackColor = Color.Aqua
        TransparencyKey = BackColor
    End Sub
    Private Sub FensterSchliessen()
        Timer1.Enabled = True
        Timer1.Interval = 1200
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Close()
    End Sub
End Class
