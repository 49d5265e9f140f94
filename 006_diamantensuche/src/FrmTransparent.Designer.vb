<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmTransparent
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Label1 = New Windows.Forms.Label()
        Timer1 = New Windows.Forms.Timer(components)
        SuspendLayout()
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Font = New Drawing.Font("Arial", 36F, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, 0)
        Label1.ForeColor = Drawing.Color.FromArgb(CByte(0), CByte(192), CByte(0))
        Label1.Location = New Drawing.Point(92, 35)
        Label1.Name = "Label1"
        Label1.Size = New Drawing.Size(176, 56)
        Label1.TabIndex = 0
        Label1.Text = "Label1"
        ' 
        ' Timer1
        ' 
        ' 
        ' FrmTransparent
        ' 
        AutoScaleDimensions = New Drawing.SizeF(9F, 19F)
        AutoScaleMode = Windows.Forms.AutoScaleMode.Font
        ClientSize = New Drawing.Size(332, 101)
        Controls.Add(Label1)
        Font = New Drawing.Font("Arial", 12F, Drawing.FontStyle.Italic, Drawing.GraphicsUnit.Point, 0)
        FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Margin = New Windows.Forms.Padding(4)
        MaximizeBox = False
        MinimizeBox = False
        Name = "FrmTransparent"
        StartPosition = Windows.Forms.FormStartPosition.CenterScreen
        Text = "FrmTransparent"
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Timer1 As Timer
End Class
