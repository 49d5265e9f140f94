<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmWuerfel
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
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(FrmWuerfel))
        Pic0 = New PictureBox()
        Pic1 = New PictureBox()
        Pic2 = New PictureBox()
        Pic3 = New PictureBox()
        Pic4 = New PictureBox()
        Pic5 = New PictureBox()
        Pic6 = New PictureBox()
        PicZurueck = New PictureBox()
        CType(Pic0, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic1, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic2, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic3, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic4, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic5, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic6, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicZurueck, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' Pic0
        ' 
        Pic0.Image = My.Resources.Resources._0
        Pic0.Location = New Point(22, 23)
        Pic0.Name = "Pic0"
        Pic0.Size = New Size(80, 80)
        Pic0.SizeMode = PictureBoxSizeMode.StretchImage
        Pic0.TabIndex = 0
        Pic0.TabStop = False
        ' 
        ' Pic1
        ' 
        Pic1.Image = CType(resources.GetObject("Pic1.Image"), Image)
        Pic1.Location = New Point(108, 23)
        Pic1.Name = "Pic1"
        Pic1.Size = New Size(80, 80)
        Pic1.SizeMode = PictureBoxSizeMode.StretchImage
        Pic1.TabIndex = 1
        Pic1.TabStop = False
        ' 
        ' Pic2
        ' 
        Pic2.Image = CType(resources.GetObject("Pic2.Image"), Image)
        Pic2.Location = New Point(194, 23)
        Pic2.Name = "Pic2"
        Pic2.Size = New Size(80, 80)
        Pic2.SizeMode = PictureBoxSizeMode.StretchImage
        Pic2.TabIndex = 2
        Pic2.TabStop = False
        ' 
        ' Pic3
        ' 
        Pic3.Image = CType(resources.GetObject("Pic3.Image"), Image)
        Pic3.Location = New Point(280, 23)
        Pic3.Name = "Pic3"
        Pic3.Size = New Size(80, 80)
        Pic3.SizeMode = PictureBoxSizeMode.StretchImage
        Pic3.TabIndex = 3
        Pic3.TabStop = False
        ' 
        ' Pic4
        ' 
        Pic4.Image = CType(resources.GetObject("Pic4.Image"), Image)
        Pic4.Location = New Point(67, 109)
        Pic4.Name = "Pic4"
        Pic4.Size = New Size(80, 80)
        Pic4.SizeMode = PictureBoxSizeMode.StretchImage
        Pic4.TabIndex = 4
        Pic4.TabStop = False
        ' 
        ' Pic5
        ' 
        Pic5.Image = CType(resources.GetObject("Pic5.Image"), Image)
        Pic5.Location = New Point(153, 109)
        Pic5.Name = "Pic5"
        Pic5.Size = New Size(80, 80)
        Pic5.SizeMode = PictureBoxSizeMode.StretchImage
        Pic5.TabIndex = 5
        Pic5.TabStop = False
        ' 
        ' Pic6
        ' 
        Pic6.Image = CType(resources.GetObject("Pic6.Image"), Image)
        Pic6.Location = New Point(248, 109)
        Pic6.Name = "Pic6"
        Pic6.Size = New Size(80, 80)
        Pic6.SizeMode = PictureBoxSizeMode.StretchImage
        Pic6.TabIndex = 6
        Pic6.TabStop = False
        ' 
        ' PicZurueck
        ' 
        PicZurueck.Image = My.Resources.Resources.zurueck
        PicZurueck.Location = New Point(377, 118)
        PicZurueck.Name = "PicZurueck"
        PicZurueck.Size = New Size(80, 80)
        PicZurueck.SizeMode = PictureBoxSizeMode.StretchImage
        PicZurueck.TabIndex = 7
        PicZurueck.TabStop = False
        ' 
        ' FrmWuerfel
        ' 
        AutoScaleDimensions = New SizeF(9F, 18F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(532, 208)
        Controls.Add(PicZurueck)
        Controls.Add(Pic6)
        Controls.Add(Pic5)
        Controls.Add(Pic4)
        Controls.Add(Pic3)
        Controls.Add(Pic2)
        Controls.Add(Pic1)
        Controls.Add(Pic0)
        Font = New Font("Arial", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Margin = New Padding(4)
        Name = "FrmWuerfel"
        Text = "FrmWuerfel"
        CType(Pic0, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic1, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic2, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic3, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic4, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic5, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic6, ComponentModel.ISupportInitialize).EndInit()
        CType(PicZurueck, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

    Friend WithEvents Pic0 As PictureBox
    Friend WithEvents Pic1 As PictureBox
    Friend WithEvents Pic2 As PictureBox
    Friend WithEvents Pic3 As PictureBox
    Friend WithEvents Pic4 As PictureBox
    Friend WithEvents Pic5 As PictureBox
    Friend WithEvents Pic6 As PictureBox
    Friend WithEvents PicZurueck As PictureBox
End Class
