<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class code_cataAdd
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(code_cataAdd))
        Me.Label1 = New System.Windows.Forms.Label
        Me.subject = New System.Windows.Forms.TextBox
        Me.bt_save = New System.Windows.Forms.Button
        Me.bt_cancel = New System.Windows.Forms.Button
        Me.pan_buttom = New System.Windows.Forms.Panel
        Me.pan_buttom.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Location = New System.Drawing.Point(12, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "主题"
        '
        'subject
        '
        Me.subject.Location = New System.Drawing.Point(46, 1)
        Me.subject.Name = "subject"
        Me.subject.Size = New System.Drawing.Size(469, 21)
        Me.subject.TabIndex = 0
        '
        'bt_save
        '
        Me.bt_save.BackColor = System.Drawing.Color.Transparent
        Me.bt_save.Location = New System.Drawing.Point(24, 23)
        Me.bt_save.Name = "bt_save"
        Me.bt_save.Size = New System.Drawing.Size(94, 24)
        Me.bt_save.TabIndex = 13
        Me.bt_save.Text = "确定"
        Me.bt_save.UseVisualStyleBackColor = False
        '
        'bt_cancel
        '
        Me.bt_cancel.BackColor = System.Drawing.Color.Transparent
        Me.bt_cancel.Location = New System.Drawing.Point(179, 23)
        Me.bt_cancel.Name = "bt_cancel"
        Me.bt_cancel.Size = New System.Drawing.Size(94, 24)
        Me.bt_cancel.TabIndex = 14
        Me.bt_cancel.Text = "取消"
        Me.bt_cancel.UseVisualStyleBackColor = False
        '
        'pan_buttom
        '
        Me.pan_buttom.BackColor = System.Drawing.Color.Transparent
        Me.pan_buttom.Controls.Add(Me.bt_save)
        Me.pan_buttom.Controls.Add(Me.bt_cancel)
        Me.pan_buttom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pan_buttom.Location = New System.Drawing.Point(0, 28)
        Me.pan_buttom.Name = "pan_buttom"
        Me.pan_buttom.Size = New System.Drawing.Size(527, 57)
        Me.pan_buttom.TabIndex = 15
        '
        'code_cataAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(527, 85)
        Me.Controls.Add(Me.subject)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pan_buttom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "code_cataAdd"
        Me.ShowIcon = False
        Me.Text = "增加文件夹"
        Me.TopMost = True
        Me.pan_buttom.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents subject As System.Windows.Forms.TextBox
    Friend WithEvents bt_save As System.Windows.Forms.Button
    Friend WithEvents bt_cancel As System.Windows.Forms.Button
    Friend WithEvents pan_buttom As System.Windows.Forms.Panel
End Class
