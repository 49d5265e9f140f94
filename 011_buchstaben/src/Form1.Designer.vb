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
        Me.MnuSpiel_Katalog = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuSpiel_Anzeigen = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuSpiel_Neu = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSpiel_Beenden = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSound = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSound_An = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSound_Aus = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuInfos = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuInfo_Allgemeines = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuInfo_Beste = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuInfo_Anleitung = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Lbl14 = New System.Windows.Forms.Label()
        Me.Lbl13 = New System.Windows.Forms.Label()
        Me.Lbl12 = New System.Windows.Forms.Label()
        Me.Lbl11 = New System.Windows.Forms.Label()
        Me.Lbl10 = New System.Windows.Forms.Label()
        Me.Lbl9 = New System.Windows.Forms.Label()
        Me.Lbl8 = New System.Windows.Forms.Label()
        Me.Lbl7 = New System.Windows.Forms.Label()
        Me.Lbl6 = New System.Windows.Forms.Label()
        Me.Lbl5 = New System.Windows.Forms.Label()
        Me.Lbl4 = New System.Windows.Forms.Label()
        Me.Lbl3 = New System.Windows.Forms.Label()
        Me.Lbl2 = New System.Windows.Forms.Label()
        Me.Lbl1 = New System.Windows.Forms.Label()
        Me.Lbl0 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox0 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CmdBuch3 = New System.Windows.Forms.Button()
        Me.CmdBuch2 = New System.Windows.Forms.Button()
        Me.CmdBuch1 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CmdOK = New System.Windows.Forms.Button()
        Me.CmdEingabe = New System.Windows.Forms.Button()
        Me.CmdBegriff = New System.Windows.Forms.Button()
        Me.CmdBeenden = New System.Windows.Forms.Button()
        Me.LblInfo = New System.Windows.Forms.Label()
        Me.LblWarnung = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LblBe = New System.Windows.Forms.Label()
        Me.LblRu = New System.Windows.Forms.Label()
        Me.LblBo = New System.Windows.Forms.Label()
        Me.LblPu = New System.Windows.Forms.Label()
        Me.LstAlle = New System.Windows.Forms.ListBox()
        Me.LstBuch = New System.Windows.Forms.ListBox()
        Me.LblBegriff = New System.Windows.Forms.Label()
        Me.LblVergleich = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TxtBegriff = New System.Windows.Forms.TextBox()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuSpiel, Me.MnuSound, Me.MnuInfos})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(649, 26)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MnuSpiel
        '
        Me.MnuSpiel.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuSpiel_Katalog, Me.ToolStripSeparator1, Me.MnuSpiel_Anzeigen, Me.ToolStripSeparator2, Me.MnuSpiel_Neu, Me.MnuSpiel_Beenden})
        Me.MnuSpiel.Name = "MnuSpiel"
        Me.MnuSpiel.Size = New System.Drawing.Size(56, 22)
        Me.MnuSpiel.Text = "&Spiel"
        '
        'MnuSpiel_Katalog
        '
        Me.MnuSpiel_Katalog.Name = "MnuSpiel_Katalog"
        Me.MnuSpiel_Katalog.Size = New System.Drawing.Size(189, 22)
        Me.MnuSpiel_Katalog.Text = "&Katalog öffnen..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(186, 6)
        '
        'MnuSpiel_Anzeigen
        '
        Me.MnuSpiel_Anzeigen.Name = "MnuSpiel_Anzeigen"
        Me.MnuSpiel_Anzeigen.Size = New System.Drawing.Size(189, 22)
        Me.MnuSpiel_Anzeigen.Text = "&Begriff anzeigen"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(186, 6)
        '
        'MnuSpiel_Neu
        '
        Me.MnuSpiel_Neu.Name = "MnuSpiel_Neu"
        Me.MnuSpiel_Neu.Size = New System.Drawing.Size(189, 22)
        Me.MnuSpiel_Neu.Text = "&Neues Spiel"
        '
        'MnuSpiel_Beenden
        '
        Me.MnuSpiel_Beenden.Name = "MnuSpiel_Beenden"
        Me.MnuSpiel_Beenden.Size = New System.Drawing.Size(189, 22)
        Me.MnuSpiel_Beenden.Text = "Spiel b&eenden"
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
        'MnuInfos
        '
        Me.MnuInfos.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuInfo_Allgemeines, Me.ToolStripSeparator3, Me.MnuInfo_Beste, Me.ToolStripSeparator4, Me.MnuInfo_Anleitung})
        Me.MnuInfos.Name = "MnuInfos"
        Me.MnuInfos.Size = New System.Drawing.Size(113, 22)
        Me.MnuInfos.Text = "&Informationen"
        '
        'MnuInfo_Allgemeines
        '
        Me.MnuInfo_Allgemeines.Name = "MnuInfo_Allgemeines"
        Me.MnuInfo_Allgemeines.Size = New System.Drawing.Size(186, 22)
        Me.MnuInfo_Allgemeines.Text = "A&llgemeines..."
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(183, 6)
        '
        'MnuInfo_Beste
        '
        Me.MnuInfo_Beste.Name = "MnuInfo_Beste"
        Me.MnuInfo_Beste.Size = New System.Drawing.Size(186, 22)
        Me.MnuInfo_Beste.Text = "&Beste Spieler..."
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(183, 6)
        '
        'MnuInfo_Anleitung
        '
        Me.MnuInfo_Anleitung.Name = "MnuInfo_Anleitung"
        Me.MnuInfo_Anleitung.Size = New System.Drawing.Size(186, 22)
        Me.MnuInfo_Anleitung.Text = "S&pielanleitung..."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Lbl14)
        Me.GroupBox1.Controls.Add(Me.Lbl13)
        Me.GroupBox1.Controls.Add(Me.Lbl12)
        Me.GroupBox1.Controls.Add(Me.Lbl11)
        Me.GroupBox1.Controls.Add(Me.Lbl10)
        Me.GroupBox1.Controls.Add(Me.Lbl9)
        Me.GroupBox1.Controls.Add(Me.Lbl8)
        Me.GroupBox1.Controls.Add(Me.Lbl7)
        Me.GroupBox1.Controls.Add(Me.Lbl6)
        Me.GroupBox1.Controls.Add(Me.Lbl5)
        Me.GroupBox1.Controls.Add(Me.Lbl4)
        Me.GroupBox1.Controls.Add(Me.Lbl3)
        Me.GroupBox1.Controls.Add(Me.Lbl2)
        Me.GroupBox1.Controls.Add(Me.Lbl1)
        Me.GroupBox1.Controls.Add(Me.Lbl0)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 61)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(641, 66)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'Lbl14
        '
        Me.Lbl14.AutoSize = True
        Me.Lbl14.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl14.ForeColor = System.Drawing.Color.Green
        Me.Lbl14.Location = New System.Drawing.Point(584, 22)
        Me.Lbl14.Name = "Lbl14"
        Me.Lbl14.Size = New System.Drawing.Size(42, 34)
        Me.Lbl14.TabIndex = 14
        Me.Lbl14.Text = "W"
        '
        'Lbl13
        '
        Me.Lbl13.AutoSize = True
        Me.Lbl13.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl13.ForeColor = System.Drawing.Color.Green
        Me.Lbl13.Location = New System.Drawing.Point(544, 22)
        Me.Lbl13.Name = "Lbl13"
        Me.Lbl13.Size = New System.Drawing.Size(42, 34)
        Me.Lbl13.TabIndex = 13
        Me.Lbl13.Text = "W"
        '
        'Lbl12
        '
        Me.Lbl12.AutoSize = True
        Me.Lbl12.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl12.ForeColor = System.Drawing.Color.Green
        Me.Lbl12.Location = New System.Drawing.Point(504, 22)
        Me.Lbl12.Name = "Lbl12"
        Me.Lbl12.Size = New System.Drawing.Size(42, 34)
        Me.Lbl12.TabIndex = 12
        Me.Lbl12.Text = "W"
        '
        'Lbl11
        '
        Me.Lbl11.AutoSize = True
        Me.Lbl11.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl11.ForeColor = System.Drawing.Color.Green
        Me.Lbl11.Location = New System.Drawing.Point(464, 22)
        Me.Lbl11.Name = "Lbl11"
        Me.Lbl11.Size = New System.Drawing.Size(42, 34)
        Me.Lbl11.TabIndex = 11
        Me.Lbl11.Text = "W"
        '
        'Lbl10
        '
        Me.Lbl10.AutoSize = True
        Me.Lbl10.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl10.ForeColor = System.Drawing.Color.Green
        Me.Lbl10.Location = New System.Drawing.Point(424, 22)
        Me.Lbl10.Name = "Lbl10"
        Me.Lbl10.Size = New System.Drawing.Size(42, 34)
        Me.Lbl10.TabIndex = 10
        Me.Lbl10.Text = "W"
        '
        'Lbl9
        '
        Me.Lbl9.AutoSize = True
        Me.Lbl9.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl9.ForeColor = System.Drawing.Color.Green
        Me.Lbl9.Location = New System.Drawing.Point(384, 22)
        Me.Lbl9.Name = "Lbl9"
        Me.Lbl9.Size = New System.Drawing.Size(42, 34)
        Me.Lbl9.TabIndex = 9
        Me.Lbl9.Text = "W"
        '
        'Lbl8
        '
        Me.Lbl8.AutoSize = True
        Me.Lbl8.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl8.ForeColor = System.Drawing.Color.Green
        Me.Lbl8.Location = New System.Drawing.Point(344, 22)
        Me.Lbl8.Name = "Lbl8"
        Me.Lbl8.Size = New System.Drawing.Size(42, 34)
        Me.Lbl8.TabIndex = 8
        Me.Lbl8.Text = "W"
        '
        'Lbl7
        '
        Me.Lbl7.AutoSize = True
        Me.Lbl7.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl7.ForeColor = System.Drawing.Color.Green
        Me.Lbl7.Location = New System.Drawing.Point(304, 22)
        Me.Lbl7.Name = "Lbl7"
        Me.Lbl7.Size = New System.Drawing.Size(42, 34)
        Me.Lbl7.TabIndex = 7
        Me.Lbl7.Text = "W"
        '
        'Lbl6
        '
        Me.Lbl6.AutoSize = True
        Me.Lbl6.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl6.ForeColor = System.Drawing.Color.Green
        Me.Lbl6.Location = New System.Drawing.Point(264, 22)
        Me.Lbl6.Name = "Lbl6"
        Me.Lbl6.Size = New System.Drawing.Size(42, 34)
        Me.Lbl6.TabIndex = 6
        Me.Lbl6.Text = "W"
        '
        'Lbl5
        '
        Me.Lbl5.AutoSize = True
        Me.Lbl5.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl5.ForeColor = System.Drawing.Color.Green
        Me.Lbl5.Location = New System.Drawing.Point(224, 22)
        Me.Lbl5.Name = "Lbl5"
        Me.Lbl5.Size = New System.Drawing.Size(42, 34)
        Me.Lbl5.TabIndex = 5
        Me.Lbl5.Text = "W"
        '
        'Lbl4
        '
        Me.Lbl4.AutoSize = True
        Me.Lbl4.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl4.ForeColor = System.Drawing.Color.Green
        Me.Lbl4.Location = New System.Drawing.Point(184, 22)
        Me.Lbl4.Name = "Lbl4"
        Me.Lbl4.Size = New System.Drawing.Size(42, 34)
        Me.Lbl4.TabIndex = 4
        Me.Lbl4.Text = "W"
        '
        'Lbl3
        '
        Me.Lbl3.AutoSize = True
        Me.Lbl3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl3.ForeColor = System.Drawing.Color.Green
        Me.Lbl3.Location = New System.Drawing.Point(144, 22)
        Me.Lbl3.Name = "Lbl3"
        Me.Lbl3.Size = New System.Drawing.Size(42, 34)
        Me.Lbl3.TabIndex = 3
        Me.Lbl3.Text = "W"
        '
        'Lbl2
        '
        Me.Lbl2.AutoSize = True
        Me.Lbl2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl2.ForeColor = System.Drawing.Color.Green
        Me.Lbl2.Location = New System.Drawing.Point(104, 22)
        Me.Lbl2.Name = "Lbl2"
        Me.Lbl2.Size = New System.Drawing.Size(42, 34)
        Me.Lbl2.TabIndex = 2
        Me.Lbl2.Text = "W"
        '
        'Lbl1
        '
        Me.Lbl1.AutoSize = True
        Me.Lbl1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl1.ForeColor = System.Drawing.Color.Green
        Me.Lbl1.Location = New System.Drawing.Point(64, 22)
        Me.Lbl1.Name = "Lbl1"
        Me.Lbl1.Size = New System.Drawing.Size(42, 34)
        Me.Lbl1.TabIndex = 1
        Me.Lbl1.Text = "W"
        '
        'Lbl0
        '
        Me.Lbl0.AutoSize = True
        Me.Lbl0.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl0.ForeColor = System.Drawing.Color.Green
        Me.Lbl0.Location = New System.Drawing.Point(24, 22)
        Me.Lbl0.Name = "Lbl0"
        Me.Lbl0.Size = New System.Drawing.Size(42, 34)
        Me.Lbl0.TabIndex = 0
        Me.Lbl0.Text = "W"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox14)
        Me.GroupBox2.Controls.Add(Me.TextBox13)
        Me.GroupBox2.Controls.Add(Me.TextBox12)
        Me.GroupBox2.Controls.Add(Me.TextBox11)
        Me.GroupBox2.Controls.Add(Me.TextBox10)
        Me.GroupBox2.Controls.Add(Me.TextBox9)
        Me.GroupBox2.Controls.Add(Me.TextBox8)
        Me.GroupBox2.Controls.Add(Me.TextBox7)
        Me.GroupBox2.Controls.Add(Me.TextBox6)
        Me.GroupBox2.Controls.Add(Me.TextBox5)
        Me.GroupBox2.Controls.Add(Me.TextBox4)
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.TextBox0)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 170)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(641, 71)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'TextBox14
        '
        Me.TextBox14.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(584, 22)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(35, 41)
        Me.TextBox14.TabIndex = 21
        Me.TextBox14.Text = "W"
        '
        'TextBox13
        '
        Me.TextBox13.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(544, 22)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(35, 41)
        Me.TextBox13.TabIndex = 20
        Me.TextBox13.Text = "W"
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(504, 22)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(35, 41)
        Me.TextBox12.TabIndex = 20
        Me.TextBox12.Text = "W"
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(464, 22)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(35, 41)
        Me.TextBox11.TabIndex = 11
        Me.TextBox11.Text = "W"
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(424, 22)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(35, 41)
        Me.TextBox10.TabIndex = 10
        Me.TextBox10.Text = "W"
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(384, 22)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(35, 41)
        Me.TextBox9.TabIndex = 9
        Me.TextBox9.Text = "W"
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(344, 22)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(35, 41)
        Me.TextBox8.TabIndex = 8
        Me.TextBox8.Text = "W"
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(304, 22)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(35, 41)
        Me.TextBox7.TabIndex = 7
        Me.TextBox7.Text = "W"
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(264, 22)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(35, 41)
        Me.TextBox6.TabIndex = 6
        Me.TextBox6.Text = "W"
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(224, 22)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(35, 41)
        Me.TextBox5.TabIndex = 5
        Me.TextBox5.Text = "W"
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(184, 22)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(35, 41)
        Me.TextBox4.TabIndex = 4
        Me.TextBox4.Text = "W"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(144, 22)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(35, 41)
        Me.TextBox3.TabIndex = 3
        Me.TextBox3.Text = "W"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(104, 22)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(35, 41)
        Me.TextBox2.TabIndex = 2
        Me.TextBox2.Text = "W"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(64, 22)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(35, 41)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Text = "W"
        '
        'TextBox0
        '
        Me.TextBox0.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox0.Location = New System.Drawing.Point(24, 22)
        Me.TextBox0.Name = "TextBox0"
        Me.TextBox0.Size = New System.Drawing.Size(35, 41)
        Me.TextBox0.TabIndex = 0
        Me.TextBox0.Text = "W"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CmdBuch3)
        Me.GroupBox3.Controls.Add(Me.CmdBuch2)
        Me.GroupBox3.Controls.Add(Me.CmdBuch1)
        Me.GroupBox3.Location = New System.Drawing.Point(257, 293)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(191, 192)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        '
        'CmdBuch3
        '
        Me.CmdBuch3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdBuch3.Location = New System.Drawing.Point(6, 131)
        Me.CmdBuch3.Name = "CmdBuch3"
        Me.CmdBuch3.Size = New System.Drawing.Size(168, 43)
        Me.CmdBuch3.TabIndex = 3
        Me.CmdBuch3.Text = "CmdBuch3"
        Me.CmdBuch3.UseVisualStyleBackColor = True
        '
        'CmdBuch2
        '
        Me.CmdBuch2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdBuch2.Location = New System.Drawing.Point(6, 82)
        Me.CmdBuch2.Name = "CmdBuch2"
        Me.CmdBuch2.Size = New System.Drawing.Size(168, 43)
        Me.CmdBuch2.TabIndex = 2
        Me.CmdBuch2.Text = "CmdBuch2"
        Me.CmdBuch2.UseVisualStyleBackColor = True
        '
        'CmdBuch1
        '
        Me.CmdBuch1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdBuch1.Location = New System.Drawing.Point(6, 33)
        Me.CmdBuch1.Name = "CmdBuch1"
        Me.CmdBuch1.Size = New System.Drawing.Size(168, 43)
        Me.CmdBuch1.TabIndex = 1
        Me.CmdBuch1.Text = "CmdBuch1"
        Me.CmdBuch1.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CmdOK)
        Me.GroupBox4.Controls.Add(Me.CmdEingabe)
        Me.GroupBox4.Location = New System.Drawing.Point(453, 293)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(200, 133)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "GroupBox4"
        '
        'CmdOK
        '
        Me.CmdOK.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdOK.Location = New System.Drawing.Point(16, 77)
        Me.CmdOK.Name = "CmdOK"
        Me.CmdOK.Size = New System.Drawing.Size(168, 43)
        Me.CmdOK.TabIndex = 5
        Me.CmdOK.Text = "CmdOK"
        Me.CmdOK.UseVisualStyleBackColor = True
        '
        'CmdEingabe
        '
        Me.CmdEingabe.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdEingabe.Location = New System.Drawing.Point(16, 28)
        Me.CmdEingabe.Name = "CmdEingabe"
        Me.CmdEingabe.Size = New System.Drawing.Size(168, 43)
        Me.CmdEingabe.TabIndex = 4
        Me.CmdEingabe.Text = "CmdEingabe"
        Me.CmdEingabe.UseVisualStyleBackColor = True
        '
        'CmdBegriff
        '
        Me.CmdBegriff.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdBegriff.Location = New System.Drawing.Point(18, 293)
        Me.CmdBegriff.Name = "CmdBegriff"
        Me.CmdBegriff.Size = New System.Drawing.Size(168, 43)
        Me.CmdBegriff.TabIndex = 0
        Me.CmdBegriff.Text = "CmdBegriff"
        Me.CmdBegriff.UseVisualStyleBackColor = True
        '
        'CmdBeenden
        '
        Me.CmdBeenden.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdBeenden.Location = New System.Drawing.Point(469, 440)
        Me.CmdBeenden.Name = "CmdBeenden"
        Me.CmdBeenden.Size = New System.Drawing.Size(168, 43)
        Me.CmdBeenden.TabIndex = 5
        Me.CmdBeenden.Text = "CmdBeenden"
        Me.CmdBeenden.UseVisualStyleBackColor = True
        '
        'LblInfo
        '
        Me.LblInfo.AutoSize = True
        Me.LblInfo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInfo.ForeColor = System.Drawing.Color.Blue
        Me.LblInfo.Location = New System.Drawing.Point(18, 247)
        Me.LblInfo.Name = "LblInfo"
        Me.LblInfo.Size = New System.Drawing.Size(60, 19)
        Me.LblInfo.TabIndex = 6
        Me.LblInfo.Text = "Label1"
        '
        'LblWarnung
        '
        Me.LblWarnung.AutoSize = True
        Me.LblWarnung.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblWarnung.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LblWarnung.Location = New System.Drawing.Point(16, 130)
        Me.LblWarnung.Name = "LblWarnung"
        Me.LblWarnung.Size = New System.Drawing.Size(102, 19)
        Me.LblWarnung.TabIndex = 7
        Me.LblWarnung.Text = "LblWarnung"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 358)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 18)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Begriffe:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 387)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 18)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Rundenpunkte:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(18, 424)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 18)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Bonuspunkte:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(18, 453)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(131, 18)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Gesamtpunktzahl:"
        '
        'LblBe
        '
        Me.LblBe.AutoSize = True
        Me.LblBe.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBe.ForeColor = System.Drawing.Color.Blue
        Me.LblBe.Location = New System.Drawing.Point(157, 347)
        Me.LblBe.Name = "LblBe"
        Me.LblBe.Size = New System.Drawing.Size(80, 29)
        Me.LblBe.TabIndex = 12
        Me.LblBe.Text = "LblBe"
        '
        'LblRu
        '
        Me.LblRu.AutoSize = True
        Me.LblRu.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRu.ForeColor = System.Drawing.Color.Black
        Me.LblRu.Location = New System.Drawing.Point(157, 379)
        Me.LblRu.Name = "LblRu"
        Me.LblRu.Size = New System.Drawing.Size(82, 29)
        Me.LblRu.TabIndex = 13
        Me.LblRu.Text = "LblRu"
        '
        'LblBo
        '
        Me.LblBo.AutoSize = True
        Me.LblBo.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBo.ForeColor = System.Drawing.Color.Red
        Me.LblBo.Location = New System.Drawing.Point(157, 413)
        Me.LblBo.Name = "LblBo"
        Me.LblBo.Size = New System.Drawing.Size(82, 29)
        Me.LblBo.TabIndex = 14
        Me.LblBo.Text = "LblBo"
        '
        'LblPu
        '
        Me.LblPu.AutoSize = True
        Me.LblPu.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPu.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LblPu.Location = New System.Drawing.Point(158, 442)
        Me.LblPu.Name = "LblPu"
        Me.LblPu.Size = New System.Drawing.Size(81, 29)
        Me.LblPu.TabIndex = 15
        Me.LblPu.Text = "LblPu"
        '
        'LstAlle
        '
        Me.LstAlle.FormattingEnabled = True
        Me.LstAlle.Location = New System.Drawing.Point(682, 12)
        Me.LstAlle.Name = "LstAlle"
        Me.LstAlle.Size = New System.Drawing.Size(225, 94)
        Me.LstAlle.TabIndex = 16
        '
        'LstBuch
        '
        Me.LstBuch.FormattingEnabled = True
        Me.LstBuch.Location = New System.Drawing.Point(682, 112)
        Me.LstBuch.Name = "LstBuch"
        Me.LstBuch.Size = New System.Drawing.Size(225, 94)
        Me.LstBuch.Sorted = True
        Me.LstBuch.TabIndex = 17
        '
        'LblBegriff
        '
        Me.LblBegriff.AutoSize = True
        Me.LblBegriff.Location = New System.Drawing.Point(682, 215)
        Me.LblBegriff.Name = "LblBegriff"
        Me.LblBegriff.Size = New System.Drawing.Size(75, 18)
        Me.LblBegriff.TabIndex = 18
        Me.LblBegriff.Text = "LblBegriff"
        '
        'LblVergleich
        '
        Me.LblVergleich.AutoSize = True
        Me.LblVergleich.Location = New System.Drawing.Point(682, 247)
        Me.LblVergleich.Name = "LblVergleich"
        Me.LblVergleich.Size = New System.Drawing.Size(94, 18)
        Me.LblVergleich.TabIndex = 19
        Me.LblVergleich.Text = "LblVergleich"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.sky_oval_transparent
        Me.PictureBox1.Location = New System.Drawing.Point(584, 247)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(53, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 20
        Me.PictureBox1.TabStop = False
        '
        'TxtBegriff
        '
        Me.TxtBegriff.Location = New System.Drawing.Point(682, 271)
        Me.TxtBegriff.Name = "TxtBegriff"
        Me.TxtBegriff.Size = New System.Drawing.Size(177, 26)
        Me.TxtBegriff.TabIndex = 21
        Me.TxtBegriff.Text = "TxtBegriff"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(649, 495)
        Me.Controls.Add(Me.TxtBegriff)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LblVergleich)
        Me.Controls.Add(Me.LblBegriff)
        Me.Controls.Add(Me.LstBuch)
        Me.Controls.Add(Me.LstAlle)
        Me.Controls.Add(Me.LblPu)
        Me.Controls.Add(Me.LblBo)
        Me.Controls.Add(Me.LblRu)
        Me.Controls.Add(Me.LblBe)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblWarnung)
        Me.Controls.Add(Me.LblInfo)
        Me.Controls.Add(Me.CmdBeenden)
        Me.Controls.Add(Me.CmdBegriff)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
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
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents MnuSpiel As ToolStripMenuItem
    Friend WithEvents MnuSound As ToolStripMenuItem
    Friend WithEvents MnuInfos As ToolStripMenuItem
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents CmdBegriff As Button
    Friend WithEvents CmdBuch3 As Button
    Friend WithEvents CmdBuch2 As Button
    Friend WithEvents CmdBuch1 As Button
    Friend WithEvents CmdOK As Button
    Friend WithEvents CmdEingabe As Button
    Friend WithEvents CmdBeenden As Button
    Friend WithEvents LblInfo As Label
    Friend WithEvents LblWarnung As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents LblBe As Label
    Friend WithEvents LblRu As Label
    Friend WithEvents LblBo As Label
    Friend WithEvents LblPu As Label
    Friend WithEvents Lbl0 As Label
    Friend WithEvents LstAlle As ListBox
    Friend WithEvents LstBuch As ListBox
    Friend WithEvents LblBegriff As Label
    Friend WithEvents LblVergleich As Label
    Friend WithEvents Lbl9 As Label
    Friend WithEvents Lbl8 As Label
    Friend WithEvents Lbl7 As Label
    Friend WithEvents Lbl6 As Label
    Friend WithEvents Lbl5 As Label
    Friend WithEvents Lbl4 As Label
    Friend WithEvents Lbl3 As Label
    Friend WithEvents Lbl2 As Label
    Friend WithEvents Lbl1 As Label
    Friend WithEvents Lbl14 As Label
    Friend WithEvents Lbl13 As Label
    Friend WithEvents Lbl12 As Label
    Friend WithEvents Lbl11 As Label
    Friend WithEvents Lbl10 As Label
    Friend WithEvents TextBox0 As TextBox
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents TextBox12 As TextBox
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents MnuSpiel_Katalog As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents MnuSpiel_Anzeigen As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents MnuSpiel_Neu As ToolStripMenuItem
    Friend WithEvents MnuSpiel_Beenden As ToolStripMenuItem
    Friend WithEvents TxtBegriff As TextBox
    Friend WithEvents MnuInfo_Allgemeines As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents MnuInfo_Beste As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents MnuInfo_Anleitung As ToolStripMenuItem
    Friend WithEvents MnuSound_An As ToolStripMenuItem
    Friend WithEvents MnuSound_Aus As ToolStripMenuItem
    Friend WithEvents ColorDialog1 As ColorDialog
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
End Class
