<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmAbout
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
        PictureBox1 = New PictureBox()
        PictureBox2 = New PictureBox()
        Label1 = New Label()
        Label2 = New Label()
        CmdWeb = New Button()
        CmdEnde = New Button()
        CType(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox2, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' PictureBox1
        ' 
        PictureBox1.Image = My.Resources.Resources.sky_oval_transparent
        PictureBox1.Location = New Point(218, 0)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(165, 162)
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox1.TabIndex = 0
        PictureBox1.TabStop = False
        ' 
        ' PictureBox2
        ' 
        PictureBox2.BackColor = Color.Blue
        PictureBox2.Location = New Point(-14, 220)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New Size(425, 73)
        PictureBox2.TabIndex = 1
        PictureBox2.TabStop = False
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Font = New Font("Arial", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label1.ForeColor = Color.Blue
        Label1.Location = New Point(9, 22)
        Label1.Name = "Label1"
        Label1.Size = New Size(72, 22)
        Label1.TabIndex = 2
        Label1.Text = "Label1"
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Font = New Font("Arial", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label2.ForeColor = Color.Blue
        Label2.Location = New Point(12, 122)
        Label2.Name = "Label2"
        Label2.Size = New Size(72, 22)
        Label2.TabIndex = 3
        Label2.Text = "Label2"
        ' 
        ' CmdWeb
        ' 
        CmdWeb.BackColor = Color.FromArgb(CByte(224), CByte(224), CByte(224))
        CmdWeb.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdWeb.ForeColor = Color.Black
        CmdWeb.Location = New Point(12, 230)
        CmdWeb.Name = "CmdWeb"
        CmdWeb.Size = New Size(147, 54)
        CmdWeb.TabIndex = 0
        CmdWeb.Text = "CmdWeb"
        CmdWeb.UseVisualStyleBackColor = False
        ' 
        ' CmdEnde
        ' 
        CmdEnde.BackColor = Color.FromArgb(CByte(224), CByte(224), CByte(224))
        CmdEnde.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdEnde.ForeColor = Color.Black
        CmdEnde.Location = New Point(165, 230)
        CmdEnde.Name = "CmdEnde"
        CmdEnde.Size = New Size(204, 54)
        CmdEnde.TabIndex = 4
        CmdEnde.Text = "CmdEnde"
        CmdEnde.UseVisualStyleBackColor = False
        ' 
        ' FrmAbout
        ' 
        AutoScaleDimensions = New SizeF(9F, 18F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.Yellow
        ClientSize = New Size(381, 292)
        Controls.Add(CmdEnde)
        Controls.Add(CmdWeb)
        Controls.Add(Label2)
        Controls.Add(Label1)
        Controls.Add(PictureBox2)
        Controls.Add(PictureBox1)
        Font = New Font("Arial", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ForeColor = Color.White
        FormBorderStyle = FormBorderStyle.FixedDialog
        Margin = New Padding(4)
        MaximizeBox = False
        MinimizeBox = False
        Name = "FrmAbout"
        Text = "FrmAbout"
        CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox2, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents CmdWeb As Button
    Friend WithEvents CmdEnde As Button
End Class
