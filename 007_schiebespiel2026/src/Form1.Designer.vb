<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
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
        Me.Pic0 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MnuSpiel = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSpielNeues = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSpielBeenden = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuInfoAllgemein = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuInfoSpielanleitung = New System.Windows.Forms.ToolStripMenuItem()
        Me.Pic1 = New System.Windows.Forms.PictureBox()
        Me.Pic2 = New System.Windows.Forms.PictureBox()
        Me.Pic3 = New System.Windows.Forms.PictureBox()
        Me.Pic4 = New System.Windows.Forms.PictureBox()
        Me.Pic5 = New System.Windows.Forms.PictureBox()
        Me.Pic6 = New System.Windows.Forms.PictureBox()
        Me.Pic7 = New System.Windows.Forms.PictureBox()
        Me.Pic8 = New System.Windows.Forms.PictureBox()
        Me.CmdNeuesSpiel = New System.Windows.Forms.Button()
        Me.CmdBeenden = New System.Windows.Forms.Button()
        Me.LblInfo = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblA = New System.Windows.Forms.Label()
        Me.LstPositionen = New System.Windows.Forms.ListBox()
        Me.PicAnleitung = New System.Windows.Forms.PictureBox()
        CType(Me.Pic0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAnleitung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Pic0
        '
        Me.Pic0.Image = Global.schiebespiel_2026.My.Resources.Resources.stein
        Me.Pic0.Location = New System.Drawing.Point(482, 60)
        Me.Pic0.Name = "Pic0"
        Me.Pic0.Size = New System.Drawing.Size(100, 100)
        Me.Pic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic0.TabIndex = 0
        Me.Pic0.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuSpiel, Me.MnuInfo})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(355, 26)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MnuSpiel
        '
        Me.MnuSpiel.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuSpielNeues, Me.MnuSpielBeenden})
        Me.MnuSpiel.Name = "MnuSpiel"
        Me.MnuSpiel.Size = New System.Drawing.Size(56, 22)
        Me.MnuSpiel.Text = "&Spiel"
        '
        'MnuSpielNeues
        '
        Me.MnuSpielNeues.Name = "MnuSpielNeues"
        Me.MnuSpielNeues.Size = New System.Drawing.Size(250, 22)
        Me.MnuSpielNeues.Text = "&Neues Spiel        ALT + N"
        '
        'MnuSpielBeenden
        '
        Me.MnuSpielBeenden.Name = "MnuSpielBeenden"
        Me.MnuSpielBeenden.Size = New System.Drawing.Size(250, 22)
        Me.MnuSpielBeenden.Text = "B&eenden              ALT + E"
        '
        'MnuInfo
        '
        Me.MnuInfo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuInfoAllgemein, Me.ToolStripSeparator1, Me.MnuInfoSpielanleitung})
        Me.MnuInfo.Name = "MnuInfo"
        Me.MnuInfo.Size = New System.Drawing.Size(113, 22)
        Me.MnuInfo.Text = "&Informationen"
        '
        'MnuInfoAllgemein
        '
        Me.MnuInfoAllgemein.Name = "MnuInfoAllgemein"
        Me.MnuInfoAllgemein.Size = New System.Drawing.Size(229, 22)
        Me.MnuInfoAllgemein.Text = "&Allgemeines..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(226, 6)
        '
        'MnuInfoSpielanleitung
        '
        Me.MnuInfoSpielanleitung.Name = "MnuInfoSpielanleitung"
        Me.MnuInfoSpielanleitung.Size = New System.Drawing.Size(229, 22)
        Me.MnuInfoSpielanleitung.Text = "Spielanleitung...      F1"
        '
        'Pic1
        '
        Me.Pic1.Image = Global.schiebespiel_2026.My.Resources.Resources.stein_1
        Me.Pic1.Location = New System.Drawing.Point(25, 40)
        Me.Pic1.Name = "Pic1"
        Me.Pic1.Size = New System.Drawing.Size(100, 100)
        Me.Pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic1.TabIndex = 2
        Me.Pic1.TabStop = False
        '
        'Pic2
        '
        Me.Pic2.Image = Global.schiebespiel_2026.My.Resources.Resources.stein_2
        Me.Pic2.Location = New System.Drawing.Point(130, 40)
        Me.Pic2.Name = "Pic2"
        Me.Pic2.Size = New System.Drawing.Size(100, 100)
        Me.Pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic2.TabIndex = 3
        Me.Pic2.TabStop = False
        '
        'Pic3
        '
        Me.Pic3.Image = Global.schiebespiel_2026.My.Resources.Resources.stein_3
        Me.Pic3.Location = New System.Drawing.Point(235, 40)
        Me.Pic3.Name = "Pic3"
        Me.Pic3.Size = New System.Drawing.Size(100, 100)
        Me.Pic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic3.TabIndex = 4
        Me.Pic3.TabStop = False
        '
        'Pic4
        '
        Me.Pic4.Image = Global.schiebespiel_2026.My.Resources.Resources.stein_4
        Me.Pic4.Location = New System.Drawing.Point(25, 145)
        Me.Pic4.Name = "Pic4"
        Me.Pic4.Size = New System.Drawing.Size(100, 100)
        Me.Pic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic4.TabIndex = 5
        Me.Pic4.TabStop = False
        '
        'Pic5
        '
        Me.Pic5.Image = Global.schiebespiel_2026.My.Resources.Resources.stein_5
        Me.Pic5.Location = New System.Drawing.Point(130, 145)
        Me.Pic5.Name = "Pic5"
        Me.Pic5.Size = New System.Drawing.Size(100, 100)
        Me.Pic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic5.TabIndex = 6
        Me.Pic5.TabStop = False
        '
        'Pic6
        '
        Me.Pic6.Image = Global.schiebespiel_2026.My.Resources.Resources.stein_6
        Me.Pic6.Location = New System.Drawing.Point(235, 146)
        Me.Pic6.Name = "Pic6"
        Me.Pic6.Size = New System.Drawing.Size(100, 100)
        Me.Pic6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic6.TabIndex = 7
        Me.Pic6.TabStop = False
        '
        'Pic7
        '
        Me.Pic7.Image = Global.schiebespiel_2026.My.Resources.Resources.stein_7
        Me.Pic7.Location = New System.Drawing.Point(25, 250)
        Me.Pic7.Name = "Pic7"
        Me.Pic7.Size = New System.Drawing.Size(100, 100)
        Me.Pic7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic7.TabIndex = 8
        Me.Pic7.TabStop = False
        '
        'Pic8
        '
        Me.Pic8.Image = Global.schiebespiel_2026.My.Resources.Resources.stein_8
        Me.Pic8.Location = New System.Drawing.Point(130, 251)
        Me.Pic8.Name = "Pic8"
        Me.Pic8.Size = New System.Drawing.Size(100, 100)
        Me.Pic8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic8.TabIndex = 9
        Me.Pic8.TabStop = False
        '
        'CmdNeuesSpiel
        '
        Me.CmdNeuesSpiel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdNeuesSpiel.ForeColor = System.Drawing.Color.Green
        Me.CmdNeuesSpiel.Location = New System.Drawing.Point(12, 452)
        Me.CmdNeuesSpiel.Name = "CmdNeuesSpiel"
        Me.CmdNeuesSpiel.Size = New System.Drawing.Size(155, 52)
        Me.CmdNeuesSpiel.TabIndex = 10
        Me.CmdNeuesSpiel.Text = "CmdNeuesSpiel"
        Me.CmdNeuesSpiel.UseVisualStyleBackColor = True
        '
        'CmdBeenden
        '
        Me.CmdBeenden.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdBeenden.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CmdBeenden.Location = New System.Drawing.Point(16, 510)
        Me.CmdBeenden.Name = "CmdBeenden"
        Me.CmdBeenden.Size = New System.Drawing.Size(151, 50)
        Me.CmdBeenden.TabIndex = 11
        Me.CmdBeenden.Text = "CmdBeenden"
        Me.CmdBeenden.UseVisualStyleBackColor = True
        '
        'LblInfo
        '
        Me.LblInfo.AutoSize = True
        Me.LblInfo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInfo.ForeColor = System.Drawing.Color.DarkGreen
        Me.LblInfo.Location = New System.Drawing.Point(26, 367)
        Me.LblInfo.Name = "LblInfo"
        Me.LblInfo.Size = New System.Drawing.Size(62, 19)
        Me.LblInfo.TabIndex = 12
        Me.LblInfo.Text = "LblInfo"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(164, 421)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(123, 19)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Steine bewegt:"
        '
        'LblA
        '
        Me.LblA.AutoSize = True
        Me.LblA.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblA.ForeColor = System.Drawing.Color.Navy
        Me.LblA.Location = New System.Drawing.Point(284, 409)
        Me.LblA.Name = "LblA"
        Me.LblA.Size = New System.Drawing.Size(78, 34)
        Me.LblA.TabIndex = 14
        Me.LblA.Text = "LblA"
        '
        'LstPositionen
        '
        Me.LstPositionen.FormattingEnabled = True
        Me.LstPositionen.Location = New System.Drawing.Point(398, 40)
        Me.LstPositionen.Name = "LstPositionen"
        Me.LstPositionen.Size = New System.Drawing.Size(67, 202)
        Me.LstPositionen.TabIndex = 15
        '
        'PicAnleitung
        '
        Me.PicAnleitung.Image = Global.schiebespiel_2026.My.Resources.Resources.sky_oval_transparent
        Me.PicAnleitung.Location = New System.Drawing.Point(215, 457)
        Me.PicAnleitung.Name = "PicAnleitung"
        Me.PicAnleitung.Size = New System.Drawing.Size(110, 103)
        Me.PicAnleitung.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicAnleitung.TabIndex = 16
        Me.PicAnleitung.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(355, 578)
        Me.Controls.Add(Me.PicAnleitung)
        Me.Controls.Add(Me.LstPositionen)
        Me.Controls.Add(Me.LblA)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblInfo)
        Me.Controls.Add(Me.CmdBeenden)
        Me.Controls.Add(Me.CmdNeuesSpiel)
        Me.Controls.Add(Me.Pic8)
        Me.Controls.Add(Me.Pic7)
        Me.Controls.Add(Me.Pic6)
        Me.Controls.Add(Me.Pic5)
        Me.Controls.Add(Me.Pic4)
        Me.Controls.Add(Me.Pic3)
        Me.Controls.Add(Me.Pic2)
        Me.Controls.Add(Me.Pic1)
        Me.Controls.Add(Me.Pic0)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        CType(Me.Pic0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAnleitung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Pic0 As PictureBox
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents MnuSpiel As ToolStripMenuItem
    Friend WithEvents Pic1 As PictureBox
    Friend WithEvents Pic2 As PictureBox
    Friend WithEvents Pic3 As PictureBox
    Friend WithEvents Pic4 As PictureBox
    Friend WithEvents Pic5 As PictureBox
    Friend WithEvents Pic6 As PictureBox
    Friend WithEvents Pic7 As PictureBox
    Friend WithEvents Pic8 As PictureBox
    Friend WithEvents CmdNeuesSpiel As Button
    Friend WithEvents CmdBeenden As Button
    Friend WithEvents LblInfo As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents LblA As Label
    Friend WithEvents LstPositionen As ListBox
    Friend WithEvents PicAnleitung As PictureBox
    Friend WithEvents MnuSpielNeues As ToolStripMenuItem
    Friend WithEvents MnuSpielBeenden As ToolStripMenuItem
    Friend WithEvents MnuInfo As ToolStripMenuItem
    Friend WithEvents MnuInfoAllgemein As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents MnuInfoSpielanleitung As ToolStripMenuItem
End Class
