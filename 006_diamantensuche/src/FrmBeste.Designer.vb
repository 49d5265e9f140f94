<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmBeste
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
        PictureBox1 = New PictureBox()
        LblSpiel = New Label()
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
        LstName = New ListBox()
        LstPunkte = New ListBox()
        LblInfo = New Label()
        CmdOK = New Button()
        CmdLoeschen = New Button()
        CType(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox2, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' PictureBox1
        ' 
        PictureBox1.Image = My.Resources.Resources.sky_oval_transparent
        PictureBox1.Location = New Point(125, 41)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(100, 88)
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox1.TabIndex = 0
        PictureBox1.TabStop = False
        ' 
        ' LblSpiel
        ' 
        LblSpiel.AutoSize = True
        LblSpiel.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblSpiel.ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(192))
        LblSpiel.Location = New Point(9, 11)
        LblSpiel.Name = "LblSpiel"
        LblSpiel.Size = New Size(71, 19)
        LblSpiel.TabIndex = 1
        LblSpiel.Text = "LblSpiel"
        ' 
        ' PictureBox2
        ' 
        PictureBox2.BackColor = Color.FromArgb(CByte(0), CByte(0), CByte(192))
        PictureBox2.Location = New Point(-7, 454)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New Size(440, 75)
        PictureBox2.TabIndex = 2
        PictureBox2.TabStop = False
        ' 
        ' TxtSpieler0
        ' 
        TxtSpieler0.Font = New Font("Arial", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        TxtSpieler0.Location = New Point(12, 157)
        TxtSpieler0.Name = "TxtSpieler0"
        TxtSpieler0.Size = New Size(131, 29)
        TxtSpieler0.TabIndex = 3
        TxtSpieler0.Text = "TxtSpieler0"
        ' 
        ' TxtSpieler1
        ' 
        TxtSpieler1.Font = New Font("Arial", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        TxtSpieler1.Location = New Point(12, 201)
        TxtSpieler1.Name = "TxtSpieler1"
        TxtSpieler1.Size = New Size(131, 29)
        TxtSpieler1.TabIndex = 4
        TxtSpieler1.Text = "TxtSpieler1"
        ' 
        ' TxtSpieler2
        ' 
        TxtSpieler2.Font = New Font("Arial", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        TxtSpieler2.Location = New Point(12, 249)
        TxtSpieler2.Name = "TxtSpieler2"
        TxtSpieler2.Size = New Size(131, 29)
        TxtSpieler2.TabIndex = 5
        TxtSpieler2.Text = "TxtSpieler2"
        ' 
        ' TxtSpieler3
        ' 
        TxtSpieler3.Font = New Font("Arial", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        TxtSpieler3.Location = New Point(12, 299)
        TxtSpieler3.Name = "TxtSpieler3"
        TxtSpieler3.Size = New Size(131, 29)
        TxtSpieler3.TabIndex = 6
        TxtSpieler3.Text = "TxtSpieler3"
        ' 
        ' TxtSpieler4
        ' 
        TxtSpieler4.Font = New Font("Arial", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        TxtSpieler4.Location = New Point(12, 345)
        TxtSpieler4.Name = "TxtSpieler4"
        TxtSpieler4.Size = New Size(131, 29)
        TxtSpieler4.TabIndex = 7
        TxtSpieler4.Text = "TxtSpieler4"
        ' 
        ' Lbl0
        ' 
        Lbl0.AutoSize = True
        Lbl0.Font = New Font("Arial", 21.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Lbl0.Location = New Point(159, 152)
        Lbl0.Name = "Lbl0"
        Lbl0.Size = New Size(75, 34)
        Lbl0.TabIndex = 8
        Lbl0.Text = "Lbl0"
        ' 
        ' Lbl1
        ' 
        Lbl1.AutoSize = True
        Lbl1.Font = New Font("Arial", 21.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Lbl1.Location = New Point(159, 196)
        Lbl1.Name = "Lbl1"
        Lbl1.Size = New Size(75, 34)
        Lbl1.TabIndex = 9
        Lbl1.Text = "Lbl1"
        ' 
        ' Lbl2
        ' 
        Lbl2.AutoSize = True
        Lbl2.Font = New Font("Arial", 21.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Lbl2.Location = New Point(159, 244)
        Lbl2.Name = "Lbl2"
        Lbl2.Size = New Size(75, 34)
        Lbl2.TabIndex = 10
        Lbl2.Text = "Lbl2"
        ' 
        ' Lbl3
        ' 
        Lbl3.AutoSize = True
        Lbl3.Font = New Font("Arial", 21.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Lbl3.Location = New Point(159, 294)
        Lbl3.Name = "Lbl3"
        Lbl3.Size = New Size(75, 34)
        Lbl3.TabIndex = 11
        Lbl3.Text = "Lbl3"
        ' 
        ' Lbl4
        ' 
        Lbl4.AutoSize = True
        Lbl4.Font = New Font("Arial", 21.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Lbl4.Location = New Point(159, 340)
        Lbl4.Name = "Lbl4"
        Lbl4.Size = New Size(75, 34)
        Lbl4.TabIndex = 12
        Lbl4.Text = "Lbl4"
        ' 
        ' LstName
        ' 
        LstName.FormattingEnabled = True
        LstName.Location = New Point(294, 44)
        LstName.Name = "LstName"
        LstName.Size = New Size(92, 112)
        LstName.TabIndex = 13
        ' 
        ' LstPunkte
        ' 
        LstPunkte.FormattingEnabled = True
        LstPunkte.Location = New Point(301, 169)
        LstPunkte.Name = "LstPunkte"
        LstPunkte.Size = New Size(85, 112)
        LstPunkte.TabIndex = 14
        ' 
        ' LblInfo
        ' 
        LblInfo.AutoSize = True
        LblInfo.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblInfo.ForeColor = Color.Blue
        LblInfo.Location = New Point(15, 389)
        LblInfo.Name = "LblInfo"
        LblInfo.Size = New Size(60, 19)
        LblInfo.TabIndex = 15
        LblInfo.Text = "Label1"
        ' 
        ' CmdOK
        ' 
        CmdOK.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdOK.Location = New Point(9, 464)
        CmdOK.Name = "CmdOK"
        CmdOK.Size = New Size(80, 47)
        CmdOK.TabIndex = 0
        CmdOK.Text = "CmdOK"
        CmdOK.UseVisualStyleBackColor = True
        ' 
        ' CmdLoeschen
        ' 
        CmdLoeschen.Font = New Font("Arial", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdLoeschen.Location = New Point(95, 464)
        CmdLoeschen.Name = "CmdLoeschen"
        CmdLoeschen.Size = New Size(141, 46)
        CmdLoeschen.TabIndex = 1
        CmdLoeschen.Text = "CmdLoeschen"
        CmdLoeschen.UseVisualStyleBackColor = True
        ' 
        ' FrmBeste
        ' 
        AutoScaleDimensions = New SizeF(9F, 18F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.FromArgb(CByte(255), CByte(255), CByte(128))
        ClientSize = New Size(272, 523)
        Controls.Add(CmdLoeschen)
        Controls.Add(CmdOK)
        Controls.Add(LblInfo)
        Controls.Add(LstPunkte)
        Controls.Add(LstName)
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
        Controls.Add(LblSpiel)
        Controls.Add(PictureBox1)
        Font = New Font("Arial", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        FormBorderStyle = FormBorderStyle.FixedDialog
        Margin = New Padding(4)
        MaximizeBox = False
        MinimizeBox = False
        Name = "FrmBeste"
        Text = "FrmBeste"
        CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox2, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents LblSpiel As Label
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
    Friend WithEvents LstName As ListBox
    Friend WithEvents LstPunkte As ListBox
    Friend WithEvents LblInfo As Label
    Friend WithEvents CmdOK As Button
    Friend WithEvents CmdLoeschen As Button
End Class
