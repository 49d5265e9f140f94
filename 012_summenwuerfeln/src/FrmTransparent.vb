Public Class FrmTransparent

    '= Transparentes und Rahmenloses Fenster Programmieren ===============
    ' 1. Zunächst eine transparente Farbe wählen - hier Aqua
    ' 2. Danach Befehl ausführen: Form.TransparencyKey = Me.BackColor
    '    Denn nun ist die gewählte Hintergrundfarbe die Transparente Farbe
    ' 3. Visuelle Eigenschaft: FormBorderStyle = None
    ' 4. Form sollte mittig auf dem Bildschirm erscheinen: StartPosition = CenterScreen
    '=====================================================================
    Private Sub FrmTransparent_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Label1.Text = "BONUS"
        ' Every Aqua pixel becomes see-through. Label1 has no BackColor of its own and takes Aqua
        ' from the form, so only its red text stays visible.
        SetzeAufTransparent()
        FensterSchliessen()
    End Sub

    Private Sub SetzeAufTransparent()
        'Festlegen der Transparenten Farbe
        Me.BackColor = Color.Aqua
        'Setzen der Eigenschaft des Form-Objekts
        Me.TransparencyKey = Me.BackColor
    End Sub

    Private Sub FensterSchliessen()
        Me.Timer1.Enabled = True
        ' Interval is in milliseconds, so 2000 means one Tick after two seconds. That Tick closes
        ' the form, so it never fires a second time.
        Me.Timer1.Interval = 2000
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Me.Close()
    End Sub

End Class
