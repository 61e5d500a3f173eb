<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class publish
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
        Me.pagecode = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(13, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "publish"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'pagecode
        '
        Me.pagecode.Location = New System.Drawing.Point(13, 41)
        Me.pagecode.Name = "pagecode"
        Me.pagecode.Size = New System.Drawing.Size(493, 338)
        Me.pagecode.TabIndex = 1
        Me.pagecode.Text = ""
        '
        'publish
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(518, 391)
        Me.Controls.Add(Me.pagecode)
        Me.Controls.Add(Me.Button1)
        Me.Name = "publish"
        Me.Text = "publish"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents pagecode As System.Windows.Forms.RichTextBox

End Class
