<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_select_color
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.txt_color = New System.Windows.Forms.TextBox()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.SuspendLayout()
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.White
        Me.Button27.Location = New System.Drawing.Point(123, 0)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(41, 20)
        Me.Button27.TabIndex = 31
        Me.Button27.Text = "拾色"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'txt_color
        '
        Me.txt_color.Location = New System.Drawing.Point(0, 0)
        Me.txt_color.Name = "txt_color"
        Me.txt_color.Size = New System.Drawing.Size(77, 21)
        Me.txt_color.TabIndex = 32
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.White
        Me.Button26.Location = New System.Drawing.Point(77, 0)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(45, 20)
        Me.Button26.TabIndex = 30
        Me.Button26.Text = "调色"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'uc_select_color
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.Controls.Add(Me.txt_color)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button26)
        Me.Name = "uc_select_color"
        Me.Size = New System.Drawing.Size(164, 21)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents txt_color As System.Windows.Forms.TextBox
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog

End Class
