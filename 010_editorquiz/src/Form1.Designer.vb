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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TxtA0 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.TxtA4 = New System.Windows.Forms.TextBox()
        Me.TxtA3 = New System.Windows.Forms.TextBox()
        Me.TxtA2 = New System.Windows.Forms.TextBox()
        Me.TxtA1 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CmdBearbeiten = New System.Windows.Forms.Button()
        Me.CmdLoeschen = New System.Windows.Forms.Button()
        Me.LblList = New System.Windows.Forms.Label()
        Me.LstAlleFragen = New System.Windows.Forms.ListBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MnuDatei = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuDatei_neu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuDatei_Open = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuDatei_Suchen = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuDatei_Speichern = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuDatei_Beenden = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuInfo_Anleitung = New System.Windows.Forms.ToolStripMenuItem()
        Me.CmdAlt = New System.Windows.Forms.Button()
        Me.CmdNeu = New System.Windows.Forms.Button()
        Me.CmdSuchen = New System.Windows.Forms.Button()
        Me.CmdSpeichern = New System.Windows.Forms.Button()
        Me.LblInfo = New System.Windows.Forms.Label()
        Me.LblPfad = New System.Windows.Forms.Label()
        Me.CmdEnde = New System.Windows.Forms.Button()
        Me.RadioButton0 = New System.Windows.Forms.RadioButton()
        Me.TxtA5 = New System.Windows.Forms.TextBox()
        Me.CmdOK = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TxtA0)
        Me.GroupBox1.Location = New System.Drawing.Point(28, 51)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(702, 149)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'TxtA0
        '
        Me.TxtA0.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtA0.Location = New System.Drawing.Point(13, 28)
        Me.TxtA0.Multiline = True
        Me.TxtA0.Name = "TxtA0"
        Me.TxtA0.Size = New System.Drawing.Size(665, 98)
        Me.TxtA0.TabIndex = 4
        Me.TxtA0.Text = "TxtA0"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Controls.Add(Me.RadioButton3)
        Me.GroupBox2.Controls.Add(Me.RadioButton2)
        Me.GroupBox2.Controls.Add(Me.RadioButton1)
        Me.GroupBox2.Controls.Add(Me.TxtA4)
        Me.GroupBox2.Controls.Add(Me.TxtA3)
        Me.GroupBox2.Controls.Add(Me.TxtA2)
        Me.GroupBox2.Controls.Add(Me.TxtA1)
        Me.GroupBox2.Location = New System.Drawing.Point(41, 276)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(680, 232)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(20, 191)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(39, 26)
        Me.RadioButton4.TabIndex = 5
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "4"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(20, 146)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(39, 26)
        Me.RadioButton3.TabIndex = 6
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "3"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(20, 91)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(39, 26)
        Me.RadioButton2.TabIndex = 5
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(20, 42)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(39, 26)
        Me.RadioButton1.TabIndex = 4
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'TxtA4
        '
        Me.TxtA4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtA4.Location = New System.Drawing.Point(72, 187)
        Me.TxtA4.Name = "TxtA4"
        Me.TxtA4.Size = New System.Drawing.Size(584, 26)
        Me.TxtA4.TabIndex = 8
        Me.TxtA4.Text = "TxtA4"
        '
        'TxtA3
        '
        Me.TxtA3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtA3.Location = New System.Drawing.Point(72, 142)
        Me.TxtA3.Name = "TxtA3"
        Me.TxtA3.Size = New System.Drawing.Size(584, 26)
        Me.TxtA3.TabIndex = 7
        Me.TxtA3.Text = "TxtA3"
        '
        'TxtA2
        '
        Me.TxtA2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtA2.Location = New System.Drawing.Point(72, 90)
        Me.TxtA2.Name = "TxtA2"
        Me.TxtA2.Size = New System.Drawing.Size(584, 26)
        Me.TxtA2.TabIndex = 6
        Me.TxtA2.Text = "TxtA2"
        '
        'TxtA1
        '
        Me.TxtA1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtA1.Location = New System.Drawing.Point(72, 42)
        Me.TxtA1.Name = "TxtA1"
        Me.TxtA1.Size = New System.Drawing.Size(584, 26)
        Me.TxtA1.TabIndex = 5
        Me.TxtA1.Text = "TxtA1"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CmdBearbeiten)
        Me.GroupBox3.Controls.Add(Me.CmdLoeschen)
        Me.GroupBox3.Controls.Add(Me.LblList)
        Me.GroupBox3.Controls.Add(Me.LstAlleFragen)
        Me.GroupBox3.Location = New System.Drawing.Point(750, 51)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(316, 369)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        '
        'CmdBearbeiten
        '
        Me.CmdBearbeiten.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdBearbeiten.Location = New System.Drawing.Point(14, 306)
        Me.CmdBearbeiten.Name = "CmdBearbeiten"
        Me.CmdBearbeiten.Size = New System.Drawing.Size(292, 49)
        Me.CmdBearbeiten.TabIndex = 8
        Me.CmdBearbeiten.Text = "CmdBeareiten"
        Me.CmdBearbeiten.UseVisualStyleBackColor = True
        '
        'CmdLoeschen
        '
        Me.CmdLoeschen.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdLoeschen.Location = New System.Drawing.Point(14, 251)
        Me.CmdLoeschen.Name = "CmdLoeschen"
        Me.CmdLoeschen.Size = New System.Drawing.Size(292, 49)
        Me.CmdLoeschen.TabIndex = 7
        Me.CmdLoeschen.Text = "CmdLoeschen"
        Me.CmdLoeschen.UseVisualStyleBackColor = True
        '
        'LblList
        '
        Me.LblList.AutoSize = True
        Me.LblList.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblList.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblList.Location = New System.Drawing.Point(14, 195)
        Me.LblList.Name = "LblList"
        Me.LblList.Size = New System.Drawing.Size(61, 19)
        Me.LblList.TabIndex = 6
        Me.LblList.Text = "LblList"
        '
        'LstAlleFragen
        '
        Me.LstAlleFragen.FormattingEnabled = True
        Me.LstAlleFragen.Location = New System.Drawing.Point(14, 31)
        Me.LstAlleFragen.Name = "LstAlleFragen"
        Me.LstAlleFragen.Size = New System.Drawing.Size(294, 148)
        Me.LstAlleFragen.TabIndex = 0
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuDatei, Me.MnuInfo})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1085, 26)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MnuDatei
        '
        Me.MnuDatei.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuDatei_neu, Me.ToolStripSeparator1, Me.MnuDatei_Open, Me.MnuDatei_Suchen, Me.MnuDatei_Speichern, Me.ToolStripSeparator3, Me.MnuDatei_Beenden})
        Me.MnuDatei.Name = "MnuDatei"
        Me.MnuDatei.Size = New System.Drawing.Size(58, 22)
        Me.MnuDatei.Text = "&Datei"
        '
        'MnuDatei_neu
        '
        Me.MnuDatei_neu.Name = "MnuDatei_neu"
        Me.MnuDatei_neu.Size = New System.Drawing.Size(242, 22)
        Me.MnuDatei_neu.Text = "&Neuer Katalog"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(239, 6)
        '
        'MnuDatei_Open
        '
        Me.MnuDatei_Open.Name = "MnuDatei_Open"
        Me.MnuDatei_Open.Size = New System.Drawing.Size(242, 22)
        Me.MnuDatei_Open.Text = "Katalog öffnen..."
        '
        'MnuDatei_Suchen
        '
        Me.MnuDatei_Suchen.Name = "MnuDatei_Suchen"
        Me.MnuDatei_Suchen.Size = New System.Drawing.Size(242, 22)
        Me.MnuDatei_Suchen.Text = "Katalog &suchen..."
        '
        'MnuDatei_Speichern
        '
        Me.MnuDatei_Speichern.Name = "MnuDatei_Speichern"
        Me.MnuDatei_Speichern.Size = New System.Drawing.Size(242, 22)
        Me.MnuDatei_Speichern.Text = "Katalo speichern &unter..."
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(239, 6)
        '
        'MnuDatei_Beenden
        '
        Me.MnuDatei_Beenden.Name = "MnuDatei_Beenden"
        Me.MnuDatei_Beenden.Size = New System.Drawing.Size(242, 22)
        Me.MnuDatei_Beenden.Text = "B&eenden"
        '
        'MnuInfo
        '
        Me.MnuInfo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuInfo_Anleitung})
        Me.MnuInfo.Name = "MnuInfo"
        Me.MnuInfo.Size = New System.Drawing.Size(113, 22)
        Me.MnuInfo.Text = "&Informationen"
        '
        'MnuInfo_Anleitung
        '
        Me.MnuInfo_Anleitung.Name = "MnuInfo_Anleitung"
        Me.MnuInfo_Anleitung.Size = New System.Drawing.Size(140, 22)
        Me.MnuInfo_Anleitung.Text = "&Anleitung"
        '
        'CmdAlt
        '
        Me.CmdAlt.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAlt.Location = New System.Drawing.Point(44, 520)
        Me.CmdAlt.Name = "CmdAlt"
        Me.CmdAlt.Size = New System.Drawing.Size(150, 49)
        Me.CmdAlt.TabIndex = 0
        Me.CmdAlt.Text = "CmdAlt"
        Me.CmdAlt.UseVisualStyleBackColor = True
        '
        'CmdNeu
        '
        Me.CmdNeu.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdNeu.Location = New System.Drawing.Point(200, 520)
        Me.CmdNeu.Name = "CmdNeu"
        Me.CmdNeu.Size = New System.Drawing.Size(150, 49)
        Me.CmdNeu.TabIndex = 1
        Me.CmdNeu.Text = "CmdNeu"
        Me.CmdNeu.UseVisualStyleBackColor = True
        '
        'CmdSuchen
        '
        Me.CmdSuchen.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSuchen.Location = New System.Drawing.Point(356, 520)
        Me.CmdSuchen.Name = "CmdSuchen"
        Me.CmdSuchen.Size = New System.Drawing.Size(150, 49)
        Me.CmdSuchen.TabIndex = 2
        Me.CmdSuchen.Text = "CmdSuchen"
        Me.CmdSuchen.UseVisualStyleBackColor = True
        '
        'CmdSpeichern
        '
        Me.CmdSpeichern.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSpeichern.Location = New System.Drawing.Point(512, 520)
        Me.CmdSpeichern.Name = "CmdSpeichern"
        Me.CmdSpeichern.Size = New System.Drawing.Size(150, 49)
        Me.CmdSpeichern.TabIndex = 3
        Me.CmdSpeichern.Text = "CmdSpeichern"
        Me.CmdSpeichern.UseVisualStyleBackColor = True
        '
        'LblInfo
        '
        Me.LblInfo.AutoSize = True
        Me.LblInfo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInfo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblInfo.Location = New System.Drawing.Point(41, 205)
        Me.LblInfo.Name = "LblInfo"
        Me.LblInfo.Size = New System.Drawing.Size(62, 19)
        Me.LblInfo.TabIndex = 4
        Me.LblInfo.Text = "LblInfo"
        '
        'LblPfad
        '
        Me.LblPfad.AutoSize = True
        Me.LblPfad.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPfad.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblPfad.Location = New System.Drawing.Point(44, 584)
        Me.LblPfad.Name = "LblPfad"
        Me.LblPfad.Size = New System.Drawing.Size(68, 19)
        Me.LblPfad.TabIndex = 5
        Me.LblPfad.Text = "LblPfad"
        '
        'CmdEnde
        '
        Me.CmdEnde.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdEnde.Location = New System.Drawing.Point(791, 520)
        Me.CmdEnde.Name = "CmdEnde"
        Me.CmdEnde.Size = New System.Drawing.Size(150, 49)
        Me.CmdEnde.TabIndex = 6
        Me.CmdEnde.Text = "CmdEnde"
        Me.CmdEnde.UseVisualStyleBackColor = True
        '
        'RadioButton0
        '
        Me.RadioButton0.AutoSize = True
        Me.RadioButton0.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton0.Location = New System.Drawing.Point(1133, 40)
        Me.RadioButton0.Name = "RadioButton0"
        Me.RadioButton0.Size = New System.Drawing.Size(39, 26)
        Me.RadioButton0.TabIndex = 8
        Me.RadioButton0.TabStop = True
        Me.RadioButton0.Text = "0"
        Me.RadioButton0.UseVisualStyleBackColor = True
        '
        'TxtA5
        '
        Me.TxtA5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtA5.Location = New System.Drawing.Point(959, 469)
        Me.TxtA5.Name = "TxtA5"
        Me.TxtA5.Size = New System.Drawing.Size(40, 26)
        Me.TxtA5.TabIndex = 9
        Me.TxtA5.Text = "TxtA5"
        '
        'CmdOK
        '
        Me.CmdOK.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdOK.Location = New System.Drawing.Point(556, 216)
        Me.CmdOK.Name = "CmdOK"
        Me.CmdOK.Size = New System.Drawing.Size(150, 49)
        Me.CmdOK.TabIndex = 10
        Me.CmdOK.Text = "CmdOK"
        Me.CmdOK.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1085, 628)
        Me.Controls.Add(Me.CmdOK)
        Me.Controls.Add(Me.TxtA5)
        Me.Controls.Add(Me.RadioButton0)
        Me.Controls.Add(Me.CmdEnde)
        Me.Controls.Add(Me.LblPfad)
        Me.Controls.Add(Me.LblInfo)
        Me.Controls.Add(Me.CmdSpeichern)
        Me.Controls.Add(Me.CmdSuchen)
        Me.Controls.Add(Me.CmdNeu)
        Me.Controls.Add(Me.CmdAlt)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TxtA0 As TextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents TxtA4 As TextBox
    Friend WithEvents TxtA3 As TextBox
    Friend WithEvents TxtA2 As TextBox
    Friend WithEvents TxtA1 As TextBox
    Friend WithEvents RadioButton4 As RadioButton
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents LstAlleFragen As ListBox
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents MnuDatei As ToolStripMenuItem
    Friend WithEvents MnuDatei_neu As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents MnuDatei_Open As ToolStripMenuItem
    Friend WithEvents CmdAlt As Button
    Friend WithEvents CmdNeu As Button
    Friend WithEvents CmdSuchen As Button
    Friend WithEvents CmdSpeichern As Button
    Friend WithEvents LblInfo As Label
    Friend WithEvents CmdBearbeiten As Button
    Friend WithEvents CmdLoeschen As Button
    Friend WithEvents LblList As Label
    Friend WithEvents LblPfad As Label
    Friend WithEvents CmdEnde As Button
    Friend WithEvents MnuDatei_Suchen As ToolStripMenuItem
    Friend WithEvents MnuDatei_Speichern As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents MnuDatei_Beenden As ToolStripMenuItem
    Friend WithEvents RadioButton0 As RadioButton
    Friend WithEvents MnuInfo As ToolStripMenuItem
    Friend WithEvents MnuInfo_Anleitung As ToolStripMenuItem
    Friend WithEvents TxtA5 As System.Windows.Forms.TextBox
    Friend WithEvents CmdOK As System.Windows.Forms.Button
End Class
