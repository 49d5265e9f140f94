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
        MenuStrip1 = New MenuStrip()
        MnuSpiel = New ToolStripMenuItem()
        MnuSpiel_Neu = New ToolStripMenuItem()
        MnuSpiel_Laden = New ToolStripMenuItem()
        MnuSpiel_Speichern = New ToolStripMenuItem()
        ToolStripSeparator1 = New ToolStripSeparator()
        MnuSpiel_Ende = New ToolStripMenuItem()
        MnuSound = New ToolStripMenuItem()
        MnuSound_an = New ToolStripMenuItem()
        MnuSound_aus = New ToolStripMenuItem()
        MnuInfo = New ToolStripMenuItem()
        MnuInfo_Allgemein = New ToolStripMenuItem()
        MnuInfo_Beste = New ToolStripMenuItem()
        Label0 = New Label()
        Label1 = New Label()
        Label2 = New Label()
        Label3 = New Label()
        Label4 = New Label()
        Label5 = New Label()
        Label6 = New Label()
        Label7 = New Label()
        Label8 = New Label()
        Label9 = New Label()
        Label10 = New Label()
        Label11 = New Label()
        Label12 = New Label()
        Label13 = New Label()
        Label14 = New Label()
        Label15 = New Label()
        Label16 = New Label()
        Label17 = New Label()
        Label18 = New Label()
        Label19 = New Label()
        GroupBox2 = New GroupBox()
        Pic0 = New PictureBox()
        Pic1 = New PictureBox()
        Pic2 = New PictureBox()
        Pic3 = New PictureBox()
        Pic4 = New PictureBox()
        Pic5 = New PictureBox()
        GroupBox1 = New GroupBox()
        CmdNeuerVersuch = New Button()
        GroupBox3 = New GroupBox()
        CmdWuerfeln = New Button()
        Pic6 = New PictureBox()
        LblR0 = New Label()
        Pic7 = New PictureBox()
        LblR1 = New Label()
        Pic8 = New PictureBox()
        LblR2 = New Label()
        Pic9 = New PictureBox()
        LblR3 = New Label()
        Pic10 = New PictureBox()
        LblR4 = New Label()
        Pic11 = New PictureBox()
        LblGleich = New Label()
        LblZ = New Label()
        GroupBox5 = New GroupBox()
        CmdPlus = New Button()
        CmdMinus = New Button()
        CmdMal = New Button()
        CmdGeteilt = New Button()
        CmdOK = New Button()
        GroupBox4 = New GroupBox()
        LblRunde = New Label()
        LblRu = New Label()
        LblPunkte = New Label()
        LblRuPu = New Label()
        LblGesamt = New Label()
        LblAlle = New Label()
        LblInfo = New Label()
        CmdEnde = New Button()
        LstZahlen = New ListBox()
        LstBonus = New ListBox()
        LstSpiel = New ListBox()
        GroupBox2.SuspendLayout()
        GroupBox1.SuspendLayout()
        GroupBox3.SuspendLayout()
        GroupBox5.SuspendLayout()
        GroupBox4.SuspendLayout()
        CType(Pic0, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic1, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic2, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic3, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic4, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic5, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic6, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic7, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic8, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic9, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic10, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic11, ComponentModel.ISupportInitialize).BeginInit()
        MenuStrip1.SuspendLayout()
        SuspendLayout()
        ' 
        ' MenuStrip1
        ' 
        MenuStrip1.Font = New Font("Arial", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        MenuStrip1.Items.AddRange(New ToolStripItem() {MnuSpiel, MnuSound, MnuInfo})
        MenuStrip1.Location = New Point(0, 0)
        MenuStrip1.Name = "MenuStrip1"
        MenuStrip1.Size = New Size(714, 26)
        MenuStrip1.TabIndex = 62
        MenuStrip1.Text = "MenuStrip1"
        ' 
        ' MnuSpiel
        ' 
        MnuSpiel.DropDownItems.AddRange(New ToolStripItem() {MnuSpiel_Neu, MnuSpiel_Laden, MnuSpiel_Speichern, ToolStripSeparator1, MnuSpiel_Ende})
        MnuSpiel.Name = "MnuSpiel"
        MnuSpiel.Text = "&Spiel"
        ' 
        ' MnuSpiel_Neu
        ' 
        MnuSpiel_Neu.Name = "MnuSpiel_Neu"
        MnuSpiel_Neu.Text = "&Neues Spiel"
        ' 
        ' MnuSpiel_Laden
        ' 
        MnuSpiel_Laden.Name = "MnuSpiel_Laden"
        MnuSpiel_Laden.Text = "Spielstand &laden"
        ' 
        ' MnuSpiel_Speichern
        ' 
        MnuSpiel_Speichern.Name = "MnuSpiel_Speichern"
        MnuSpiel_Speichern.Text = "Spielstand &speichern"
        ' 
        ' ToolStripSeparator1
        ' 
        ToolStripSeparator1.Name = "ToolStripSeparator1"
        ' 
        ' MnuSpiel_Ende
        ' 
        MnuSpiel_Ende.Name = "MnuSpiel_Ende"
        MnuSpiel_Ende.Text = "B&eenden"
        ' 
        ' MnuSound
        ' 
        MnuSound.DropDownItems.AddRange(New ToolStripItem() {MnuSound_an, MnuSound_aus})
        MnuSound.Name = "MnuSound"
        MnuSound.Text = "S&ound"
        ' 
        ' MnuSound_an
        ' 
        MnuSound_an.Checked = True
        MnuSound_an.CheckState = CheckState.Checked
        MnuSound_an.Name = "MnuSound_an"
        MnuSound_an.Text = "Sound &an"
        ' 
        ' MnuSound_aus
        ' 
        MnuSound_aus.Name = "MnuSound_aus"
        MnuSound_aus.Text = "Sound a&us"
        ' 
        ' MnuInfo
        ' 
        MnuInfo.DropDownItems.AddRange(New ToolStripItem() {MnuInfo_Allgemein, MnuInfo_Beste})
        MnuInfo.Name = "MnuInfo"
        MnuInfo.Text = "&Informationen"
        ' 
        ' MnuInfo_Allgemein
        ' 
        MnuInfo_Allgemein.Name = "MnuInfo_Allgemein"
        MnuInfo_Allgemein.Text = "A&llgemeines"
        ' 
        ' MnuInfo_Beste
        ' 
        MnuInfo_Beste.Name = "MnuInfo_Beste"
        MnuInfo_Beste.Text = "&Beste Spieler"
        ' 
        ' Label0
        ' 
        Label0.BackColor = Color.White
        Label0.BorderStyle = BorderStyle.FixedSingle
        Label0.Font = New Font("Arial", 14F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label0.Location = New Point(12, 26)
        Label0.Name = "Label0"
        Label0.Size = New Size(58, 36)
        Label0.TabIndex = 0
        Label0.Text = "Label0"
        Label0.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label1
        ' 
        Label1.BackColor = Color.White
        Label1.BorderStyle = BorderStyle.FixedSingle
        Label1.Font = New Font("Arial", 14F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label1.Location = New Point(76, 26)
        Label1.Name = "Label1"
        Label1.Size = New Size(58, 36)
        Label1.TabIndex = 1
        Label1.Text = "Label1"
        Label1.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label2
        ' 
        Label2.BackColor = Color.White
        Label2.BorderStyle = BorderStyle.FixedSingle
        Label2.Font = New Font("Arial", 14F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label2.Location = New Point(140, 26)
        Label2.Name = "Label2"
        Label2.Size = New Size(58, 36)
        Label2.TabIndex = 2
        Label2.Text = "Label2"
        Label2.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label3
        ' 
        Label3.BackColor = Color.White
        Label3.BorderStyle = BorderStyle.FixedSingle
        Label3.Font = New Font("Arial", 14F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label3.Location = New Point(204, 26)
        Label3.Name = "Label3"
        Label3.Size = New Size(58, 36)
        Label3.TabIndex = 3
        Label3.Text = "Label3"
        Label3.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label4
        ' 
        Label4.BackColor = Color.White
        Label4.BorderStyle = BorderStyle.FixedSingle
        Label4.Font = New Font("Arial", 14F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label4.Location = New Point(268, 26)
        Label4.Name = "Label4"
        Label4.Size = New Size(58, 36)
        Label4.TabIndex = 4
        Label4.Text = "Label4"
        Label4.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label5
        ' 
        Label5.BackColor = Color.White
        Label5.BorderStyle = BorderStyle.FixedSingle
        Label5.Font = New Font("Arial", 14F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label5.Location = New Point(12, 68)
        Label5.Name = "Label5"
        Label5.Size = New Size(58, 36)
        Label5.TabIndex = 5
        Label5.Text = "Label5"
        Label5.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label6
        ' 
        Label6.BackColor = Color.White
        Label6.BorderStyle = BorderStyle.FixedSingle
        Label6.Font = New Font("Arial", 14F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label6.Location = New Point(76, 68)
        Label6.Name = "Label6"
        Label6.Size = New Size(58, 36)
        Label6.TabIndex = 6
        Label6.Text = "Label6"
        Label6.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label7
        ' 
        Label7.BackColor = Color.White
        Label7.BorderStyle = BorderStyle.FixedSingle
        Label7.Font = New Font("Arial", 14F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label7.Location = New Point(140, 68)
        Label7.Name = "Label7"
        Label7.Size = New Size(58, 36)
        Label7.TabIndex = 7
        Label7.Text = "Label7"
        Label7.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label8
        ' 
        Label8.BackColor = Color.White
        Label8.BorderStyle = BorderStyle.FixedSingle
        Label8.Font = New Font("Arial", 14F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label8.Location = New Point(204, 68)
        Label8.Name = "Label8"
        Label8.Size = New Size(58, 36)
        Label8.TabIndex = 8
        Label8.Text = "Label8"
        Label8.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label9
        ' 
        Label9.BackColor = Color.White
        Label9.BorderStyle = BorderStyle.FixedSingle
        Label9.Font = New Font("Arial", 14F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label9.Location = New Point(268, 68)
        Label9.Name = "Label9"
        Label9.Size = New Size(58, 36)
        Label9.TabIndex = 9
        Label9.Text = "Label9"
        Label9.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label10
        ' 
        Label10.BackColor = Color.White
        Label10.BorderStyle = BorderStyle.FixedSingle
        Label10.Font = New Font("Arial", 14F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label10.Location = New Point(12, 110)
        Label10.Name = "Label10"
        Label10.Size = New Size(58, 36)
        Label10.TabIndex = 10
        Label10.Text = "Label10"
        Label10.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label11
        ' 
        Label11.BackColor = Color.White
        Label11.BorderStyle = BorderStyle.FixedSingle
        Label11.Font = New Font("Arial", 14F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label11.Location = New Point(76, 110)
        Label11.Name = "Label11"
        Label11.Size = New Size(58, 36)
        Label11.TabIndex = 11
        Label11.Text = "Label11"
        Label11.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label12
        ' 
        Label12.BackColor = Color.White
        Label12.BorderStyle = BorderStyle.FixedSingle
        Label12.Font = New Font("Arial", 14F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label12.Location = New Point(140, 110)
        Label12.Name = "Label12"
        Label12.Size = New Size(58, 36)
        Label12.TabIndex = 12
        Label12.Text = "Label12"
        Label12.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label13
        ' 
        Label13.BackColor = Color.White
        Label13.BorderStyle = BorderStyle.FixedSingle
        Label13.Font = New Font("Arial", 14F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label13.Location = New Point(204, 110)
        Label13.Name = "Label13"
        Label13.Size = New Size(58, 36)
        Label13.TabIndex = 13
        Label13.Text = "Label13"
        Label13.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label14
        ' 
        Label14.BackColor = Color.White
        Label14.BorderStyle = BorderStyle.FixedSingle
        Label14.Font = New Font("Arial", 14F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label14.Location = New Point(268, 110)
        Label14.Name = "Label14"
        Label14.Size = New Size(58, 36)
        Label14.TabIndex = 14
        Label14.Text = "Label14"
        Label14.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label15
        ' 
        Label15.BackColor = Color.White
        Label15.BorderStyle = BorderStyle.FixedSingle
        Label15.Font = New Font("Arial", 14F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label15.Location = New Point(12, 152)
        Label15.Name = "Label15"
        Label15.Size = New Size(58, 36)
        Label15.TabIndex = 15
        Label15.Text = "Label15"
        Label15.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label16
        ' 
        Label16.BackColor = Color.White
        Label16.BorderStyle = BorderStyle.FixedSingle
        Label16.Font = New Font("Arial", 14F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label16.Location = New Point(76, 152)
        Label16.Name = "Label16"
        Label16.Size = New Size(58, 36)
        Label16.TabIndex = 16
        Label16.Text = "Label16"
        Label16.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label17
        ' 
        Label17.BackColor = Color.White
        Label17.BorderStyle = BorderStyle.FixedSingle
        Label17.Font = New Font("Arial", 14F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label17.Location = New Point(140, 152)
        Label17.Name = "Label17"
        Label17.Size = New Size(58, 36)
        Label17.TabIndex = 17
        Label17.Text = "Label17"
        Label17.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label18
        ' 
        Label18.BackColor = Color.White
        Label18.BorderStyle = BorderStyle.FixedSingle
        Label18.Font = New Font("Arial", 14F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label18.Location = New Point(204, 152)
        Label18.Name = "Label18"
        Label18.Size = New Size(58, 36)
        Label18.TabIndex = 18
        Label18.Text = "Label18"
        Label18.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label19
        ' 
        Label19.BackColor = Color.White
        Label19.BorderStyle = BorderStyle.FixedSingle
        Label19.Font = New Font("Arial", 14F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label19.Location = New Point(268, 152)
        Label19.Name = "Label19"
        Label19.Size = New Size(58, 36)
        Label19.TabIndex = 19
        Label19.Text = "Label19"
        Label19.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' GroupBox2
        ' 
        GroupBox2.Controls.Add(Label0)
        GroupBox2.Controls.Add(Label1)
        GroupBox2.Controls.Add(Label2)
        GroupBox2.Controls.Add(Label3)
        GroupBox2.Controls.Add(Label4)
        GroupBox2.Controls.Add(Label5)
        GroupBox2.Controls.Add(Label6)
        GroupBox2.Controls.Add(Label7)
        GroupBox2.Controls.Add(Label8)
        GroupBox2.Controls.Add(Label9)
        GroupBox2.Controls.Add(Label10)
        GroupBox2.Controls.Add(Label11)
        GroupBox2.Controls.Add(Label12)
        GroupBox2.Controls.Add(Label13)
        GroupBox2.Controls.Add(Label14)
        GroupBox2.Controls.Add(Label15)
        GroupBox2.Controls.Add(Label16)
        GroupBox2.Controls.Add(Label17)
        GroupBox2.Controls.Add(Label18)
        GroupBox2.Controls.Add(Label19)
        GroupBox2.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        GroupBox2.Location = New Point(12, 34)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New Size(342, 200)
        GroupBox2.TabIndex = 20
        GroupBox2.TabStop = False
        GroupBox2.Text = "Zahlen"
        ' 
        ' Pic0
        ' 
        Pic0.BackColor = Color.White
        Pic0.BorderStyle = BorderStyle.FixedSingle
        Pic0.Cursor = Cursors.Hand
        Pic0.Location = New Point(12, 26)
        Pic0.Name = "Pic0"
        Pic0.Size = New Size(48, 48)
        Pic0.SizeMode = PictureBoxSizeMode.StretchImage
        Pic0.TabIndex = 21
        Pic0.TabStop = False
        ' 
        ' Pic1
        ' 
        Pic1.BackColor = Color.White
        Pic1.BorderStyle = BorderStyle.FixedSingle
        Pic1.Cursor = Cursors.Hand
        Pic1.Location = New Point(64, 26)
        Pic1.Name = "Pic1"
        Pic1.Size = New Size(48, 48)
        Pic1.SizeMode = PictureBoxSizeMode.StretchImage
        Pic1.TabIndex = 22
        Pic1.TabStop = False
        ' 
        ' Pic2
        ' 
        Pic2.BackColor = Color.White
        Pic2.BorderStyle = BorderStyle.FixedSingle
        Pic2.Cursor = Cursors.Hand
        Pic2.Location = New Point(116, 26)
        Pic2.Name = "Pic2"
        Pic2.Size = New Size(48, 48)
        Pic2.SizeMode = PictureBoxSizeMode.StretchImage
        Pic2.TabIndex = 23
        Pic2.TabStop = False
        ' 
        ' Pic3
        ' 
        Pic3.BackColor = Color.White
        Pic3.BorderStyle = BorderStyle.FixedSingle
        Pic3.Cursor = Cursors.Hand
        Pic3.Location = New Point(168, 26)
        Pic3.Name = "Pic3"
        Pic3.Size = New Size(48, 48)
        Pic3.SizeMode = PictureBoxSizeMode.StretchImage
        Pic3.TabIndex = 24
        Pic3.TabStop = False
        ' 
        ' Pic4
        ' 
        Pic4.BackColor = Color.White
        Pic4.BorderStyle = BorderStyle.FixedSingle
        Pic4.Cursor = Cursors.Hand
        Pic4.Location = New Point(220, 26)
        Pic4.Name = "Pic4"
        Pic4.Size = New Size(48, 48)
        Pic4.SizeMode = PictureBoxSizeMode.StretchImage
        Pic4.TabIndex = 25
        Pic4.TabStop = False
        ' 
        ' Pic5
        ' 
        Pic5.BackColor = Color.White
        Pic5.BorderStyle = BorderStyle.FixedSingle
        Pic5.Cursor = Cursors.Hand
        Pic5.Location = New Point(272, 26)
        Pic5.Name = "Pic5"
        Pic5.Size = New Size(48, 48)
        Pic5.SizeMode = PictureBoxSizeMode.StretchImage
        Pic5.TabIndex = 26
        Pic5.TabStop = False
        ' 
        ' GroupBox1
        ' 
        GroupBox1.Controls.Add(Pic0)
        GroupBox1.Controls.Add(Pic1)
        GroupBox1.Controls.Add(Pic2)
        GroupBox1.Controls.Add(Pic3)
        GroupBox1.Controls.Add(Pic4)
        GroupBox1.Controls.Add(Pic5)
        GroupBox1.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        GroupBox1.Location = New Point(370, 34)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New Size(330, 88)
        GroupBox1.TabIndex = 27
        GroupBox1.TabStop = False
        GroupBox1.Text = "Gewürfelt"
        ' 
        ' CmdNeuerVersuch
        ' 
        CmdNeuerVersuch.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdNeuerVersuch.Location = New Point(12, 24)
        CmdNeuerVersuch.Name = "CmdNeuerVersuch"
        CmdNeuerVersuch.Size = New Size(136, 36)
        CmdNeuerVersuch.TabIndex = 28
        CmdNeuerVersuch.Text = "Neuer &Versuch"
        CmdNeuerVersuch.UseVisualStyleBackColor = True
        ' 
        ' GroupBox3
        ' 
        GroupBox3.Controls.Add(CmdNeuerVersuch)
        GroupBox3.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        GroupBox3.Location = New Point(370, 130)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New Size(160, 72)
        GroupBox3.TabIndex = 29
        GroupBox3.TabStop = False
        GroupBox3.Text = "Würfel"
        ' 
        ' CmdWuerfeln
        ' 
        CmdWuerfeln.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdWuerfeln.Location = New Point(540, 150)
        CmdWuerfeln.Name = "CmdWuerfeln"
        CmdWuerfeln.Size = New Size(160, 44)
        CmdWuerfeln.TabIndex = 30
        CmdWuerfeln.Text = "&Würfeln"
        CmdWuerfeln.UseVisualStyleBackColor = True
        ' 
        ' Pic6
        ' 
        Pic6.BackColor = Color.White
        Pic6.BorderStyle = BorderStyle.FixedSingle
        Pic6.Location = New Point(12, 26)
        Pic6.Name = "Pic6"
        Pic6.Size = New Size(48, 48)
        Pic6.SizeMode = PictureBoxSizeMode.StretchImage
        Pic6.TabIndex = 31
        Pic6.TabStop = False
        ' 
        ' LblR0
        ' 
        LblR0.Font = New Font("Arial", 18F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblR0.ForeColor = Color.Blue
        LblR0.Location = New Point(62, 32)
        LblR0.Name = "LblR0"
        LblR0.Size = New Size(30, 36)
        LblR0.TabIndex = 32
        LblR0.Text = ""
        LblR0.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Pic7
        ' 
        Pic7.BackColor = Color.White
        Pic7.BorderStyle = BorderStyle.FixedSingle
        Pic7.Location = New Point(94, 26)
        Pic7.Name = "Pic7"
        Pic7.Size = New Size(48, 48)
        Pic7.SizeMode = PictureBoxSizeMode.StretchImage
        Pic7.TabIndex = 33
        Pic7.TabStop = False
        ' 
        ' LblR1
        ' 
        LblR1.Font = New Font("Arial", 18F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblR1.ForeColor = Color.Blue
        LblR1.Location = New Point(144, 32)
        LblR1.Name = "LblR1"
        LblR1.Size = New Size(30, 36)
        LblR1.TabIndex = 34
        LblR1.Text = ""
        LblR1.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Pic8
        ' 
        Pic8.BackColor = Color.White
        Pic8.BorderStyle = BorderStyle.FixedSingle
        Pic8.Location = New Point(176, 26)
        Pic8.Name = "Pic8"
        Pic8.Size = New Size(48, 48)
        Pic8.SizeMode = PictureBoxSizeMode.StretchImage
        Pic8.TabIndex = 35
        Pic8.TabStop = False
        ' 
        ' LblR2
        ' 
        LblR2.Font = New Font("Arial", 18F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblR2.ForeColor = Color.Blue
        LblR2.Location = New Point(226, 32)
        LblR2.Name = "LblR2"
        LblR2.Size = New Size(30, 36)
        LblR2.TabIndex = 36
        LblR2.Text = ""
        LblR2.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Pic9
        ' 
        Pic9.BackColor = Color.White
        Pic9.BorderStyle = BorderStyle.FixedSingle
        Pic9.Location = New Point(258, 26)
        Pic9.Name = "Pic9"
        Pic9.Size = New Size(48, 48)
        Pic9.SizeMode = PictureBoxSizeMode.StretchImage
        Pic9.TabIndex = 37
        Pic9.TabStop = False
        ' 
        ' LblR3
        ' 
        LblR3.Font = New Font("Arial", 18F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblR3.ForeColor = Color.Blue
        LblR3.Location = New Point(308, 32)
        LblR3.Name = "LblR3"
        LblR3.Size = New Size(30, 36)
        LblR3.TabIndex = 38
        LblR3.Text = ""
        LblR3.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Pic10
        ' 
        Pic10.BackColor = Color.White
        Pic10.BorderStyle = BorderStyle.FixedSingle
        Pic10.Location = New Point(340, 26)
        Pic10.Name = "Pic10"
        Pic10.Size = New Size(48, 48)
        Pic10.SizeMode = PictureBoxSizeMode.StretchImage
        Pic10.TabIndex = 39
        Pic10.TabStop = False
        ' 
        ' LblR4
        ' 
        LblR4.Font = New Font("Arial", 18F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblR4.ForeColor = Color.Blue
        LblR4.Location = New Point(390, 32)
        LblR4.Name = "LblR4"
        LblR4.Size = New Size(30, 36)
        LblR4.TabIndex = 40
        LblR4.Text = ""
        LblR4.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Pic11
        ' 
        Pic11.BackColor = Color.White
        Pic11.BorderStyle = BorderStyle.FixedSingle
        Pic11.Location = New Point(422, 26)
        Pic11.Name = "Pic11"
        Pic11.Size = New Size(48, 48)
        Pic11.SizeMode = PictureBoxSizeMode.StretchImage
        Pic11.TabIndex = 41
        Pic11.TabStop = False
        ' 
        ' LblGleich
        ' 
        LblGleich.Font = New Font("Arial", 18F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblGleich.Location = New Point(476, 32)
        LblGleich.Name = "LblGleich"
        LblGleich.Size = New Size(30, 36)
        LblGleich.TabIndex = 42
        LblGleich.Text = "="
        LblGleich.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' LblZ
        ' 
        LblZ.BackColor = Color.White
        LblZ.BorderStyle = BorderStyle.FixedSingle
        LblZ.Font = New Font("Arial", 18F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblZ.Location = New Point(512, 30)
        LblZ.Name = "LblZ"
        LblZ.Size = New Size(90, 40)
        LblZ.TabIndex = 43
        LblZ.Text = "0"
        LblZ.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' GroupBox5
        ' 
        GroupBox5.Controls.Add(Pic6)
        GroupBox5.Controls.Add(LblR0)
        GroupBox5.Controls.Add(Pic7)
        GroupBox5.Controls.Add(LblR1)
        GroupBox5.Controls.Add(Pic8)
        GroupBox5.Controls.Add(LblR2)
        GroupBox5.Controls.Add(Pic9)
        GroupBox5.Controls.Add(LblR3)
        GroupBox5.Controls.Add(Pic10)
        GroupBox5.Controls.Add(LblR4)
        GroupBox5.Controls.Add(Pic11)
        GroupBox5.Controls.Add(LblGleich)
        GroupBox5.Controls.Add(LblZ)
        GroupBox5.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        GroupBox5.Location = New Point(12, 244)
        GroupBox5.Name = "GroupBox5"
        GroupBox5.Size = New Size(688, 88)
        GroupBox5.TabIndex = 44
        GroupBox5.TabStop = False
        GroupBox5.Text = "Berechnung"
        ' 
        ' CmdPlus
        ' 
        CmdPlus.Font = New Font("Arial", 16F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdPlus.Location = New Point(12, 26)
        CmdPlus.Name = "CmdPlus"
        CmdPlus.Size = New Size(50, 42)
        CmdPlus.TabIndex = 45
        CmdPlus.Text = "+"
        CmdPlus.UseVisualStyleBackColor = True
        ' 
        ' CmdMinus
        ' 
        CmdMinus.Font = New Font("Arial", 16F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdMinus.Location = New Point(68, 26)
        CmdMinus.Name = "CmdMinus"
        CmdMinus.Size = New Size(50, 42)
        CmdMinus.TabIndex = 46
        CmdMinus.Text = "-"
        CmdMinus.UseVisualStyleBackColor = True
        ' 
        ' CmdMal
        ' 
        CmdMal.Font = New Font("Arial", 16F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdMal.Location = New Point(124, 26)
        CmdMal.Name = "CmdMal"
        CmdMal.Size = New Size(50, 42)
        CmdMal.TabIndex = 47
        CmdMal.Text = "x"
        CmdMal.UseVisualStyleBackColor = True
        ' 
        ' CmdGeteilt
        ' 
        CmdGeteilt.Font = New Font("Arial", 16F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdGeteilt.Location = New Point(180, 26)
        CmdGeteilt.Name = "CmdGeteilt"
        CmdGeteilt.Size = New Size(50, 42)
        CmdGeteilt.TabIndex = 48
        CmdGeteilt.Text = ":"
        CmdGeteilt.UseVisualStyleBackColor = True
        ' 
        ' CmdOK
        ' 
        CmdOK.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdOK.Location = New Point(242, 26)
        CmdOK.Name = "CmdOK"
        CmdOK.Size = New Size(130, 42)
        CmdOK.TabIndex = 49
        CmdOK.Text = "Ü&bernehmen"
        CmdOK.UseVisualStyleBackColor = True
        ' 
        ' GroupBox4
        ' 
        GroupBox4.Controls.Add(CmdPlus)
        GroupBox4.Controls.Add(CmdMinus)
        GroupBox4.Controls.Add(CmdMal)
        GroupBox4.Controls.Add(CmdGeteilt)
        GroupBox4.Controls.Add(CmdOK)
        GroupBox4.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        GroupBox4.Location = New Point(12, 342)
        GroupBox4.Name = "GroupBox4"
        GroupBox4.Size = New Size(386, 84)
        GroupBox4.TabIndex = 50
        GroupBox4.TabStop = False
        GroupBox4.Text = "Rechenzeichen"
        ' 
        ' LblRunde
        ' 
        LblRunde.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblRunde.Location = New Point(414, 350)
        LblRunde.Name = "LblRunde"
        LblRunde.Size = New Size(170, 24)
        LblRunde.TabIndex = 51
        LblRunde.Text = "Spielrunde:"
        ' 
        ' LblRu
        ' 
        LblRu.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblRu.ForeColor = Color.Blue
        LblRu.Location = New Point(590, 350)
        LblRu.Name = "LblRu"
        LblRu.Size = New Size(80, 24)
        LblRu.TabIndex = 52
        LblRu.Text = "0"
        LblRu.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' LblPunkte
        ' 
        LblPunkte.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblPunkte.Location = New Point(414, 378)
        LblPunkte.Name = "LblPunkte"
        LblPunkte.Size = New Size(170, 24)
        LblPunkte.TabIndex = 53
        LblPunkte.Text = "Punkte der Runde:"
        ' 
        ' LblRuPu
        ' 
        LblRuPu.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblRuPu.ForeColor = Color.Blue
        LblRuPu.Location = New Point(590, 378)
        LblRuPu.Name = "LblRuPu"
        LblRuPu.Size = New Size(80, 24)
        LblRuPu.TabIndex = 54
        LblRuPu.Text = "0"
        LblRuPu.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' LblGesamt
        ' 
        LblGesamt.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblGesamt.Location = New Point(414, 406)
        LblGesamt.Name = "LblGesamt"
        LblGesamt.Size = New Size(170, 24)
        LblGesamt.TabIndex = 55
        LblGesamt.Text = "Gesamtpunkte:"
        ' 
        ' LblAlle
        ' 
        LblAlle.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblAlle.ForeColor = Color.Blue
        LblAlle.Location = New Point(590, 406)
        LblAlle.Name = "LblAlle"
        LblAlle.Size = New Size(80, 24)
        LblAlle.TabIndex = 56
        LblAlle.Text = "0"
        LblAlle.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' LblInfo
        ' 
        LblInfo.BorderStyle = BorderStyle.Fixed3D
        LblInfo.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblInfo.ForeColor = Color.DarkGreen
        LblInfo.Location = New Point(12, 440)
        LblInfo.Name = "LblInfo"
        LblInfo.Size = New Size(500, 76)
        LblInfo.TabIndex = 57
        LblInfo.Text = "LblInfo"
        ' 
        ' CmdEnde
        ' 
        CmdEnde.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdEnde.Location = New Point(540, 458)
        CmdEnde.Name = "CmdEnde"
        CmdEnde.Size = New Size(160, 44)
        CmdEnde.TabIndex = 58
        CmdEnde.Text = "Spiel b&eenden"
        CmdEnde.UseVisualStyleBackColor = True
        ' 
        ' LstZahlen
        ' 
        LstZahlen.FormattingEnabled = True
        LstZahlen.Location = New Point(410, 440)
        LstZahlen.Name = "LstZahlen"
        LstZahlen.Size = New Size(80, 30)
        LstZahlen.TabIndex = 59
        LstZahlen.Visible = False
        ' 
        ' LstBonus
        ' 
        LstBonus.FormattingEnabled = True
        LstBonus.Location = New Point(500, 440)
        LstBonus.Name = "LstBonus"
        LstBonus.Size = New Size(80, 30)
        LstBonus.TabIndex = 60
        LstBonus.Visible = False
        ' 
        ' LstSpiel
        ' 
        LstSpiel.FormattingEnabled = True
        LstSpiel.Location = New Point(590, 440)
        LstSpiel.Name = "LstSpiel"
        LstSpiel.Size = New Size(80, 30)
        LstSpiel.TabIndex = 61
        LstSpiel.Visible = False
        ' 
        ' Form1
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(714, 530)
        Controls.Add(MenuStrip1)
        Controls.Add(GroupBox2)
        Controls.Add(GroupBox1)
        Controls.Add(GroupBox3)
        Controls.Add(CmdWuerfeln)
        Controls.Add(GroupBox5)
        Controls.Add(GroupBox4)
        Controls.Add(LblRunde)
        Controls.Add(LblRu)
        Controls.Add(LblPunkte)
        Controls.Add(LblRuPu)
        Controls.Add(LblGesamt)
        Controls.Add(LblAlle)
        Controls.Add(LblInfo)
        Controls.Add(CmdEnde)
        Controls.Add(LstZahlen)
        Controls.Add(LstBonus)
        Controls.Add(LstSpiel)
        Font = New Font("Arial", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        FormBorderStyle = FormBorderStyle.FixedSingle
        MainMenuStrip = MenuStrip1
        MaximizeBox = False
        Name = "Form1"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Rechenkünstler"
        GroupBox2.ResumeLayout(False)
        GroupBox1.ResumeLayout(False)
        GroupBox3.ResumeLayout(False)
        GroupBox5.ResumeLayout(False)
        GroupBox4.ResumeLayout(False)
        CType(Pic0, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic1, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic2, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic3, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic4, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic5, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic6, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic7, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic8, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic9, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic10, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic11, ComponentModel.ISupportInitialize).EndInit()
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents MnuSpiel As ToolStripMenuItem
    Friend WithEvents MnuSpiel_Neu As ToolStripMenuItem
    Friend WithEvents MnuSpiel_Laden As ToolStripMenuItem
    Friend WithEvents MnuSpiel_Speichern As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents MnuSpiel_Ende As ToolStripMenuItem
    Friend WithEvents MnuSound As ToolStripMenuItem
    Friend WithEvents MnuSound_an As ToolStripMenuItem
    Friend WithEvents MnuSound_aus As ToolStripMenuItem
    Friend WithEvents MnuInfo As ToolStripMenuItem
    Friend WithEvents MnuInfo_Allgemein As ToolStripMenuItem
    Friend WithEvents MnuInfo_Beste As ToolStripMenuItem
    Friend WithEvents Label0 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Pic0 As PictureBox
    Friend WithEvents Pic1 As PictureBox
    Friend WithEvents Pic2 As PictureBox
    Friend WithEvents Pic3 As PictureBox
    Friend WithEvents Pic4 As PictureBox
    Friend WithEvents Pic5 As PictureBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents CmdNeuerVersuch As Button
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents CmdWuerfeln As Button
    Friend WithEvents Pic6 As PictureBox
    Friend WithEvents LblR0 As Label
    Friend WithEvents Pic7 As PictureBox
    Friend WithEvents LblR1 As Label
    Friend WithEvents Pic8 As PictureBox
    Friend WithEvents LblR2 As Label
    Friend WithEvents Pic9 As PictureBox
    Friend WithEvents LblR3 As Label
    Friend WithEvents Pic10 As PictureBox
    Friend WithEvents LblR4 As Label
    Friend WithEvents Pic11 As PictureBox
    Friend WithEvents LblGleich As Label
    Friend WithEvents LblZ As Label
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents CmdPlus As Button
    Friend WithEvents CmdMinus As Button
    Friend WithEvents CmdMal As Button
    Friend WithEvents CmdGeteilt As Button
    Friend WithEvents CmdOK As Button
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents LblRunde As Label
    Friend WithEvents LblRu As Label
    Friend WithEvents LblPunkte As Label
    Friend WithEvents LblRuPu As Label
    Friend WithEvents LblGesamt As Label
    Friend WithEvents LblAlle As Label
    Friend WithEvents LblInfo As Label
    Friend WithEvents CmdEnde As Button
    Friend WithEvents LstZahlen As ListBox
    Friend WithEvents LstBonus As ListBox
    Friend WithEvents LstSpiel As ListBox
End Class
