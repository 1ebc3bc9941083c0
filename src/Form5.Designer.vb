<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.normal_img = New System.Windows.Forms.PictureBox()
        Me.hover_img = New System.Windows.Forms.PictureBox()
        Me.click_img = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txt_normal = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Lbl_font = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        CType(Me.normal_img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hover_img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.click_img, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Normal"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(150, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Hover"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(276, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Click"
        '
        'normal_img
        '
        Me.normal_img.Image = My.Resources.Resources.normal
        Me.normal_img.Location = New System.Drawing.Point(1, 25)
        Me.normal_img.Name = "normal_img"
        Me.normal_img.Size = New System.Drawing.Size(69, 29)
        Me.normal_img.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.normal_img.TabIndex = 3
        Me.normal_img.TabStop = False
        '
        'hover_img
        '
        Me.hover_img.Image = My.Resources.Resources.hover
        Me.hover_img.Location = New System.Drawing.Point(133, 25)
        Me.hover_img.Name = "hover_img"
        Me.hover_img.Size = New System.Drawing.Size(69, 29)
        Me.hover_img.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.hover_img.TabIndex = 4
        Me.hover_img.TabStop = False
        '
        'click_img
        '
        Me.click_img.Image = My.Resources.Resources.click
        Me.click_img.Location = New System.Drawing.Point(255, 25)
        Me.click_img.Name = "click_img"
        Me.click_img.Size = New System.Drawing.Size(69, 29)
        Me.click_img.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.click_img.TabIndex = 5
        Me.click_img.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(247, 99)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 22)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Icon"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txt_normal
        '
        Me.txt_normal.Location = New System.Drawing.Point(153, 99)
        Me.txt_normal.Name = "txt_normal"
        Me.txt_normal.Size = New System.Drawing.Size(88, 20)
        Me.txt_normal.TabIndex = 7
        Me.txt_normal.Text = "Text"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(153, 129)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(88, 23)
        Me.Button4.TabIndex = 12
        Me.Button4.Text = "Draw"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(247, 129)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 13
        Me.Button5.Text = "Save"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Lbl_font
        '
        Me.Lbl_font.AutoSize = True
        Me.Lbl_font.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_font.Location = New System.Drawing.Point(6, 133)
        Me.Lbl_font.Name = "Lbl_font"
        Me.Lbl_font.Size = New System.Drawing.Size(67, 13)
        Me.Lbl_font.TabIndex = 14
        Me.Lbl_font.Text = "TEXT FONT"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(85, 129)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(62, 23)
        Me.Button6.TabIndex = 15
        Me.Button6.Text = "Font"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(-1, 60)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 25)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "Background"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(129, 60)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 25)
        Me.Button3.TabIndex = 17
        Me.Button3.Text = "Background"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(251, 57)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 25)
        Me.Button7.TabIndex = 18
        Me.Button7.Text = "Background"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(85, 97)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(62, 23)
        Me.Button8.TabIndex = 19
        Me.Button8.Text = "Default"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.simple_background_by_g123u_d429kq7
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(329, 157)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Lbl_font)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.txt_normal)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.click_img)
        Me.Controls.Add(Me.hover_img)
        Me.Controls.Add(Me.normal_img)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MinimizeBox = False
        Me.Name = "Form5"
        Me.Text = "Button creator"
        CType(Me.normal_img, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hover_img, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.click_img, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents normal_img As System.Windows.Forms.PictureBox
    Friend WithEvents hover_img As System.Windows.Forms.PictureBox
    Friend WithEvents click_img As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txt_normal As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Lbl_font As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
End Class
