<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Me.Pic0 = New System.Windows.Forms.PictureBox()
        Me.Pic1 = New System.Windows.Forms.PictureBox()
        Me.Pic2 = New System.Windows.Forms.PictureBox()
        Me.Pic3 = New System.Windows.Forms.PictureBox()
        Me.Pic4 = New System.Windows.Forms.PictureBox()
        Me.Pic5 = New System.Windows.Forms.PictureBox()
        Me.Pic6 = New System.Windows.Forms.PictureBox()
        Me.Pic7 = New System.Windows.Forms.PictureBox()
        Me.Pic8 = New System.Windows.Forms.PictureBox()
        Me.Pic9 = New System.Windows.Forms.PictureBox()
        Me.Pic10 = New System.Windows.Forms.PictureBox()
        Me.Pic11 = New System.Windows.Forms.PictureBox()
        Me.Pic12 = New System.Windows.Forms.PictureBox()
        Me.Pic13 = New System.Windows.Forms.PictureBox()
        Me.Pic14 = New System.Windows.Forms.PictureBox()
        Me.Pic15 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MnuSpiel = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSpiel_Neu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuSpiel_beenden = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSound = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSound_An = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSound_Aus = New System.Windows.Forms.ToolStripMenuItem()
        Me.LblInfo = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblVersuch = New System.Windows.Forms.Label()
        Me.CmdNeu = New System.Windows.Forms.Button()
        Me.CmdVorschau = New System.Windows.Forms.Button()
        Me.CmdEnde = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.Pic0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Pic0
        '
        Me.Pic0.Location = New System.Drawing.Point(20, 40)
        Me.Pic0.Name = "Pic0"
        Me.Pic0.Size = New System.Drawing.Size(100, 70)
        Me.Pic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic0.TabIndex = 10
        Me.Pic0.TabStop = False
        '
        'Pic1
        '
        Me.Pic1.Location = New System.Drawing.Point(126, 40)
        Me.Pic1.Name = "Pic1"
        Me.Pic1.Size = New System.Drawing.Size(100, 70)
        Me.Pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic1.TabIndex = 11
        Me.Pic1.TabStop = False
        '
        'Pic2
        '
        Me.Pic2.Location = New System.Drawing.Point(232, 40)
        Me.Pic2.Name = "Pic2"
        Me.Pic2.Size = New System.Drawing.Size(100, 70)
        Me.Pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic2.TabIndex = 12
        Me.Pic2.TabStop = False
        '
        'Pic3
        '
        Me.Pic3.Location = New System.Drawing.Point(338, 40)
        Me.Pic3.Name = "Pic3"
        Me.Pic3.Size = New System.Drawing.Size(100, 70)
        Me.Pic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic3.TabIndex = 13
        Me.Pic3.TabStop = False
        '
        'Pic4
        '
        Me.Pic4.Location = New System.Drawing.Point(20, 116)
        Me.Pic4.Name = "Pic4"
        Me.Pic4.Size = New System.Drawing.Size(100, 70)
        Me.Pic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic4.TabIndex = 14
        Me.Pic4.TabStop = False
        '
        'Pic5
        '
        Me.Pic5.Location = New System.Drawing.Point(126, 116)
        Me.Pic5.Name = "Pic5"
        Me.Pic5.Size = New System.Drawing.Size(100, 70)
        Me.Pic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic5.TabIndex = 15
        Me.Pic5.TabStop = False
        '
        'Pic6
        '
        Me.Pic6.Location = New System.Drawing.Point(232, 116)
        Me.Pic6.Name = "Pic6"
        Me.Pic6.Size = New System.Drawing.Size(100, 70)
        Me.Pic6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic6.TabIndex = 16
        Me.Pic6.TabStop = False
        '
        'Pic7
        '
        Me.Pic7.Location = New System.Drawing.Point(338, 116)
        Me.Pic7.Name = "Pic7"
        Me.Pic7.Size = New System.Drawing.Size(100, 70)
        Me.Pic7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic7.TabIndex = 17
        Me.Pic7.TabStop = False
        '
        'Pic8
        '
        Me.Pic8.Location = New System.Drawing.Point(20, 192)
        Me.Pic8.Name = "Pic8"
        Me.Pic8.Size = New System.Drawing.Size(100, 70)
        Me.Pic8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic8.TabIndex = 18
        Me.Pic8.TabStop = False
        '
        'Pic9
        '
        Me.Pic9.Location = New System.Drawing.Point(126, 192)
        Me.Pic9.Name = "Pic9"
        Me.Pic9.Size = New System.Drawing.Size(100, 70)
        Me.Pic9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic9.TabIndex = 19
        Me.Pic9.TabStop = False
        '
        'Pic10
        '
        Me.Pic10.Location = New System.Drawing.Point(232, 192)
        Me.Pic10.Name = "Pic10"
        Me.Pic10.Size = New System.Drawing.Size(100, 70)
        Me.Pic10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic10.TabIndex = 20
        Me.Pic10.TabStop = False
        '
        'Pic11
        '
        Me.Pic11.Location = New System.Drawing.Point(338, 192)
        Me.Pic11.Name = "Pic11"
        Me.Pic11.Size = New System.Drawing.Size(100, 70)
        Me.Pic11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic11.TabIndex = 21
        Me.Pic11.TabStop = False
        '
        'Pic12
        '
        Me.Pic12.Location = New System.Drawing.Point(20, 268)
        Me.Pic12.Name = "Pic12"
        Me.Pic12.Size = New System.Drawing.Size(100, 70)
        Me.Pic12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic12.TabIndex = 22
        Me.Pic12.TabStop = False
        '
        'Pic13
        '
        Me.Pic13.Location = New System.Drawing.Point(126, 268)
        Me.Pic13.Name = "Pic13"
        Me.Pic13.Size = New System.Drawing.Size(100, 70)
        Me.Pic13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic13.TabIndex = 23
        Me.Pic13.TabStop = False
        '
        'Pic14
        '
        Me.Pic14.Location = New System.Drawing.Point(232, 268)
        Me.Pic14.Name = "Pic14"
        Me.Pic14.Size = New System.Drawing.Size(100, 70)
        Me.Pic14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic14.TabIndex = 24
        Me.Pic14.TabStop = False
        '
        'Pic15
        '
        Me.Pic15.Location = New System.Drawing.Point(338, 268)
        Me.Pic15.Name = "Pic15"
        Me.Pic15.Size = New System.Drawing.Size(100, 70)
        Me.Pic15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic15.TabIndex = 25
        Me.Pic15.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuSpiel, Me.MnuSound})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(465, 26)
        Me.MenuStrip1.TabIndex = 30
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MnuSpiel
        '
        Me.MnuSpiel.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuSpiel_Neu, Me.ToolStripSeparator1, Me.MnuSpiel_beenden})
        Me.MnuSpiel.Name = "MnuSpiel"
        Me.MnuSpiel.Size = New System.Drawing.Size(56, 22)
        Me.MnuSpiel.Text = "&Spiel"
        '
        'MnuSpiel_Neu
        '
        Me.MnuSpiel_Neu.Name = "MnuSpiel_Neu"
        Me.MnuSpiel_Neu.Size = New System.Drawing.Size(200, 22)
        Me.MnuSpiel_Neu.Text = "&Neues Spiel"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(197, 6)
        '
        'MnuSpiel_beenden
        '
        Me.MnuSpiel_beenden.Name = "MnuSpiel_beenden"
        Me.MnuSpiel_beenden.Size = New System.Drawing.Size(200, 22)
        Me.MnuSpiel_beenden.Text = "B&eenden"
        '
        'MnuSound
        '
        Me.MnuSound.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuSound_An, Me.MnuSound_Aus})
        Me.MnuSound.Name = "MnuSound"
        Me.MnuSound.Size = New System.Drawing.Size(65, 22)
        Me.MnuSound.Text = "S&ound"
        '
        'MnuSound_An
        '
        Me.MnuSound_An.Checked = True
        Me.MnuSound_An.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MnuSound_An.Name = "MnuSound_An"
        Me.MnuSound_An.Size = New System.Drawing.Size(150, 22)
        Me.MnuSound_An.Text = "Sound &an"
        '
        'MnuSound_Aus
        '
        Me.MnuSound_Aus.Name = "MnuSound_Aus"
        Me.MnuSound_Aus.Size = New System.Drawing.Size(150, 22)
        Me.MnuSound_Aus.Text = "Sound a&us"
        '
        'LblInfo
        '
        Me.LblInfo.AutoSize = True
        Me.LblInfo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInfo.ForeColor = System.Drawing.Color.Blue
        Me.LblInfo.Location = New System.Drawing.Point(17, 350)
        Me.LblInfo.Name = "LblInfo"
        Me.LblInfo.Size = New System.Drawing.Size(62, 19)
        Me.LblInfo.TabIndex = 4
        Me.LblInfo.Text = "LblInfo"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(300, 350)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 18)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Versuche:"
        '
        'LblVersuch
        '
        Me.LblVersuch.AutoSize = True
        Me.LblVersuch.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVersuch.Location = New System.Drawing.Point(395, 350)
        Me.LblVersuch.Name = "LblVersuch"
        Me.LblVersuch.Size = New System.Drawing.Size(18, 19)
        Me.LblVersuch.TabIndex = 6
        Me.LblVersuch.Text = "0"
        '
        'CmdNeu
        '
        Me.CmdNeu.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdNeu.Location = New System.Drawing.Point(20, 405)
        Me.CmdNeu.Name = "CmdNeu"
        Me.CmdNeu.Size = New System.Drawing.Size(135, 43)
        Me.CmdNeu.TabIndex = 0
        Me.CmdNeu.Text = "CmdNeu"
        Me.CmdNeu.UseVisualStyleBackColor = True
        '
        'CmdVorschau
        '
        Me.CmdVorschau.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdVorschau.Location = New System.Drawing.Point(165, 405)
        Me.CmdVorschau.Name = "CmdVorschau"
        Me.CmdVorschau.Size = New System.Drawing.Size(135, 43)
        Me.CmdVorschau.TabIndex = 1
        Me.CmdVorschau.Text = "CmdVorschau"
        Me.CmdVorschau.UseVisualStyleBackColor = True
        '
        'CmdEnde
        '
        Me.CmdEnde.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdEnde.Location = New System.Drawing.Point(310, 405)
        Me.CmdEnde.Name = "CmdEnde"
        Me.CmdEnde.Size = New System.Drawing.Size(135, 43)
        Me.CmdEnde.TabIndex = 2
        Me.CmdEnde.Text = "CmdEnde"
        Me.CmdEnde.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(465, 465)
        Me.Controls.Add(Me.CmdEnde)
        Me.Controls.Add(Me.CmdVorschau)
        Me.Controls.Add(Me.CmdNeu)
        Me.Controls.Add(Me.LblVersuch)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblInfo)
        Me.Controls.Add(Me.Pic15)
        Me.Controls.Add(Me.Pic14)
        Me.Controls.Add(Me.Pic13)
        Me.Controls.Add(Me.Pic12)
        Me.Controls.Add(Me.Pic11)
        Me.Controls.Add(Me.Pic10)
        Me.Controls.Add(Me.Pic9)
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
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        CType(Me.Pic0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Pic0 As PictureBox
    Friend WithEvents Pic1 As PictureBox
    Friend WithEvents Pic2 As PictureBox
    Friend WithEvents Pic3 As PictureBox
    Friend WithEvents Pic4 As PictureBox
    Friend WithEvents Pic5 As PictureBox
    Friend WithEvents Pic6 As PictureBox
    Friend WithEvents Pic7 As PictureBox
    Friend WithEvents Pic8 As PictureBox
    Friend WithEvents Pic9 As PictureBox
    Friend WithEvents Pic10 As PictureBox
    Friend WithEvents Pic11 As PictureBox
    Friend WithEvents Pic12 As PictureBox
    Friend WithEvents Pic13 As PictureBox
    Friend WithEvents Pic14 As PictureBox
    Friend WithEvents Pic15 As PictureBox
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents MnuSpiel As ToolStripMenuItem
    Friend WithEvents MnuSpiel_Neu As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents MnuSpiel_beenden As ToolStripMenuItem
    Friend WithEvents MnuSound As ToolStripMenuItem
    Friend WithEvents MnuSound_An As ToolStripMenuItem
    Friend WithEvents MnuSound_Aus As ToolStripMenuItem
    Friend WithEvents LblInfo As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents LblVersuch As Label
    Friend WithEvents CmdNeu As Button
    Friend WithEvents CmdVorschau As Button
    Friend WithEvents CmdEnde As Button
    Friend WithEvents Timer1 As Timer
End Class
