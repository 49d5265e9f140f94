<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEinsiedler
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Pic0 = New System.Windows.Forms.PictureBox()
        Me.PicFrei = New System.Windows.Forms.PictureBox()
        Me.PicFeld = New System.Windows.Forms.PictureBox()
        Me.PicLachen = New System.Windows.Forms.PictureBox()
        Me.PicTrauer = New System.Windows.Forms.PictureBox()
        CType(Me.Pic0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFrei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFeld, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLachen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTrauer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Pic0
        '
        Me.Pic0.Image = My.Resources.Resources.stein
        Me.Pic0.Location = New System.Drawing.Point(16, 21)
        Me.Pic0.Name = "Pic0"
        Me.Pic0.Size = New System.Drawing.Size(70, 70)
        Me.Pic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic0.TabIndex = 0
        Me.Pic0.TabStop = False
        '
        'PicFrei
        '
        Me.PicFrei.Image = My.Resources.Resources.frei
        Me.PicFrei.Location = New System.Drawing.Point(92, 21)
        Me.PicFrei.Name = "PicFrei"
        Me.PicFrei.Size = New System.Drawing.Size(70, 70)
        Me.PicFrei.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFrei.TabIndex = 1
        Me.PicFrei.TabStop = False
        '
        'PicFeld
        '
        Me.PicFeld.Image = My.Resources.Resources.feld
        Me.PicFeld.Location = New System.Drawing.Point(168, 21)
        Me.PicFeld.Name = "PicFeld"
        Me.PicFeld.Size = New System.Drawing.Size(70, 70)
        Me.PicFeld.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFeld.TabIndex = 2
        Me.PicFeld.TabStop = False
        '
        'PicLachen
        '
        Me.PicLachen.Image = My.Resources.Resources.lachen
        Me.PicLachen.Location = New System.Drawing.Point(244, 21)
        Me.PicLachen.Name = "PicLachen"
        Me.PicLachen.Size = New System.Drawing.Size(70, 70)
        Me.PicLachen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicLachen.TabIndex = 3
        Me.PicLachen.TabStop = False
        '
        'PicTrauer
        '
        Me.PicTrauer.Image = My.Resources.Resources.trauer
        Me.PicTrauer.Location = New System.Drawing.Point(320, 21)
        Me.PicTrauer.Name = "PicTrauer"
        Me.PicTrauer.Size = New System.Drawing.Size(70, 70)
        Me.PicTrauer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicTrauer.TabIndex = 4
        Me.PicTrauer.TabStop = False
        '
        'FrmEinsiedler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(408, 112)
        Me.Controls.Add(Me.PicTrauer)
        Me.Controls.Add(Me.PicLachen)
        Me.Controls.Add(Me.PicFeld)
        Me.Controls.Add(Me.PicFrei)
        Me.Controls.Add(Me.Pic0)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmEinsiedler"
        Me.Text = "FrmEinsiedler"
        CType(Me.Pic0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFrei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFeld, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLachen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTrauer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Pic0 As PictureBox
    Friend WithEvents PicFrei As PictureBox
    Friend WithEvents PicFeld As PictureBox
    Friend WithEvents PicLachen As PictureBox
    Friend WithEvents PicTrauer As PictureBox
End Class
