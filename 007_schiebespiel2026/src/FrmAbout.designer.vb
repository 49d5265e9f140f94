<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAbout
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
        PictureBox1 = New System.Windows.Forms.PictureBox()
        CmdWeb = New System.Windows.Forms.Button()
        CmdEnde = New System.Windows.Forms.Button()
        PictureBox2 = New System.Windows.Forms.PictureBox()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox2, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' PictureBox1
        PictureBox1.BackColor = Color.FromArgb(CByte(0), CByte(0), CByte(192))
        PictureBox1.Location = New Point(-12, 210)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(316, 88)
        PictureBox1.TabIndex = 0
        PictureBox1.TabStop = False
        ' CmdWeb
        CmdWeb.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdWeb.Location = New Point(6, 222)
        CmdWeb.Name = "CmdWeb"
        CmdWeb.Size = New Size(107, 53)
        CmdWeb.TabIndex = 0
        CmdWeb.Text = "CmdWeb"
        CmdWeb.UseVisualStyleBackColor = True
        ' CmdEnde
        CmdEnde.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdEnde.Location = New Point(117, 222)
        CmdEnde.Name = "CmdEnde"
        CmdEnde.Size = New Size(162, 53)
        CmdEnde.TabIndex = 1
        CmdEnde.Text = "CmdEnde"
        CmdEnde.UseVisualStyleBackColor = True
        ' PictureBox2
        PictureBox2.Image = My.Resources.Resources.sky_oval_transparent
        PictureBox2.Location = New Point(178, 10)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New Size(107, 107)
        PictureBox2.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox2.TabIndex = 2
        PictureBox2.TabStop = False
        ' Label1
        Label1.AutoSize = True
        Label1.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label1.ForeColor = Color.Navy
        Label1.Location = New Point(4, 19)
        Label1.Name = "Label1"
        Label1.Size = New Size(60, 19)
        Label1.TabIndex = 3
        Label1.Text = "Label1"
        ' Label2
        Label2.AutoSize = True
        Label2.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label2.Location = New Point(4, 114)
        Label2.Name = "Label2"
        Label2.Size = New Size(60, 19)
        Label2.TabIndex = 4
        Label2.Text = "Label2"
        ' FrmAbout
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.FromArgb(CByte(255), CByte(255), CByte(128))
        ClientSize = New Size(291, 287)
        Controls.Add(Label2)
        Controls.Add(Label1)
        Controls.Add(PictureBox2)
        Controls.Add(CmdEnde)
        Controls.Add(CmdWeb)
        Controls.Add(PictureBox1)
        FormBorderStyle = FormBorderStyle.FixedDialog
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
    Friend WithEvents CmdWeb As Button
    Friend WithEvents CmdEnde As Button
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
End Class
