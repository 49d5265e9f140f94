<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        GroupBox1 = New GroupBox()
        CmdOpen3 = New Button()
        CmdSpeichern2 = New Button()
        CmdSpeichern1 = New Button()
        CmdOpen2 = New Button()
        CmdOpen1 = New Button()
        CmdFarbe = New Button()
        CmdSchrift = New Button()
        LblFarbe = New Label()
        CmdLaufwerke = New Button()
        LstLaufwerke = New ListBox()
        OpenFileDialog1 = New OpenFileDialog()
        SaveFileDialog1 = New SaveFileDialog()
        PrintDialog1 = New PrintDialog()
        PrintDocument1 = New Printing.PrintDocument()
        PrintPreviewDialog1 = New PrintPreviewDialog()
        GroupBox2 = New GroupBox()
        CmdSeite = New Button()
        CmdVorschau = New Button()
        CmdDrucker = New Button()
        CmdHintergrund = New Button()
        CmdExplorer = New Button()
        LblPfad = New Label()
        CmdBild = New Button()
        TxtInhalt = New TextBox()
        LblInstallation = New Label()
        LblName = New Label()
        CmdEditor = New Button()
        CmdEnde = New Button()
        GroupBox1.SuspendLayout()
        GroupBox2.SuspendLayout()
        SuspendLayout()
        ' 
        ' GroupBox1
        ' 
        GroupBox1.Controls.Add(CmdOpen3)
        GroupBox1.Controls.Add(CmdSpeichern2)
        GroupBox1.Controls.Add(CmdSpeichern1)
        GroupBox1.Controls.Add(CmdOpen2)
        GroupBox1.Controls.Add(CmdOpen1)
        GroupBox1.Location = New Point(26, 27)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New Size(189, 329)
        GroupBox1.TabIndex = 0
        GroupBox1.TabStop = False
        GroupBox1.Text = "Öffnen und speichern"
        ' 
        ' CmdOpen3
        ' 
        CmdOpen3.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdOpen3.Location = New Point(17, 135)
        CmdOpen3.Name = "CmdOpen3"
        CmdOpen3.Size = New Size(159, 44)
        CmdOpen3.TabIndex = 4
        CmdOpen3.Text = "Öffnen &3"
        CmdOpen3.UseVisualStyleBackColor = True
        ' 
        ' CmdSpeichern2
        ' 
        CmdSpeichern2.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdSpeichern2.Location = New Point(17, 269)
        CmdSpeichern2.Name = "CmdSpeichern2"
        CmdSpeichern2.Size = New Size(159, 44)
        CmdSpeichern2.TabIndex = 3
        CmdSpeichern2.Text = "S&peichern 2"
        CmdSpeichern2.UseVisualStyleBackColor = True
        ' 
        ' CmdSpeichern1
        ' 
        CmdSpeichern1.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdSpeichern1.Location = New Point(17, 199)
        CmdSpeichern1.Name = "CmdSpeichern1"
        CmdSpeichern1.Size = New Size(159, 44)
        CmdSpeichern1.TabIndex = 2
        CmdSpeichern1.Text = "&Speichern 1"
        CmdSpeichern1.UseVisualStyleBackColor = True
        ' 
        ' CmdOpen2
        ' 
        CmdOpen2.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdOpen2.Location = New Point(17, 85)
        CmdOpen2.Name = "CmdOpen2"
        CmdOpen2.Size = New Size(159, 44)
        CmdOpen2.TabIndex = 1
        CmdOpen2.Text = "Öffnen &2"
        CmdOpen2.UseVisualStyleBackColor = True
        ' 
        ' CmdOpen1
        ' 
        CmdOpen1.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdOpen1.Location = New Point(17, 35)
        CmdOpen1.Name = "CmdOpen1"
        CmdOpen1.Size = New Size(159, 44)
        CmdOpen1.TabIndex = 0
        CmdOpen1.Text = "Öffnen &1"
        CmdOpen1.UseVisualStyleBackColor = True
        ' 
        ' CmdFarbe
        ' 
        CmdFarbe.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdFarbe.Location = New Point(258, 62)
        CmdFarbe.Name = "CmdFarbe"
        CmdFarbe.Size = New Size(132, 37)
        CmdFarbe.TabIndex = 1
        CmdFarbe.Text = "&Farbe"
        CmdFarbe.UseVisualStyleBackColor = True
        ' 
        ' CmdSchrift
        ' 
        CmdSchrift.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdSchrift.Location = New Point(258, 112)
        CmdSchrift.Name = "CmdSchrift"
        CmdSchrift.Size = New Size(132, 37)
        CmdSchrift.TabIndex = 2
        CmdSchrift.Text = "S&chrift"
        CmdSchrift.UseVisualStyleBackColor = True
        ' 
        ' LblFarbe
        ' 
        LblFarbe.AutoSize = True
        LblFarbe.Font = New Font("Arial", 20.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblFarbe.Location = New Point(418, 86)
        LblFarbe.Name = "LblFarbe"
        LblFarbe.Size = New Size(131, 32)
        LblFarbe.TabIndex = 3
        LblFarbe.Text = "LblFarbe"
        ' 
        ' CmdLaufwerke
        ' 
        CmdLaufwerke.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdLaufwerke.Location = New Point(258, 182)
        CmdLaufwerke.Name = "CmdLaufwerke"
        CmdLaufwerke.Size = New Size(276, 37)
        CmdLaufwerke.TabIndex = 4
        CmdLaufwerke.Text = "&Laufwerke Informationen"
        CmdLaufwerke.UseVisualStyleBackColor = True
        ' 
        ' LstLaufwerke
        ' 
        LstLaufwerke.Font = New Font("Arial", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LstLaufwerke.FormattingEnabled = True
        LstLaufwerke.Location = New Point(266, 226)
        LstLaufwerke.Name = "LstLaufwerke"
        LstLaufwerke.Size = New Size(268, 116)
        LstLaufwerke.TabIndex = 5
        ' 
        ' OpenFileDialog1
        ' 
        OpenFileDialog1.FileName = "OpenFileDialog1"
        ' 
        ' PrintDialog1
        ' 
        PrintDialog1.UseEXDialog = True
        ' 
        ' PrintPreviewDialog1
        ' 
        PrintPreviewDialog1.AutoScrollMargin = New Size(0, 0)
        PrintPreviewDialog1.AutoScrollMinSize = New Size(0, 0)
        PrintPreviewDialog1.ClientSize = New Size(400, 300)
        PrintPreviewDialog1.Enabled = True
        PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), Icon)
        PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        PrintPreviewDialog1.Visible = False
        ' 
        ' GroupBox2
        ' 
        GroupBox2.Controls.Add(CmdSeite)
        GroupBox2.Controls.Add(CmdVorschau)
        GroupBox2.Controls.Add(CmdDrucker)
        GroupBox2.Location = New Point(618, 24)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New Size(200, 217)
        GroupBox2.TabIndex = 6
        GroupBox2.TabStop = False
        GroupBox2.Text = "Drucker"
        ' 
        ' CmdSeite
        ' 
        CmdSeite.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdSeite.Location = New Point(6, 151)
        CmdSeite.Name = "CmdSeite"
        CmdSeite.Size = New Size(176, 44)
        CmdSeite.TabIndex = 3
        CmdSeite.Text = "Se&iteneinrichtung"
        CmdSeite.UseVisualStyleBackColor = True
        ' 
        ' CmdVorschau
        ' 
        CmdVorschau.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdVorschau.Location = New Point(6, 88)
        CmdVorschau.Name = "CmdVorschau"
        CmdVorschau.Size = New Size(176, 44)
        CmdVorschau.TabIndex = 2
        CmdVorschau.Text = "Drucken &Vorschau"
        CmdVorschau.UseVisualStyleBackColor = True
        ' 
        ' CmdDrucker
        ' 
        CmdDrucker.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdDrucker.Location = New Point(6, 34)
        CmdDrucker.Name = "CmdDrucker"
        CmdDrucker.Size = New Size(176, 44)
        CmdDrucker.TabIndex = 1
        CmdDrucker.Text = "&Drucker"
        CmdDrucker.UseVisualStyleBackColor = True
        ' 
        ' CmdHintergrund
        ' 
        CmdHintergrund.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdHintergrund.Location = New Point(266, 372)
        CmdHintergrund.Name = "CmdHintergrund"
        CmdHintergrund.Size = New Size(268, 37)
        CmdHintergrund.TabIndex = 7
        CmdHintergrund.Text = "&Hintergrundbarbe"
        CmdHintergrund.UseVisualStyleBackColor = True
        ' 
        ' CmdExplorer
        ' 
        CmdExplorer.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdExplorer.Location = New Point(624, 261)
        CmdExplorer.Name = "CmdExplorer"
        CmdExplorer.Size = New Size(176, 44)
        CmdExplorer.TabIndex = 8
        CmdExplorer.Text = "E&xplorer"
        CmdExplorer.UseVisualStyleBackColor = True
        ' 
        ' LblPfad
        ' 
        LblPfad.AutoSize = True
        LblPfad.Font = New Font("Arial", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblPfad.Location = New Point(540, 324)
        LblPfad.Name = "LblPfad"
        LblPfad.Size = New Size(56, 16)
        LblPfad.TabIndex = 9
        LblPfad.Text = "LblPfad"
        ' 
        ' CmdBild
        ' 
        CmdBild.BackgroundImageLayout = ImageLayout.Stretch
        CmdBild.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdBild.Location = New Point(266, 415)
        CmdBild.Name = "CmdBild"
        CmdBild.Size = New Size(268, 37)
        CmdBild.TabIndex = 10
        CmdBild.Text = "Hintergrundbild"
        CmdBild.UseVisualStyleBackColor = True
        ' 
        ' TxtInhalt
        ' 
        TxtInhalt.Location = New Point(26, 375)
        TxtInhalt.Name = "TxtInhalt"
        TxtInhalt.Size = New Size(201, 26)
        TxtInhalt.TabIndex = 11
        ' 
        ' LblInstallation
        ' 
        LblInstallation.AutoSize = True
        LblInstallation.Location = New Point(9, 507)
        LblInstallation.Name = "LblInstallation"
        LblInstallation.Size = New Size(101, 18)
        LblInstallation.TabIndex = 12
        LblInstallation.Text = "LblInstallation"
        ' 
        ' LblName
        ' 
        LblName.AutoSize = True
        LblName.Location = New Point(12, 479)
        LblName.Name = "LblName"
        LblName.Size = New Size(71, 18)
        LblName.TabIndex = 13
        LblName.Text = "LblName"
        ' 
        ' CmdEditor
        ' 
        CmdEditor.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdEditor.Location = New Point(624, 365)
        CmdEditor.Name = "CmdEditor"
        CmdEditor.Size = New Size(176, 44)
        CmdEditor.TabIndex = 14
        CmdEditor.Text = "Note&Pad"
        CmdEditor.UseVisualStyleBackColor = True
        ' 
        ' CmdEnde
        ' 
        CmdEnde.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdEnde.Location = New Point(624, 427)
        CmdEnde.Name = "CmdEnde"
        CmdEnde.Size = New Size(176, 44)
        CmdEnde.TabIndex = 15
        CmdEnde.Text = "F&enster schließen"
        CmdEnde.UseVisualStyleBackColor = True
        ' 
        ' Form1
        ' 
        AutoScaleDimensions = New SizeF(9F, 18F)
        AutoScaleMode = AutoScaleMode.Font
        BackgroundImageLayout = ImageLayout.Stretch
        ClientSize = New Size(834, 540)
        Controls.Add(CmdEnde)
        Controls.Add(CmdEditor)
        Controls.Add(LblName)
        Controls.Add(LblInstallation)
        Controls.Add(TxtInhalt)
        Controls.Add(CmdBild)
        Controls.Add(LblPfad)
        Controls.Add(CmdExplorer)
        Controls.Add(CmdHintergrund)
        Controls.Add(GroupBox2)
        Controls.Add(LstLaufwerke)
        Controls.Add(CmdLaufwerke)
        Controls.Add(LblFarbe)
        Controls.Add(CmdSchrift)
        Controls.Add(CmdFarbe)
        Controls.Add(GroupBox1)
        Font = New Font("Arial", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Margin = New Padding(4)
        Name = "Form1"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Form1"
        GroupBox1.ResumeLayout(False)
        GroupBox2.ResumeLayout(False)
        ResumeLayout(False)
        PerformLayout()
    End Sub
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents CmdSpeichern1 As Button
    Friend WithEvents CmdOpen2 As Button
    Friend WithEvents CmdOpen1 As Button
    Friend WithEvents CmdSpeichern2 As Button
    Friend WithEvents CmdFarbe As Button
    Friend WithEvents CmdSchrift As Button
    Friend WithEvents LblFarbe As Label
    Friend WithEvents CmdLaufwerke As Button
    Friend WithEvents LstLaufwerke As ListBox
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents PrintDialog1 As PrintDialog
    Friend WithEvents PrintDocument1 As Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As PrintPreviewDialog
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents CmdDrucker As Button
    Friend WithEvents CmdHintergrund As Button
    Friend WithEvents CmdVorschau As Button
    Friend WithEvents CmdSeite As Button
    Friend WithEvents CmdExplorer As Button
    Friend WithEvents LblPfad As Label
    Friend WithEvents CmdBild As Button
    Friend WithEvents TxtInhalt As TextBox
    Friend WithEvents LblInstallation As Label
    Friend WithEvents LblName As Label
    Friend WithEvents CmdEditor As Button
    Friend WithEvents CmdOpen3 As Button
    Friend WithEvents CmdEnde As Button
End Class
