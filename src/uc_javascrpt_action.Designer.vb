<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_javascrpt_action
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Button42 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.action_click = New System.Windows.Forms.ListBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(42, 155)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(80, 24)
        Me.Button42.TabIndex = 6
        Me.Button42.Text = "删除选中"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(42, 125)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(80, 24)
        Me.Button5.TabIndex = 7
        Me.Button5.Text = "删除>>"
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(42, 62)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(80, 24)
        Me.Button30.TabIndex = 3
        Me.Button30.Text = "添加行>>"
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(42, 94)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(80, 24)
        Me.Button29.TabIndex = 4
        Me.Button29.Text = "上移一行"
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(42, 31)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(80, 24)
        Me.Button28.TabIndex = 2
        Me.Button28.Text = "添加>>"
        '
        'action_click
        '
        Me.action_click.Location = New System.Drawing.Point(131, 31)
        Me.action_click.Name = "action_click"
        Me.action_click.Size = New System.Drawing.Size(304, 147)
        Me.action_click.TabIndex = 5
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(42, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 24)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "保存"
        '
        'uc_javascrpt_action
        '
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button42)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.action_click)
        Me.Name = "uc_javascrpt_action"
        Me.Size = New System.Drawing.Size(435, 173)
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
