<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.tbinput = New System.Windows.Forms.TextBox()
        Me.tb1 = New System.Windows.Forms.TextBox()
        Me.tb2 = New System.Windows.Forms.TextBox()
        Me.tb3 = New System.Windows.Forms.TextBox()
        Me.tb7 = New System.Windows.Forms.TextBox()
        Me.tb6 = New System.Windows.Forms.TextBox()
        Me.tb5 = New System.Windows.Forms.TextBox()
        Me.tb4 = New System.Windows.Forms.TextBox()
        Me.tb12 = New System.Windows.Forms.TextBox()
        Me.tb11 = New System.Windows.Forms.TextBox()
        Me.tb10 = New System.Windows.Forms.TextBox()
        Me.tb9 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tb8 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.tboutput = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.tb8a = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.tb1a = New System.Windows.Forms.TextBox()
        Me.tb12a = New System.Windows.Forms.TextBox()
        Me.tb2a = New System.Windows.Forms.TextBox()
        Me.tb11a = New System.Windows.Forms.TextBox()
        Me.tb3a = New System.Windows.Forms.TextBox()
        Me.tb10a = New System.Windows.Forms.TextBox()
        Me.tb4a = New System.Windows.Forms.TextBox()
        Me.tb9a = New System.Windows.Forms.TextBox()
        Me.tb5a = New System.Windows.Forms.TextBox()
        Me.tb7a = New System.Windows.Forms.TextBox()
        Me.tb6a = New System.Windows.Forms.TextBox()
        Me.l1 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(6, 9)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(99, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "make meta tag"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'tbinput
        '
        Me.tbinput.Location = New System.Drawing.Point(6, 19)
        Me.tbinput.Name = "tbinput"
        Me.tbinput.Size = New System.Drawing.Size(206, 20)
        Me.tbinput.TabIndex = 0
        '
        'tb1
        '
        Me.tb1.Location = New System.Drawing.Point(6, 19)
        Me.tb1.Name = "tb1"
        Me.tb1.Size = New System.Drawing.Size(100, 20)
        Me.tb1.TabIndex = 0
        '
        'tb2
        '
        Me.tb2.Location = New System.Drawing.Point(6, 45)
        Me.tb2.Name = "tb2"
        Me.tb2.Size = New System.Drawing.Size(100, 20)
        Me.tb2.TabIndex = 1
        '
        'tb3
        '
        Me.tb3.Location = New System.Drawing.Point(6, 71)
        Me.tb3.Name = "tb3"
        Me.tb3.Size = New System.Drawing.Size(100, 20)
        Me.tb3.TabIndex = 2
        '
        'tb7
        '
        Me.tb7.Location = New System.Drawing.Point(6, 175)
        Me.tb7.Name = "tb7"
        Me.tb7.Size = New System.Drawing.Size(100, 20)
        Me.tb7.TabIndex = 6
        '
        'tb6
        '
        Me.tb6.Location = New System.Drawing.Point(6, 149)
        Me.tb6.Name = "tb6"
        Me.tb6.Size = New System.Drawing.Size(100, 20)
        Me.tb6.TabIndex = 5
        '
        'tb5
        '
        Me.tb5.Location = New System.Drawing.Point(6, 123)
        Me.tb5.Name = "tb5"
        Me.tb5.Size = New System.Drawing.Size(100, 20)
        Me.tb5.TabIndex = 4
        '
        'tb4
        '
        Me.tb4.Location = New System.Drawing.Point(6, 97)
        Me.tb4.Name = "tb4"
        Me.tb4.Size = New System.Drawing.Size(100, 20)
        Me.tb4.TabIndex = 3
        '
        'tb12
        '
        Me.tb12.Location = New System.Drawing.Point(6, 307)
        Me.tb12.Name = "tb12"
        Me.tb12.Size = New System.Drawing.Size(100, 20)
        Me.tb12.TabIndex = 11
        '
        'tb11
        '
        Me.tb11.Location = New System.Drawing.Point(6, 281)
        Me.tb11.Name = "tb11"
        Me.tb11.Size = New System.Drawing.Size(100, 20)
        Me.tb11.TabIndex = 10
        '
        'tb10
        '
        Me.tb10.Location = New System.Drawing.Point(6, 255)
        Me.tb10.Name = "tb10"
        Me.tb10.Size = New System.Drawing.Size(100, 20)
        Me.tb10.TabIndex = 9
        '
        'tb9
        '
        Me.tb9.Location = New System.Drawing.Point(6, 229)
        Me.tb9.Name = "tb9"
        Me.tb9.Size = New System.Drawing.Size(100, 20)
        Me.tb9.TabIndex = 8
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.tb8)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.tb1)
        Me.GroupBox1.Controls.Add(Me.tb12)
        Me.GroupBox1.Controls.Add(Me.tb2)
        Me.GroupBox1.Controls.Add(Me.tb11)
        Me.GroupBox1.Controls.Add(Me.tb3)
        Me.GroupBox1.Controls.Add(Me.tb10)
        Me.GroupBox1.Controls.Add(Me.tb4)
        Me.GroupBox1.Controls.Add(Me.tb9)
        Me.GroupBox1.Controls.Add(Me.tb5)
        Me.GroupBox1.Controls.Add(Me.tb7)
        Me.GroupBox1.Controls.Add(Me.tb6)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 65)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(162, 335)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "keywords"
        '
        'tb8
        '
        Me.tb8.Location = New System.Drawing.Point(6, 198)
        Me.tb8.Name = "tb8"
        Me.tb8.Size = New System.Drawing.Size(100, 20)
        Me.tb8.TabIndex = 7
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(112, 178)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(36, 13)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "word7"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(112, 310)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(42, 13)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "word12"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(112, 281)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(42, 13)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "word11"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(112, 258)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 13)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "word10"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(112, 229)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 13)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "word9"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(112, 205)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 13)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "word8"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(112, 152)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 13)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "word6"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(112, 126)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 13)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "word5"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(112, 97)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "word4"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(112, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "word3"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(112, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "word2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(112, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "word1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.tbinput)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(229, 47)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "meta name"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(6, 37)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(76, 23)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "clear forms"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Location = New System.Drawing.Point(587, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(115, 66)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        '
        'tboutput
        '
        Me.tboutput.Location = New System.Drawing.Point(348, 126)
        Me.tboutput.Multiline = True
        Me.tboutput.Name = "tboutput"
        Me.tboutput.Size = New System.Drawing.Size(354, 274)
        Me.tboutput.TabIndex = 4
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.tb8a)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.tb1a)
        Me.GroupBox4.Controls.Add(Me.tb12a)
        Me.GroupBox4.Controls.Add(Me.tb2a)
        Me.GroupBox4.Controls.Add(Me.tb11a)
        Me.GroupBox4.Controls.Add(Me.tb3a)
        Me.GroupBox4.Controls.Add(Me.tb10a)
        Me.GroupBox4.Controls.Add(Me.tb4a)
        Me.GroupBox4.Controls.Add(Me.tb9a)
        Me.GroupBox4.Controls.Add(Me.tb5a)
        Me.GroupBox4.Controls.Add(Me.tb7a)
        Me.GroupBox4.Controls.Add(Me.tb6a)
        Me.GroupBox4.Location = New System.Drawing.Point(180, 65)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(162, 335)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "keywords"
        '
        'tb8a
        '
        Me.tb8a.Location = New System.Drawing.Point(6, 198)
        Me.tb8a.Name = "tb8a"
        Me.tb8a.Size = New System.Drawing.Size(100, 20)
        Me.tb8a.TabIndex = 7
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(112, 178)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 13)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "word19"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(112, 310)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(42, 13)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "word24"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(112, 281)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(42, 13)
        Me.Label15.TabIndex = 22
        Me.Label15.Text = "word23"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(112, 258)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(42, 13)
        Me.Label16.TabIndex = 21
        Me.Label16.Text = "word22"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(112, 229)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(42, 13)
        Me.Label17.TabIndex = 20
        Me.Label17.Text = "word21"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(112, 205)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(42, 13)
        Me.Label18.TabIndex = 19
        Me.Label18.Text = "word20"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(112, 152)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(42, 13)
        Me.Label19.TabIndex = 17
        Me.Label19.Text = "word18"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(112, 126)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(42, 13)
        Me.Label20.TabIndex = 16
        Me.Label20.Text = "word17"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(112, 97)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(42, 13)
        Me.Label21.TabIndex = 15
        Me.Label21.Text = "word16"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(112, 74)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(42, 13)
        Me.Label22.TabIndex = 14
        Me.Label22.Text = "word15"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(112, 48)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(42, 13)
        Me.Label23.TabIndex = 13
        Me.Label23.Text = "word14"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(112, 22)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(42, 13)
        Me.Label24.TabIndex = 12
        Me.Label24.Text = "word13"
        '
        'tb1a
        '
        Me.tb1a.Location = New System.Drawing.Point(6, 19)
        Me.tb1a.Name = "tb1a"
        Me.tb1a.Size = New System.Drawing.Size(100, 20)
        Me.tb1a.TabIndex = 0
        '
        'tb12a
        '
        Me.tb12a.Location = New System.Drawing.Point(6, 307)
        Me.tb12a.Name = "tb12a"
        Me.tb12a.Size = New System.Drawing.Size(100, 20)
        Me.tb12a.TabIndex = 11
        '
        'tb2a
        '
        Me.tb2a.Location = New System.Drawing.Point(6, 45)
        Me.tb2a.Name = "tb2a"
        Me.tb2a.Size = New System.Drawing.Size(100, 20)
        Me.tb2a.TabIndex = 1
        '
        'tb11a
        '
        Me.tb11a.Location = New System.Drawing.Point(6, 281)
        Me.tb11a.Name = "tb11a"
        Me.tb11a.Size = New System.Drawing.Size(100, 20)
        Me.tb11a.TabIndex = 10
        '
        'tb3a
        '
        Me.tb3a.Location = New System.Drawing.Point(6, 71)
        Me.tb3a.Name = "tb3a"
        Me.tb3a.Size = New System.Drawing.Size(100, 20)
        Me.tb3a.TabIndex = 2
        '
        'tb10a
        '
        Me.tb10a.Location = New System.Drawing.Point(6, 255)
        Me.tb10a.Name = "tb10a"
        Me.tb10a.Size = New System.Drawing.Size(100, 20)
        Me.tb10a.TabIndex = 9
        '
        'tb4a
        '
        Me.tb4a.Location = New System.Drawing.Point(6, 97)
        Me.tb4a.Name = "tb4a"
        Me.tb4a.Size = New System.Drawing.Size(100, 20)
        Me.tb4a.TabIndex = 3
        '
        'tb9a
        '
        Me.tb9a.Location = New System.Drawing.Point(6, 229)
        Me.tb9a.Name = "tb9a"
        Me.tb9a.Size = New System.Drawing.Size(100, 20)
        Me.tb9a.TabIndex = 8
        '
        'tb5a
        '
        Me.tb5a.Location = New System.Drawing.Point(6, 123)
        Me.tb5a.Name = "tb5a"
        Me.tb5a.Size = New System.Drawing.Size(100, 20)
        Me.tb5a.TabIndex = 4
        '
        'tb7a
        '
        Me.tb7a.Location = New System.Drawing.Point(6, 175)
        Me.tb7a.Name = "tb7a"
        Me.tb7a.Size = New System.Drawing.Size(100, 20)
        Me.tb7a.TabIndex = 6
        '
        'tb6a
        '
        Me.tb6a.Location = New System.Drawing.Point(6, 149)
        Me.tb6a.Name = "tb6a"
        Me.tb6a.Size = New System.Drawing.Size(100, 20)
        Me.tb6a.TabIndex = 5
        '
        'l1
        '
        Me.l1.AutoSize = True
        Me.l1.Location = New System.Drawing.Point(357, 12)
        Me.l1.Name = "l1"
        Me.l1.Size = New System.Drawing.Size(12, 13)
        Me.l1.TabIndex = 5
        Me.l1.Text = """"
        Me.l1.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(713, 402)
        Me.Controls.Add(Me.l1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.tboutput)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Form1"
        Me.Text = "make meta tags"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents tbinput As System.Windows.Forms.TextBox
    Friend WithEvents tb1 As System.Windows.Forms.TextBox
    Friend WithEvents tb2 As System.Windows.Forms.TextBox
    Friend WithEvents tb3 As System.Windows.Forms.TextBox
    Friend WithEvents tb7 As System.Windows.Forms.TextBox
    Friend WithEvents tb6 As System.Windows.Forms.TextBox
    Friend WithEvents tb5 As System.Windows.Forms.TextBox
    Friend WithEvents tb4 As System.Windows.Forms.TextBox
    Friend WithEvents tb12 As System.Windows.Forms.TextBox
    Friend WithEvents tb11 As System.Windows.Forms.TextBox
    Friend WithEvents tb10 As System.Windows.Forms.TextBox
    Friend WithEvents tb9 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents tboutput As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tb8 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents tb8a As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents tb1a As System.Windows.Forms.TextBox
    Friend WithEvents tb12a As System.Windows.Forms.TextBox
    Friend WithEvents tb2a As System.Windows.Forms.TextBox
    Friend WithEvents tb11a As System.Windows.Forms.TextBox
    Friend WithEvents tb3a As System.Windows.Forms.TextBox
    Friend WithEvents tb10a As System.Windows.Forms.TextBox
    Friend WithEvents tb4a As System.Windows.Forms.TextBox
    Friend WithEvents tb9a As System.Windows.Forms.TextBox
    Friend WithEvents tb5a As System.Windows.Forms.TextBox
    Friend WithEvents tb7a As System.Windows.Forms.TextBox
    Friend WithEvents tb6a As System.Windows.Forms.TextBox
    Friend WithEvents l1 As System.Windows.Forms.Label

End Class
