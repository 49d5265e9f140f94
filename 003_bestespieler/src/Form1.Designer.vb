<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        TextBox1 = New TextBox()
        CmdAnsehen = New Button()
        CmdEintragen = New Button()
        SuspendLayout()
        ' 
        ' TextBox1
        ' 
        TextBox1.Location = New Point(12, 12)
        TextBox1.Name = "TextBox1"
        TextBox1.Size = New Size(120, 26)
        TextBox1.TabIndex = 0
        TextBox1.Text = "0"
        ' 
        ' CmdAnsehen
        ' 
        CmdAnsehen.Location = New Point(12, 50)
        CmdAnsehen.Name = "CmdAnsehen"
        CmdAnsehen.Size = New Size(200, 37)
        CmdAnsehen.TabIndex = 1
        CmdAnsehen.Text = "Bestenliste ansehen"
        CmdAnsehen.UseVisualStyleBackColor = True
        ' 
        ' CmdEintragen
        ' 
        CmdEintragen.Location = New Point(12, 95)
        CmdEintragen.Name = "CmdEintragen"
        CmdEintragen.Size = New Size(200, 37)
        CmdEintragen.TabIndex = 2
        CmdEintragen.Text = "Eintragen"
        CmdEintragen.UseVisualStyleBackColor = True
        ' 
        ' Form1
        ' 
        AutoScaleDimensions = New SizeF(9F, 18F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(230, 145)
        Controls.Add(CmdEintragen)
        Controls.Add(CmdAnsehen)
        Controls.Add(TextBox1)
        Font = New Font("Arial", 12F, FontStyle.Regular, GraphicsUnit.Point, 0)
        Name = "Form1"
        Text = "Beste Spieler"
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents CmdAnsehen As Button
    Friend WithEvents CmdEintragen As Button
End Class
