<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PictureBox0 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.L0 = New System.Windows.Forms.Label()
        Me.L1 = New System.Windows.Forms.Label()
        Me.L2 = New System.Windows.Forms.Label()
        Me.L3 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.CmdNeu = New System.Windows.Forms.Button()
        Me.CmdAnleitung = New System.Windows.Forms.Button()
        Me.CmdEnde = New System.Windows.Forms.Button()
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
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.PictureBox38 = New System.Windows.Forms.PictureBox()
        Me.PictureBox39 = New System.Windows.Forms.PictureBox()
        Me.PictureBox40 = New System.Windows.Forms.PictureBox()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.PictureBox42 = New System.Windows.Forms.PictureBox()
        Me.PictureBox43 = New System.Windows.Forms.PictureBox()
        Me.PictureBox44 = New System.Windows.Forms.PictureBox()
        Me.PictureBox45 = New System.Windows.Forms.PictureBox()
        Me.PictureBox46 = New System.Windows.Forms.PictureBox()
        Me.PictureBox47 = New System.Windows.Forms.PictureBox()
        Me.PictureBox48 = New System.Windows.Forms.PictureBox()
        Me.PictureBox49 = New System.Windows.Forms.PictureBox()
        Me.PictureBox50 = New System.Windows.Forms.PictureBox()
        Me.PictureBox51 = New System.Windows.Forms.PictureBox()
        Me.PictureBox52 = New System.Windows.Forms.PictureBox()
        Me.PictureBox53 = New System.Windows.Forms.PictureBox()
        Me.PictureBox54 = New System.Windows.Forms.PictureBox()
        Me.PictureBox55 = New System.Windows.Forms.PictureBox()
        Me.PictureBox56 = New System.Windows.Forms.PictureBox()
        Me.PictureBox57 = New System.Windows.Forms.PictureBox()
        Me.PictureBox58 = New System.Windows.Forms.PictureBox()
        Me.PictureBox59 = New System.Windows.Forms.PictureBox()
        Me.PictureBox60 = New System.Windows.Forms.PictureBox()
        Me.PictureBox61 = New System.Windows.Forms.PictureBox()
        Me.PictureBox62 = New System.Windows.Forms.PictureBox()
        Me.PictureBox63 = New System.Windows.Forms.PictureBox()
        Me.L4 = New System.Windows.Forms.Label()
        Me.L5 = New System.Windows.Forms.Label()
        Me.L6 = New System.Windows.Forms.Label()
        Me.L7 = New System.Windows.Forms.Label()
        Me.L8 = New System.Windows.Forms.Label()
        Me.L9 = New System.Windows.Forms.Label()
        Me.L10 = New System.Windows.Forms.Label()
        Me.L11 = New System.Windows.Forms.Label()
        Me.L12 = New System.Windows.Forms.Label()
        Me.L13 = New System.Windows.Forms.Label()
        Me.L14 = New System.Windows.Forms.Label()
        Me.L15 = New System.Windows.Forms.Label()
        Me.L16 = New System.Windows.Forms.Label()
        Me.L17 = New System.Windows.Forms.Label()
        Me.L18 = New System.Windows.Forms.Label()
        Me.L19 = New System.Windows.Forms.Label()
        Me.L20 = New System.Windows.Forms.Label()
        Me.L21 = New System.Windows.Forms.Label()
        Me.L22 = New System.Windows.Forms.Label()
        Me.L23 = New System.Windows.Forms.Label()
        Me.L24 = New System.Windows.Forms.Label()
        Me.L25 = New System.Windows.Forms.Label()
        Me.L26 = New System.Windows.Forms.Label()
        Me.L27 = New System.Windows.Forms.Label()
        Me.L28 = New System.Windows.Forms.Label()
        Me.L29 = New System.Windows.Forms.Label()
        Me.L30 = New System.Windows.Forms.Label()
        Me.L31 = New System.Windows.Forms.Label()
        Me.L32 = New System.Windows.Forms.Label()
        Me.L33 = New System.Windows.Forms.Label()
        Me.L34 = New System.Windows.Forms.Label()
        Me.L35 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MnuSpiel = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSpiel_Neu = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSpiel_Weiter = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuSpiel_open = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSpiel_Save = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuSpiel_beenden = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSound = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSound_An = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSound_Aus = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuInfo_Allgemein = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuInfo_Beste = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuInfo_Anleitung = New System.Windows.Forms.ToolStripMenuItem()
        Me.L36 = New System.Windows.Forms.Label()
        Me.L37 = New System.Windows.Forms.Label()
        Me.L38 = New System.Windows.Forms.Label()
        Me.L39 = New System.Windows.Forms.Label()
        Me.L40 = New System.Windows.Forms.Label()
        Me.L41 = New System.Windows.Forms.Label()
        Me.L42 = New System.Windows.Forms.Label()
        Me.L43 = New System.Windows.Forms.Label()
        Me.L44 = New System.Windows.Forms.Label()
        Me.L45 = New System.Windows.Forms.Label()
        Me.L46 = New System.Windows.Forms.Label()
        Me.L47 = New System.Windows.Forms.Label()
        Me.L48 = New System.Windows.Forms.Label()
        Me.L49 = New System.Windows.Forms.Label()
        Me.L50 = New System.Windows.Forms.Label()
        Me.L51 = New System.Windows.Forms.Label()
        Me.L52 = New System.Windows.Forms.Label()
        Me.L53 = New System.Windows.Forms.Label()
        Me.L54 = New System.Windows.Forms.Label()
        Me.L55 = New System.Windows.Forms.Label()
        Me.L56 = New System.Windows.Forms.Label()
        Me.L57 = New System.Windows.Forms.Label()
        Me.L58 = New System.Windows.Forms.Label()
        Me.L59 = New System.Windows.Forms.Label()
        Me.L60 = New System.Windows.Forms.Label()
        Me.L61 = New System.Windows.Forms.Label()
        Me.L62 = New System.Windows.Forms.Label()
        Me.L63 = New System.Windows.Forms.Label()
        Me.PictureBox64 = New System.Windows.Forms.PictureBox()
        Me.LblInfo = New System.Windows.Forms.Label()
        Me.CmdOK = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LblPu = New System.Windows.Forms.Label()
        Me.LblRu = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LblDi = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.PicBest = New System.Windows.Forms.PictureBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PicSave = New System.Windows.Forms.PictureBox()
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
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox63, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox0
        '
        Me.PictureBox0.Location = New System.Drawing.Point(105, 127)
        Me.PictureBox0.Name = "PictureBox0"
        Me.PictureBox0.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox0.TabIndex = 0
        Me.PictureBox0.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(161, 127)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(217, 127)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(273, 127)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(329, 127)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 4
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(385, 127)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 5
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(441, 127)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 6
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Location = New System.Drawing.Point(497, 127)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 7
        Me.PictureBox7.TabStop = False
        '
        'L0
        '
        Me.L0.AutoSize = True
        Me.L0.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L0.Location = New System.Drawing.Point(73, 146)
        Me.L0.Name = "L0"
        Me.L0.Size = New System.Drawing.Size(21, 22)
        Me.L0.TabIndex = 8
        Me.L0.Text = "0"
        '
        'L1
        '
        Me.L1.AutoSize = True
        Me.L1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1.Location = New System.Drawing.Point(50, 146)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(21, 22)
        Me.L1.TabIndex = 9
        Me.L1.Text = "1"
        '
        'L2
        '
        Me.L2.AutoSize = True
        Me.L2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2.Location = New System.Drawing.Point(27, 146)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(21, 22)
        Me.L2.TabIndex = 10
        Me.L2.Text = "2"
        '
        'L3
        '
        Me.L3.AutoSize = True
        Me.L3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L3.Location = New System.Drawing.Point(4, 146)
        Me.L3.Name = "L3"
        Me.L3.Size = New System.Drawing.Size(21, 22)
        Me.L3.TabIndex = 11
        Me.L3.Text = "3"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(645, 239)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(53, 94)
        Me.ListBox1.TabIndex = 12
        '
        'CmdNeu
        '
        Me.CmdNeu.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdNeu.Location = New System.Drawing.Point(27, 685)
        Me.CmdNeu.Name = "CmdNeu"
        Me.CmdNeu.Size = New System.Drawing.Size(189, 42)
        Me.CmdNeu.TabIndex = 0
        Me.CmdNeu.Text = "CmdNeu"
        Me.CmdNeu.UseVisualStyleBackColor = True
        '
        'CmdAnleitung
        '
        Me.CmdAnleitung.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAnleitung.Location = New System.Drawing.Point(645, 359)
        Me.CmdAnleitung.Name = "CmdAnleitung"
        Me.CmdAnleitung.Size = New System.Drawing.Size(189, 42)
        Me.CmdAnleitung.TabIndex = 1
        Me.CmdAnleitung.Text = "CmdAnleitung"
        Me.CmdAnleitung.UseVisualStyleBackColor = True
        '
        'CmdEnde
        '
        Me.CmdEnde.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdEnde.Location = New System.Drawing.Point(225, 685)
        Me.CmdEnde.Name = "CmdEnde"
        Me.CmdEnde.Size = New System.Drawing.Size(164, 42)
        Me.CmdEnde.TabIndex = 2
        Me.CmdEnde.Text = "CmdEnde"
        Me.CmdEnde.UseVisualStyleBackColor = True
        '
        'PictureBox8
        '
        Me.PictureBox8.Location = New System.Drawing.Point(105, 183)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 13
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Location = New System.Drawing.Point(161, 183)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 14
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Location = New System.Drawing.Point(217, 183)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 15
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Location = New System.Drawing.Point(273, 183)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 16
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Location = New System.Drawing.Point(329, 183)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 17
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Location = New System.Drawing.Point(385, 183)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 18
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Location = New System.Drawing.Point(441, 183)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 19
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Location = New System.Drawing.Point(497, 183)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 20
        Me.PictureBox15.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.Location = New System.Drawing.Point(105, 239)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox16.TabIndex = 21
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Location = New System.Drawing.Point(161, 239)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox17.TabIndex = 22
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Location = New System.Drawing.Point(217, 239)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox18.TabIndex = 23
        Me.PictureBox18.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.Location = New System.Drawing.Point(273, 239)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox19.TabIndex = 24
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.Location = New System.Drawing.Point(329, 239)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox20.TabIndex = 25
        Me.PictureBox20.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.Location = New System.Drawing.Point(385, 239)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox21.TabIndex = 26
        Me.PictureBox21.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.Location = New System.Drawing.Point(441, 239)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox22.TabIndex = 27
        Me.PictureBox22.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.Location = New System.Drawing.Point(497, 239)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox23.TabIndex = 28
        Me.PictureBox23.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.Location = New System.Drawing.Point(105, 295)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox24.TabIndex = 29
        Me.PictureBox24.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.Location = New System.Drawing.Point(161, 295)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox25.TabIndex = 30
        Me.PictureBox25.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.Location = New System.Drawing.Point(217, 295)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox26.TabIndex = 31
        Me.PictureBox26.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.Location = New System.Drawing.Point(273, 295)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox27.TabIndex = 32
        Me.PictureBox27.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.Location = New System.Drawing.Point(329, 295)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox28.TabIndex = 33
        Me.PictureBox28.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.Location = New System.Drawing.Point(385, 295)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox29.TabIndex = 34
        Me.PictureBox29.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.Location = New System.Drawing.Point(441, 295)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox30.TabIndex = 35
        Me.PictureBox30.TabStop = False
        '
        'PictureBox31
        '
        Me.PictureBox31.Location = New System.Drawing.Point(497, 295)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox31.TabIndex = 36
        Me.PictureBox31.TabStop = False
        '
        'PictureBox32
        '
        Me.PictureBox32.Location = New System.Drawing.Point(105, 351)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox32.TabIndex = 37
        Me.PictureBox32.TabStop = False
        '
        'PictureBox33
        '
        Me.PictureBox33.Location = New System.Drawing.Point(161, 351)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox33.TabIndex = 38
        Me.PictureBox33.TabStop = False
        '
        'PictureBox34
        '
        Me.PictureBox34.Location = New System.Drawing.Point(217, 351)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox34.TabIndex = 39
        Me.PictureBox34.TabStop = False
        '
        'PictureBox35
        '
        Me.PictureBox35.Location = New System.Drawing.Point(273, 351)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox35.TabIndex = 40
        Me.PictureBox35.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.Location = New System.Drawing.Point(329, 351)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox36.TabIndex = 41
        Me.PictureBox36.TabStop = False
        '
        'PictureBox37
        '
        Me.PictureBox37.Location = New System.Drawing.Point(385, 351)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox37.TabIndex = 42
        Me.PictureBox37.TabStop = False
        '
        'PictureBox38
        '
        Me.PictureBox38.Location = New System.Drawing.Point(441, 351)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox38.TabIndex = 43
        Me.PictureBox38.TabStop = False
        '
        'PictureBox39
        '
        Me.PictureBox39.Location = New System.Drawing.Point(497, 351)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox39.TabIndex = 44
        Me.PictureBox39.TabStop = False
        '
        'PictureBox40
        '
        Me.PictureBox40.Location = New System.Drawing.Point(105, 407)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox40.TabIndex = 45
        Me.PictureBox40.TabStop = False
        '
        'PictureBox41
        '
        Me.PictureBox41.Location = New System.Drawing.Point(161, 407)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox41.TabIndex = 46
        Me.PictureBox41.TabStop = False
        '
        'PictureBox42
        '
        Me.PictureBox42.Location = New System.Drawing.Point(217, 407)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox42.TabIndex = 47
        Me.PictureBox42.TabStop = False
        '
        'PictureBox43
        '
        Me.PictureBox43.Location = New System.Drawing.Point(273, 407)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox43.TabIndex = 48
        Me.PictureBox43.TabStop = False
        '
        'PictureBox44
        '
        Me.PictureBox44.Location = New System.Drawing.Point(329, 407)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox44.TabIndex = 49
        Me.PictureBox44.TabStop = False
        '
        'PictureBox45
        '
        Me.PictureBox45.Location = New System.Drawing.Point(385, 407)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox45.TabIndex = 50
        Me.PictureBox45.TabStop = False
        '
        'PictureBox46
        '
        Me.PictureBox46.Location = New System.Drawing.Point(441, 407)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox46.TabIndex = 51
        Me.PictureBox46.TabStop = False
        '
        'PictureBox47
        '
        Me.PictureBox47.Location = New System.Drawing.Point(497, 407)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox47.TabIndex = 52
        Me.PictureBox47.TabStop = False
        '
        'PictureBox48
        '
        Me.PictureBox48.Location = New System.Drawing.Point(105, 463)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox48.TabIndex = 53
        Me.PictureBox48.TabStop = False
        '
        'PictureBox49
        '
        Me.PictureBox49.Location = New System.Drawing.Point(161, 463)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox49.TabIndex = 54
        Me.PictureBox49.TabStop = False
        '
        'PictureBox50
        '
        Me.PictureBox50.Location = New System.Drawing.Point(217, 463)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox50.TabIndex = 55
        Me.PictureBox50.TabStop = False
        '
        'PictureBox51
        '
        Me.PictureBox51.Location = New System.Drawing.Point(273, 463)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox51.TabIndex = 56
        Me.PictureBox51.TabStop = False
        '
        'PictureBox52
        '
        Me.PictureBox52.Location = New System.Drawing.Point(329, 463)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox52.TabIndex = 57
        Me.PictureBox52.TabStop = False
        '
        'PictureBox53
        '
        Me.PictureBox53.Location = New System.Drawing.Point(385, 463)
        Me.PictureBox53.Name = "PictureBox53"
        Me.PictureBox53.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox53.TabIndex = 58
        Me.PictureBox53.TabStop = False
        '
        'PictureBox54
        '
        Me.PictureBox54.Location = New System.Drawing.Point(441, 463)
        Me.PictureBox54.Name = "PictureBox54"
        Me.PictureBox54.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox54.TabIndex = 59
        Me.PictureBox54.TabStop = False
        '
        'PictureBox55
        '
        Me.PictureBox55.Location = New System.Drawing.Point(497, 463)
        Me.PictureBox55.Name = "PictureBox55"
        Me.PictureBox55.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox55.TabIndex = 60
        Me.PictureBox55.TabStop = False
        '
        'PictureBox56
        '
        Me.PictureBox56.Location = New System.Drawing.Point(105, 519)
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox56.TabIndex = 61
        Me.PictureBox56.TabStop = False
        '
        'PictureBox57
        '
        Me.PictureBox57.Location = New System.Drawing.Point(161, 519)
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox57.TabIndex = 62
        Me.PictureBox57.TabStop = False
        '
        'PictureBox58
        '
        Me.PictureBox58.Location = New System.Drawing.Point(217, 519)
        Me.PictureBox58.Name = "PictureBox58"
        Me.PictureBox58.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox58.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox58.TabIndex = 63
        Me.PictureBox58.TabStop = False
        '
        'PictureBox59
        '
        Me.PictureBox59.Location = New System.Drawing.Point(273, 519)
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox59.TabIndex = 64
        Me.PictureBox59.TabStop = False
        '
        'PictureBox60
        '
        Me.PictureBox60.Location = New System.Drawing.Point(329, 519)
        Me.PictureBox60.Name = "PictureBox60"
        Me.PictureBox60.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox60.TabIndex = 65
        Me.PictureBox60.TabStop = False
        '
        'PictureBox61
        '
        Me.PictureBox61.Location = New System.Drawing.Point(385, 519)
        Me.PictureBox61.Name = "PictureBox61"
        Me.PictureBox61.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox61.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox61.TabIndex = 66
        Me.PictureBox61.TabStop = False
        '
        'PictureBox62
        '
        Me.PictureBox62.Location = New System.Drawing.Point(441, 519)
        Me.PictureBox62.Name = "PictureBox62"
        Me.PictureBox62.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox62.TabIndex = 67
        Me.PictureBox62.TabStop = False
        '
        'PictureBox63
        '
        Me.PictureBox63.Location = New System.Drawing.Point(497, 519)
        Me.PictureBox63.Name = "PictureBox63"
        Me.PictureBox63.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox63.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox63.TabIndex = 68
        Me.PictureBox63.TabStop = False
        '
        'L4
        '
        Me.L4.AutoSize = True
        Me.L4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L4.Location = New System.Drawing.Point(73, 197)
        Me.L4.Name = "L4"
        Me.L4.Size = New System.Drawing.Size(21, 22)
        Me.L4.TabIndex = 69
        Me.L4.Text = "0"
        '
        'L5
        '
        Me.L5.AutoSize = True
        Me.L5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L5.Location = New System.Drawing.Point(50, 197)
        Me.L5.Name = "L5"
        Me.L5.Size = New System.Drawing.Size(21, 22)
        Me.L5.TabIndex = 70
        Me.L5.Text = "1"
        '
        'L6
        '
        Me.L6.AutoSize = True
        Me.L6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L6.Location = New System.Drawing.Point(27, 197)
        Me.L6.Name = "L6"
        Me.L6.Size = New System.Drawing.Size(21, 22)
        Me.L6.TabIndex = 71
        Me.L6.Text = "2"
        '
        'L7
        '
        Me.L7.AutoSize = True
        Me.L7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L7.Location = New System.Drawing.Point(4, 197)
        Me.L7.Name = "L7"
        Me.L7.Size = New System.Drawing.Size(21, 22)
        Me.L7.TabIndex = 72
        Me.L7.Text = "3"
        '
        'L8
        '
        Me.L8.AutoSize = True
        Me.L8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L8.Location = New System.Drawing.Point(73, 258)
        Me.L8.Name = "L8"
        Me.L8.Size = New System.Drawing.Size(21, 22)
        Me.L8.TabIndex = 73
        Me.L8.Text = "0"
        '
        'L9
        '
        Me.L9.AutoSize = True
        Me.L9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L9.Location = New System.Drawing.Point(50, 258)
        Me.L9.Name = "L9"
        Me.L9.Size = New System.Drawing.Size(21, 22)
        Me.L9.TabIndex = 74
        Me.L9.Text = "1"
        '
        'L10
        '
        Me.L10.AutoSize = True
        Me.L10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L10.Location = New System.Drawing.Point(27, 258)
        Me.L10.Name = "L10"
        Me.L10.Size = New System.Drawing.Size(21, 22)
        Me.L10.TabIndex = 75
        Me.L10.Text = "2"
        '
        'L11
        '
        Me.L11.AutoSize = True
        Me.L11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L11.Location = New System.Drawing.Point(4, 258)
        Me.L11.Name = "L11"
        Me.L11.Size = New System.Drawing.Size(21, 22)
        Me.L11.TabIndex = 76
        Me.L11.Text = "3"
        '
        'L12
        '
        Me.L12.AutoSize = True
        Me.L12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L12.Location = New System.Drawing.Point(73, 309)
        Me.L12.Name = "L12"
        Me.L12.Size = New System.Drawing.Size(21, 22)
        Me.L12.TabIndex = 77
        Me.L12.Text = "0"
        '
        'L13
        '
        Me.L13.AutoSize = True
        Me.L13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L13.Location = New System.Drawing.Point(50, 309)
        Me.L13.Name = "L13"
        Me.L13.Size = New System.Drawing.Size(21, 22)
        Me.L13.TabIndex = 78
        Me.L13.Text = "1"
        '
        'L14
        '
        Me.L14.AutoSize = True
        Me.L14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L14.Location = New System.Drawing.Point(27, 309)
        Me.L14.Name = "L14"
        Me.L14.Size = New System.Drawing.Size(21, 22)
        Me.L14.TabIndex = 79
        Me.L14.Text = "2"
        '
        'L15
        '
        Me.L15.AutoSize = True
        Me.L15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L15.Location = New System.Drawing.Point(4, 309)
        Me.L15.Name = "L15"
        Me.L15.Size = New System.Drawing.Size(21, 22)
        Me.L15.TabIndex = 80
        Me.L15.Text = "3"
        '
        'L16
        '
        Me.L16.AutoSize = True
        Me.L16.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L16.Location = New System.Drawing.Point(73, 371)
        Me.L16.Name = "L16"
        Me.L16.Size = New System.Drawing.Size(21, 22)
        Me.L16.TabIndex = 81
        Me.L16.Text = "0"
        '
        'L17
        '
        Me.L17.AutoSize = True
        Me.L17.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L17.Location = New System.Drawing.Point(50, 371)
        Me.L17.Name = "L17"
        Me.L17.Size = New System.Drawing.Size(21, 22)
        Me.L17.TabIndex = 82
        Me.L17.Text = "1"
        '
        'L18
        '
        Me.L18.AutoSize = True
        Me.L18.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L18.Location = New System.Drawing.Point(27, 371)
        Me.L18.Name = "L18"
        Me.L18.Size = New System.Drawing.Size(21, 22)
        Me.L18.TabIndex = 83
        Me.L18.Text = "2"
        '
        'L19
        '
        Me.L19.AutoSize = True
        Me.L19.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L19.Location = New System.Drawing.Point(4, 371)
        Me.L19.Name = "L19"
        Me.L19.Size = New System.Drawing.Size(21, 22)
        Me.L19.TabIndex = 84
        Me.L19.Text = "3"
        '
        'L20
        '
        Me.L20.AutoSize = True
        Me.L20.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L20.Location = New System.Drawing.Point(73, 425)
        Me.L20.Name = "L20"
        Me.L20.Size = New System.Drawing.Size(21, 22)
        Me.L20.TabIndex = 85
        Me.L20.Text = "0"
        '
        'L21
        '
        Me.L21.AutoSize = True
        Me.L21.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L21.Location = New System.Drawing.Point(50, 425)
        Me.L21.Name = "L21"
        Me.L21.Size = New System.Drawing.Size(21, 22)
        Me.L21.TabIndex = 86
        Me.L21.Text = "1"
        '
        'L22
        '
        Me.L22.AutoSize = True
        Me.L22.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L22.Location = New System.Drawing.Point(27, 425)
        Me.L22.Name = "L22"
        Me.L22.Size = New System.Drawing.Size(21, 22)
        Me.L22.TabIndex = 87
        Me.L22.Text = "2"
        '
        'L23
        '
        Me.L23.AutoSize = True
        Me.L23.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L23.Location = New System.Drawing.Point(4, 425)
        Me.L23.Name = "L23"
        Me.L23.Size = New System.Drawing.Size(21, 22)
        Me.L23.TabIndex = 88
        Me.L23.Text = "3"
        '
        'L24
        '
        Me.L24.AutoSize = True
        Me.L24.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L24.Location = New System.Drawing.Point(73, 476)
        Me.L24.Name = "L24"
        Me.L24.Size = New System.Drawing.Size(21, 22)
        Me.L24.TabIndex = 89
        Me.L24.Text = "0"
        '
        'L25
        '
        Me.L25.AutoSize = True
        Me.L25.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L25.Location = New System.Drawing.Point(50, 476)
        Me.L25.Name = "L25"
        Me.L25.Size = New System.Drawing.Size(21, 22)
        Me.L25.TabIndex = 90
        Me.L25.Text = "1"
        '
        'L26
        '
        Me.L26.AutoSize = True
        Me.L26.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L26.Location = New System.Drawing.Point(27, 476)
        Me.L26.Name = "L26"
        Me.L26.Size = New System.Drawing.Size(21, 22)
        Me.L26.TabIndex = 91
        Me.L26.Text = "2"
        '
        'L27
        '
        Me.L27.AutoSize = True
        Me.L27.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L27.Location = New System.Drawing.Point(4, 476)
        Me.L27.Name = "L27"
        Me.L27.Size = New System.Drawing.Size(21, 22)
        Me.L27.TabIndex = 92
        Me.L27.Text = "3"
        '
        'L28
        '
        Me.L28.AutoSize = True
        Me.L28.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L28.Location = New System.Drawing.Point(73, 531)
        Me.L28.Name = "L28"
        Me.L28.Size = New System.Drawing.Size(21, 22)
        Me.L28.TabIndex = 93
        Me.L28.Text = "0"
        '
        'L29
        '
        Me.L29.AutoSize = True
        Me.L29.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L29.Location = New System.Drawing.Point(50, 531)
        Me.L29.Name = "L29"
        Me.L29.Size = New System.Drawing.Size(21, 22)
        Me.L29.TabIndex = 94
        Me.L29.Text = "1"
        '
        'L30
        '
        Me.L30.AutoSize = True
        Me.L30.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L30.Location = New System.Drawing.Point(27, 531)
        Me.L30.Name = "L30"
        Me.L30.Size = New System.Drawing.Size(21, 22)
        Me.L30.TabIndex = 95
        Me.L30.Text = "2"
        '
        'L31
        '
        Me.L31.AutoSize = True
        Me.L31.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L31.Location = New System.Drawing.Point(4, 531)
        Me.L31.Name = "L31"
        Me.L31.Size = New System.Drawing.Size(21, 22)
        Me.L31.TabIndex = 96
        Me.L31.Text = "3"
        '
        'L32
        '
        Me.L32.AutoSize = True
        Me.L32.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L32.Location = New System.Drawing.Point(121, 97)
        Me.L32.Name = "L32"
        Me.L32.Size = New System.Drawing.Size(21, 22)
        Me.L32.TabIndex = 97
        Me.L32.Text = "0"
        '
        'L33
        '
        Me.L33.AutoSize = True
        Me.L33.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L33.Location = New System.Drawing.Point(121, 79)
        Me.L33.Name = "L33"
        Me.L33.Size = New System.Drawing.Size(21, 22)
        Me.L33.TabIndex = 98
        Me.L33.Text = "1"
        '
        'L34
        '
        Me.L34.AutoSize = True
        Me.L34.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L34.Location = New System.Drawing.Point(121, 61)
        Me.L34.Name = "L34"
        Me.L34.Size = New System.Drawing.Size(21, 22)
        Me.L34.TabIndex = 99
        Me.L34.Text = "2"
        '
        'L35
        '
        Me.L35.AutoSize = True
        Me.L35.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L35.Location = New System.Drawing.Point(121, 43)
        Me.L35.Name = "L35"
        Me.L35.Size = New System.Drawing.Size(21, 22)
        Me.L35.TabIndex = 100
        Me.L35.Text = "3"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuSpiel, Me.MnuSound, Me.MnuInfo})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(563, 26)
        Me.MenuStrip1.TabIndex = 101
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MnuSpiel
        '
        Me.MnuSpiel.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuSpiel_Neu, Me.MnuSpiel_Weiter, Me.ToolStripSeparator1, Me.MnuSpiel_open, Me.MnuSpiel_Save, Me.ToolStripSeparator2, Me.MnuSpiel_beenden})
        Me.MnuSpiel.Name = "MnuSpiel"
        Me.MnuSpiel.Size = New System.Drawing.Size(56, 22)
        Me.MnuSpiel.Text = "&Spiel"
        '
        'MnuSpiel_Neu
        '
        Me.MnuSpiel_Neu.Name = "MnuSpiel_Neu"
        Me.MnuSpiel_Neu.Size = New System.Drawing.Size(302, 22)
        Me.MnuSpiel_Neu.Text = "&Neues Spiel                     ALT+ N"
        '
        'MnuSpiel_Weiter
        '
        Me.MnuSpiel_Weiter.Name = "MnuSpiel_Weiter"
        Me.MnuSpiel_Weiter.Size = New System.Drawing.Size(302, 22)
        Me.MnuSpiel_Weiter.Text = "Spiel beginnen"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(299, 6)
        '
        'MnuSpiel_open
        '
        Me.MnuSpiel_open.Name = "MnuSpiel_open"
        Me.MnuSpiel_open.Size = New System.Drawing.Size(302, 22)
        Me.MnuSpiel_open.Text = "Spielstand &laden..."
        '
        'MnuSpiel_Save
        '
        Me.MnuSpiel_Save.Name = "MnuSpiel_Save"
        Me.MnuSpiel_Save.Size = New System.Drawing.Size(302, 22)
        Me.MnuSpiel_Save.Text = "Spielstand speichern..."
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(299, 6)
        '
        'MnuSpiel_beenden
        '
        Me.MnuSpiel_beenden.Name = "MnuSpiel_beenden"
        Me.MnuSpiel_beenden.Size = New System.Drawing.Size(302, 22)
        Me.MnuSpiel_beenden.Text = "B&eenden                           ALT + E"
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
        'MnuInfo
        '
        Me.MnuInfo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuInfo_Allgemein, Me.ToolStripSeparator3, Me.MnuInfo_Beste, Me.ToolStripSeparator4, Me.MnuInfo_Anleitung})
        Me.MnuInfo.Name = "MnuInfo"
        Me.MnuInfo.Size = New System.Drawing.Size(113, 22)
        Me.MnuInfo.Text = "&Informationen"
        '
        'MnuInfo_Allgemein
        '
        Me.MnuInfo_Allgemein.Name = "MnuInfo_Allgemein"
        Me.MnuInfo_Allgemein.Size = New System.Drawing.Size(261, 22)
        Me.MnuInfo_Allgemein.Text = "&Allgemeines..."
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(258, 6)
        '
        'MnuInfo_Beste
        '
        Me.MnuInfo_Beste.Name = "MnuInfo_Beste"
        Me.MnuInfo_Beste.Size = New System.Drawing.Size(261, 22)
        Me.MnuInfo_Beste.Text = "&Beste Spieler..."
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(258, 6)
        '
        'MnuInfo_Anleitung
        '
        Me.MnuInfo_Anleitung.Name = "MnuInfo_Anleitung"
        Me.MnuInfo_Anleitung.Size = New System.Drawing.Size(261, 22)
        Me.MnuInfo_Anleitung.Text = "S&pielanleitung                 F1"
        '
        'L36
        '
        Me.L36.AutoSize = True
        Me.L36.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L36.Location = New System.Drawing.Point(175, 97)
        Me.L36.Name = "L36"
        Me.L36.Size = New System.Drawing.Size(21, 22)
        Me.L36.TabIndex = 102
        Me.L36.Text = "0"
        '
        'L37
        '
        Me.L37.AutoSize = True
        Me.L37.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L37.Location = New System.Drawing.Point(175, 79)
        Me.L37.Name = "L37"
        Me.L37.Size = New System.Drawing.Size(21, 22)
        Me.L37.TabIndex = 103
        Me.L37.Text = "1"
        '
        'L38
        '
        Me.L38.AutoSize = True
        Me.L38.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L38.Location = New System.Drawing.Point(175, 61)
        Me.L38.Name = "L38"
        Me.L38.Size = New System.Drawing.Size(21, 22)
        Me.L38.TabIndex = 104
        Me.L38.Text = "2"
        '
        'L39
        '
        Me.L39.AutoSize = True
        Me.L39.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L39.Location = New System.Drawing.Point(175, 43)
        Me.L39.Name = "L39"
        Me.L39.Size = New System.Drawing.Size(21, 22)
        Me.L39.TabIndex = 105
        Me.L39.Text = "3"
        '
        'L40
        '
        Me.L40.AutoSize = True
        Me.L40.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L40.Location = New System.Drawing.Point(234, 97)
        Me.L40.Name = "L40"
        Me.L40.Size = New System.Drawing.Size(21, 22)
        Me.L40.TabIndex = 106
        Me.L40.Text = "0"
        '
        'L41
        '
        Me.L41.AutoSize = True
        Me.L41.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L41.Location = New System.Drawing.Point(234, 79)
        Me.L41.Name = "L41"
        Me.L41.Size = New System.Drawing.Size(21, 22)
        Me.L41.TabIndex = 107
        Me.L41.Text = "1"
        '
        'L42
        '
        Me.L42.AutoSize = True
        Me.L42.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L42.Location = New System.Drawing.Point(234, 61)
        Me.L42.Name = "L42"
        Me.L42.Size = New System.Drawing.Size(21, 22)
        Me.L42.TabIndex = 108
        Me.L42.Text = "2"
        '
        'L43
        '
        Me.L43.AutoSize = True
        Me.L43.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L43.Location = New System.Drawing.Point(234, 43)
        Me.L43.Name = "L43"
        Me.L43.Size = New System.Drawing.Size(21, 22)
        Me.L43.TabIndex = 109
        Me.L43.Text = "3"
        '
        'L44
        '
        Me.L44.AutoSize = True
        Me.L44.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L44.Location = New System.Drawing.Point(287, 97)
        Me.L44.Name = "L44"
        Me.L44.Size = New System.Drawing.Size(21, 22)
        Me.L44.TabIndex = 110
        Me.L44.Text = "0"
        '
        'L45
        '
        Me.L45.AutoSize = True
        Me.L45.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L45.Location = New System.Drawing.Point(287, 79)
        Me.L45.Name = "L45"
        Me.L45.Size = New System.Drawing.Size(21, 22)
        Me.L45.TabIndex = 111
        Me.L45.Text = "1"
        '
        'L46
        '
        Me.L46.AutoSize = True
        Me.L46.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L46.Location = New System.Drawing.Point(287, 61)
        Me.L46.Name = "L46"
        Me.L46.Size = New System.Drawing.Size(21, 22)
        Me.L46.TabIndex = 112
        Me.L46.Text = "2"
        '
        'L47
        '
        Me.L47.AutoSize = True
        Me.L47.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L47.Location = New System.Drawing.Point(287, 43)
        Me.L47.Name = "L47"
        Me.L47.Size = New System.Drawing.Size(21, 22)
        Me.L47.TabIndex = 113
        Me.L47.Text = "3"
        '
        'L48
        '
        Me.L48.AutoSize = True
        Me.L48.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L48.Location = New System.Drawing.Point(346, 97)
        Me.L48.Name = "L48"
        Me.L48.Size = New System.Drawing.Size(21, 22)
        Me.L48.TabIndex = 114
        Me.L48.Text = "0"
        '
        'L49
        '
        Me.L49.AutoSize = True
        Me.L49.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L49.Location = New System.Drawing.Point(346, 79)
        Me.L49.Name = "L49"
        Me.L49.Size = New System.Drawing.Size(21, 22)
        Me.L49.TabIndex = 115
        Me.L49.Text = "1"
        '
        'L50
        '
        Me.L50.AutoSize = True
        Me.L50.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L50.Location = New System.Drawing.Point(346, 61)
        Me.L50.Name = "L50"
        Me.L50.Size = New System.Drawing.Size(21, 22)
        Me.L50.TabIndex = 116
        Me.L50.Text = "2"
        '
        'L51
        '
        Me.L51.AutoSize = True
        Me.L51.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L51.Location = New System.Drawing.Point(346, 43)
        Me.L51.Name = "L51"
        Me.L51.Size = New System.Drawing.Size(21, 22)
        Me.L51.TabIndex = 117
        Me.L51.Text = "3"
        '
        'L52
        '
        Me.L52.AutoSize = True
        Me.L52.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L52.Location = New System.Drawing.Point(400, 97)
        Me.L52.Name = "L52"
        Me.L52.Size = New System.Drawing.Size(21, 22)
        Me.L52.TabIndex = 118
        Me.L52.Text = "0"
        '
        'L53
        '
        Me.L53.AutoSize = True
        Me.L53.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L53.Location = New System.Drawing.Point(400, 79)
        Me.L53.Name = "L53"
        Me.L53.Size = New System.Drawing.Size(21, 22)
        Me.L53.TabIndex = 119
        Me.L53.Text = "1"
        '
        'L54
        '
        Me.L54.AutoSize = True
        Me.L54.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L54.Location = New System.Drawing.Point(400, 61)
        Me.L54.Name = "L54"
        Me.L54.Size = New System.Drawing.Size(21, 22)
        Me.L54.TabIndex = 120
        Me.L54.Text = "2"
        '
        'L55
        '
        Me.L55.AutoSize = True
        Me.L55.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L55.Location = New System.Drawing.Point(400, 43)
        Me.L55.Name = "L55"
        Me.L55.Size = New System.Drawing.Size(21, 22)
        Me.L55.TabIndex = 121
        Me.L55.Text = "3"
        '
        'L56
        '
        Me.L56.AutoSize = True
        Me.L56.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L56.Location = New System.Drawing.Point(452, 97)
        Me.L56.Name = "L56"
        Me.L56.Size = New System.Drawing.Size(21, 22)
        Me.L56.TabIndex = 122
        Me.L56.Text = "0"
        '
        'L57
        '
        Me.L57.AutoSize = True
        Me.L57.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L57.Location = New System.Drawing.Point(452, 79)
        Me.L57.Name = "L57"
        Me.L57.Size = New System.Drawing.Size(21, 22)
        Me.L57.TabIndex = 123
        Me.L57.Text = "1"
        '
        'L58
        '
        Me.L58.AutoSize = True
        Me.L58.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L58.Location = New System.Drawing.Point(452, 61)
        Me.L58.Name = "L58"
        Me.L58.Size = New System.Drawing.Size(21, 22)
        Me.L58.TabIndex = 124
        Me.L58.Text = "2"
        '
        'L59
        '
        Me.L59.AutoSize = True
        Me.L59.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L59.Location = New System.Drawing.Point(452, 43)
        Me.L59.Name = "L59"
        Me.L59.Size = New System.Drawing.Size(21, 22)
        Me.L59.TabIndex = 125
        Me.L59.Text = "3"
        '
        'L60
        '
        Me.L60.AutoSize = True
        Me.L60.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L60.Location = New System.Drawing.Point(514, 97)
        Me.L60.Name = "L60"
        Me.L60.Size = New System.Drawing.Size(21, 22)
        Me.L60.TabIndex = 126
        Me.L60.Text = "0"
        '
        'L61
        '
        Me.L61.AutoSize = True
        Me.L61.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L61.Location = New System.Drawing.Point(514, 79)
        Me.L61.Name = "L61"
        Me.L61.Size = New System.Drawing.Size(21, 22)
        Me.L61.TabIndex = 127
        Me.L61.Text = "1"
        '
        'L62
        '
        Me.L62.AutoSize = True
        Me.L62.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L62.Location = New System.Drawing.Point(514, 61)
        Me.L62.Name = "L62"
        Me.L62.Size = New System.Drawing.Size(21, 22)
        Me.L62.TabIndex = 128
        Me.L62.Text = "2"
        '
        'L63
        '
        Me.L63.AutoSize = True
        Me.L63.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L63.Location = New System.Drawing.Point(514, 43)
        Me.L63.Name = "L63"
        Me.L63.Size = New System.Drawing.Size(21, 22)
        Me.L63.TabIndex = 129
        Me.L63.Text = "3"
        '
        'PictureBox64
        '
        Me.PictureBox64.Image = My.Resources.Resources.sky_oval_transparent
        Me.PictureBox64.Location = New System.Drawing.Point(12, 37)
        Me.PictureBox64.Name = "PictureBox64"
        Me.PictureBox64.Size = New System.Drawing.Size(90, 84)
        Me.PictureBox64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox64.TabIndex = 130
        Me.PictureBox64.TabStop = False
        '
        'LblInfo
        '
        Me.LblInfo.AutoSize = True
        Me.LblInfo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInfo.ForeColor = System.Drawing.Color.Blue
        Me.LblInfo.Location = New System.Drawing.Point(107, 579)
        Me.LblInfo.Name = "LblInfo"
        Me.LblInfo.Size = New System.Drawing.Size(62, 19)
        Me.LblInfo.TabIndex = 131
        Me.LblInfo.Text = "LblInfo"
        '
        'CmdOK
        '
        Me.CmdOK.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdOK.Location = New System.Drawing.Point(27, 631)
        Me.CmdOK.Name = "CmdOK"
        Me.CmdOK.Size = New System.Drawing.Size(189, 42)
        Me.CmdOK.TabIndex = 132
        Me.CmdOK.Text = "CmdOK"
        Me.CmdOK.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(431, 679)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 18)
        Me.Label1.TabIndex = 133
        Me.Label1.Text = "Punkte:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(404, 709)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 18)
        Me.Label2.TabIndex = 134
        Me.Label2.Text = "Spielrunde:"
        '
        'LblPu
        '
        Me.LblPu.AutoSize = True
        Me.LblPu.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPu.ForeColor = System.Drawing.Color.Teal
        Me.LblPu.Location = New System.Drawing.Point(489, 672)
        Me.LblPu.Name = "LblPu"
        Me.LblPu.Size = New System.Drawing.Size(81, 29)
        Me.LblPu.TabIndex = 135
        Me.LblPu.Text = "LblPu"
        '
        'LblRu
        '
        Me.LblRu.AutoSize = True
        Me.LblRu.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRu.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LblRu.Location = New System.Drawing.Point(489, 701)
        Me.LblRu.Name = "LblRu"
        Me.LblRu.Size = New System.Drawing.Size(82, 29)
        Me.LblRu.TabIndex = 136
        Me.LblRu.Text = "LblRu"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(452, 650)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 18)
        Me.Label3.TabIndex = 137
        Me.Label3.Text = "Diamanten"
        '
        'LblDi
        '
        Me.LblDi.AutoSize = True
        Me.LblDi.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDi.ForeColor = System.Drawing.Color.Blue
        Me.LblDi.Location = New System.Drawing.Point(417, 642)
        Me.LblDi.Name = "LblDi"
        Me.LblDi.Size = New System.Drawing.Size(74, 29)
        Me.LblDi.TabIndex = 138
        Me.LblDi.Text = "LblDi"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(234, 642)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(123, 23)
        Me.CheckBox1.TabIndex = 139
        Me.CheckBox1.Text = "4 Diamanten"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(377, 650)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 18)
        Me.Label4.TabIndex = 140
        Me.Label4.Text = "Noch"
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(645, 127)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(120, 94)
        Me.ListBox2.TabIndex = 141
        '
        'PicBest
        '
        Me.PicBest.Image = My.Resources.Resources.lach_1
        Me.PicBest.Location = New System.Drawing.Point(27, 567)
        Me.PicBest.Name = "PicBest"
        Me.PicBest.Size = New System.Drawing.Size(43, 45)
        Me.PicBest.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBest.TabIndex = 142
        Me.PicBest.TabStop = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'PicSave
        '
        Me.PicSave.Image = My.Resources.Resources.media_floppy_3_5
        Me.PicSave.Location = New System.Drawing.Point(499, 589)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(37, 33)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicSave.TabIndex = 143
        Me.PicSave.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(563, 739)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(Me.PicBest)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.LblDi)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LblRu)
        Me.Controls.Add(Me.LblPu)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CmdOK)
        Me.Controls.Add(Me.LblInfo)
        Me.Controls.Add(Me.PictureBox64)
        Me.Controls.Add(Me.L63)
        Me.Controls.Add(Me.L62)
        Me.Controls.Add(Me.L61)
        Me.Controls.Add(Me.L60)
        Me.Controls.Add(Me.L59)
        Me.Controls.Add(Me.L58)
        Me.Controls.Add(Me.L57)
        Me.Controls.Add(Me.L56)
        Me.Controls.Add(Me.L55)
        Me.Controls.Add(Me.L54)
        Me.Controls.Add(Me.L53)
        Me.Controls.Add(Me.L52)
        Me.Controls.Add(Me.L51)
        Me.Controls.Add(Me.L50)
        Me.Controls.Add(Me.L49)
        Me.Controls.Add(Me.L48)
        Me.Controls.Add(Me.L47)
        Me.Controls.Add(Me.L46)
        Me.Controls.Add(Me.L45)
        Me.Controls.Add(Me.L44)
        Me.Controls.Add(Me.L43)
        Me.Controls.Add(Me.L42)
        Me.Controls.Add(Me.L41)
        Me.Controls.Add(Me.L40)
        Me.Controls.Add(Me.L39)
        Me.Controls.Add(Me.L38)
        Me.Controls.Add(Me.L37)
        Me.Controls.Add(Me.L36)
        Me.Controls.Add(Me.L35)
        Me.Controls.Add(Me.L34)
        Me.Controls.Add(Me.L33)
        Me.Controls.Add(Me.L32)
        Me.Controls.Add(Me.L31)
        Me.Controls.Add(Me.L30)
        Me.Controls.Add(Me.L29)
        Me.Controls.Add(Me.L28)
        Me.Controls.Add(Me.L27)
        Me.Controls.Add(Me.L26)
        Me.Controls.Add(Me.L25)
        Me.Controls.Add(Me.L24)
        Me.Controls.Add(Me.L23)
        Me.Controls.Add(Me.L22)
        Me.Controls.Add(Me.L21)
        Me.Controls.Add(Me.L20)
        Me.Controls.Add(Me.L19)
        Me.Controls.Add(Me.L18)
        Me.Controls.Add(Me.L17)
        Me.Controls.Add(Me.L16)
        Me.Controls.Add(Me.L15)
        Me.Controls.Add(Me.L14)
        Me.Controls.Add(Me.L13)
        Me.Controls.Add(Me.L12)
        Me.Controls.Add(Me.L11)
        Me.Controls.Add(Me.L10)
        Me.Controls.Add(Me.L9)
        Me.Controls.Add(Me.L8)
        Me.Controls.Add(Me.L7)
        Me.Controls.Add(Me.L6)
        Me.Controls.Add(Me.L5)
        Me.Controls.Add(Me.L4)
        Me.Controls.Add(Me.PictureBox63)
        Me.Controls.Add(Me.PictureBox62)
        Me.Controls.Add(Me.PictureBox61)
        Me.Controls.Add(Me.PictureBox60)
        Me.Controls.Add(Me.PictureBox59)
        Me.Controls.Add(Me.PictureBox58)
        Me.Controls.Add(Me.PictureBox57)
        Me.Controls.Add(Me.PictureBox56)
        Me.Controls.Add(Me.PictureBox55)
        Me.Controls.Add(Me.PictureBox54)
        Me.Controls.Add(Me.PictureBox53)
        Me.Controls.Add(Me.PictureBox52)
        Me.Controls.Add(Me.PictureBox51)
        Me.Controls.Add(Me.PictureBox50)
        Me.Controls.Add(Me.PictureBox49)
        Me.Controls.Add(Me.PictureBox48)
        Me.Controls.Add(Me.PictureBox47)
        Me.Controls.Add(Me.PictureBox46)
        Me.Controls.Add(Me.PictureBox45)
        Me.Controls.Add(Me.PictureBox44)
        Me.Controls.Add(Me.PictureBox43)
        Me.Controls.Add(Me.PictureBox42)
        Me.Controls.Add(Me.PictureBox41)
        Me.Controls.Add(Me.PictureBox40)
        Me.Controls.Add(Me.PictureBox39)
        Me.Controls.Add(Me.PictureBox38)
        Me.Controls.Add(Me.PictureBox37)
        Me.Controls.Add(Me.PictureBox36)
        Me.Controls.Add(Me.PictureBox35)
        Me.Controls.Add(Me.PictureBox34)
        Me.Controls.Add(Me.PictureBox33)
        Me.Controls.Add(Me.PictureBox32)
        Me.Controls.Add(Me.PictureBox31)
        Me.Controls.Add(Me.PictureBox30)
        Me.Controls.Add(Me.PictureBox29)
        Me.Controls.Add(Me.PictureBox28)
        Me.Controls.Add(Me.PictureBox27)
        Me.Controls.Add(Me.PictureBox26)
        Me.Controls.Add(Me.PictureBox25)
        Me.Controls.Add(Me.PictureBox24)
        Me.Controls.Add(Me.PictureBox23)
        Me.Controls.Add(Me.PictureBox22)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.CmdEnde)
        Me.Controls.Add(Me.CmdAnleitung)
        Me.Controls.Add(Me.CmdNeu)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.L3)
        Me.Controls.Add(Me.L2)
        Me.Controls.Add(Me.L1)
        Me.Controls.Add(Me.L0)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox0)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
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
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox63, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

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
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox45 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox46 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox47 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox48 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox50 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox51 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox52 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox53 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox54 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox55 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox56 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox57 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox58 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox59 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox60 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox61 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox62 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox63 As System.Windows.Forms.PictureBox
    Friend WithEvents L0 As System.Windows.Forms.Label
    Friend WithEvents L1 As System.Windows.Forms.Label
    Friend WithEvents L2 As System.Windows.Forms.Label
    Friend WithEvents L3 As System.Windows.Forms.Label
    Friend WithEvents L4 As System.Windows.Forms.Label
    Friend WithEvents L5 As System.Windows.Forms.Label
    Friend WithEvents L6 As System.Windows.Forms.Label
    Friend WithEvents L7 As System.Windows.Forms.Label
    Friend WithEvents L8 As System.Windows.Forms.Label
    Friend WithEvents L9 As System.Windows.Forms.Label
    Friend WithEvents L10 As System.Windows.Forms.Label
    Friend WithEvents L11 As System.Windows.Forms.Label
    Friend WithEvents L12 As System.Windows.Forms.Label
    Friend WithEvents L13 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
End Class
