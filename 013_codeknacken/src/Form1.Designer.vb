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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MnuSpiel = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSpiel_Neu = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSpiel_Ende = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSound = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSound_an = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSound_aus = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuInfo_Allgemein = New System.Windows.Forms.ToolStripMenuItem()
        Me.PicPfeil0 = New System.Windows.Forms.PictureBox()
        Me.PicPfeil1 = New System.Windows.Forms.PictureBox()
        Me.PicPfeil2 = New System.Windows.Forms.PictureBox()
        Me.PicPfeil3 = New System.Windows.Forms.PictureBox()
        Me.PicPfeil4 = New System.Windows.Forms.PictureBox()
        Me.PicPfeil5 = New System.Windows.Forms.PictureBox()
        Me.PicPfeil6 = New System.Windows.Forms.PictureBox()
        Me.PicPfeil7 = New System.Windows.Forms.PictureBox()
        Me.PicPfeil8 = New System.Windows.Forms.PictureBox()
        Me.Label0 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.PictureBox0 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CmdZahl1 = New System.Windows.Forms.Button()
        Me.CmdZahl2 = New System.Windows.Forms.Button()
        Me.CmdZahl3 = New System.Windows.Forms.Button()
        Me.CmdZahl4 = New System.Windows.Forms.Button()
        Me.CmdZahl5 = New System.Windows.Forms.Button()
        Me.CmdZahl6 = New System.Windows.Forms.Button()
        Me.CmdOK = New System.Windows.Forms.Button()
        Me.CmdNeu = New System.Windows.Forms.Button()
        Me.CmdBeenden = New System.Windows.Forms.Button()
        Me.LstCode = New System.Windows.Forms.ListBox()
        Me.LstErgibt = New System.Windows.Forms.ListBox()
        Me.LstEingabe = New System.Windows.Forms.ListBox()
        Me.LblInfo = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PicPfeil0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPfeil1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPfeil2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPfeil3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPfeil4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPfeil5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPfeil6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPfeil7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPfeil8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuSpiel, Me.MnuSound, Me.MnuInfo})
        Me.MenuStrip1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Size = New System.Drawing.Size(556, 26)
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'MnuSpiel
        '
        Me.MnuSpiel.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuSpiel_Neu, Me.MnuSpiel_Ende})
        Me.MnuSpiel.Size = New System.Drawing.Size(180, 22)
        Me.MnuSpiel.Text = "&Spiel"
        Me.MnuSpiel.Name = "MnuSpiel"
        '
        'MnuSpiel_Neu
        '
        Me.MnuSpiel_Neu.Size = New System.Drawing.Size(180, 22)
        Me.MnuSpiel_Neu.Text = "&Neues Spiel"
        Me.MnuSpiel_Neu.Name = "MnuSpiel_Neu"
        '
        'MnuSpiel_Ende
        '
        Me.MnuSpiel_Ende.Size = New System.Drawing.Size(180, 22)
        Me.MnuSpiel_Ende.Text = "Spiel b&eenden"
        Me.MnuSpiel_Ende.Name = "MnuSpiel_Ende"
        '
        'MnuSound
        '
        Me.MnuSound.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuSound_an, Me.MnuSound_aus})
        Me.MnuSound.Size = New System.Drawing.Size(180, 22)
        Me.MnuSound.Text = "S&ound"
        Me.MnuSound.Name = "MnuSound"
        '
        'MnuSound_an
        '
        Me.MnuSound_an.Checked = True
        Me.MnuSound_an.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MnuSound_an.Size = New System.Drawing.Size(180, 22)
        Me.MnuSound_an.Text = "Sound an"
        Me.MnuSound_an.Name = "MnuSound_an"
        '
        'MnuSound_aus
        '
        Me.MnuSound_aus.Size = New System.Drawing.Size(180, 22)
        Me.MnuSound_aus.Text = "Sound aus"
        Me.MnuSound_aus.Name = "MnuSound_aus"
        '
        'MnuInfo
        '
        Me.MnuInfo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuInfo_Allgemein})
        Me.MnuInfo.Size = New System.Drawing.Size(180, 22)
        Me.MnuInfo.Text = "&Informationen"
        Me.MnuInfo.Name = "MnuInfo"
        '
        'MnuInfo_Allgemein
        '
        Me.MnuInfo_Allgemein.Size = New System.Drawing.Size(180, 22)
        Me.MnuInfo_Allgemein.Text = "&Allgemeines"
        Me.MnuInfo_Allgemein.Name = "MnuInfo_Allgemein"
        '
        'PicPfeil0
        '
        Me.PicPfeil0.Image = My.Resources.Resources.Pfeil
        Me.PicPfeil0.Location = New System.Drawing.Point(12, 40)
        Me.PicPfeil0.Size = New System.Drawing.Size(40, 40)
        Me.PicPfeil0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicPfeil0.TabStop = False
        Me.PicPfeil0.Name = "PicPfeil0"
        Me.PicPfeil0.TabIndex = 0
        '
        'PicPfeil1
        '
        Me.PicPfeil1.Image = My.Resources.Resources.Pfeil
        Me.PicPfeil1.Location = New System.Drawing.Point(12, 86)
        Me.PicPfeil1.Size = New System.Drawing.Size(40, 40)
        Me.PicPfeil1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicPfeil1.TabStop = False
        Me.PicPfeil1.Name = "PicPfeil1"
        Me.PicPfeil1.TabIndex = 1
        '
        'PicPfeil2
        '
        Me.PicPfeil2.Image = My.Resources.Resources.Pfeil
        Me.PicPfeil2.Location = New System.Drawing.Point(12, 132)
        Me.PicPfeil2.Size = New System.Drawing.Size(40, 40)
        Me.PicPfeil2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicPfeil2.TabStop = False
        Me.PicPfeil2.Name = "PicPfeil2"
        Me.PicPfeil2.TabIndex = 2
        '
        'PicPfeil3
        '
        Me.PicPfeil3.Image = My.Resources.Resources.Pfeil
        Me.PicPfeil3.Location = New System.Drawing.Point(12, 178)
        Me.PicPfeil3.Size = New System.Drawing.Size(40, 40)
        Me.PicPfeil3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicPfeil3.TabStop = False
        Me.PicPfeil3.Name = "PicPfeil3"
        Me.PicPfeil3.TabIndex = 3
        '
        'PicPfeil4
        '
        Me.PicPfeil4.Image = My.Resources.Resources.Pfeil
        Me.PicPfeil4.Location = New System.Drawing.Point(12, 224)
        Me.PicPfeil4.Size = New System.Drawing.Size(40, 40)
        Me.PicPfeil4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicPfeil4.TabStop = False
        Me.PicPfeil4.Name = "PicPfeil4"
        Me.PicPfeil4.TabIndex = 4
        '
        'PicPfeil5
        '
        Me.PicPfeil5.Image = My.Resources.Resources.Pfeil
        Me.PicPfeil5.Location = New System.Drawing.Point(12, 270)
        Me.PicPfeil5.Size = New System.Drawing.Size(40, 40)
        Me.PicPfeil5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicPfeil5.TabStop = False
        Me.PicPfeil5.Name = "PicPfeil5"
        Me.PicPfeil5.TabIndex = 5
        '
        'PicPfeil6
        '
        Me.PicPfeil6.Image = My.Resources.Resources.Pfeil
        Me.PicPfeil6.Location = New System.Drawing.Point(12, 316)
        Me.PicPfeil6.Size = New System.Drawing.Size(40, 40)
        Me.PicPfeil6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicPfeil6.TabStop = False
        Me.PicPfeil6.Name = "PicPfeil6"
        Me.PicPfeil6.TabIndex = 6
        '
        'PicPfeil7
        '
        Me.PicPfeil7.Image = My.Resources.Resources.Pfeil
        Me.PicPfeil7.Location = New System.Drawing.Point(12, 362)
        Me.PicPfeil7.Size = New System.Drawing.Size(40, 40)
        Me.PicPfeil7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicPfeil7.TabStop = False
        Me.PicPfeil7.Name = "PicPfeil7"
        Me.PicPfeil7.TabIndex = 7
        '
        'PicPfeil8
        '
        Me.PicPfeil8.Image = My.Resources.Resources.Pfeil
        Me.PicPfeil8.Location = New System.Drawing.Point(12, 408)
        Me.PicPfeil8.Size = New System.Drawing.Size(40, 40)
        Me.PicPfeil8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicPfeil8.TabStop = False
        Me.PicPfeil8.Name = "PicPfeil8"
        Me.PicPfeil8.TabIndex = 8
        '
        'Label0
        '
        Me.Label0.BackColor = System.Drawing.Color.LightBlue
        Me.Label0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label0.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label0.Location = New System.Drawing.Point(0, 0)
        Me.Label0.Size = New System.Drawing.Size(40, 40)
        Me.Label0.Text = "0"
        Me.Label0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label0.Visible = False
        Me.Label0.Name = "Label0"
        Me.Label0.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightBlue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(62, 40)
        Me.Label1.Size = New System.Drawing.Size(40, 40)
        Me.Label1.Text = "0"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 10
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightBlue
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(126, 40)
        Me.Label2.Size = New System.Drawing.Size(40, 40)
        Me.Label2.Text = "0"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 11
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightBlue
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(190, 40)
        Me.Label3.Size = New System.Drawing.Size(40, 40)
        Me.Label3.Text = "0"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 12
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightBlue
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(254, 40)
        Me.Label4.Size = New System.Drawing.Size(40, 40)
        Me.Label4.Text = "0"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 13
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightBlue
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(62, 86)
        Me.Label5.Size = New System.Drawing.Size(40, 40)
        Me.Label5.Text = "0"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 14
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.LightBlue
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(126, 86)
        Me.Label6.Size = New System.Drawing.Size(40, 40)
        Me.Label6.Text = "0"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.LightBlue
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(190, 86)
        Me.Label7.Size = New System.Drawing.Size(40, 40)
        Me.Label7.Text = "0"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.LightBlue
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(254, 86)
        Me.Label8.Size = New System.Drawing.Size(40, 40)
        Me.Label8.Text = "0"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 17
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.LightBlue
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(62, 132)
        Me.Label9.Size = New System.Drawing.Size(40, 40)
        Me.Label9.Text = "0"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 18
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.LightBlue
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(126, 132)
        Me.Label10.Size = New System.Drawing.Size(40, 40)
        Me.Label10.Text = "0"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.LightBlue
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(190, 132)
        Me.Label11.Size = New System.Drawing.Size(40, 40)
        Me.Label11.Text = "0"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 20
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.LightBlue
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(254, 132)
        Me.Label12.Size = New System.Drawing.Size(40, 40)
        Me.Label12.Text = "0"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 21
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.LightBlue
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(62, 178)
        Me.Label13.Size = New System.Drawing.Size(40, 40)
        Me.Label13.Text = "0"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 22
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.LightBlue
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(126, 178)
        Me.Label14.Size = New System.Drawing.Size(40, 40)
        Me.Label14.Text = "0"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 23
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.LightBlue
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(190, 178)
        Me.Label15.Size = New System.Drawing.Size(40, 40)
        Me.Label15.Text = "0"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 24
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.LightBlue
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(254, 178)
        Me.Label16.Size = New System.Drawing.Size(40, 40)
        Me.Label16.Text = "0"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 25
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.LightBlue
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(62, 224)
        Me.Label17.Size = New System.Drawing.Size(40, 40)
        Me.Label17.Text = "0"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 26
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.LightBlue
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(126, 224)
        Me.Label18.Size = New System.Drawing.Size(40, 40)
        Me.Label18.Text = "0"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 27
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.LightBlue
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(190, 224)
        Me.Label19.Size = New System.Drawing.Size(40, 40)
        Me.Label19.Text = "0"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 28
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.LightBlue
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(254, 224)
        Me.Label20.Size = New System.Drawing.Size(40, 40)
        Me.Label20.Text = "0"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 29
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.LightBlue
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(62, 270)
        Me.Label21.Size = New System.Drawing.Size(40, 40)
        Me.Label21.Text = "0"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 30
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.LightBlue
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(126, 270)
        Me.Label22.Size = New System.Drawing.Size(40, 40)
        Me.Label22.Text = "0"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 31
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.LightBlue
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(190, 270)
        Me.Label23.Size = New System.Drawing.Size(40, 40)
        Me.Label23.Text = "0"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 32
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.LightBlue
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(254, 270)
        Me.Label24.Size = New System.Drawing.Size(40, 40)
        Me.Label24.Text = "0"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label24.Name = "Label24"
        Me.Label24.TabIndex = 33
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.LightBlue
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(62, 316)
        Me.Label25.Size = New System.Drawing.Size(40, 40)
        Me.Label25.Text = "0"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label25.Name = "Label25"
        Me.Label25.TabIndex = 34
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.LightBlue
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(126, 316)
        Me.Label26.Size = New System.Drawing.Size(40, 40)
        Me.Label26.Text = "0"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label26.Name = "Label26"
        Me.Label26.TabIndex = 35
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.LightBlue
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(190, 316)
        Me.Label27.Size = New System.Drawing.Size(40, 40)
        Me.Label27.Text = "0"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 36
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.LightBlue
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(254, 316)
        Me.Label28.Size = New System.Drawing.Size(40, 40)
        Me.Label28.Text = "0"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label28.Name = "Label28"
        Me.Label28.TabIndex = 37
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.LightBlue
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(62, 362)
        Me.Label29.Size = New System.Drawing.Size(40, 40)
        Me.Label29.Text = "0"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label29.Name = "Label29"
        Me.Label29.TabIndex = 38
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.LightBlue
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(126, 362)
        Me.Label30.Size = New System.Drawing.Size(40, 40)
        Me.Label30.Text = "0"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 39
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.LightBlue
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(190, 362)
        Me.Label31.Size = New System.Drawing.Size(40, 40)
        Me.Label31.Text = "0"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label31.Name = "Label31"
        Me.Label31.TabIndex = 40
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.LightBlue
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(254, 362)
        Me.Label32.Size = New System.Drawing.Size(40, 40)
        Me.Label32.Text = "0"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label32.Name = "Label32"
        Me.Label32.TabIndex = 41
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.LightBlue
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(62, 408)
        Me.Label33.Size = New System.Drawing.Size(40, 40)
        Me.Label33.Text = "0"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 42
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.LightBlue
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(126, 408)
        Me.Label34.Size = New System.Drawing.Size(40, 40)
        Me.Label34.Text = "0"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label34.Name = "Label34"
        Me.Label34.TabIndex = 43
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.LightBlue
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(190, 408)
        Me.Label35.Size = New System.Drawing.Size(40, 40)
        Me.Label35.Text = "0"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label35.Name = "Label35"
        Me.Label35.TabIndex = 44
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.LightBlue
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(254, 408)
        Me.Label36.Size = New System.Drawing.Size(40, 40)
        Me.Label36.Text = "0"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label36.Name = "Label36"
        Me.Label36.TabIndex = 45
        '
        'PictureBox0
        '
        Me.PictureBox0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox0.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox0.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox0.TabStop = False
        Me.PictureBox0.Visible = False
        Me.PictureBox0.Name = "PictureBox0"
        Me.PictureBox0.TabIndex = 46
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(106, 52)
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabIndex = 47
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(170, 52)
        Me.PictureBox2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabIndex = 48
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(234, 52)
        Me.PictureBox3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabIndex = 49
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Location = New System.Drawing.Point(298, 52)
        Me.PictureBox4.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabIndex = 50
        '
        'PictureBox5
        '
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Location = New System.Drawing.Point(106, 98)
        Me.PictureBox5.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabIndex = 51
        '
        'PictureBox6
        '
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Location = New System.Drawing.Point(170, 98)
        Me.PictureBox6.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.TabIndex = 52
        '
        'PictureBox7
        '
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.Location = New System.Drawing.Point(234, 98)
        Me.PictureBox7.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Visible = False
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.TabIndex = 53
        '
        'PictureBox8
        '
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox8.Location = New System.Drawing.Point(298, 98)
        Me.PictureBox8.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Visible = False
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.TabIndex = 54
        '
        'PictureBox9
        '
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox9.Location = New System.Drawing.Point(106, 144)
        Me.PictureBox9.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox9.TabStop = False
        Me.PictureBox9.Visible = False
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.TabIndex = 55
        '
        'PictureBox10
        '
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox10.Location = New System.Drawing.Point(170, 144)
        Me.PictureBox10.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox10.TabStop = False
        Me.PictureBox10.Visible = False
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.TabIndex = 56
        '
        'PictureBox11
        '
        Me.PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox11.Location = New System.Drawing.Point(234, 144)
        Me.PictureBox11.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox11.TabStop = False
        Me.PictureBox11.Visible = False
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.TabIndex = 57
        '
        'PictureBox12
        '
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox12.Location = New System.Drawing.Point(298, 144)
        Me.PictureBox12.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox12.TabStop = False
        Me.PictureBox12.Visible = False
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.TabIndex = 58
        '
        'PictureBox13
        '
        Me.PictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox13.Location = New System.Drawing.Point(106, 190)
        Me.PictureBox13.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox13.TabStop = False
        Me.PictureBox13.Visible = False
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.TabIndex = 59
        '
        'PictureBox14
        '
        Me.PictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox14.Location = New System.Drawing.Point(170, 190)
        Me.PictureBox14.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox14.TabStop = False
        Me.PictureBox14.Visible = False
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.TabIndex = 60
        '
        'PictureBox15
        '
        Me.PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox15.Location = New System.Drawing.Point(234, 190)
        Me.PictureBox15.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox15.TabStop = False
        Me.PictureBox15.Visible = False
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.TabIndex = 61
        '
        'PictureBox16
        '
        Me.PictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox16.Location = New System.Drawing.Point(298, 190)
        Me.PictureBox16.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox16.TabStop = False
        Me.PictureBox16.Visible = False
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.TabIndex = 62
        '
        'PictureBox17
        '
        Me.PictureBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox17.Location = New System.Drawing.Point(106, 236)
        Me.PictureBox17.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox17.TabStop = False
        Me.PictureBox17.Visible = False
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.TabIndex = 63
        '
        'PictureBox18
        '
        Me.PictureBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox18.Location = New System.Drawing.Point(170, 236)
        Me.PictureBox18.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox18.TabStop = False
        Me.PictureBox18.Visible = False
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.TabIndex = 64
        '
        'PictureBox19
        '
        Me.PictureBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox19.Location = New System.Drawing.Point(234, 236)
        Me.PictureBox19.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox19.TabStop = False
        Me.PictureBox19.Visible = False
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.TabIndex = 65
        '
        'PictureBox20
        '
        Me.PictureBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox20.Location = New System.Drawing.Point(298, 236)
        Me.PictureBox20.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox20.TabStop = False
        Me.PictureBox20.Visible = False
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.TabIndex = 66
        '
        'PictureBox21
        '
        Me.PictureBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox21.Location = New System.Drawing.Point(106, 282)
        Me.PictureBox21.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox21.TabStop = False
        Me.PictureBox21.Visible = False
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.TabIndex = 67
        '
        'PictureBox22
        '
        Me.PictureBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox22.Location = New System.Drawing.Point(170, 282)
        Me.PictureBox22.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox22.TabStop = False
        Me.PictureBox22.Visible = False
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.TabIndex = 68
        '
        'PictureBox23
        '
        Me.PictureBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox23.Location = New System.Drawing.Point(234, 282)
        Me.PictureBox23.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox23.TabStop = False
        Me.PictureBox23.Visible = False
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.TabIndex = 69
        '
        'PictureBox24
        '
        Me.PictureBox24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox24.Location = New System.Drawing.Point(298, 282)
        Me.PictureBox24.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox24.TabStop = False
        Me.PictureBox24.Visible = False
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.TabIndex = 70
        '
        'PictureBox25
        '
        Me.PictureBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox25.Location = New System.Drawing.Point(106, 328)
        Me.PictureBox25.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox25.TabStop = False
        Me.PictureBox25.Visible = False
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.TabIndex = 71
        '
        'PictureBox26
        '
        Me.PictureBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox26.Location = New System.Drawing.Point(170, 328)
        Me.PictureBox26.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox26.TabStop = False
        Me.PictureBox26.Visible = False
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.TabIndex = 72
        '
        'PictureBox27
        '
        Me.PictureBox27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox27.Location = New System.Drawing.Point(234, 328)
        Me.PictureBox27.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox27.TabStop = False
        Me.PictureBox27.Visible = False
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.TabIndex = 73
        '
        'PictureBox28
        '
        Me.PictureBox28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox28.Location = New System.Drawing.Point(298, 328)
        Me.PictureBox28.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox28.TabStop = False
        Me.PictureBox28.Visible = False
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.TabIndex = 74
        '
        'PictureBox29
        '
        Me.PictureBox29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox29.Location = New System.Drawing.Point(106, 374)
        Me.PictureBox29.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox29.TabStop = False
        Me.PictureBox29.Visible = False
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.TabIndex = 75
        '
        'PictureBox30
        '
        Me.PictureBox30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox30.Location = New System.Drawing.Point(170, 374)
        Me.PictureBox30.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox30.TabStop = False
        Me.PictureBox30.Visible = False
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.TabIndex = 76
        '
        'PictureBox31
        '
        Me.PictureBox31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox31.Location = New System.Drawing.Point(234, 374)
        Me.PictureBox31.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox31.TabStop = False
        Me.PictureBox31.Visible = False
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.TabIndex = 77
        '
        'PictureBox32
        '
        Me.PictureBox32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox32.Location = New System.Drawing.Point(298, 374)
        Me.PictureBox32.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox32.TabStop = False
        Me.PictureBox32.Visible = False
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.TabIndex = 78
        '
        'PictureBox33
        '
        Me.PictureBox33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox33.Location = New System.Drawing.Point(106, 420)
        Me.PictureBox33.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox33.TabStop = False
        Me.PictureBox33.Visible = False
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.TabIndex = 79
        '
        'PictureBox34
        '
        Me.PictureBox34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox34.Location = New System.Drawing.Point(170, 420)
        Me.PictureBox34.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox34.TabStop = False
        Me.PictureBox34.Visible = False
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.TabIndex = 80
        '
        'PictureBox35
        '
        Me.PictureBox35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox35.Location = New System.Drawing.Point(234, 420)
        Me.PictureBox35.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox35.TabStop = False
        Me.PictureBox35.Visible = False
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.TabIndex = 81
        '
        'PictureBox36
        '
        Me.PictureBox36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox36.Location = New System.Drawing.Point(298, 420)
        Me.PictureBox36.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox36.TabStop = False
        Me.PictureBox36.Visible = False
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.TabIndex = 82
        '
        'GroupBox1
        '
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(340, 40)
        Me.GroupBox1.Size = New System.Drawing.Size(200, 150)
        Me.GroupBox1.Text = "Eingabehilfe"
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabIndex = 83
        '
        'CmdZahl1
        '
        Me.CmdZahl1.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdZahl1.Location = New System.Drawing.Point(12, 28)
        Me.CmdZahl1.Size = New System.Drawing.Size(54, 54)
        Me.CmdZahl1.Text = "1"
        Me.CmdZahl1.UseVisualStyleBackColor = True
        Me.CmdZahl1.Name = "CmdZahl1"
        Me.CmdZahl1.TabIndex = 84
        '
        'CmdZahl2
        '
        Me.CmdZahl2.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdZahl2.Location = New System.Drawing.Point(74, 28)
        Me.CmdZahl2.Size = New System.Drawing.Size(54, 54)
        Me.CmdZahl2.Text = "2"
        Me.CmdZahl2.UseVisualStyleBackColor = True
        Me.CmdZahl2.Name = "CmdZahl2"
        Me.CmdZahl2.TabIndex = 85
        '
        'CmdZahl3
        '
        Me.CmdZahl3.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdZahl3.Location = New System.Drawing.Point(136, 28)
        Me.CmdZahl3.Size = New System.Drawing.Size(54, 54)
        Me.CmdZahl3.Text = "3"
        Me.CmdZahl3.UseVisualStyleBackColor = True
        Me.CmdZahl3.Name = "CmdZahl3"
        Me.CmdZahl3.TabIndex = 86
        '
        'CmdZahl4
        '
        Me.CmdZahl4.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdZahl4.Location = New System.Drawing.Point(12, 88)
        Me.CmdZahl4.Size = New System.Drawing.Size(54, 54)
        Me.CmdZahl4.Text = "4"
        Me.CmdZahl4.UseVisualStyleBackColor = True
        Me.CmdZahl4.Name = "CmdZahl4"
        Me.CmdZahl4.TabIndex = 87
        '
        'CmdZahl5
        '
        Me.CmdZahl5.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdZahl5.Location = New System.Drawing.Point(74, 88)
        Me.CmdZahl5.Size = New System.Drawing.Size(54, 54)
        Me.CmdZahl5.Text = "5"
        Me.CmdZahl5.UseVisualStyleBackColor = True
        Me.CmdZahl5.Name = "CmdZahl5"
        Me.CmdZahl5.TabIndex = 88
        '
        'CmdZahl6
        '
        Me.CmdZahl6.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdZahl6.Location = New System.Drawing.Point(136, 88)
        Me.CmdZahl6.Size = New System.Drawing.Size(54, 54)
        Me.CmdZahl6.Text = "6"
        Me.CmdZahl6.UseVisualStyleBackColor = True
        Me.CmdZahl6.Name = "CmdZahl6"
        Me.CmdZahl6.TabIndex = 89
        '
        'CmdOK
        '
        Me.CmdOK.Enabled = False
        Me.CmdOK.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdOK.Location = New System.Drawing.Point(340, 200)
        Me.CmdOK.Size = New System.Drawing.Size(200, 45)
        Me.CmdOK.Text = "Code richtig"
        Me.CmdOK.UseVisualStyleBackColor = True
        Me.CmdOK.Name = "CmdOK"
        Me.CmdOK.TabIndex = 90
        '
        'CmdNeu
        '
        Me.CmdNeu.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdNeu.Location = New System.Drawing.Point(340, 255)
        Me.CmdNeu.Size = New System.Drawing.Size(200, 45)
        Me.CmdNeu.Text = "&Neues Spiel"
        Me.CmdNeu.UseVisualStyleBackColor = True
        Me.CmdNeu.Name = "CmdNeu"
        Me.CmdNeu.TabIndex = 91
        '
        'CmdBeenden
        '
        Me.CmdBeenden.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdBeenden.Location = New System.Drawing.Point(340, 310)
        Me.CmdBeenden.Size = New System.Drawing.Size(200, 45)
        Me.CmdBeenden.Text = "B&eenden"
        Me.CmdBeenden.UseVisualStyleBackColor = True
        Me.CmdBeenden.Name = "CmdBeenden"
        Me.CmdBeenden.TabIndex = 92
        '
        'LstCode
        '
        Me.LstCode.FormattingEnabled = True
        Me.LstCode.ItemHeight = 18
        Me.LstCode.Location = New System.Drawing.Point(340, 365)
        Me.LstCode.Size = New System.Drawing.Size(50, 76)
        Me.LstCode.Visible = False
        Me.LstCode.Name = "LstCode"
        Me.LstCode.TabIndex = 93
        '
        'LstErgibt
        '
        Me.LstErgibt.FormattingEnabled = True
        Me.LstErgibt.ItemHeight = 18
        Me.LstErgibt.Location = New System.Drawing.Point(400, 365)
        Me.LstErgibt.Size = New System.Drawing.Size(50, 76)
        Me.LstErgibt.Visible = False
        Me.LstErgibt.Name = "LstErgibt"
        Me.LstErgibt.TabIndex = 94
        '
        'LstEingabe
        '
        Me.LstEingabe.FormattingEnabled = True
        Me.LstEingabe.ItemHeight = 18
        Me.LstEingabe.Location = New System.Drawing.Point(460, 365)
        Me.LstEingabe.Size = New System.Drawing.Size(50, 76)
        Me.LstEingabe.Visible = False
        Me.LstEingabe.Name = "LstEingabe"
        Me.LstEingabe.TabIndex = 95
        '
        'LblInfo
        '
        Me.LblInfo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInfo.Location = New System.Drawing.Point(12, 456)
        Me.LblInfo.Size = New System.Drawing.Size(530, 48)
        Me.LblInfo.Text = "LblInfo"
        Me.LblInfo.Name = "LblInfo"
        Me.LblInfo.TabIndex = 96
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(556, 512)
        Me.GroupBox1.Controls.Add(Me.CmdZahl1)
        Me.GroupBox1.Controls.Add(Me.CmdZahl2)
        Me.GroupBox1.Controls.Add(Me.CmdZahl3)
        Me.GroupBox1.Controls.Add(Me.CmdZahl4)
        Me.GroupBox1.Controls.Add(Me.CmdZahl5)
        Me.GroupBox1.Controls.Add(Me.CmdZahl6)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.PicPfeil0)
        Me.Controls.Add(Me.PicPfeil1)
        Me.Controls.Add(Me.PicPfeil2)
        Me.Controls.Add(Me.PicPfeil3)
        Me.Controls.Add(Me.PicPfeil4)
        Me.Controls.Add(Me.PicPfeil5)
        Me.Controls.Add(Me.PicPfeil6)
        Me.Controls.Add(Me.PicPfeil7)
        Me.Controls.Add(Me.PicPfeil8)
        Me.Controls.Add(Me.Label0)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.PictureBox0)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.PictureBox22)
        Me.Controls.Add(Me.PictureBox23)
        Me.Controls.Add(Me.PictureBox24)
        Me.Controls.Add(Me.PictureBox25)
        Me.Controls.Add(Me.PictureBox26)
        Me.Controls.Add(Me.PictureBox27)
        Me.Controls.Add(Me.PictureBox28)
        Me.Controls.Add(Me.PictureBox29)
        Me.Controls.Add(Me.PictureBox30)
        Me.Controls.Add(Me.PictureBox31)
        Me.Controls.Add(Me.PictureBox32)
        Me.Controls.Add(Me.PictureBox33)
        Me.Controls.Add(Me.PictureBox34)
        Me.Controls.Add(Me.PictureBox35)
        Me.Controls.Add(Me.PictureBox36)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CmdOK)
        Me.Controls.Add(Me.CmdNeu)
        Me.Controls.Add(Me.CmdBeenden)
        Me.Controls.Add(Me.LstCode)
        Me.Controls.Add(Me.LstErgibt)
        Me.Controls.Add(Me.LstEingabe)
        Me.Controls.Add(Me.LblInfo)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Code knacken"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PicPfeil0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPfeil1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPfeil2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPfeil3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPfeil4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPfeil5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPfeil6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPfeil7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPfeil8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents MnuSpiel As ToolStripMenuItem
    Friend WithEvents MnuSpiel_Neu As ToolStripMenuItem
    Friend WithEvents MnuSpiel_Ende As ToolStripMenuItem
    Friend WithEvents MnuSound As ToolStripMenuItem
    Friend WithEvents MnuSound_an As ToolStripMenuItem
    Friend WithEvents MnuSound_aus As ToolStripMenuItem
    Friend WithEvents MnuInfo As ToolStripMenuItem
    Friend WithEvents MnuInfo_Allgemein As ToolStripMenuItem
    Friend WithEvents PicPfeil0 As PictureBox
    Friend WithEvents PicPfeil1 As PictureBox
    Friend WithEvents PicPfeil2 As PictureBox
    Friend WithEvents PicPfeil3 As PictureBox
    Friend WithEvents PicPfeil4 As PictureBox
    Friend WithEvents PicPfeil5 As PictureBox
    Friend WithEvents PicPfeil6 As PictureBox
    Friend WithEvents PicPfeil7 As PictureBox
    Friend WithEvents PicPfeil8 As PictureBox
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
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents PictureBox0 As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents PictureBox11 As PictureBox
    Friend WithEvents PictureBox12 As PictureBox
    Friend WithEvents PictureBox13 As PictureBox
    Friend WithEvents PictureBox14 As PictureBox
    Friend WithEvents PictureBox15 As PictureBox
    Friend WithEvents PictureBox16 As PictureBox
    Friend WithEvents PictureBox17 As PictureBox
    Friend WithEvents PictureBox18 As PictureBox
    Friend WithEvents PictureBox19 As PictureBox
    Friend WithEvents PictureBox20 As PictureBox
    Friend WithEvents PictureBox21 As PictureBox
    Friend WithEvents PictureBox22 As PictureBox
    Friend WithEvents PictureBox23 As PictureBox
    Friend WithEvents PictureBox24 As PictureBox
    Friend WithEvents PictureBox25 As PictureBox
    Friend WithEvents PictureBox26 As PictureBox
    Friend WithEvents PictureBox27 As PictureBox
    Friend WithEvents PictureBox28 As PictureBox
    Friend WithEvents PictureBox29 As PictureBox
    Friend WithEvents PictureBox30 As PictureBox
    Friend WithEvents PictureBox31 As PictureBox
    Friend WithEvents PictureBox32 As PictureBox
    Friend WithEvents PictureBox33 As PictureBox
    Friend WithEvents PictureBox34 As PictureBox
    Friend WithEvents PictureBox35 As PictureBox
    Friend WithEvents PictureBox36 As PictureBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents CmdZahl1 As Button
    Friend WithEvents CmdZahl2 As Button
    Friend WithEvents CmdZahl3 As Button
    Friend WithEvents CmdZahl4 As Button
    Friend WithEvents CmdZahl5 As Button
    Friend WithEvents CmdZahl6 As Button
    Friend WithEvents CmdOK As Button
    Friend WithEvents CmdNeu As Button
    Friend WithEvents CmdBeenden As Button
    Friend WithEvents LstCode As ListBox
    Friend WithEvents LstErgibt As ListBox
    Friend WithEvents LstEingabe As ListBox
    Friend WithEvents LblInfo As Label
End Class
