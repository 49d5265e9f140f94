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
        GroupBox1 = New GroupBox()
        CmdAbbruch = New Button()
        CmdOk = New Button()
        TxtEingabe = New TextBox()
        GroupBox2 = New GroupBox()
        LblListe = New Label()
        ListBox1 = New ListBox()
        CmdBearbeiten = New Button()
        CmdLoeschen = New Button()
        OpenFileDialog1 = New OpenFileDialog()
        SaveFileDialog1 = New SaveFileDialog()
        MenuStrip1 = New MenuStrip()
        MnuDatei = New ToolStripMenuItem()
        MnuDatei_Neu = New ToolStripMenuItem()
        ToolStripSeparator1 = New ToolStripSeparator()
        MnuDatei_open = New ToolStripMenuItem()
        MnuDatei_Suchen = New ToolStripMenuItem()
        MnuDatei_Speichern = New ToolStripMenuItem()
        ToolStripSeparator2 = New ToolStripSeparator()
        MnuDatei_Ende = New ToolStripMenuItem()
        MnuInfo = New ToolStripMenuItem()
        MnuInfo_Anleitung = New ToolStripMenuItem()
        CmdNeu = New Button()
        CmdAlt = New Button()
        CmdSpeichern = New Button()
        CmdSuchen = New Button()
        CmdEnde = New Button()
        LblPfad = New Label()
        LblInfo = New Label()
        TextBox1 = New TextBox()
        CmdKatalog = New Button()
        CmdNext = New Button()
        GroupBox1.SuspendLayout()
        GroupBox2.SuspendLayout()
        MenuStrip1.SuspendLayout()
        SuspendLayout()
        ' 
        ' GroupBox1
        ' 
        GroupBox1.Controls.Add(CmdAbbruch)
        GroupBox1.Controls.Add(CmdOk)
        GroupBox1.Controls.Add(TxtEingabe)
        GroupBox1.Location = New Point(12, 40)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New Size(348, 194)
        GroupBox1.TabIndex = 0
        GroupBox1.TabStop = False
        GroupBox1.Text = "GroupBox1"
        ' 
        ' CmdAbbruch
        ' 
        CmdAbbruch.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdAbbruch.Location = New Point(157, 113)
        CmdAbbruch.Name = "CmdAbbruch"
        CmdAbbruch.Size = New Size(143, 53)
        CmdAbbruch.TabIndex = 4
        CmdAbbruch.Text = "CmdAbbruch"
        CmdAbbruch.UseVisualStyleBackColor = True
        ' 
        ' CmdOk
        ' 
        CmdOk.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdOk.Location = New Point(19, 113)
        CmdOk.Name = "CmdOk"
        CmdOk.Size = New Size(132, 53)
        CmdOk.TabIndex = 3
        CmdOk.Text = "CmdOk"
        CmdOk.UseVisualStyleBackColor = True
        ' 
        ' TxtEingabe
        ' 
        TxtEingabe.Font = New Font("Arial", 18F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        TxtEingabe.Location = New Point(19, 43)
        TxtEingabe.Name = "TxtEingabe"
        TxtEingabe.Size = New Size(257, 35)
        TxtEingabe.TabIndex = 0
        TxtEingabe.Text = "TxtEingabe"
        ' 
        ' GroupBox2
        ' 
        GroupBox2.Controls.Add(LblListe)
        GroupBox2.Controls.Add(ListBox1)
        GroupBox2.Controls.Add(CmdBearbeiten)
        GroupBox2.Controls.Add(CmdLoeschen)
        GroupBox2.Location = New Point(414, 40)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New Size(307, 363)
        GroupBox2.TabIndex = 1
        GroupBox2.TabStop = False
        GroupBox2.Text = "GroupBox2"
        ' 
        ' LblListe
        ' 
        LblListe.AutoSize = True
        LblListe.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblListe.ForeColor = Color.Blue
        LblListe.Location = New Point(10, 199)
        LblListe.Name = "LblListe"
        LblListe.Size = New Size(70, 19)
        LblListe.TabIndex = 8
        LblListe.Text = "LblListe"
        ' 
        ' ListBox1
        ' 
        ListBox1.Font = New Font("Arial", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        ListBox1.FormattingEnabled = True
        ListBox1.Location = New Point(10, 25)
        ListBox1.Name = "ListBox1"
        ListBox1.Size = New Size(280, 158)
        ListBox1.Sorted = True
        ListBox1.TabIndex = 7
        ' 
        ' CmdBearbeiten
        ' 
        CmdBearbeiten.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdBearbeiten.Location = New Point(10, 304)
        CmdBearbeiten.Name = "CmdBearbeiten"
        CmdBearbeiten.Size = New Size(280, 53)
        CmdBearbeiten.TabIndex = 6
        CmdBearbeiten.Text = "CmdBearbeiten"
        CmdBearbeiten.UseVisualStyleBackColor = True
        ' 
        ' CmdLoeschen
        ' 
        CmdLoeschen.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdLoeschen.Location = New Point(10, 245)
        CmdLoeschen.Name = "CmdLoeschen"
        CmdLoeschen.Size = New Size(280, 53)
        CmdLoeschen.TabIndex = 5
        CmdLoeschen.Text = "CmdLoeschen"
        CmdLoeschen.UseVisualStyleBackColor = True
        ' 
        ' OpenFileDialog1
        ' 
        OpenFileDialog1.FileName = "OpenFileDialog1"
        ' 
        ' MenuStrip1
        ' 
        MenuStrip1.Font = New Font("Arial", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        MenuStrip1.Items.AddRange(New ToolStripItem() {MnuDatei, MnuInfo})
        MenuStrip1.Location = New Point(0, 0)
        MenuStrip1.Name = "MenuStrip1"
        MenuStrip1.Size = New Size(735, 26)
        MenuStrip1.TabIndex = 2
        MenuStrip1.Text = "MenuStrip1"
        ' 
        ' MnuDatei
        ' 
        MnuDatei.DropDownItems.AddRange(New ToolStripItem() {MnuDatei_Neu, ToolStripSeparator1, MnuDatei_open, MnuDatei_Suchen, MnuDatei_Speichern, ToolStripSeparator2, MnuDatei_Ende})
        MnuDatei.Name = "MnuDatei"
        MnuDatei.Size = New Size(58, 22)
        MnuDatei.Text = "&Datei"
        ' 
        ' MnuDatei_Neu
        ' 
        MnuDatei_Neu.Name = "MnuDatei_Neu"
        MnuDatei_Neu.Size = New Size(251, 22)
        MnuDatei_Neu.Text = "&Neuer Katalog"
        ' 
        ' ToolStripSeparator1
        ' 
        ToolStripSeparator1.Name = "ToolStripSeparator1"
        ToolStripSeparator1.Size = New Size(248, 6)
        ' 
        ' MnuDatei_open
        ' 
        MnuDatei_open.Name = "MnuDatei_open"
        MnuDatei_open.Size = New Size(251, 22)
        MnuDatei_open.Text = "Katalog ö&ffnen"
        ' 
        ' MnuDatei_Suchen
        ' 
        MnuDatei_Suchen.Name = "MnuDatei_Suchen"
        MnuDatei_Suchen.Size = New Size(251, 22)
        MnuDatei_Suchen.Text = "Katalog s&uchen.."
        ' 
        ' MnuDatei_Speichern
        ' 
        MnuDatei_Speichern.Name = "MnuDatei_Speichern"
        MnuDatei_Speichern.Size = New Size(251, 22)
        MnuDatei_Speichern.Text = "Katalog speichern unter..."
        ' 
        ' ToolStripSeparator2
        ' 
        ToolStripSeparator2.Name = "ToolStripSeparator2"
        ToolStripSeparator2.Size = New Size(248, 6)
        ' 
        ' MnuDatei_Ende
        ' 
        MnuDatei_Ende.Name = "MnuDatei_Ende"
        MnuDatei_Ende.Size = New Size(251, 22)
        MnuDatei_Ende.Text = "B&eenden"
        ' 
        ' MnuInfo
        ' 
        MnuInfo.DropDownItems.AddRange(New ToolStripItem() {MnuInfo_Anleitung})
        MnuInfo.Name = "MnuInfo"
        MnuInfo.Size = New Size(96, 22)
        MnuInfo.Text = "&Information"
        ' 
        ' MnuInfo_Anleitung
        ' 
        MnuInfo_Anleitung.Name = "MnuInfo_Anleitung"
        MnuInfo_Anleitung.Size = New Size(140, 22)
        MnuInfo_Anleitung.Text = "&Anleitung"
        ' 
        ' CmdNeu
        ' 
        CmdNeu.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdNeu.Location = New Point(31, 396)
        CmdNeu.Name = "CmdNeu"
        CmdNeu.Size = New Size(171, 53)
        CmdNeu.TabIndex = 0
        CmdNeu.Text = "CmdNeu"
        CmdNeu.UseVisualStyleBackColor = True
        ' 
        ' CmdAlt
        ' 
        CmdAlt.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdAlt.Location = New Point(31, 337)
        CmdAlt.Name = "CmdAlt"
        CmdAlt.Size = New Size(171, 53)
        CmdAlt.TabIndex = 1
        CmdAlt.Text = "CmdAlt"
        CmdAlt.UseVisualStyleBackColor = True
        ' 
        ' CmdSpeichern
        ' 
        CmdSpeichern.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdSpeichern.Location = New Point(222, 337)
        CmdSpeichern.Name = "CmdSpeichern"
        CmdSpeichern.Size = New Size(171, 53)
        CmdSpeichern.TabIndex = 2
        CmdSpeichern.Text = "CmdSpeichern"
        CmdSpeichern.UseVisualStyleBackColor = True
        ' 
        ' CmdSuchen
        ' 
        CmdSuchen.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdSuchen.Location = New Point(424, 455)
        CmdSuchen.Name = "CmdSuchen"
        CmdSuchen.Size = New Size(131, 53)
        CmdSuchen.TabIndex = 8
        CmdSuchen.Text = "CmdSuchen"
        CmdSuchen.UseVisualStyleBackColor = True
        ' 
        ' CmdEnde
        ' 
        CmdEnde.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdEnde.Location = New Point(222, 455)
        CmdEnde.Name = "CmdEnde"
        CmdEnde.Size = New Size(171, 53)
        CmdEnde.TabIndex = 9
        CmdEnde.Text = "CmdEnde"
        CmdEnde.UseVisualStyleBackColor = True
        ' 
        ' LblPfad
        ' 
        LblPfad.AutoSize = True
        LblPfad.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblPfad.ForeColor = Color.Blue
        LblPfad.Location = New Point(12, 531)
        LblPfad.Name = "LblPfad"
        LblPfad.Size = New Size(68, 19)
        LblPfad.TabIndex = 10
        LblPfad.Text = "LblPfad"
        ' 
        ' LblInfo
        ' 
        LblInfo.AutoSize = True
        LblInfo.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblInfo.ForeColor = Color.Blue
        LblInfo.Location = New Point(44, 239)
        LblInfo.Name = "LblInfo"
        LblInfo.Size = New Size(62, 19)
        LblInfo.TabIndex = 11
        LblInfo.Text = "LblInfo"
        ' 
        ' TextBox1
        ' 
        TextBox1.Location = New Point(424, 410)
        TextBox1.Name = "TextBox1"
        TextBox1.Size = New Size(280, 26)
        TextBox1.TabIndex = 12
        TextBox1.Text = "TextBox1"
        ' 
        ' CmdKatalog
        ' 
        CmdKatalog.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdKatalog.Location = New Point(31, 455)
        CmdKatalog.Name = "CmdKatalog"
        CmdKatalog.Size = New Size(171, 53)
        CmdKatalog.TabIndex = 13
        CmdKatalog.Text = "CmdKatalog"
        CmdKatalog.UseVisualStyleBackColor = True
        ' 
        ' CmdNext
        ' 
        CmdNext.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdNext.Location = New Point(561, 455)
        CmdNext.Name = "CmdNext"
        CmdNext.Size = New Size(143, 53)
        CmdNext.TabIndex = 14
        CmdNext.Text = "CmdNext"
        CmdNext.UseVisualStyleBackColor = True
        ' 
        ' Form1
        ' 
        AutoScaleDimensions = New SizeF(9F, 18F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(735, 555)
        Controls.Add(CmdNext)
        Controls.Add(CmdKatalog)
        Controls.Add(TextBox1)
        Controls.Add(LblInfo)
        Controls.Add(LblPfad)
        Controls.Add(CmdEnde)
        Controls.Add(CmdSuchen)
        Controls.Add(CmdSpeichern)
        Controls.Add(CmdAlt)
        Controls.Add(CmdNeu)
        Controls.Add(GroupBox2)
        Controls.Add(GroupBox1)
        Controls.Add(MenuStrip1)
        Font = New Font("Arial", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        FormBorderStyle = FormBorderStyle.FixedDialog
        MainMenuStrip = MenuStrip1
        Margin = New Padding(4)
        MaximizeBox = False
        MinimizeBox = False
        Name = "Form1"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Form1"
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        GroupBox2.ResumeLayout(False)
        GroupBox2.PerformLayout()
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents MnuDatei As ToolStripMenuItem
    Friend WithEvents TxtEingabe As TextBox
    Friend WithEvents MnuInfo As ToolStripMenuItem
    Friend WithEvents CmdNeu As Button
    Friend WithEvents CmdAbbruch As Button
    Friend WithEvents CmdOk As Button
    Friend WithEvents CmdLoeschen As Button
    Friend WithEvents CmdAlt As Button
    Friend WithEvents CmdSpeichern As Button
    Friend WithEvents LblListe As Label
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents CmdBearbeiten As Button
    Friend WithEvents CmdSuchen As Button
    Friend WithEvents CmdEnde As Button
    Friend WithEvents LblPfad As Label
    Friend WithEvents LblInfo As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents MnuDatei_Neu As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents MnuDatei_open As ToolStripMenuItem
    Friend WithEvents MnuDatei_Suchen As ToolStripMenuItem
    Friend WithEvents MnuDatei_Speichern As ToolStripMenuItem
    Friend WithEvents MnuInfo_Anleitung As ToolStripMenuItem
    Friend WithEvents CmdKatalog As Button
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents MnuDatei_Ende As ToolStripMenuItem
    Friend WithEvents CmdNext As Button
End Class
