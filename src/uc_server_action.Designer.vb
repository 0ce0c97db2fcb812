<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_server_action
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
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.action_click = New System.Windows.Forms.ListBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(180, 4)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(27, 23)
        Me.Button42.TabIndex = 22
        Me.Button42.Text = "-"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(152, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(27, 23)
        Me.Button5.TabIndex = 21
        Me.Button5.Text = "+"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(5, 4)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(67, 23)
        Me.Button30.TabIndex = 20
        Me.Button30.Text = "上移要素"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(78, 4)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(67, 23)
        Me.Button29.TabIndex = 19
        Me.Button29.Text = "删除要素"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(284, 2)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(67, 23)
        Me.Button28.TabIndex = 18
        Me.Button28.Text = "批量删除"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'action_click
        '
        Me.action_click.ItemHeight = 12
        Me.action_click.Location = New System.Drawing.Point(5, 29)
        Me.action_click.Name = "action_click"
        Me.action_click.Size = New System.Drawing.Size(344, 232)
        Me.action_click.TabIndex = 25
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(218, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(60, 23)
        Me.Button1.TabIndex = 26
        Me.Button1.Text = "复制"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'uc_server_action
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.action_click)
        Me.Controls.Add(Me.Button42)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.Button28)
        Me.Name = "uc_server_action"
        Me.Size = New System.Drawing.Size(352, 267)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Public WithEvents action_click As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button

End Class
