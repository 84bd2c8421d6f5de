<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StarUp_frm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TitlePicture = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.TitlePicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TitlePicture
        '
        Me.TitlePicture.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TitlePicture.Image = New System.Drawing.Bitmap(536, 60)
        Me.TitlePicture.Location = New System.Drawing.Point(12, 12)
        Me.TitlePicture.Name = "TitlePicture"
        Me.TitlePicture.Size = New System.Drawing.Size(540, 64)
        Me.TitlePicture.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(427, 90)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(125, 32)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Drawing window"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'StarUp_frm
        '
        Me.ClientSize = New System.Drawing.Size(564, 134)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TitlePicture)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "StarUp_frm"
        CType(Me.TitlePicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TitlePicture As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button

End Class
