<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmBeste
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
        LstNamen = New ListBox()
        LstPunkte = New ListBox()
        LblSpiel = New Label()
        LblInfo = New Label()
        PictureBox1 = New PictureBox()
        PictureBox2 = New PictureBox()
        TxtSpieler0 = New TextBox()
        TxtSpieler1 = New TextBox()
        TxtSpieler2 = New TextBox()
        TxtSpieler3 = New TextBox()
        TxtSpieler4 = New TextBox()
        Lbl0 = New Label()
        Lbl1 = New Label()
        Lbl2 = New Label()
        Lbl3 = New Label()
        Lbl4 = New Label()
        PictureBox3 = New PictureBox()
        CmdOk = New Button()
        CmdLoeschen = New Button()
        CType(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox2, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox3, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' LstNamen
        ' 
        LstNamen.Font = New Font("Arial", 12F, FontStyle.Regular, GraphicsUnit.Point, 0)
        LstNamen.FormattingEnabled = True
        LstNamen.Location = New Point(293, 71)
        LstNamen.Name = "LstNamen"
        LstNamen.Size = New Size(68, 76)
        LstNamen.TabIndex = 0
        ' 
        ' LstPunkte
        ' 
        LstPunkte.Font = New Font("Arial", 12F, FontStyle.Regular, GraphicsUnit.Point, 0)
        LstPunkte.FormattingEnabled = True
        LstPunkte.Location = New Point(293, 176)
        LstPunkte.Name = "LstPunkte"
        LstPunkte.Size = New Size(80, 76)
        LstPunkte.TabIndex = 1
        ' 
        ' LblSpiel
        ' 
        LblSpiel.AutoSize = True
        LblSpiel.ForeColor = Color.Blue
        LblSpiel.Location = New Point(27, 15)
        LblSpiel.Name = "LblSpiel"
        LblSpiel.Size = New Size(85, 22)
        LblSpiel.TabIndex = 2
        LblSpiel.Text = "LblSpiel"
        ' 
        ' LblInfo
        ' 
        LblInfo.AutoSize = True
        LblInfo.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, 0)
        LblInfo.ForeColor = Color.Blue
        LblInfo.Location = New Point(12, 400)
        LblInfo.Name = "LblInfo"
        LblInfo.Size = New Size(62, 19)
        LblInfo.TabIndex = 3
        LblInfo.Text = "LblInfo"
        ' 
        ' PictureBox1
        ' 
        PictureBox1.Image = My.Resources.Resources.sky_oval_transparent
        PictureBox1.Location = New Point(131, 49)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(118, 110)
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox1.TabIndex = 4
        PictureBox1.TabStop = False
        ' 
        ' PictureBox2
        ' 
        PictureBox2.Location = New Point(450, 285)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New Size(100, 50)
        PictureBox2.TabIndex = 5
        PictureBox2.TabStop = False
        ' 
        ' TxtSpieler0
        ' 
        TxtSpieler0.Location = New Point(12, 176)
        TxtSpieler0.Name = "TxtSpieler0"
        TxtSpieler0.Size = New Size(144, 29)
        TxtSpieler0.TabIndex = 6
        TxtSpieler0.Text = "TxtSpieler0"
        ' 
        ' TxtSpieler1
        ' 
        TxtSpieler1.Location = New Point(12, 220)
        TxtSpieler1.Name = "TxtSpieler1"
        TxtSpieler1.Size = New Size(144, 29)
        TxtSpieler1.TabIndex = 7
        TxtSpieler1.Text = "TxtSpieler1"
        ' 
        ' TxtSpieler2
        ' 
        TxtSpieler2.Location = New Point(12, 266)
        TxtSpieler2.Name = "TxtSpieler2"
        TxtSpieler2.Size = New Size(144, 29)
        TxtSpieler2.TabIndex = 8
        TxtSpieler2.Text = "TxtSpieler2"
        ' 
        ' TxtSpieler3
        ' 
        TxtSpieler3.Location = New Point(12, 306)
        TxtSpieler3.Name = "TxtSpieler3"
        TxtSpieler3.Size = New Size(144, 29)
        TxtSpieler3.TabIndex = 9
        TxtSpieler3.Text = "TxtSpieler3"
        ' 
        ' TxtSpieler4
        ' 
        TxtSpieler4.Location = New Point(12, 353)
        TxtSpieler4.Name = "TxtSpieler4"
        TxtSpieler4.Size = New Size(144, 29)
        TxtSpieler4.TabIndex = 10
        TxtSpieler4.Text = "TxtSpieler4"
        ' 
        ' Lbl0
        ' 
        Lbl0.AutoSize = True
        Lbl0.Font = New Font("Arial", 21.75F, FontStyle.Bold, GraphicsUnit.Point, 0)
        Lbl0.Location = New Point(172, 170)
        Lbl0.Name = "Lbl0"
        Lbl0.Size = New Size(75, 34)
        Lbl0.TabIndex = 11
        Lbl0.Text = "Lbl0"
        ' 
        ' Lbl1
        ' 
        Lbl1.AutoSize = True
        Lbl1.Font = New Font("Arial", 21.75F, FontStyle.Bold, GraphicsUnit.Point, 0)
        Lbl1.Location = New Point(172, 214)
        Lbl1.Name = "Lbl1"
        Lbl1.Size = New Size(75, 34)
        Lbl1.TabIndex = 12
        Lbl1.Text = "Lbl1"
        ' 
        ' Lbl2
        ' 
        Lbl2.AutoSize = True
        Lbl2.Font = New Font("Arial", 21.75F, FontStyle.Bold, GraphicsUnit.Point, 0)
        Lbl2.Location = New Point(172, 260)
        Lbl2.Name = "Lbl2"
        Lbl2.Size = New Size(75, 34)
        Lbl2.TabIndex = 13
        Lbl2.Text = "Lbl2"
        ' 
        ' Lbl3
        ' 
        Lbl3.AutoSize = True
        Lbl3.Font = New Font("Arial", 21.75F, FontStyle.Bold, GraphicsUnit.Point, 0)
        Lbl3.Location = New Point(174, 301)
        Lbl3.Name = "Lbl3"
        Lbl3.Size = New Size(75, 34)
        Lbl3.TabIndex = 14
        Lbl3.Text = "Lbl3"
        ' 
        ' Lbl4
        ' 
        Lbl4.AutoSize = True
        Lbl4.Font = New Font("Arial", 21.75F, FontStyle.Bold, GraphicsUnit.Point, 0)
        Lbl4.Location = New Point(174, 347)
        Lbl4.Name = "Lbl4"
        Lbl4.Size = New Size(75, 34)
        Lbl4.TabIndex = 15
        Lbl4.Text = "Lbl4"
        ' 
        ' PictureBox3
        ' 
        PictureBox3.BackColor = Color.Blue
        PictureBox3.Location = New Point(-6, 476)
        PictureBox3.Name = "PictureBox3"
        PictureBox3.Size = New Size(444, 66)
        PictureBox3.TabIndex = 16
        PictureBox3.TabStop = False
        ' 
        ' CmdOk
        ' 
        CmdOk.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, 0)
        CmdOk.Location = New Point(12, 485)
        CmdOk.Name = "CmdOk"
        CmdOk.Size = New Size(83, 37)
        CmdOk.TabIndex = 17
        CmdOk.Text = "CmdOk"
        CmdOk.UseVisualStyleBackColor = True
        ' 
        ' CmdLoeschen
        ' 
        CmdLoeschen.Font = New Font("Arial", 9.75F, FontStyle.Bold, GraphicsUnit.Point, 0)
        CmdLoeschen.Location = New Point(115, 485)
        CmdLoeschen.Name = "CmdLoeschen"
        CmdLoeschen.Size = New Size(148, 37)
        CmdLoeschen.TabIndex = 18
        CmdLoeschen.Text = "CmdLoeschen"
        CmdLoeschen.UseVisualStyleBackColor = True
        ' 
        ' FrmBeste
        ' 
        AutoScaleDimensions = New SizeF(12F, 22F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.FromArgb(CByte(255), CByte(255), CByte(128))
        ClientSize = New Size(284, 534)
        Controls.Add(CmdLoeschen)
        Controls.Add(CmdOk)
        Controls.Add(PictureBox3)
        Controls.Add(Lbl4)
        Controls.Add(Lbl3)
        Controls.Add(Lbl2)
        Controls.Add(Lbl1)
        Controls.Add(Lbl0)
        Controls.Add(TxtSpieler4)
        Controls.Add(TxtSpieler3)
        Controls.Add(TxtSpieler2)
        Controls.Add(TxtSpieler1)
        Controls.Add(TxtSpieler0)
        Controls.Add(PictureBox2)
        Controls.Add(PictureBox1)
        Controls.Add(LblInfo)
        Controls.Add(LblSpiel)
        Controls.Add(LstPunkte)
        Controls.Add(LstNamen)
        Font = New Font("Arial", 14.25F, FontStyle.Bold, GraphicsUnit.Point, 0)
        FormBorderStyle = FormBorderStyle.FixedDialog
        Margin = New Padding(5, 4, 5, 4)
        MaximizeBox = False
        MinimizeBox = False
        Name = "FrmBeste"
        Text = "FrmBeste"
        CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox2, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox3, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub
    Friend WithEvents LstNamen As ListBox
    Friend WithEvents LstPunkte As ListBox
    Friend WithEvents LblSpiel As Label
    Friend WithEvents LblInfo As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents TxtSpieler0 As TextBox
    Friend WithEvents TxtSpieler1 As TextBox
    Friend WithEvents TxtSpieler2 As TextBox
    Friend WithEvents TxtSpieler3 As TextBox
    Friend WithEvents TxtSpieler4 As TextBox
    Friend WithEvents Lbl0 As Label
    Friend WithEvents Lbl1 As Label
    Friend WithEvents Lbl2 As Label
    Friend WithEvents Lbl3 As Label
    Friend WithEvents Lbl4 As Label
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents CmdOk As Button
    Friend WithEvents CmdLoeschen As Button
End Class
