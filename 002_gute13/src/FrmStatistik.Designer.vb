<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmStatistik
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        PictureBox1 = New PictureBox()
        PictureBox2 = New PictureBox()
        Label1 = New Label()
        CmdClear = New Button()
        CmdEnde = New Button()
        ListBox1 = New ListBox()
        Label2 = New Label()
        LblGewonnen = New Label()
        LblVerloren = New Label()
        CType(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox2, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' PictureBox1
        ' 
        PictureBox1.Image = My.Resources.Resources.sky_oval_transparent
        PictureBox1.Location = New Point(233, 3)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(118, 112)
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox1.TabIndex = 0
        PictureBox1.TabStop = False
        ' 
        ' PictureBox2
        ' 
        PictureBox2.BackColor = Color.FromArgb(CByte(0), CByte(0), CByte(192))
        PictureBox2.Location = New Point(0, 160)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New Size(367, 86)
        PictureBox2.TabIndex = 1
        PictureBox2.TabStop = False
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Font = New Font("Arial", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label1.ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(192))
        Label1.Location = New Point(34, 14)
        Label1.Name = "Label1"
        Label1.Size = New Size(72, 22)
        Label1.TabIndex = 2
        Label1.Text = "Label1"
        ' 
        ' CmdClear
        ' 
        CmdClear.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdClear.Location = New Point(12, 170)
        CmdClear.Name = "CmdClear"
        CmdClear.Size = New Size(137, 58)
        CmdClear.TabIndex = 0
        CmdClear.Text = "CmdClear"
        CmdClear.UseVisualStyleBackColor = True
        ' 
        ' CmdEnde
        ' 
        CmdEnde.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdEnde.Location = New Point(177, 170)
        CmdEnde.Name = "CmdEnde"
        CmdEnde.Size = New Size(174, 58)
        CmdEnde.TabIndex = 3
        CmdEnde.Text = "CmdEnde"
        CmdEnde.UseVisualStyleBackColor = True
        ' 
        ' ListBox1
        ' 
        ListBox1.FormattingEnabled = True
        ListBox1.Location = New Point(372, 21)
        ListBox1.Name = "ListBox1"
        ListBox1.Size = New Size(59, 94)
        ListBox1.TabIndex = 4
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label2.Location = New Point(12, 120)
        Label2.Name = "Label2"
        Label2.Size = New Size(60, 19)
        Label2.TabIndex = 5
        Label2.Text = "Label2"
        ' 
        ' LblGewonnen
        ' 
        LblGewonnen.AutoSize = True
        LblGewonnen.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblGewonnen.ForeColor = Color.Green
        LblGewonnen.Location = New Point(12, 54)
        LblGewonnen.Name = "LblGewonnen"
        LblGewonnen.Size = New Size(116, 19)
        LblGewonnen.TabIndex = 6
        LblGewonnen.Text = "LblGewonnen"
        ' 
        ' LblVerloren
        ' 
        LblVerloren.AutoSize = True
        LblVerloren.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblVerloren.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        LblVerloren.Location = New Point(12, 86)
        LblVerloren.Name = "LblVerloren"
        LblVerloren.Size = New Size(97, 19)
        LblVerloren.TabIndex = 7
        LblVerloren.Text = "LblVerloren"
        ' 
        ' FrmStatistik
        ' 
        AutoScaleDimensions = New SizeF(9F, 18F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.FromArgb(CByte(255), CByte(255), CByte(128))
        ClientSize = New Size(363, 240)
        Controls.Add(LblVerloren)
        Controls.Add(LblGewonnen)
        Controls.Add(Label2)
        Controls.Add(ListBox1)
        Controls.Add(CmdEnde)
        Controls.Add(CmdClear)
        Controls.Add(Label1)
        Controls.Add(PictureBox2)
        Controls.Add(PictureBox1)
        Font = New Font("Arial", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        FormBorderStyle = FormBorderStyle.FixedDialog
        Margin = New Padding(4)
        MaximizeBox = False
        MinimizeBox = False
        Name = "FrmStatistik"
        Text = "FrmStatistik"
        CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox2, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents CmdClear As Button
    Friend WithEvents CmdEnde As Button
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents Label2 As Label
    Friend WithEvents LblGewonnen As Label
    Friend WithEvents LblVerloren As Label
End Class
