<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmFlaggen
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
        Me.PicFlagge0 = New System.Windows.Forms.PictureBox()
        Me.PicFlagge1 = New System.Windows.Forms.PictureBox()
        Me.PicFlagge2 = New System.Windows.Forms.PictureBox()
        Me.PicFlagge3 = New System.Windows.Forms.PictureBox()
        Me.PicFlagge4 = New System.Windows.Forms.PictureBox()
        Me.PicFlagge5 = New System.Windows.Forms.PictureBox()
        Me.PicFlagge6 = New System.Windows.Forms.PictureBox()
        Me.PicFlagge7 = New System.Windows.Forms.PictureBox()
        Me.PicFlagge8 = New System.Windows.Forms.PictureBox()
        CType(Me.PicFlagge0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlagge1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlagge2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlagge3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlagge4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlagge5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlagge6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlagge7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlagge8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PicFlagge0
        '
        Me.PicFlagge0.Image = My.Resources.Resources.Gruen
        Me.PicFlagge0.Location = New System.Drawing.Point(16, 21)
        Me.PicFlagge0.Name = "PicFlagge0"
        Me.PicFlagge0.Size = New System.Drawing.Size(90, 60)
        Me.PicFlagge0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge0.TabIndex = 0
        Me.PicFlagge0.TabStop = False
        '
        'PicFlagge1
        '
        Me.PicFlagge1.Image = My.Resources.Resources.Flagge1
        Me.PicFlagge1.Location = New System.Drawing.Point(112, 21)
        Me.PicFlagge1.Name = "PicFlagge1"
        Me.PicFlagge1.Size = New System.Drawing.Size(90, 60)
        Me.PicFlagge1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge1.TabIndex = 1
        Me.PicFlagge1.TabStop = False
        '
        'PicFlagge2
        '
        Me.PicFlagge2.Image = My.Resources.Resources.Flagge2
        Me.PicFlagge2.Location = New System.Drawing.Point(208, 21)
        Me.PicFlagge2.Name = "PicFlagge2"
        Me.PicFlagge2.Size = New System.Drawing.Size(90, 60)
        Me.PicFlagge2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge2.TabIndex = 2
        Me.PicFlagge2.TabStop = False
        '
        'PicFlagge3
        '
        Me.PicFlagge3.Image = My.Resources.Resources.Flagge3
        Me.PicFlagge3.Location = New System.Drawing.Point(16, 87)
        Me.PicFlagge3.Name = "PicFlagge3"
        Me.PicFlagge3.Size = New System.Drawing.Size(90, 60)
        Me.PicFlagge3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge3.TabIndex = 3
        Me.PicFlagge3.TabStop = False
        '
        'PicFlagge4
        '
        Me.PicFlagge4.Image = My.Resources.Resources.Flagge4
        Me.PicFlagge4.Location = New System.Drawing.Point(112, 87)
        Me.PicFlagge4.Name = "PicFlagge4"
        Me.PicFlagge4.Size = New System.Drawing.Size(90, 60)
        Me.PicFlagge4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge4.TabIndex = 4
        Me.PicFlagge4.TabStop = False
        '
        'PicFlagge5
        '
        Me.PicFlagge5.Image = My.Resources.Resources.Flagge5
        Me.PicFlagge5.Location = New System.Drawing.Point(208, 87)
        Me.PicFlagge5.Name = "PicFlagge5"
        Me.PicFlagge5.Size = New System.Drawing.Size(90, 60)
        Me.PicFlagge5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge5.TabIndex = 5
        Me.PicFlagge5.TabStop = False
        '
        'PicFlagge6
        '
        Me.PicFlagge6.Image = My.Resources.Resources.Flagge6
        Me.PicFlagge6.Location = New System.Drawing.Point(16, 153)
        Me.PicFlagge6.Name = "PicFlagge6"
        Me.PicFlagge6.Size = New System.Drawing.Size(90, 60)
        Me.PicFlagge6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge6.TabIndex = 6
        Me.PicFlagge6.TabStop = False
        '
        'PicFlagge7
        '
        Me.PicFlagge7.Image = My.Resources.Resources.Flagge7
        Me.PicFlagge7.Location = New System.Drawing.Point(112, 153)
        Me.PicFlagge7.Name = "PicFlagge7"
        Me.PicFlagge7.Size = New System.Drawing.Size(90, 60)
        Me.PicFlagge7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge7.TabIndex = 7
        Me.PicFlagge7.TabStop = False
        '
        'PicFlagge8
        '
        Me.PicFlagge8.Image = My.Resources.Resources.Flagge8
        Me.PicFlagge8.Location = New System.Drawing.Point(208, 153)
        Me.PicFlagge8.Name = "PicFlagge8"
        Me.PicFlagge8.Size = New System.Drawing.Size(90, 60)
        Me.PicFlagge8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge8.TabIndex = 8
        Me.PicFlagge8.TabStop = False
        '
        'FrmFlaggen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(332, 240)
        Me.Controls.Add(Me.PicFlagge8)
        Me.Controls.Add(Me.PicFlagge7)
        Me.Controls.Add(Me.PicFlagge6)
        Me.Controls.Add(Me.PicFlagge5)
        Me.Controls.Add(Me.PicFlagge4)
        Me.Controls.Add(Me.PicFlagge3)
        Me.Controls.Add(Me.PicFlagge2)
        Me.Controls.Add(Me.PicFlagge1)
        Me.Controls.Add(Me.PicFlagge0)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmFlaggen"
        Me.Text = "FrmFlaggen"
        CType(Me.PicFlagge0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlagge1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlagge2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlagge3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlagge4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlagge5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlagge6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlagge7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlagge8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PicFlagge0 As PictureBox
    Friend WithEvents PicFlagge1 As PictureBox
    Friend WithEvents PicFlagge2 As PictureBox
    Friend WithEvents PicFlagge3 As PictureBox
    Friend WithEvents PicFlagge4 As PictureBox
    Friend WithEvents PicFlagge5 As PictureBox
    Friend WithEvents PicFlagge6 As PictureBox
    Friend WithEvents PicFlagge7 As PictureBox
    Friend WithEvents PicFlagge8 As PictureBox
End Class
