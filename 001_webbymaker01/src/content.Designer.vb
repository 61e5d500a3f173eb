<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class content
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
        Me.originalco = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.add = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.before = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.after = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.hn = New System.Windows.Forms.RadioButton()
        Me.hy = New System.Windows.Forms.RadioButton()
        Me.afterh = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.beforeh = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.newcod = New System.Windows.Forms.RichTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.url = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'originalco
        '
        Me.originalco.Location = New System.Drawing.Point(13, 34)
        Me.originalco.Multiline = True
        Me.originalco.Name = "originalco"
        Me.originalco.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.originalco.Size = New System.Drawing.Size(267, 241)
        Me.originalco.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "original code"
        '
        'add
        '
        Me.add.Location = New System.Drawing.Point(286, 34)
        Me.add.Multiline = True
        Me.add.Name = "add"
        Me.add.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.add.Size = New System.Drawing.Size(264, 56)
        Me.add.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(283, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "add text"
        '
        'before
        '
        Me.before.Location = New System.Drawing.Point(12, 300)
        Me.before.Multiline = True
        Me.before.Name = "before"
        Me.before.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.before.Size = New System.Drawing.Size(268, 54)
        Me.before.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 284)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "before"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 357)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(28, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "after"
        '
        'after
        '
        Me.after.Location = New System.Drawing.Point(13, 374)
        Me.after.Multiline = True
        Me.after.Name = "after"
        Me.after.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.after.Size = New System.Drawing.Size(267, 53)
        Me.after.TabIndex = 7
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.hn)
        Me.GroupBox1.Controls.Add(Me.hy)
        Me.GroupBox1.Location = New System.Drawing.Point(287, 97)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(103, 41)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "is it a hyper link?"
        '
        'hn
        '
        Me.hn.AutoSize = True
        Me.hn.Location = New System.Drawing.Point(54, 20)
        Me.hn.Name = "hn"
        Me.hn.Size = New System.Drawing.Size(37, 17)
        Me.hn.TabIndex = 1
        Me.hn.TabStop = True
        Me.hn.Text = "no"
        Me.hn.UseVisualStyleBackColor = True
        '
        'hy
        '
        Me.hy.AutoSize = True
        Me.hy.Location = New System.Drawing.Point(7, 20)
        Me.hy.Name = "hy"
        Me.hy.Size = New System.Drawing.Size(41, 17)
        Me.hy.TabIndex = 0
        Me.hy.TabStop = True
        Me.hy.Text = "yes"
        Me.hy.UseVisualStyleBackColor = True
        '
        'afterh
        '
        Me.afterh.Location = New System.Drawing.Point(283, 374)
        Me.afterh.Multiline = True
        Me.afterh.Name = "afterh"
        Me.afterh.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.afterh.Size = New System.Drawing.Size(267, 53)
        Me.afterh.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(283, 357)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "hyper link after"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(283, 284)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "hyper link before"
        '
        'beforeh
        '
        Me.beforeh.Location = New System.Drawing.Point(282, 300)
        Me.beforeh.Multiline = True
        Me.beforeh.Name = "beforeh"
        Me.beforeh.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.beforeh.Size = New System.Drawing.Size(268, 54)
        Me.beforeh.TabIndex = 9
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(286, 223)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "add"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'newcod
        '
        Me.newcod.Location = New System.Drawing.Point(556, 34)
        Me.newcod.Name = "newcod"
        Me.newcod.Size = New System.Drawing.Size(232, 393)
        Me.newcod.TabIndex = 14
        Me.newcod.Text = ""
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(556, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "new code"
        '
        'url
        '
        Me.url.Location = New System.Drawing.Point(287, 160)
        Me.url.Name = "url"
        Me.url.Size = New System.Drawing.Size(263, 20)
        Me.url.TabIndex = 17
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(286, 141)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(18, 13)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "url"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(286, 194)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 19
        Me.Button3.Text = "add before"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(367, 194)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 21
        Me.Button2.Text = "save"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'content
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(798, 431)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.url)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.newcod)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.afterh)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.beforeh)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.after)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.before)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.add)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.originalco)
        Me.Name = "content"
        Me.Text = "top"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents originalco As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents add As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents before As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents after As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents hn As System.Windows.Forms.RadioButton
    Friend WithEvents hy As System.Windows.Forms.RadioButton
    Friend WithEvents afterh As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents beforeh As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents newcod As System.Windows.Forms.RichTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents url As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
