''' <summary>
''' Shows the word BONUSZAHL on a form with a see-through background and closes the form when its
''' timer first ticks, about 1.5 seconds after loading.
''' </summary>
Public Class FrmTransparent
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.Close() 'Fenster wird nach der Zeit beendet und Timer ausgeschaltet
    End Sub
    Private Sub SetzeAufTransparent()
        Me.BackColor = Color.Aqua
        ' Pixels in the aqua background color turn see-through, so only the label stays visible.
        Me.TransparencyKey = Me.BackColor
    End Sub
    Private Sub FensterSchliessen()
        Timer1.Enabled = True
        Timer1.Interval = 1500
    End Sub
    Private Sub FrmTransparent_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetzeAufTransparent()
        FensterSchliessen()
        LblMeldung.Text = "BONUSZAHL"
    End Sub
End Class
