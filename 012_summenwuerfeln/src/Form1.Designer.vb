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
        MnuSpiel_neu = New ToolStripMenuItem()
        ToolStripSeparator1 = New ToolStripSeparator()
        MnuSpiel_beenden = New ToolStripMenuItem()
        MnuSound = New ToolStripMenuItem()
        MnuSound_An = New ToolStripMenuItem()
        MnuSound_Aus = New ToolStripMenuItem()
        MnuInfo = New ToolStripMenuItem()
        MnuInfo_Allgemein = New ToolStripMenuItem()
        PicWuerfel1 = New PictureBox()
        PicWuerfel2 = New PictureBox()
        PicWuerfel3 = New PictureBox()
        PicWuerfel4 = New PictureBox()
        PicWuerfel5 = New PictureBox()
        PicWuerfel6 = New PictureBox()
        PicWuerfel7 = New PictureBox()
        PicWuerfel8 = New PictureBox()
        PicWuerfel9 = New PictureBox()
        PicWuerfel10 = New PictureBox()
        CmdSumme1 = New Button()
        CmdSumme2 = New Button()
        CmdSumme3 = New Button()
        CmdSumme4 = New Button()
        CmdSumme5 = New Button()
        CmdSumme6 = New Button()
        LblSumme1 = New Label()
        LblSumme2 = New Label()
        LblSumme3 = New Label()
        LblSumme4 = New Label()
        LblSumme5 = New Label()
        LblSumme6 = New Label()
        PicZurueck1 = New PictureBox()
        PicZurueck2 = New PictureBox()
        PicZurueck3 = New PictureBox()
        PicZurueck4 = New PictureBox()
        PicZurueck5 = New PictureBox()
        PicZurueck6 = New PictureBox()
        LblBonusText = New Label()
        LblBonus = New Label()
        LblSummeText = New Label()
        LblSumme = New Label()
        LblInfo = New Label()
        CmdWuerfeln = New Button()
        CmdNeu = New Button()
        CmdEnde = New Button()
        LstZahlen = New ListBox()
        MenuStrip1.SuspendLayout()
        CType(PicWuerfel1, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicWuerfel2, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicWuerfel3, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicWuerfel4, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicWuerfel5, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicWuerfel6, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicWuerfel7, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicWuerfel8, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicWuerfel9, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicWuerfel10, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicZurueck1, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicZurueck2, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicZurueck3, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicZurueck4, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicZurueck5, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicZurueck6, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' MenuStrip1
        ' 
        MenuStrip1.Font = New Font("Arial", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        MenuStrip1.Items.AddRange(New ToolStripItem() {MnuSpiel, MnuSound, MnuInfo})
        MenuStrip1.Location = New Point(0, 0)
        MenuStrip1.Name = "MenuStrip1"
        MenuStrip1.Size = New Size(700, 26)
        MenuStrip1.TabIndex = 0
        MenuStrip1.Text = "MenuStrip1"
        ' 
        ' MnuSpiel
        ' 
        MnuSpiel.DropDownItems.AddRange(New ToolStripItem() {MnuSpiel_neu, ToolStripSeparator1, MnuSpiel_beenden})
        MnuSpiel.Name = "MnuSpiel"
        MnuSpiel.Size = New Size(56, 22)
        MnuSpiel.Text = "&Spiel"
        ' 
        ' MnuSpiel_neu
        ' 
        MnuSpiel_neu.Name = "MnuSpiel_neu"
        MnuSpiel_neu.Size = New Size(293, 22)
        MnuSpiel_neu.Text = "&Neues Spiel                  ALT + N"
        ' 
        ' ToolStripSeparator1
        ' 
        ToolStripSeparator1.Name = "ToolStripSeparator1"
        ToolStripSeparator1.Size = New Size(290, 6)
        ' 
        ' MnuSpiel_beenden
        ' 
        MnuSpiel_beenden.Name = "MnuSpiel_beenden"
        MnuSpiel_beenden.Size = New Size(293, 22)
        MnuSpiel_beenden.Text = "B&eenden                        ALT + E"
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
        MnuInfo.DropDownItems.AddRange(New ToolStripItem() {MnuInfo_Allgemein})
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
        ' PicWuerfel1
        ' 
        PicWuerfel1.BorderStyle = BorderStyle.FixedSingle
        PicWuerfel1.Cursor = Cursors.Hand
        PicWuerfel1.Location = New Point(20, 50)
        PicWuerfel1.Name = "PicWuerfel1"
        PicWuerfel1.Size = New Size(80, 80)
        PicWuerfel1.SizeMode = PictureBoxSizeMode.StretchImage
        PicWuerfel1.TabIndex = 1
        PicWuerfel1.TabStop = False
        ' 
        ' PicWuerfel2
        ' 
        PicWuerfel2.BorderStyle = BorderStyle.FixedSingle
        PicWuerfel2.Cursor = Cursors.Hand
        PicWuerfel2.Location = New Point(110, 50)
        PicWuerfel2.Name = "PicWuerfel2"
        PicWuerfel2.Size = New Size(80, 80)
        PicWuerfel2.SizeMode = PictureBoxSizeMode.StretchImage
        PicWuerfel2.TabIndex = 2
        PicWuerfel2.TabStop = False
        ' 
        ' PicWuerfel3
        ' 
        PicWuerfel3.BorderStyle = BorderStyle.FixedSingle
        PicWuerfel3.Cursor = Cursors.Hand
        PicWuerfel3.Location = New Point(200, 50)
        PicWuerfel3.Name = "PicWuerfel3"
        PicWuerfel3.Size = New Size(80, 80)
        PicWuerfel3.SizeMode = PictureBoxSizeMode.StretchImage
        PicWuerfel3.TabIndex = 3
        PicWuerfel3.TabStop = False
        ' 
        ' PicWuerfel4
        ' 
        PicWuerfel4.BorderStyle = BorderStyle.FixedSingle
        PicWuerfel4.Cursor = Cursors.Hand
        PicWuerfel4.Location = New Point(290, 50)
        PicWuerfel4.Name = "PicWuerfel4"
        PicWuerfel4.Size = New Size(80, 80)
        PicWuerfel4.SizeMode = PictureBoxSizeMode.StretchImage
        PicWuerfel4.TabIndex = 4
        PicWuerfel4.TabStop = False
        ' 
        ' PicWuerfel5
        ' 
        PicWuerfel5.BorderStyle = BorderStyle.FixedSingle
        PicWuerfel5.Cursor = Cursors.Hand
        PicWuerfel5.Location = New Point(380, 50)
        PicWuerfel5.Name = "PicWuerfel5"
        PicWuerfel5.Size = New Size(80, 80)
        PicWuerfel5.SizeMode = PictureBoxSizeMode.StretchImage
        PicWuerfel5.TabIndex = 5
        PicWuerfel5.TabStop = False
        ' 
        ' PicWuerfel6
        ' 
        PicWuerfel6.BorderStyle = BorderStyle.FixedSingle
        PicWuerfel6.Cursor = Cursors.Hand
        PicWuerfel6.Location = New Point(20, 160)
        PicWuerfel6.Name = "PicWuerfel6"
        PicWuerfel6.Size = New Size(80, 80)
        PicWuerfel6.SizeMode = PictureBoxSizeMode.StretchImage
        PicWuerfel6.TabIndex = 6
        PicWuerfel6.TabStop = False
        ' 
        ' PicWuerfel7
        ' 
        PicWuerfel7.BorderStyle = BorderStyle.FixedSingle
        PicWuerfel7.Cursor = Cursors.Hand
        PicWuerfel7.Location = New Point(110, 160)
        PicWuerfel7.Name = "PicWuerfel7"
        PicWuerfel7.Size = New Size(80, 80)
        PicWuerfel7.SizeMode = PictureBoxSizeMode.StretchImage
        PicWuerfel7.TabIndex = 7
        PicWuerfel7.TabStop = False
        ' 
        ' PicWuerfel8
        ' 
        PicWuerfel8.BorderStyle = BorderStyle.FixedSingle
        PicWuerfel8.Cursor = Cursors.Hand
        PicWuerfel8.Location = New Point(200, 160)
        PicWuerfel8.Name = "PicWuerfel8"
        PicWuerfel8.Size = New Size(80, 80)
        PicWuerfel8.SizeMode = PictureBoxSizeMode.StretchImage
        PicWuerfel8.TabIndex = 8
        PicWuerfel8.TabStop = False
        ' 
        ' PicWuerfel9
        ' 
        PicWuerfel9.BorderStyle = BorderStyle.FixedSingle
        PicWuerfel9.Cursor = Cursors.Hand
        PicWuerfel9.Location = New Point(290, 160)
        PicWuerfel9.Name = "PicWuerfel9"
        PicWuerfel9.Size = New Size(80, 80)
        PicWuerfel9.SizeMode = PictureBoxSizeMode.StretchImage
        PicWuerfel9.TabIndex = 9
        PicWuerfel9.TabStop = False
        ' 
        ' PicWuerfel10
        ' 
        PicWuerfel10.BorderStyle = BorderStyle.FixedSingle
        PicWuerfel10.Cursor = Cursors.Hand
        PicWuerfel10.Location = New Point(380, 160)
        PicWuerfel10.Name = "PicWuerfel10"
        PicWuerfel10.Size = New Size(80, 80)
        PicWuerfel10.SizeMode = PictureBoxSizeMode.StretchImage
        PicWuerfel10.TabIndex = 10
        PicWuerfel10.TabStop = False
        ' 
        ' CmdSumme1
        ' 
        CmdSumme1.Location = New Point(480, 40)
        CmdSumme1.Name = "CmdSumme1"
        CmdSumme1.Size = New Size(80, 38)
        CmdSumme1.TabIndex = 11
        CmdSumme1.Text = "1'er"
        CmdSumme1.UseVisualStyleBackColor = True
        ' 
        ' LblSumme1
        ' 
        LblSumme1.BorderStyle = BorderStyle.Fixed3D
        LblSumme1.Location = New Point(570, 40)
        LblSumme1.Name = "LblSumme1"
        LblSumme1.Size = New Size(60, 38)
        LblSumme1.TabIndex = 12
        LblSumme1.Text = "0"
        LblSumme1.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' PicZurueck1
        ' 
        PicZurueck1.Cursor = Cursors.Hand
        PicZurueck1.Image = My.Resources.Resources.zurueck
        PicZurueck1.Location = New Point(640, 40)
        PicZurueck1.Name = "PicZurueck1"
        PicZurueck1.Size = New Size(38, 38)
        PicZurueck1.SizeMode = PictureBoxSizeMode.StretchImage
        PicZurueck1.TabIndex = 13
        PicZurueck1.TabStop = False
        ' 
        ' CmdSumme2
        ' 
        CmdSumme2.Location = New Point(480, 85)
        CmdSumme2.Name = "CmdSumme2"
        CmdSumme2.Size = New Size(80, 38)
        CmdSumme2.TabIndex = 14
        CmdSumme2.Text = "2'er"
        CmdSumme2.UseVisualStyleBackColor = True
        ' 
        ' LblSumme2
        ' 
        LblSumme2.BorderStyle = BorderStyle.Fixed3D
        LblSumme2.Location = New Point(570, 85)
        LblSumme2.Name = "LblSumme2"
        LblSumme2.Size = New Size(60, 38)
        LblSumme2.TabIndex = 15
        LblSumme2.Text = "0"
        LblSumme2.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' PicZurueck2
        ' 
        PicZurueck2.Cursor = Cursors.Hand
        PicZurueck2.Image = My.Resources.Resources.zurueck
        PicZurueck2.Location = New Point(640, 85)
        PicZurueck2.Name = "PicZurueck2"
        PicZurueck2.Size = New Size(38, 38)
        PicZurueck2.SizeMode = PictureBoxSizeMode.StretchImage
        PicZurueck2.TabIndex = 16
        PicZurueck2.TabStop = False
        ' 
        ' CmdSumme3
        ' 
        CmdSumme3.Location = New Point(480, 130)
        CmdSumme3.Name = "CmdSumme3"
        CmdSumme3.Size = New Size(80, 38)
        CmdSumme3.TabIndex = 17
        CmdSumme3.Text = "3'er"
        CmdSumme3.UseVisualStyleBackColor = True
        ' 
        ' LblSumme3
        ' 
        LblSumme3.BorderStyle = BorderStyle.Fixed3D
        LblSumme3.Location = New Point(570, 130)
        LblSumme3.Name = "LblSumme3"
        LblSumme3.Size = New Size(60, 38)
        LblSumme3.TabIndex = 18
        LblSumme3.Text = "0"
        LblSumme3.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' PicZurueck3
        ' 
        PicZurueck3.Cursor = Cursors.Hand
        PicZurueck3.Image = My.Resources.Resources.zurueck
        PicZurueck3.Location = New Point(640, 130)
        PicZurueck3.Name = "PicZurueck3"
        PicZurueck3.Size = New Size(38, 38)
        PicZurueck3.SizeMode = PictureBoxSizeMode.StretchImage
        PicZurueck3.TabIndex = 19
        PicZurueck3.TabStop = False
        ' 
        ' CmdSumme4
        ' 
        CmdSumme4.Location = New Point(480, 175)
        CmdSumme4.Name = "CmdSumme4"
        CmdSumme4.Size = New Size(80, 38)
        CmdSumme4.TabIndex = 20
        CmdSumme4.Text = "4'er"
        CmdSumme4.UseVisualStyleBackColor = True
        ' 
        ' LblSumme4
        ' 
        LblSumme4.BorderStyle = BorderStyle.Fixed3D
        LblSumme4.Location = New Point(570, 175)
        LblSumme4.Name = "LblSumme4"
        LblSumme4.Size = New Size(60, 38)
        LblSumme4.TabIndex = 21
        LblSumme4.Text = "0"
        LblSumme4.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' PicZurueck4
        ' 
        PicZurueck4.Cursor = Cursors.Hand
        PicZurueck4.Image = My.Resources.Resources.zurueck
        PicZurueck4.Location = New Point(640, 175)
        PicZurueck4.Name = "PicZurueck4"
        PicZurueck4.Size = New Size(38, 38)
        PicZurueck4.SizeMode = PictureBoxSizeMode.StretchImage
        PicZurueck4.TabIndex = 22
        PicZurueck4.TabStop = False
        ' 
        ' CmdSumme5
        ' 
        CmdSumme5.Location = New Point(480, 220)
        CmdSumme5.Name = "CmdSumme5"
        CmdSumme5.Size = New Size(80, 38)
        CmdSumme5.TabIndex = 23
        CmdSumme5.Text = "5'er"
        CmdSumme5.UseVisualStyleBackColor = True
        ' 
        ' LblSumme5
        ' 
        LblSumme5.BorderStyle = BorderStyle.Fixed3D
        LblSumme5.Location = New Point(570, 220)
        LblSumme5.Name = "LblSumme5"
        LblSumme5.Size = New Size(60, 38)
        LblSumme5.TabIndex = 24
        LblSumme5.Text = "0"
        LblSumme5.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' PicZurueck5
        ' 
        PicZurueck5.Cursor = Cursors.Hand
        PicZurueck5.Image = My.Resources.Resources.zurueck
        PicZurueck5.Location = New Point(640, 220)
        PicZurueck5.Name = "PicZurueck5"
        PicZurueck5.Size = New Size(38, 38)
        PicZurueck5.SizeMode = PictureBoxSizeMode.StretchImage
        PicZurueck5.TabIndex = 25
        PicZurueck5.TabStop = False
        ' 
        ' CmdSumme6
        ' 
        CmdSumme6.Location = New Point(480, 265)
        CmdSumme6.Name = "CmdSumme6"
        CmdSumme6.Size = New Size(80, 38)
        CmdSumme6.TabIndex = 26
        CmdSumme6.Text = "6'er"
        CmdSumme6.UseVisualStyleBackColor = True
        ' 
        ' LblSumme6
        ' 
        LblSumme6.BorderStyle = BorderStyle.Fixed3D
        LblSumme6.Location = New Point(570, 265)
        LblSumme6.Name = "LblSumme6"
        LblSumme6.Size = New Size(60, 38)
        LblSumme6.TabIndex = 27
        LblSumme6.Text = "0"
        LblSumme6.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' PicZurueck6
        ' 
        PicZurueck6.Cursor = Cursors.Hand
        PicZurueck6.Image = My.Resources.Resources.zurueck
        PicZurueck6.Location = New Point(640, 265)
        PicZurueck6.Name = "PicZurueck6"
        PicZurueck6.Size = New Size(38, 38)
        PicZurueck6.SizeMode = PictureBoxSizeMode.StretchImage
        PicZurueck6.TabIndex = 28
        PicZurueck6.TabStop = False
        ' 
        ' LblBonusText
        ' 
        LblBonusText.Location = New Point(480, 320)
        LblBonusText.Name = "LblBonusText"
        LblBonusText.Size = New Size(80, 38)
        LblBonusText.TabIndex = 29
        LblBonusText.Text = "Bonus"
        LblBonusText.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' LblBonus
        ' 
        LblBonus.BorderStyle = BorderStyle.Fixed3D
        LblBonus.ForeColor = Color.Red
        LblBonus.Location = New Point(570, 320)
        LblBonus.Name = "LblBonus"
        LblBonus.Size = New Size(60, 38)
        LblBonus.TabIndex = 30
        LblBonus.Text = "0"
        LblBonus.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' LblSummeText
        ' 
        LblSummeText.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblSummeText.Location = New Point(480, 365)
        LblSummeText.Name = "LblSummeText"
        LblSummeText.Size = New Size(80, 38)
        LblSummeText.TabIndex = 31
        LblSummeText.Text = "Summe"
        LblSummeText.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' LblSumme
        ' 
        LblSumme.BorderStyle = BorderStyle.Fixed3D
        LblSumme.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblSumme.ForeColor = Color.Blue
        LblSumme.Location = New Point(570, 365)
        LblSumme.Name = "LblSumme"
        LblSumme.Size = New Size(60, 38)
        LblSumme.TabIndex = 32
        LblSumme.Text = "0"
        LblSumme.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' LblInfo
        ' 
        LblInfo.AutoSize = True
        LblInfo.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblInfo.ForeColor = Color.Blue
        LblInfo.Location = New Point(20, 260)
        LblInfo.Name = "LblInfo"
        LblInfo.Size = New Size(62, 19)
        LblInfo.TabIndex = 33
        LblInfo.Text = "LblInfo"
        ' 
        ' CmdWuerfeln
        ' 
        CmdWuerfeln.Location = New Point(20, 355)
        CmdWuerfeln.Name = "CmdWuerfeln"
        CmdWuerfeln.Size = New Size(140, 45)
        CmdWuerfeln.TabIndex = 34
        CmdWuerfeln.Text = "&Würfeln"
        CmdWuerfeln.UseVisualStyleBackColor = True
        ' 
        ' CmdNeu
        ' 
        CmdNeu.Location = New Point(170, 355)
        CmdNeu.Name = "CmdNeu"
        CmdNeu.Size = New Size(140, 45)
        CmdNeu.TabIndex = 35
        CmdNeu.Text = "&Neues Spiel"
        CmdNeu.UseVisualStyleBackColor = True
        ' 
        ' CmdEnde
        ' 
        CmdEnde.Location = New Point(320, 355)
        CmdEnde.Name = "CmdEnde"
        CmdEnde.Size = New Size(140, 45)
        CmdEnde.TabIndex = 36
        CmdEnde.Text = "B&eenden"
        CmdEnde.UseVisualStyleBackColor = True
        ' 
        ' LstZahlen
        ' 
        LstZahlen.FormattingEnabled = True
        LstZahlen.ItemHeight = 18
        LstZahlen.Location = New Point(400, 260)
        LstZahlen.Name = "LstZahlen"
        LstZahlen.Size = New Size(60, 94)
        LstZahlen.TabIndex = 37
        LstZahlen.Visible = False
        ' 
        ' Form1
        ' 
        AutoScaleDimensions = New SizeF(9F, 18F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(700, 420)
        Controls.Add(LstZahlen)
        Controls.Add(CmdEnde)
        Controls.Add(CmdNeu)
        Controls.Add(CmdWuerfeln)
        Controls.Add(LblInfo)
        Controls.Add(LblSumme)
        Controls.Add(LblSummeText)
        Controls.Add(LblBonus)
        Controls.Add(LblBonusText)
        Controls.Add(PicZurueck6)
        Controls.Add(PicZurueck5)
        Controls.Add(PicZurueck4)
        Controls.Add(PicZurueck3)
        Controls.Add(PicZurueck2)
        Controls.Add(PicZurueck1)
        Controls.Add(LblSumme6)
        Controls.Add(LblSumme5)
        Controls.Add(LblSumme4)
        Controls.Add(LblSumme3)
        Controls.Add(LblSumme2)
        Controls.Add(LblSumme1)
        Controls.Add(CmdSumme6)
        Controls.Add(CmdSumme5)
        Controls.Add(CmdSumme4)
        Controls.Add(CmdSumme3)
        Controls.Add(CmdSumme2)
        Controls.Add(CmdSumme1)
        Controls.Add(PicWuerfel10)
        Controls.Add(PicWuerfel9)
        Controls.Add(PicWuerfel8)
        Controls.Add(PicWuerfel7)
        Controls.Add(PicWuerfel6)
        Controls.Add(PicWuerfel5)
        Controls.Add(PicWuerfel4)
        Controls.Add(PicWuerfel3)
        Controls.Add(PicWuerfel2)
        Controls.Add(PicWuerfel1)
        Controls.Add(MenuStrip1)
        Font = New Font("Arial", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        FormBorderStyle = FormBorderStyle.FixedDialog
        MainMenuStrip = MenuStrip1
        Margin = New Padding(4)
        MaximizeBox = False
        Name = "Form1"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Form1"
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        CType(PicWuerfel1, ComponentModel.ISupportInitialize).EndInit()
        CType(PicWuerfel2, ComponentModel.ISupportInitialize).EndInit()
        CType(PicWuerfel3, ComponentModel.ISupportInitialize).EndInit()
        CType(PicWuerfel4, ComponentModel.ISupportInitialize).EndInit()
        CType(PicWuerfel5, ComponentModel.ISupportInitialize).EndInit()
        CType(PicWuerfel6, ComponentModel.ISupportInitialize).EndInit()
        CType(PicWuerfel7, ComponentModel.ISupportInitialize).EndInit()
        CType(PicWuerfel8, ComponentModel.ISupportInitialize).EndInit()
        CType(PicWuerfel9, ComponentModel.ISupportInitialize).EndInit()
        CType(PicWuerfel10, ComponentModel.ISupportInitialize).EndInit()
        CType(PicZurueck1, ComponentModel.ISupportInitialize).EndInit()
        CType(PicZurueck2, ComponentModel.ISupportInitialize).EndInit()
        CType(PicZurueck3, ComponentModel.ISupportInitialize).EndInit()
        CType(PicZurueck4, ComponentModel.ISupportInitialize).EndInit()
        CType(PicZurueck5, ComponentModel.ISupportInitialize).EndInit()
        CType(PicZurueck6, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents MnuSpiel As ToolStripMenuItem
    Friend WithEvents MnuSpiel_neu As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents MnuSpiel_beenden As ToolStripMenuItem
    Friend WithEvents MnuSound As ToolStripMenuItem
    Friend WithEvents MnuSound_An As ToolStripMenuItem
    Friend WithEvents MnuSound_Aus As ToolStripMenuItem
    Friend WithEvents MnuInfo As ToolStripMenuItem
    Friend WithEvents MnuInfo_Allgemein As ToolStripMenuItem
    Friend WithEvents PicWuerfel1 As PictureBox
    Friend WithEvents PicWuerfel2 As PictureBox
    Friend WithEvents PicWuerfel3 As PictureBox
    Friend WithEvents PicWuerfel4 As PictureBox
    Friend WithEvents PicWuerfel5 As PictureBox
    Friend WithEvents PicWuerfel6 As PictureBox
    Friend WithEvents PicWuerfel7 As PictureBox
    Friend WithEvents PicWuerfel8 As PictureBox
    Friend WithEvents PicWuerfel9 As PictureBox
    Friend WithEvents PicWuerfel10 As PictureBox
    Friend WithEvents CmdSumme1 As Button
    Friend WithEvents CmdSumme2 As Button
    Friend WithEvents CmdSumme3 As Button
    Friend WithEvents CmdSumme4 As Button
    Friend WithEvents CmdSumme5 As Button
    Friend WithEvents CmdSumme6 As Button
    Friend WithEvents LblSumme1 As Label
    Friend WithEvents LblSumme2 As Label
    Friend WithEvents LblSumme3 As Label
    Friend WithEvents LblSumme4 As Label
    Friend WithEvents LblSumme5 As Label
    Friend WithEvents LblSumme6 As Label
    Friend WithEvents PicZurueck1 As PictureBox
    Friend WithEvents PicZurueck2 As PictureBox
    Friend WithEvents PicZurueck3 As PictureBox
    Friend WithEvents PicZurueck4 As PictureBox
    Friend WithEvents PicZurueck5 As PictureBox
    Friend WithEvents PicZurueck6 As PictureBox
    Friend WithEvents LblBonusText As Label
    Friend WithEvents LblBonus As Label
    Friend WithEvents LblSummeText As Label
    Friend WithEvents LblSumme As Label
    Friend WithEvents LblInfo As Label
    Friend WithEvents CmdWuerfeln As Button
    Friend WithEvents CmdNeu As Button
    Friend WithEvents CmdEnde As Button
    Friend WithEvents LstZahlen As ListBox
End Class
