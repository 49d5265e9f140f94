<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmBeste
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LstNamen = New System.Windows.Forms.ListBox()
        Me.LstPunkte = New System.Windows.Forms.ListBox()
        Me.LblSpiel = New System.Windows.Forms.Label()
        Me.LblInfo = New System.Windows.Forms.Label()
        Me.TxtSpieler0 = New System.Windows.Forms.TextBox()
        Me.TxtSpieler1 = New System.Windows.Forms.TextBox()
        Me.TxtSpieler2 = New System.Windows.Forms.TextBox()
        Me.TxtSpieler3 = New System.Windows.Forms.TextBox()
        Me.TxtSpieler4 = New System.Windows.Forms.TextBox()
        Me.Lbl0 = New System.Windows.Forms.Label()
        Me.Lbl1 = New System.Windows.Forms.Label()
        Me.Lbl2 = New System.Windows.Forms.Label()
        Me.Lbl3 = New System.Windows.Forms.Label()
        Me.Lbl4 = New System.Windows.Forms.Label()
        Me.CmdOK = New System.Windows.Forms.Button()
        Me.CmdLoeschen = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.sky_oval_transparent
        Me.PictureBox1.Location = New System.Drawing.Point(120, 43)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(123, 96)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Blue
        Me.PictureBox2.Location = New System.Drawing.Point(-9, 468)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(377, 78)
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'LstNamen
        '
        Me.LstNamen.FormattingEnabled = True
        Me.LstNamen.Location = New System.Drawing.Point(274, 116)
        Me.LstNamen.Name = "LstNamen"
        Me.LstNamen.Size = New System.Drawing.Size(120, 94)
        Me.LstNamen.TabIndex = 2
        '
        'LstPunkte
        '
        Me.LstPunkte.FormattingEnabled = True
        Me.LstPunkte.Location = New System.Drawing.Point(274, 216)
        Me.LstPunkte.Name = "LstPunkte"
        Me.LstPunkte.Size = New System.Drawing.Size(120, 94)
        Me.LstPunkte.TabIndex = 3
        '
        'LblSpiel
        '
        Me.LblSpiel.AutoSize = True
        Me.LblSpiel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSpiel.ForeColor = System.Drawing.Color.Blue
        Me.LblSpiel.Location = New System.Drawing.Point(18, 15)
        Me.LblSpiel.Name = "LblSpiel"
        Me.LblSpiel.Size = New System.Drawing.Size(71, 19)
        Me.LblSpiel.TabIndex = 4
        Me.LblSpiel.Text = "LblSpiel"
        '
        'LblInfo
        '
        Me.LblInfo.AutoSize = True
        Me.LblInfo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInfo.ForeColor = System.Drawing.Color.Blue
        Me.LblInfo.Location = New System.Drawing.Point(12, 401)
        Me.LblInfo.Name = "LblInfo"
        Me.LblInfo.Size = New System.Drawing.Size(62, 19)
        Me.LblInfo.TabIndex = 5
        Me.LblInfo.Text = "LblInfo"
        '
        'TxtSpieler0
        '
        Me.TxtSpieler0.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSpieler0.Location = New System.Drawing.Point(9, 162)
        Me.TxtSpieler0.Name = "TxtSpieler0"
        Me.TxtSpieler0.Size = New System.Drawing.Size(126, 29)
        Me.TxtSpieler0.TabIndex = 6
        Me.TxtSpieler0.Text = "TxtSpiele0"
        '
        'TxtSpieler1
        '
        Me.TxtSpieler1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSpieler1.Location = New System.Drawing.Point(12, 206)
        Me.TxtSpieler1.Name = "TxtSpieler1"
        Me.TxtSpieler1.Size = New System.Drawing.Size(126, 29)
        Me.TxtSpieler1.TabIndex = 7
        Me.TxtSpieler1.Text = "TxtSpiele1"
        '
        'TxtSpieler2
        '
        Me.TxtSpieler2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSpieler2.Location = New System.Drawing.Point(9, 253)
        Me.TxtSpieler2.Name = "TxtSpieler2"
        Me.TxtSpieler2.Size = New System.Drawing.Size(126, 29)
        Me.TxtSpieler2.TabIndex = 8
        Me.TxtSpieler2.Text = "TxtSpiele2"
        '
        'TxtSpieler3
        '
        Me.TxtSpieler3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSpieler3.Location = New System.Drawing.Point(9, 298)
        Me.TxtSpieler3.Name = "TxtSpieler3"
        Me.TxtSpieler3.Size = New System.Drawing.Size(126, 29)
        Me.TxtSpieler3.TabIndex = 9
        Me.TxtSpieler3.Text = "TxtSpiele3"
        '
        'TxtSpieler4
        '
        Me.TxtSpieler4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSpieler4.Location = New System.Drawing.Point(9, 344)
        Me.TxtSpieler4.Name = "TxtSpieler4"
        Me.TxtSpieler4.Size = New System.Drawing.Size(126, 29)
        Me.TxtSpieler4.TabIndex = 10
        Me.TxtSpieler4.Text = "TxtSpiele4"
        '
        'Lbl0
        '
        Me.Lbl0.AutoSize = True
        Me.Lbl0.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl0.Location = New System.Drawing.Point(141, 156)
        Me.Lbl0.Name = "Lbl0"
        Me.Lbl0.Size = New System.Drawing.Size(75, 34)
        Me.Lbl0.TabIndex = 11
        Me.Lbl0.Text = "Lbl0"
        '
        'Lbl1
        '
        Me.Lbl1.AutoSize = True
        Me.Lbl1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl1.Location = New System.Drawing.Point(141, 200)
        Me.Lbl1.Name = "Lbl1"
        Me.Lbl1.Size = New System.Drawing.Size(75, 34)
        Me.Lbl1.TabIndex = 12
        Me.Lbl1.Text = "Lbl1"
        '
        'Lbl2
        '
        Me.Lbl2.AutoSize = True
        Me.Lbl2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl2.Location = New System.Drawing.Point(141, 247)
        Me.Lbl2.Name = "Lbl2"
        Me.Lbl2.Size = New System.Drawing.Size(75, 34)
        Me.Lbl2.TabIndex = 13
        Me.Lbl2.Text = "Lbl2"
        '
        'Lbl3
        '
        Me.Lbl3.AutoSize = True
        Me.Lbl3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl3.Location = New System.Drawing.Point(141, 292)
        Me.Lbl3.Name = "Lbl3"
        Me.Lbl3.Size = New System.Drawing.Size(75, 34)
        Me.Lbl3.TabIndex = 14
        Me.Lbl3.Text = "Lbl3"
        '
        'Lbl4
        '
        Me.Lbl4.AutoSize = True
        Me.Lbl4.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl4.Location = New System.Drawing.Point(141, 338)
        Me.Lbl4.Name = "Lbl4"
        Me.Lbl4.Size = New System.Drawing.Size(75, 34)
        Me.Lbl4.TabIndex = 15
        Me.Lbl4.Text = "Lbl4"
        '
        'CmdOK
        '
        Me.CmdOK.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdOK.Location = New System.Drawing.Point(12, 484)
        Me.CmdOK.Name = "CmdOK"
        Me.CmdOK.Size = New System.Drawing.Size(87, 44)
        Me.CmdOK.TabIndex = 0
        Me.CmdOK.Text = "CmdOK"
        Me.CmdOK.UseVisualStyleBackColor = True
        '
        'CmdLoeschen
        '
        Me.CmdLoeschen.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdLoeschen.Location = New System.Drawing.Point(105, 484)
        Me.CmdLoeschen.Name = "CmdLoeschen"
        Me.CmdLoeschen.Size = New System.Drawing.Size(138, 44)
        Me.CmdLoeschen.TabIndex = 1
        Me.CmdLoeschen.Text = "CmdLoeschen"
        Me.CmdLoeschen.UseVisualStyleBackColor = True
        '
        'FrmBeste
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(457, 540)
        Me.Controls.Add(Me.CmdLoeschen)
        Me.Controls.Add(Me.CmdOK)
        Me.Controls.Add(Me.Lbl4)
        Me.Controls.Add(Me.Lbl3)
        Me.Controls.Add(Me.Lbl2)
        Me.Controls.Add(Me.Lbl1)
        Me.Controls.Add(Me.Lbl0)
        Me.Controls.Add(Me.TxtSpieler4)
        Me.Controls.Add(Me.TxtSpieler3)
        Me.Controls.Add(Me.TxtSpieler2)
        Me.Controls.Add(Me.TxtSpieler1)
        Me.Controls.Add(Me.TxtSpieler0)
        Me.Controls.Add(Me.LblInfo)
        Me.Controls.Add(Me.LblSpiel)
        Me.Controls.Add(Me.LstPunkte)
        Me.Controls.Add(Me.LstNamen)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmBeste"
        Me.Text = "FrmBeste"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LstNamen As System.Windows.Forms.ListBox
    Friend WithEvents LstPunkte As System.Windows.Forms.ListBox
    Friend WithEvents LblSpiel As System.Windows.Forms.Label
    Friend WithEvents LblInfo As System.Windows.Forms.Label
    Friend WithEvents TxtSpieler0 As System.Windows.Forms.TextBox
    Friend WithEvents TxtSpieler1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtSpieler2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtSpieler3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtSpieler4 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl0 As System.Windows.Forms.Label
    Friend WithEvents Lbl1 As System.Windows.Forms.Label
    Friend WithEvents Lbl2 As System.Windows.Forms.Label
    Friend WithEvents Lbl3 As System.Windows.Forms.Label
    Friend WithEvents Lbl4 As System.Windows.Forms.Label
    Friend WithEvents CmdOK As System.Windows.Forms.Button
    Friend WithEvents CmdLoeschen As System.Windows.Forms.Button
End Class
