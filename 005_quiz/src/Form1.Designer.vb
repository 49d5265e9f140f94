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
        MenuStrip1 = New MenuStrip()
        MnuSpiel = New ToolStripMenuItem()
        MnuSpiel_Frage = New ToolStripMenuItem()
        ToolStripSeparator3 = New ToolStripSeparator()
        MnuSpiel_Neu = New ToolStripMenuItem()
        ToolStripSeparator4 = New ToolStripSeparator()
        MnuSpiel_Ende = New ToolStripMenuItem()
        MnuSound = New ToolStripMenuItem()
        MnuSound_An = New ToolStripMenuItem()
        MnuSound_Aus = New ToolStripMenuItem()
        MnuInfo = New ToolStripMenuItem()
        MnuInfo_Allgemein = New ToolStripMenuItem()
        ToolStripSeparator1 = New ToolStripSeparator()
        MnuInfo_Beste = New ToolStripMenuItem()
        ToolStripSeparator2 = New ToolStripSeparator()
        MnuInfo_Anleitung = New ToolStripMenuItem()
        GroupBox1 = New GroupBox()
        TxtA0 = New TextBox()
        GroupBox2 = New GroupBox()
        TxtA4 = New TextBox()
        TxtA3 = New TextBox()
        TxtA2 = New TextBox()
        TxtA1 = New TextBox()
        CmdA4 = New Button()
        CmdA3 = New Button()
        CmdA2 = New Button()
        CmdA1 = New Button()
        PictureBox1 = New PictureBox()
        Cmd0 = New Button()
        LstAlleFragen = New ListBox()
        TxtA5 = New TextBox()
        TxtAktuell = New TextBox()
        LblInfo = New Label()
        CmdFrage = New Button()
        CmdAusblenden = New Button()
        CmdEnde = New Button()
        Label1 = New Label()
        Label2 = New Label()
        LblPunkte = New Label()
        LblNr = New Label()
        MenuStrip1.SuspendLayout()
        GroupBox1.SuspendLayout()
        GroupBox2.SuspendLayout()
        CType(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' MenuStrip1
        ' 
        MenuStrip1.Font = New Font("Arial", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        MenuStrip1.Items.AddRange(New ToolStripItem() {MnuSpiel, MnuSound, MnuInfo})
        MenuStrip1.Location = New Point(0, 0)
        MenuStrip1.Name = "MenuStrip1"
        MenuStrip1.Size = New Size(805, 26)
        MenuStrip1.TabIndex = 0
        MenuStrip1.Text = "MenuStrip1"
        ' 
        ' MnuSpiel
        ' 
        MnuSpiel.DropDownItems.AddRange(New ToolStripItem() {MnuSpiel_Frage, ToolStripSeparator3, MnuSpiel_Neu, ToolStripSeparator4, MnuSpiel_Ende})
        MnuSpiel.Name = "MnuSpiel"
        MnuSpiel.Size = New Size(56, 22)
        MnuSpiel.Text = "&Spiel"
        ' 
        ' MnuSpiel_Frage
        ' 
        MnuSpiel_Frage.Name = "MnuSpiel_Frage"
        MnuSpiel_Frage.Size = New Size(293, 22)
        MnuSpiel_Frage.Text = "&Frage stellen"
        ' 
        ' ToolStripSeparator3
        ' 
        ToolStripSeparator3.Name = "ToolStripSeparator3"
        ToolStripSeparator3.Size = New Size(290, 6)
        ' 
        ' MnuSpiel_Neu
        ' 
        MnuSpiel_Neu.Name = "MnuSpiel_Neu"
        MnuSpiel_Neu.Size = New Size(293, 22)
        MnuSpiel_Neu.Text = "&Neues Spiel                  ALT + N"
        ' 
        ' ToolStripSeparator4
        ' 
        ToolStripSeparator4.Name = "ToolStripSeparator4"
        ToolStripSeparator4.Size = New Size(290, 6)
        ' 
        ' MnuSpiel_Ende
        ' 
        MnuSpiel_Ende.Name = "MnuSpiel_Ende"
        MnuSpiel_Ende.Size = New Size(293, 22)
        MnuSpiel_Ende.Text = "Spiel b&eeenden             ALT + E"
        ' 
        ' MnuSound
        ' 
        MnuSound.DropDownItems.AddRange(New ToolStripItem() {MnuSound_An, MnuSound_Aus})
        MnuSound.Name = "MnuSound"
        MnuSound.Size = New Size(65, 22)
        MnuSound.Text = "S&ound"
        ' 
        ' MnuSound_An
        ' 
        MnuSound_An.Checked = True
        MnuSound_An.CheckState = CheckState.Checked
        MnuSound_An.Name = "MnuSound_An"
        MnuSound_An.Size = New Size(150, 22)
        MnuSound_An.Text = "Sound a&n"
        ' 
        ' MnuSound_Aus
        ' 
        MnuSound_Aus.Name = "MnuSound_Aus"
        MnuSound_Aus.Size = New Size(150, 22)
        MnuSound_Aus.Text = "Sound a&us"
        ' 
        ' MnuInfo
        ' 
        MnuInfo.DropDownItems.AddRange(New ToolStripItem() {MnuInfo_Allgemein, ToolStripSeparator1, MnuInfo_Beste, ToolStripSeparator2, MnuInfo_Anleitung})
        MnuInfo.Name = "MnuInfo"
        MnuInfo.Size = New Size(113, 22)
        MnuInfo.Text = "&Informationen"
        ' 
        ' MnuInfo_Allgemein
        ' 
        MnuInfo_Allgemein.Name = "MnuInfo_Allgemein"
        MnuInfo_Allgemein.Size = New Size(233, 22)
        MnuInfo_Allgemein.Text = "All&gemeines..."
        ' 
        ' ToolStripSeparator1
        ' 
        ToolStripSeparator1.Name = "ToolStripSeparator1"
        ToolStripSeparator1.Size = New Size(230, 6)
        ' 
        ' MnuInfo_Beste
        ' 
        MnuInfo_Beste.Name = "MnuInfo_Beste"
        MnuInfo_Beste.Size = New Size(233, 22)
        MnuInfo_Beste.Text = "&Beste Spieler..."
        ' 
        ' ToolStripSeparator2
        ' 
        ToolStripSeparator2.Name = "ToolStripSeparator2"
        ToolStripSeparator2.Size = New Size(230, 6)
        ' 
        ' MnuInfo_Anleitung
        ' 
        MnuInfo_Anleitung.Name = "MnuInfo_Anleitung"
        MnuInfo_Anleitung.Size = New Size(233, 22)
        MnuInfo_Anleitung.Text = "S&pielanleitung...       F1"
        ' 
        ' GroupBox1
        ' 
        GroupBox1.Controls.Add(TxtA0)
        GroupBox1.Cursor = Cursors.SizeAll
        GroupBox1.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        GroupBox1.Location = New Point(38, 48)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New Size(537, 121)
        GroupBox1.TabIndex = 1
        GroupBox1.TabStop = False
        GroupBox1.Text = "GroupBox1"
        ' 
        ' TxtA0
        ' 
        TxtA0.Font = New Font("Arial", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        TxtA0.Location = New Point(12, 30)
        TxtA0.Multiline = True
        TxtA0.Name = "TxtA0"
        TxtA0.Size = New Size(519, 85)
        TxtA0.TabIndex = 0
        TxtA0.Text = "TxtA0"
        ' 
        ' GroupBox2
        ' 
        GroupBox2.Controls.Add(TxtA4)
        GroupBox2.Controls.Add(TxtA3)
        GroupBox2.Controls.Add(TxtA2)
        GroupBox2.Controls.Add(TxtA1)
        GroupBox2.Controls.Add(CmdA4)
        GroupBox2.Controls.Add(CmdA3)
        GroupBox2.Controls.Add(CmdA2)
        GroupBox2.Controls.Add(CmdA1)
        GroupBox2.Cursor = Cursors.SizeAll
        GroupBox2.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        GroupBox2.Location = New Point(38, 186)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New Size(736, 234)
        GroupBox2.TabIndex = 2
        GroupBox2.TabStop = False
        GroupBox2.Text = "GroupBox2"
        ' 
        ' TxtA4
        ' 
        TxtA4.Font = New Font("Arial", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        TxtA4.Location = New Point(112, 189)
        TxtA4.Name = "TxtA4"
        TxtA4.Size = New Size(606, 29)
        TxtA4.TabIndex = 8
        TxtA4.Text = "TxtA4"
        ' 
        ' TxtA3
        ' 
        TxtA3.Font = New Font("Arial", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        TxtA3.Location = New Point(112, 139)
        TxtA3.Name = "TxtA3"
        TxtA3.Size = New Size(606, 29)
        TxtA3.TabIndex = 7
        TxtA3.Text = "TxtA3"
        ' 
        ' TxtA2
        ' 
        TxtA2.Font = New Font("Arial", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        TxtA2.Location = New Point(112, 86)
        TxtA2.Name = "TxtA2"
        TxtA2.Size = New Size(606, 29)
        TxtA2.TabIndex = 6
        TxtA2.Text = "TxtA2"
        ' 
        ' TxtA1
        ' 
        TxtA1.Font = New Font("Arial", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        TxtA1.Location = New Point(112, 37)
        TxtA1.Name = "TxtA1"
        TxtA1.Size = New Size(606, 29)
        TxtA1.TabIndex = 5
        TxtA1.Text = "TxtA1"
        ' 
        ' CmdA4
        ' 
        CmdA4.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdA4.Location = New Point(21, 186)
        CmdA4.Name = "CmdA4"
        CmdA4.Size = New Size(75, 32)
        CmdA4.TabIndex = 4
        CmdA4.Text = "CmdA4"
        CmdA4.UseVisualStyleBackColor = True
        ' 
        ' CmdA3
        ' 
        CmdA3.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdA3.Location = New Point(21, 136)
        CmdA3.Name = "CmdA3"
        CmdA3.Size = New Size(75, 32)
        CmdA3.TabIndex = 3
        CmdA3.Text = "CmdA3"
        CmdA3.UseVisualStyleBackColor = True
        ' 
        ' CmdA2
        ' 
        CmdA2.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdA2.Location = New Point(21, 85)
        CmdA2.Name = "CmdA2"
        CmdA2.Size = New Size(75, 32)
        CmdA2.TabIndex = 2
        CmdA2.Text = "CmdA2"
        CmdA2.UseVisualStyleBackColor = True
        ' 
        ' CmdA1
        ' 
        CmdA1.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdA1.Location = New Point(21, 37)
        CmdA1.Name = "CmdA1"
        CmdA1.Size = New Size(75, 32)
        CmdA1.TabIndex = 1
        CmdA1.Text = "CmdA1"
        CmdA1.UseVisualStyleBackColor = True
        ' 
        ' PictureBox1
        ' 
        PictureBox1.Image = My.Resources.Resources.sky_oval_transparent
        PictureBox1.Location = New Point(603, 41)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(159, 128)
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox1.TabIndex = 3
        PictureBox1.TabStop = False
        ' 
        ' Cmd0
        ' 
        Cmd0.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Cmd0.Location = New Point(942, 446)
        Cmd0.Name = "Cmd0"
        Cmd0.Size = New Size(75, 32)
        Cmd0.TabIndex = 0
        Cmd0.Text = "Cmd0"
        Cmd0.UseVisualStyleBackColor = True
        ' 
        ' LstAlleFragen
        ' 
        LstAlleFragen.FormattingEnabled = True
        LstAlleFragen.Location = New Point(835, 41)
        LstAlleFragen.Name = "LstAlleFragen"
        LstAlleFragen.Size = New Size(120, 238)
        LstAlleFragen.TabIndex = 4
        ' 
        ' TxtA5
        ' 
        TxtA5.Font = New Font("Arial", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        TxtA5.Location = New Point(850, 296)
        TxtA5.Name = "TxtA5"
        TxtA5.Size = New Size(217, 29)
        TxtA5.TabIndex = 9
        TxtA5.Text = "TxtA5"
        ' 
        ' TxtAktuell
        ' 
        TxtAktuell.Font = New Font("Arial", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        TxtAktuell.Location = New Point(846, 345)
        TxtAktuell.Name = "TxtAktuell"
        TxtAktuell.Size = New Size(221, 29)
        TxtAktuell.TabIndex = 10
        TxtAktuell.Text = "TxtAktuell"
        ' 
        ' LblInfo
        ' 
        LblInfo.AutoSize = True
        LblInfo.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblInfo.ForeColor = Color.Blue
        LblInfo.Location = New Point(38, 423)
        LblInfo.Name = "LblInfo"
        LblInfo.Size = New Size(62, 19)
        LblInfo.TabIndex = 11
        LblInfo.Text = "LblInfo"
        ' 
        ' CmdFrage
        ' 
        CmdFrage.Font = New Font("Arial", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdFrage.Location = New Point(38, 480)
        CmdFrage.Name = "CmdFrage"
        CmdFrage.Size = New Size(185, 64)
        CmdFrage.TabIndex = 0
        CmdFrage.Text = "CmdFrage"
        CmdFrage.UseVisualStyleBackColor = True
        ' 
        ' CmdAusblenden
        ' 
        CmdAusblenden.Font = New Font("Arial", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdAusblenden.Location = New Point(238, 479)
        CmdAusblenden.Name = "CmdAusblenden"
        CmdAusblenden.Size = New Size(190, 65)
        CmdAusblenden.TabIndex = 12
        CmdAusblenden.Text = "CmdAusblenden"
        CmdAusblenden.UseVisualStyleBackColor = True
        ' 
        ' CmdEnde
        ' 
        CmdEnde.Font = New Font("Arial", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdEnde.Location = New Point(445, 480)
        CmdEnde.Name = "CmdEnde"
        CmdEnde.Size = New Size(197, 64)
        CmdEnde.TabIndex = 13
        CmdEnde.Text = "CmdEnde"
        CmdEnde.UseVisualStyleBackColor = True
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label1.Location = New Point(658, 503)
        Label1.Name = "Label1"
        Label1.Size = New Size(59, 19)
        Label1.TabIndex = 14
        Label1.Text = "Frage:"
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label2.Location = New Point(648, 468)
        Label2.Name = "Label2"
        Label2.Size = New Size(69, 19)
        Label2.TabIndex = 15
        Label2.Text = "Punkte:"
        ' 
        ' LblPunkte
        ' 
        LblPunkte.AutoSize = True
        LblPunkte.Font = New Font("Arial", 20.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblPunkte.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        LblPunkte.Location = New Point(723, 458)
        LblPunkte.Name = "LblPunkte"
        LblPunkte.Size = New Size(147, 32)
        LblPunkte.TabIndex = 16
        LblPunkte.Text = "LblPunkte"
        ' 
        ' LblNr
        ' 
        LblNr.AutoSize = True
        LblNr.Font = New Font("Arial", 20.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblNr.ForeColor = Color.FromArgb(CByte(0), CByte(192), CByte(0))
        LblNr.Location = New Point(723, 490)
        LblNr.Name = "LblNr"
        LblNr.Size = New Size(87, 32)
        LblNr.TabIndex = 17
        LblNr.Text = "LblNr"
        ' 
        ' Form1
        ' 
        AutoScaleDimensions = New SizeF(9F, 18F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(805, 559)
        Controls.Add(LblNr)
        Controls.Add(LblPunkte)
        Controls.Add(Label2)
        Controls.Add(Label1)
        Controls.Add(CmdEnde)
        Controls.Add(CmdAusblenden)
        Controls.Add(CmdFrage)
        Controls.Add(LblInfo)
        Controls.Add(TxtAktuell)
        Controls.Add(TxtA5)
        Controls.Add(LstAlleFragen)
        Controls.Add(Cmd0)
        Controls.Add(PictureBox1)
        Controls.Add(GroupBox2)
        Controls.Add(GroupBox1)
        Controls.Add(MenuStrip1)
        Font = New Font("Arial", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        FormBorderStyle = FormBorderStyle.FixedDialog
        KeyPreview = True
        MainMenuStrip = MenuStrip1
        Margin = New Padding(4)
        MaximizeBox = False
        MinimizeBox = False
        Name = "Form1"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Form1"
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        GroupBox2.ResumeLayout(False)
        GroupBox2.PerformLayout()
        CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents MnuSpiel As ToolStripMenuItem
    Friend WithEvents MnuSound As ToolStripMenuItem
    Friend WithEvents MnuInfo As ToolStripMenuItem
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TxtA0 As TextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Cmd0 As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents TxtA1 As TextBox
    Friend WithEvents CmdA4 As Button
    Friend WithEvents CmdA3 As Button
    Friend WithEvents CmdA2 As Button
    Friend WithEvents CmdA1 As Button
    Friend WithEvents TxtA4 As TextBox
    Friend WithEvents TxtA3 As TextBox
    Friend WithEvents TxtA2 As TextBox
    Friend WithEvents LstAlleFragen As ListBox
    Friend WithEvents TxtA5 As TextBox
    Friend WithEvents TxtAktuell As TextBox
    Friend WithEvents LblInfo As Label
    Friend WithEvents CmdFrage As Button
    Friend WithEvents CmdAusblenden As Button
    Friend WithEvents CmdEnde As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents LblPunkte As Label
    Friend WithEvents LblNr As Label
    Friend WithEvents MnuInfo_Allgemein As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents MnuInfo_Beste As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents MnuInfo_Anleitung As ToolStripMenuItem
    Friend WithEvents MnuSound_An As ToolStripMenuItem
    Friend WithEvents MnuSound_Aus As ToolStripMenuItem
    Friend WithEvents MnuSpiel_Frage As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents MnuSpiel_Neu As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents MnuSpiel_Ende As ToolStripMenuItem
End Class
