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
        PictureBox0 = New PictureBox()
        PictureBox1 = New PictureBox()
        PictureBox2 = New PictureBox()
        PictureBox3 = New PictureBox()
        PictureBox4 = New PictureBox()
        PictureBox5 = New PictureBox()
        PictureBox6 = New PictureBox()
        PictureBox7 = New PictureBox()
        PictureBox8 = New PictureBox()
        PictureBox9 = New PictureBox()
        PictureBox10 = New PictureBox()
        PictureBox11 = New PictureBox()
        GroupBox1 = New GroupBox()
        LblInfo = New Label()
        CmdNeu = New Button()
        CmdAnleitung = New Button()
        CmdEnde = New Button()
        GroupBox2 = New GroupBox()
        LblTalon = New Label()
        LblWa = New Label()
        Label1 = New Label()
        PictureBox12 = New PictureBox()
        GroupBox3 = New GroupBox()
        Label14 = New Label()
        Label13 = New Label()
        Label12 = New Label()
        Label11 = New Label()
        Label10 = New Label()
        Label9 = New Label()
        Label8 = New Label()
        Label7 = New Label()
        Label6 = New Label()
        Label5 = New Label()
        Label4 = New Label()
        Label3 = New Label()
        Label2 = New Label()
        Button1 = New Button()
        CmdAblegen = New Button()
        LstOffen = New ListBox()
        LstTalon = New ListBox()
        RadioButton1 = New RadioButton()
        MenuStrip1 = New MenuStrip()
        MnuSpiel = New ToolStripMenuItem()
        MnuSpiel_Neu = New ToolStripMenuItem()
        ToolStripSeparator1 = New ToolStripSeparator()
        MnuSpiel_Ende = New ToolStripMenuItem()
        MnuSound = New ToolStripMenuItem()
        MnuSound_An = New ToolStripMenuItem()
        MnuSound_Aus = New ToolStripMenuItem()
        MnuInfo = New ToolStripMenuItem()
        MnuInfo_allgemein = New ToolStripMenuItem()
        ToolStripSeparator2 = New ToolStripSeparator()
        MnuInfo_Anleitung = New ToolStripMenuItem()
        ToolStripSeparator3 = New ToolStripSeparator()
        MnuInfo_Statistik = New ToolStripMenuItem()
        TextBox1 = New TextBox()
        PicM0 = New PictureBox()
        PicM1 = New PictureBox()
        PicM2 = New PictureBox()
        PicM3 = New PictureBox()
        PicM4 = New PictureBox()
        PicM5 = New PictureBox()
        PicM6 = New PictureBox()
        PicM7 = New PictureBox()
        PicM8 = New PictureBox()
        PicM9 = New PictureBox()
        LstAblegen = New ListBox()
        CmdPatience = New Button()
        CmdAbbruch = New Button()
        CType(PictureBox0, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox2, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox3, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox4, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox5, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox6, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox7, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox8, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox9, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox10, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox11, ComponentModel.ISupportInitialize).BeginInit()
        GroupBox1.SuspendLayout()
        GroupBox2.SuspendLayout()
        CType(PictureBox12, ComponentModel.ISupportInitialize).BeginInit()
        GroupBox3.SuspendLayout()
        MenuStrip1.SuspendLayout()
        CType(PicM0, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicM1, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicM2, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicM3, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicM4, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicM5, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicM6, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicM7, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicM8, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicM9, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' PictureBox0
        ' 
        PictureBox0.Location = New Point(133, 53)
        PictureBox0.Name = "PictureBox0"
        PictureBox0.Size = New Size(90, 135)
        PictureBox0.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox0.TabIndex = 0
        PictureBox0.TabStop = False
        ' 
        ' PictureBox1
        ' 
        PictureBox1.Location = New Point(229, 52)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(90, 135)
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox1.TabIndex = 1
        PictureBox1.TabStop = False
        ' 
        ' PictureBox2
        ' 
        PictureBox2.Location = New Point(325, 52)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New Size(90, 135)
        PictureBox2.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox2.TabIndex = 2
        PictureBox2.TabStop = False
        ' 
        ' PictureBox3
        ' 
        PictureBox3.Location = New Point(421, 53)
        PictureBox3.Name = "PictureBox3"
        PictureBox3.Size = New Size(90, 135)
        PictureBox3.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox3.TabIndex = 3
        PictureBox3.TabStop = False
        ' 
        ' PictureBox4
        ' 
        PictureBox4.Location = New Point(517, 53)
        PictureBox4.Name = "PictureBox4"
        PictureBox4.Size = New Size(90, 135)
        PictureBox4.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox4.TabIndex = 4
        PictureBox4.TabStop = False
        ' 
        ' PictureBox5
        ' 
        PictureBox5.Location = New Point(133, 196)
        PictureBox5.Name = "PictureBox5"
        PictureBox5.Size = New Size(90, 135)
        PictureBox5.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox5.TabIndex = 5
        PictureBox5.TabStop = False
        ' 
        ' PictureBox6
        ' 
        PictureBox6.Location = New Point(229, 196)
        PictureBox6.Name = "PictureBox6"
        PictureBox6.Size = New Size(90, 135)
        PictureBox6.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox6.TabIndex = 6
        PictureBox6.TabStop = False
        ' 
        ' PictureBox7
        ' 
        PictureBox7.Location = New Point(325, 196)
        PictureBox7.Name = "PictureBox7"
        PictureBox7.Size = New Size(90, 135)
        PictureBox7.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox7.TabIndex = 7
        PictureBox7.TabStop = False
        ' 
        ' PictureBox8
        ' 
        PictureBox8.Location = New Point(421, 194)
        PictureBox8.Name = "PictureBox8"
        PictureBox8.Size = New Size(90, 135)
        PictureBox8.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox8.TabIndex = 8
        PictureBox8.TabStop = False
        ' 
        ' PictureBox9
        ' 
        PictureBox9.Location = New Point(517, 196)
        PictureBox9.Name = "PictureBox9"
        PictureBox9.Size = New Size(90, 135)
        PictureBox9.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox9.TabIndex = 9
        PictureBox9.TabStop = False
        ' 
        ' PictureBox10
        ' 
        PictureBox10.Image = My.Resources.Resources.BACK
        PictureBox10.Location = New Point(9, 25)
        PictureBox10.Name = "PictureBox10"
        PictureBox10.Size = New Size(90, 135)
        PictureBox10.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox10.TabIndex = 10
        PictureBox10.TabStop = False
        ' 
        ' PictureBox11
        ' 
        PictureBox11.Image = My.Resources.Resources.EMPTY1
        PictureBox11.Location = New Point(6, 25)
        PictureBox11.Name = "PictureBox11"
        PictureBox11.Size = New Size(90, 135)
        PictureBox11.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox11.TabIndex = 11
        PictureBox11.TabStop = False
        ' 
        ' GroupBox1
        ' 
        GroupBox1.Controls.Add(PictureBox11)
        GroupBox1.Location = New Point(613, 54)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New Size(118, 170)
        GroupBox1.TabIndex = 12
        GroupBox1.TabStop = False
        GroupBox1.Text = "GroupBox1"
        ' 
        ' LblInfo
        ' 
        LblInfo.AutoSize = True
        LblInfo.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblInfo.ForeColor = Color.Green
        LblInfo.Location = New Point(133, 349)
        LblInfo.Name = "LblInfo"
        LblInfo.Size = New Size(62, 19)
        LblInfo.TabIndex = 13
        LblInfo.Text = "LblInfo"
        ' 
        ' CmdNeu
        ' 
        CmdNeu.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdNeu.Location = New Point(52, 403)
        CmdNeu.Name = "CmdNeu"
        CmdNeu.Size = New Size(158, 38)
        CmdNeu.TabIndex = 0
        CmdNeu.Text = "CmdNeu"
        CmdNeu.UseVisualStyleBackColor = True
        ' 
        ' CmdAnleitung
        ' 
        CmdAnleitung.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdAnleitung.Location = New Point(421, 401)
        CmdAnleitung.Name = "CmdAnleitung"
        CmdAnleitung.Size = New Size(177, 38)
        CmdAnleitung.TabIndex = 14
        CmdAnleitung.Text = "CmdAnleitung"
        CmdAnleitung.UseVisualStyleBackColor = True
        ' 
        ' CmdEnde
        ' 
        CmdEnde.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdEnde.Location = New Point(421, 457)
        CmdEnde.Name = "CmdEnde"
        CmdEnde.Size = New Size(177, 38)
        CmdEnde.TabIndex = 15
        CmdEnde.Text = "CmdEnde"
        CmdEnde.UseVisualStyleBackColor = True
        ' 
        ' GroupBox2
        ' 
        GroupBox2.Controls.Add(PictureBox10)
        GroupBox2.Controls.Add(LblTalon)
        GroupBox2.Location = New Point(12, 52)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New Size(115, 182)
        GroupBox2.TabIndex = 16
        GroupBox2.TabStop = False
        GroupBox2.Text = "GroupBox2"
        ' 
        ' LblTalon
        ' 
        LblTalon.AutoSize = True
        LblTalon.Font = New Font("Arial", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblTalon.ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(192))
        LblTalon.Location = New Point(34, 163)
        LblTalon.Name = "LblTalon"
        LblTalon.Size = New Size(91, 22)
        LblTalon.TabIndex = 17
        LblTalon.Text = "LblTalon"
        ' 
        ' LblWa
        ' 
        LblWa.AutoSize = True
        LblWa.Font = New Font("Arial", 18F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblWa.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        LblWa.Location = New Point(52, 263)
        LblWa.Name = "LblWa"
        LblWa.Size = New Size(85, 29)
        LblWa.TabIndex = 18
        LblWa.Text = "LblWa"
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label1.Location = New Point(21, 244)
        Label1.Name = "Label1"
        Label1.Size = New Size(77, 19)
        Label1.TabIndex = 19
        Label1.Text = "Gewählt:"
        ' 
        ' PictureBox12
        ' 
        PictureBox12.Image = My.Resources.Resources.sky_oval_transparent
        PictureBox12.Location = New Point(18, 295)
        PictureBox12.Name = "PictureBox12"
        PictureBox12.Size = New Size(100, 84)
        PictureBox12.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox12.TabIndex = 20
        PictureBox12.TabStop = False
        ' 
        ' GroupBox3
        ' 
        GroupBox3.Controls.Add(Label14)
        GroupBox3.Controls.Add(Label13)
        GroupBox3.Controls.Add(Label12)
        GroupBox3.Controls.Add(Label11)
        GroupBox3.Controls.Add(Label10)
        GroupBox3.Controls.Add(Label9)
        GroupBox3.Controls.Add(Label8)
        GroupBox3.Controls.Add(Label7)
        GroupBox3.Controls.Add(Label6)
        GroupBox3.Controls.Add(Label5)
        GroupBox3.Controls.Add(Label4)
        GroupBox3.Controls.Add(Label3)
        GroupBox3.Controls.Add(Label2)
        GroupBox3.Location = New Point(626, 220)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New Size(134, 294)
        GroupBox3.TabIndex = 21
        GroupBox3.TabStop = False
        GroupBox3.Text = "GroupBox3"
        ' 
        ' Label14
        ' 
        Label14.AutoSize = True
        Label14.Location = New Point(13, 251)
        Label14.Name = "Label14"
        Label14.Size = New Size(65, 18)
        Label14.TabIndex = 12
        Label14.Text = "Label14"
        ' 
        ' Label13
        ' 
        Label13.AutoSize = True
        Label13.Location = New Point(13, 233)
        Label13.Name = "Label13"
        Label13.Size = New Size(65, 18)
        Label13.TabIndex = 11
        Label13.Text = "Label13"
        ' 
        ' Label12
        ' 
        Label12.AutoSize = True
        Label12.Location = New Point(13, 213)
        Label12.Name = "Label12"
        Label12.Size = New Size(65, 18)
        Label12.TabIndex = 10
        Label12.Text = "Label12"
        ' 
        ' Label11
        ' 
        Label11.AutoSize = True
        Label11.Location = New Point(13, 195)
        Label11.Name = "Label11"
        Label11.Size = New Size(64, 18)
        Label11.TabIndex = 9
        Label11.Text = "Label11"
        ' 
        ' Label10
        ' 
        Label10.AutoSize = True
        Label10.Location = New Point(12, 177)
        Label10.Name = "Label10"
        Label10.Size = New Size(65, 18)
        Label10.TabIndex = 8
        Label10.Text = "Label10"
        ' 
        ' Label9
        ' 
        Label9.AutoSize = True
        Label9.Location = New Point(12, 159)
        Label9.Name = "Label9"
        Label9.Size = New Size(56, 18)
        Label9.TabIndex = 7
        Label9.Text = "Label9"
        ' 
        ' Label8
        ' 
        Label8.AutoSize = True
        Label8.Location = New Point(12, 141)
        Label8.Name = "Label8"
        Label8.Size = New Size(56, 18)
        Label8.TabIndex = 6
        Label8.Text = "Label8"
        ' 
        ' Label7
        ' 
        Label7.AutoSize = True
        Label7.Location = New Point(12, 123)
        Label7.Name = "Label7"
        Label7.Size = New Size(56, 18)
        Label7.TabIndex = 5
        Label7.Text = "Label7"
        ' 
        ' Label6
        ' 
        Label6.AutoSize = True
        Label6.Location = New Point(12, 105)
        Label6.Name = "Label6"
        Label6.Size = New Size(56, 18)
        Label6.TabIndex = 4
        Label6.Text = "Label6"
        ' 
        ' Label5
        ' 
        Label5.AutoSize = True
        Label5.Location = New Point(12, 87)
        Label5.Name = "Label5"
        Label5.Size = New Size(56, 18)
        Label5.TabIndex = 3
        Label5.Text = "Label5"
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.Location = New Point(12, 69)
        Label4.Name = "Label4"
        Label4.Size = New Size(56, 18)
        Label4.TabIndex = 2
        Label4.Text = "Label4"
        ' 
        ' Label3
        ' 
        Label3.AutoSize = True
        Label3.Location = New Point(12, 51)
        Label3.Name = "Label3"
        Label3.Size = New Size(56, 18)
        Label3.TabIndex = 1
        Label3.Text = "Label3"
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Location = New Point(12, 33)
        Label2.Name = "Label2"
        Label2.Size = New Size(56, 18)
        Label2.TabIndex = 0
        Label2.Text = "Label2"
        ' 
        ' Button1
        ' 
        Button1.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Button1.Location = New Point(942, 307)
        Button1.Name = "Button1"
        Button1.Size = New Size(80, 38)
        Button1.TabIndex = 71
        Button1.Text = "Button1"
        Button1.UseVisualStyleBackColor = True
        ' 
        ' CmdAblegen
        ' 
        CmdAblegen.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdAblegen.Location = New Point(229, 403)
        CmdAblegen.Name = "CmdAblegen"
        CmdAblegen.Size = New Size(177, 38)
        CmdAblegen.TabIndex = 22
        CmdAblegen.Text = "CmdAblegen"
        CmdAblegen.UseVisualStyleBackColor = True
        ' 
        ' LstOffen
        ' 
        LstOffen.FormattingEnabled = True
        LstOffen.Location = New Point(766, 52)
        LstOffen.Name = "LstOffen"
        LstOffen.Size = New Size(50, 238)
        LstOffen.TabIndex = 23
        ' 
        ' LstTalon
        ' 
        LstTalon.FormattingEnabled = True
        LstTalon.Location = New Point(837, 52)
        LstTalon.Name = "LstTalon"
        LstTalon.Size = New Size(50, 472)
        LstTalon.TabIndex = 24
        ' 
        ' RadioButton1
        ' 
        RadioButton1.AutoSize = True
        RadioButton1.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        RadioButton1.Location = New Point(928, 425)
        RadioButton1.Name = "RadioButton1"
        RadioButton1.Size = New Size(133, 23)
        RadioButton1.TabIndex = 25
        RadioButton1.TabStop = True
        RadioButton1.Text = "RadioButton1"
        RadioButton1.UseVisualStyleBackColor = True
        ' 
        ' MenuStrip1
        ' 
        MenuStrip1.Font = New Font("Arial", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        MenuStrip1.Items.AddRange(New ToolStripItem() {MnuSpiel, MnuSound, MnuInfo})
        MenuStrip1.Location = New Point(0, 0)
        MenuStrip1.Name = "MenuStrip1"
        MenuStrip1.Size = New Size(728, 26)
        MenuStrip1.TabIndex = 35
        MenuStrip1.Text = "MenuStrip1"
        ' 
        ' MnuSpiel
        ' 
        MnuSpiel.DropDownItems.AddRange(New ToolStripItem() {MnuSpiel_Neu, ToolStripSeparator1, MnuSpiel_Ende})
        MnuSpiel.Name = "MnuSpiel"
        MnuSpiel.Size = New Size(56, 22)
        MnuSpiel.Text = "&Spiel"
        ' 
        ' MnuSpiel_Neu
        ' 
        MnuSpiel_Neu.Name = "MnuSpiel_Neu"
        MnuSpiel_Neu.Size = New Size(250, 22)
        MnuSpiel_Neu.Text = "&Neues Spiel           Alt + N"
        ' 
        ' ToolStripSeparator1
        ' 
        ToolStripSeparator1.Name = "ToolStripSeparator1"
        ToolStripSeparator1.Size = New Size(247, 6)
        ' 
        ' MnuSpiel_Ende
        ' 
        MnuSpiel_Ende.Name = "MnuSpiel_Ende"
        MnuSpiel_Ende.Size = New Size(250, 22)
        MnuSpiel_Ende.Text = "B&eenden           ALT + E"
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
        MnuSound_An.Text = "Sound &an"
        ' 
        ' MnuSound_Aus
        ' 
        MnuSound_Aus.Name = "MnuSound_Aus"
        MnuSound_Aus.Size = New Size(150, 22)
        MnuSound_Aus.Text = "Sound a&us"
        ' 
        ' MnuInfo
        ' 
        MnuInfo.DropDownItems.AddRange(New ToolStripItem() {MnuInfo_allgemein, ToolStripSeparator2, MnuInfo_Anleitung, ToolStripSeparator3, MnuInfo_Statistik})
        MnuInfo.Name = "MnuInfo"
        MnuInfo.Size = New Size(113, 22)
        MnuInfo.Text = "&Informationen"
        ' 
        ' MnuInfo_allgemein
        ' 
        MnuInfo_allgemein.Name = "MnuInfo_allgemein"
        MnuInfo_allgemein.Size = New Size(174, 22)
        MnuInfo_allgemein.Text = "A&llgemeines"
        ' 
        ' ToolStripSeparator2
        ' 
        ToolStripSeparator2.Name = "ToolStripSeparator2"
        ToolStripSeparator2.Size = New Size(171, 6)
        ' 
        ' MnuInfo_Anleitung
        ' 
        MnuInfo_Anleitung.Name = "MnuInfo_Anleitung"
        MnuInfo_Anleitung.Size = New Size(174, 22)
        MnuInfo_Anleitung.Text = "Spielanleitung"
        ' 
        ' ToolStripSeparator3
        ' 
        ToolStripSeparator3.Name = "ToolStripSeparator3"
        ToolStripSeparator3.Size = New Size(171, 6)
        ' 
        ' MnuInfo_Statistik
        ' 
        MnuInfo_Statistik.Name = "MnuInfo_Statistik"
        MnuInfo_Statistik.Size = New Size(174, 22)
        MnuInfo_Statistik.Text = "S&tastistik"
        ' 
        ' TextBox1
        ' 
        TextBox1.Location = New Point(942, 161)
        TextBox1.Name = "TextBox1"
        TextBox1.Size = New Size(57, 26)
        TextBox1.TabIndex = 36
        ' 
        ' PicM0
        ' 
        PicM0.Image = My.Resources.Resources.lach_1
        PicM0.Location = New Point(201, 54)
        PicM0.Name = "PicM0"
        PicM0.Size = New Size(22, 21)
        PicM0.SizeMode = PictureBoxSizeMode.StretchImage
        PicM0.TabIndex = 60
        PicM0.TabStop = False
        ' 
        ' PicM1
        ' 
        PicM1.Image = My.Resources.Resources.lach_1
        PicM1.Location = New Point(297, 54)
        PicM1.Name = "PicM1"
        PicM1.Size = New Size(22, 21)
        PicM1.SizeMode = PictureBoxSizeMode.StretchImage
        PicM1.TabIndex = 61
        PicM1.TabStop = False
        ' 
        ' PicM2
        ' 
        PicM2.Image = My.Resources.Resources.lach_1
        PicM2.Location = New Point(393, 54)
        PicM2.Name = "PicM2"
        PicM2.Size = New Size(22, 21)
        PicM2.SizeMode = PictureBoxSizeMode.StretchImage
        PicM2.TabIndex = 62
        PicM2.TabStop = False
        ' 
        ' PicM3
        ' 
        PicM3.Image = My.Resources.Resources.lach_1
        PicM3.Location = New Point(489, 54)
        PicM3.Name = "PicM3"
        PicM3.Size = New Size(22, 21)
        PicM3.SizeMode = PictureBoxSizeMode.StretchImage
        PicM3.TabIndex = 63
        PicM3.TabStop = False
        ' 
        ' PicM4
        ' 
        PicM4.Image = My.Resources.Resources.lach_1
        PicM4.Location = New Point(585, 54)
        PicM4.Name = "PicM4"
        PicM4.Size = New Size(22, 21)
        PicM4.SizeMode = PictureBoxSizeMode.StretchImage
        PicM4.TabIndex = 64
        PicM4.TabStop = False
        ' 
        ' PicM5
        ' 
        PicM5.Image = My.Resources.Resources.lach_1
        PicM5.Location = New Point(201, 197)
        PicM5.Name = "PicM5"
        PicM5.Size = New Size(22, 21)
        PicM5.SizeMode = PictureBoxSizeMode.StretchImage
        PicM5.TabIndex = 65
        PicM5.TabStop = False
        ' 
        ' PicM6
        ' 
        PicM6.Image = My.Resources.Resources.lach_1
        PicM6.Location = New Point(297, 197)
        PicM6.Name = "PicM6"
        PicM6.Size = New Size(22, 21)
        PicM6.SizeMode = PictureBoxSizeMode.StretchImage
        PicM6.TabIndex = 66
        PicM6.TabStop = False
        ' 
        ' PicM7
        ' 
        PicM7.Image = My.Resources.Resources.lach_1
        PicM7.Location = New Point(393, 197)
        PicM7.Name = "PicM7"
        PicM7.Size = New Size(22, 21)
        PicM7.SizeMode = PictureBoxSizeMode.StretchImage
        PicM7.TabIndex = 67
        PicM7.TabStop = False
        ' 
        ' PicM8
        ' 
        PicM8.Image = My.Resources.Resources.lach_1
        PicM8.Location = New Point(489, 197)
        PicM8.Name = "PicM8"
        PicM8.Size = New Size(22, 21)
        PicM8.SizeMode = PictureBoxSizeMode.StretchImage
        PicM8.TabIndex = 68
        PicM8.TabStop = False
        ' 
        ' PicM9
        ' 
        PicM9.Image = My.Resources.Resources.lach_1
        PicM9.Location = New Point(585, 197)
        PicM9.Name = "PicM9"
        PicM9.Size = New Size(22, 21)
        PicM9.SizeMode = PictureBoxSizeMode.StretchImage
        PicM9.TabIndex = 69
        PicM9.TabStop = False
        ' 
        ' LstAblegen
        ' 
        LstAblegen.FormattingEnabled = True
        LstAblegen.Location = New Point(766, 327)
        LstAblegen.Name = "LstAblegen"
        LstAblegen.Size = New Size(51, 148)
        LstAblegen.TabIndex = 70
        ' 
        ' CmdPatience
        ' 
        CmdPatience.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdPatience.Location = New Point(928, 229)
        CmdPatience.Name = "CmdPatience"
        CmdPatience.Size = New Size(97, 34)
        CmdPatience.TabIndex = 72
        CmdPatience.Text = "CmdPatience"
        CmdPatience.UseVisualStyleBackColor = True
        ' 
        ' CmdAbbruch
        ' 
        CmdAbbruch.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdAbbruch.Location = New Point(928, 364)
        CmdAbbruch.Name = "CmdAbbruch"
        CmdAbbruch.Size = New Size(156, 43)
        CmdAbbruch.TabIndex = 73
        CmdAbbruch.Text = "CmdAbbruch"
        CmdAbbruch.UseVisualStyleBackColor = True
        ' 
        ' Form1
        ' 
        AutoScaleDimensions = New SizeF(9F, 18F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(728, 513)
        Controls.Add(CmdAbbruch)
        Controls.Add(CmdPatience)
        Controls.Add(Button1)
        Controls.Add(LstAblegen)
        Controls.Add(PicM9)
        Controls.Add(PicM8)
        Controls.Add(PicM7)
        Controls.Add(PicM6)
        Controls.Add(PicM5)
        Controls.Add(PicM4)
        Controls.Add(PicM3)
        Controls.Add(PicM2)
        Controls.Add(PicM1)
        Controls.Add(PicM0)
        Controls.Add(TextBox1)
        Controls.Add(PictureBox0)
        Controls.Add(RadioButton1)
        Controls.Add(LstTalon)
        Controls.Add(LstOffen)
        Controls.Add(CmdAblegen)
        Controls.Add(GroupBox3)
        Controls.Add(PictureBox12)
        Controls.Add(Label1)
        Controls.Add(LblWa)
        Controls.Add(GroupBox2)
        Controls.Add(CmdEnde)
        Controls.Add(CmdAnleitung)
        Controls.Add(CmdNeu)
        Controls.Add(LblInfo)
        Controls.Add(GroupBox1)
        Controls.Add(PictureBox9)
        Controls.Add(PictureBox8)
        Controls.Add(PictureBox7)
        Controls.Add(PictureBox6)
        Controls.Add(PictureBox5)
        Controls.Add(PictureBox4)
        Controls.Add(PictureBox3)
        Controls.Add(PictureBox2)
        Controls.Add(PictureBox1)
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
        CType(PictureBox0, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox2, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox3, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox4, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox5, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox6, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox7, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox8, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox9, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox10, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox11, ComponentModel.ISupportInitialize).EndInit()
        GroupBox1.ResumeLayout(False)
        GroupBox2.ResumeLayout(False)
        GroupBox2.PerformLayout()
        CType(PictureBox12, ComponentModel.ISupportInitialize).EndInit()
        GroupBox3.ResumeLayout(False)
        GroupBox3.PerformLayout()
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        CType(PicM0, ComponentModel.ISupportInitialize).EndInit()
        CType(PicM1, ComponentModel.ISupportInitialize).EndInit()
        CType(PicM2, ComponentModel.ISupportInitialize).EndInit()
        CType(PicM3, ComponentModel.ISupportInitialize).EndInit()
        CType(PicM4, ComponentModel.ISupportInitialize).EndInit()
        CType(PicM5, ComponentModel.ISupportInitialize).EndInit()
        CType(PicM6, ComponentModel.ISupportInitialize).EndInit()
        CType(PicM7, ComponentModel.ISupportInitialize).EndInit()
        CType(PicM8, ComponentModel.ISupportInitialize).EndInit()
        CType(PicM9, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents PictureBox0 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LblInfo As System.Windows.Forms.Label
    Friend WithEvents CmdNeu As System.Windows.Forms.Button
    Friend WithEvents CmdAnleitung As System.Windows.Forms.Button
    Friend WithEvents CmdEnde As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LblTalon As System.Windows.Forms.Label
    Friend WithEvents LblWa As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox12 As PictureBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents CmdAblegen As Button
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents LstOffen As ListBox
    Friend WithEvents LstTalon As ListBox
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents MnuSpiel As ToolStripMenuItem
    Friend WithEvents MnuSpiel_Neu As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents MnuSpiel_Ende As ToolStripMenuItem
    Friend WithEvents MnuSound As ToolStripMenuItem
    Friend WithEvents MnuSound_An As ToolStripMenuItem
    Friend WithEvents MnuSound_Aus As ToolStripMenuItem
    Friend WithEvents MnuInfo As ToolStripMenuItem
    Friend WithEvents MnuInfo_allgemein As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents MnuInfo_Anleitung As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents MnuInfo_Statistik As ToolStripMenuItem
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents LstAblage As ListBox
    Friend WithEvents PicM0 As PictureBox
    Friend WithEvents PicM1 As PictureBox
    Friend WithEvents PicM2 As PictureBox
    Friend WithEvents PicM3 As PictureBox
    Friend WithEvents PicM4 As PictureBox
    Friend WithEvents PicM5 As PictureBox
    Friend WithEvents PicM6 As PictureBox
    Friend WithEvents PicM7 As PictureBox
    Friend WithEvents PicM8 As PictureBox
    Friend WithEvents PicM9 As PictureBox
    Friend WithEvents LstAblegen As ListBox
    Friend WithEvents Button1 As Button
    Friend WithEvents CmdPatience As Button
    Friend WithEvents CmdAbbruch As Button

End Class
