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
        CmdWeb = New Button()
        CmdEnde = New Button()
        Label1 = New Label()
        Label2 = New Label()
        CType(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox2, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' PictureBox1
        ' 
        PictureBox1.Image = My.Resources.Resources.sky_oval_transparent
        PictureBox1.Location = New Point(194, 0)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(121, 119)
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox1.TabIndex = 0
        PictureBox1.TabStop = False
        ' 
        ' PictureBox2
        ' 
        PictureBox2.BackColor = Color.FromArgb(CByte(0), CByte(0), CByte(192))
        PictureBox2.Location = New Point(-7, 193)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New Size(322, 82)
        PictureBox2.TabIndex = 1
        PictureBox2.TabStop = False
        ' 
        ' CmdWeb
        ' 
        CmdWeb.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdWeb.Location = New Point(11, 202)
        CmdWeb.Name = "CmdWeb"
        CmdWeb.Size = New Size(103, 50)
        CmdWeb.TabIndex = 2
        CmdWeb.Text = "CmdWeb"
        CmdWeb.UseVisualStyleBackColor = True
        ' 
        ' CmdEnde
        ' 
        CmdEnde.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdEnde.Location = New Point(121, 202)
        CmdEnde.Name = "CmdEnde"
        CmdEnde.Size = New Size(175, 50)
        CmdEnde.TabIndex = 3
        CmdEnde.Text = "CmdEnde"
        CmdEnde.UseVisualStyleBackColor = True
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label1.ForeColor = Color.Blue
        Label1.Location = New Point(11, 25)
        Label1.Name = "Label1"
        Label1.Size = New Size(60, 19)
        Label1.TabIndex = 4
        Label1.Text = "Label1"
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label2.ForeColor = Color.Blue
        Label2.Location = New Point(11, 117)
        Label2.Name = "Label2"
        Label2.Size = New Size(60, 19)
        Label2.TabIndex = 5
        Label2.Text = "Label2"
        ' 
        ' FrmAbout
        ' 
        AutoScaleDimensions = New SizeF(9F, 18F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.FromArgb(CByte(255), CByte(255), CByte(128))
        ClientSize = New Size(308, 268)
        Controls.Add(Label2)
        Controls.Add(Label1)
        Controls.Add(CmdEnde)
        Controls.Add(CmdWeb)
        Controls.Add(PictureBox2)
        Controls.Add(PictureBox1)
        Font = New Font("Arial", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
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
    Friend WithEvents CmdWeb As Button
    Friend WithEvents CmdEnde As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
End Class
