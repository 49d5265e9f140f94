<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmBilder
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
        Me.Pic1 = New System.Windows.Forms.PictureBox()
        Me.Pic2 = New System.Windows.Forms.PictureBox()
        Me.Pic3 = New System.Windows.Forms.PictureBox()
        Me.Pic4 = New System.Windows.Forms.PictureBox()
        Me.Pic5 = New System.Windows.Forms.PictureBox()
        Me.Pic6 = New System.Windows.Forms.PictureBox()
        CType(Me.Pic0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Pic0
        '
        Me.Pic0.Image = My.Resources.Resources._0
        Me.Pic0.Location = New System.Drawing.Point(16, 21)
        Me.Pic0.Name = "Pic0"
        Me.Pic0.Size = New System.Drawing.Size(70, 70)
        Me.Pic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic0.TabIndex = 0
        Me.Pic0.TabStop = False
        '
        'Pic1
        '
        Me.Pic1.Image = My.Resources.Resources._1
        Me.Pic1.Location = New System.Drawing.Point(92, 21)
        Me.Pic1.Name = "Pic1"
        Me.Pic1.Size = New System.Drawing.Size(70, 70)
        Me.Pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic1.TabIndex = 1
        Me.Pic1.TabStop = False
        '
        'Pic2
        '
        Me.Pic2.Image = My.Resources.Resources._2
        Me.Pic2.Location = New System.Drawing.Point(168, 21)
        Me.Pic2.Name = "Pic2"
        Me.Pic2.Size = New System.Drawing.Size(70, 70)
        Me.Pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic2.TabIndex = 2
        Me.Pic2.TabStop = False
        '
        'Pic3
        '
        Me.Pic3.Image = My.Resources.Resources._3
        Me.Pic3.Location = New System.Drawing.Point(244, 21)
        Me.Pic3.Name = "Pic3"
        Me.Pic3.Size = New System.Drawing.Size(70, 70)
        Me.Pic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic3.TabIndex = 3
        Me.Pic3.TabStop = False
        '
        'Pic4
        '
        Me.Pic4.Image = My.Resources.Resources._4
        Me.Pic4.Location = New System.Drawing.Point(16, 97)
        Me.Pic4.Name = "Pic4"
        Me.Pic4.Size = New System.Drawing.Size(70, 70)
        Me.Pic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic4.TabIndex = 4
        Me.Pic4.TabStop = False
        '
        'Pic5
        '
        Me.Pic5.Image = My.Resources.Resources._5
        Me.Pic5.Location = New System.Drawing.Point(92, 97)
        Me.Pic5.Name = "Pic5"
        Me.Pic5.Size = New System.Drawing.Size(70, 70)
        Me.Pic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic5.TabIndex = 5
        Me.Pic5.TabStop = False
        '
        'Pic6
        '
        Me.Pic6.Image = My.Resources.Resources._6
        Me.Pic6.Location = New System.Drawing.Point(168, 97)
        Me.Pic6.Name = "Pic6"
        Me.Pic6.Size = New System.Drawing.Size(70, 70)
        Me.Pic6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic6.TabIndex = 6
        Me.Pic6.TabStop = False
        '
        'FrmBilder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(332, 213)
        Me.Controls.Add(Me.Pic6)
        Me.Controls.Add(Me.Pic5)
        Me.Controls.Add(Me.Pic4)
        Me.Controls.Add(Me.Pic3)
        Me.Controls.Add(Me.Pic2)
        Me.Controls.Add(Me.Pic1)
        Me.Controls.Add(Me.Pic0)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmBilder"
        Me.Text = "FrmBilder"
        CType(Me.Pic0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Pic0 As PictureBox
    Friend WithEvents Pic1 As PictureBox
    Friend WithEvents Pic2 As PictureBox
    Friend WithEvents Pic3 As PictureBox
    Friend WithEvents Pic4 As PictureBox
    Friend WithEvents Pic5 As PictureBox
    Friend WithEvents Pic6 As PictureBox
End Class
