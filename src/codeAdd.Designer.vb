<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class codeAdd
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(codeAdd))
        Me.Label1 = New System.Windows.Forms.Label
        Me.cataid = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.code = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.subject = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.sortid = New System.Windows.Forms.TextBox
        Me.bt_save = New System.Windows.Forms.Button
        Me.bt_cancel = New System.Windows.Forms.Button
        Me.pan_buttom = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.pan_buttom.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(57, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "请选分类"
        '
        'cataid
        '
        Me.cataid.Location = New System.Drawing.Point(116, 30)
        Me.cataid.Name = "cataid"
        Me.cataid.Size = New System.Drawing.Size(187, 20)
        Me.cataid.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(58, 101)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "请输编码"
        '
        'code
        '
        Me.code.Location = New System.Drawing.Point(117, 95)
        Me.code.Name = "code"
        Me.code.Size = New System.Drawing.Size(103, 21)
        Me.code.TabIndex = 4
        Me.code.Text = "+code+01+"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(58, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "请输主题"
        '
        'subject
        '
        Me.subject.Location = New System.Drawing.Point(116, 60)
        Me.subject.Name = "subject"
        Me.subject.Size = New System.Drawing.Size(188, 21)
        Me.subject.TabIndex = 6
        Me.subject.Text = "请输主题"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(58, 132)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "请输排序"
        '
        'sortid
        '
        Me.sortid.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.sortid.Location = New System.Drawing.Point(116, 126)
        Me.sortid.Name = "sortid"
        Me.sortid.Size = New System.Drawing.Size(49, 21)
        Me.sortid.TabIndex = 8
        '
        'bt_save
        '
        Me.bt_save.BackColor = System.Drawing.SystemColors.ControlLight
        Me.bt_save.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.bt_save.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_save.Location = New System.Drawing.Point(226, 4)
        Me.bt_save.Name = "bt_save"
        Me.bt_save.Size = New System.Drawing.Size(60, 25)
        Me.bt_save.TabIndex = 9
        Me.bt_save.Text = "保存"
        Me.bt_save.UseVisualStyleBackColor = False
        '
        'bt_cancel
        '
        Me.bt_cancel.Location = New System.Drawing.Point(130, 6)
        Me.bt_cancel.Name = "bt_cancel"
        Me.bt_cancel.Size = New System.Drawing.Size(69, 22)
        Me.bt_cancel.TabIndex = 10
        Me.bt_cancel.Text = "取消"
        Me.bt_cancel.UseVisualStyleBackColor = True
        '
        'pan_buttom
        '
        Me.pan_buttom.Controls.Add(Me.Label5)
        Me.pan_buttom.Controls.Add(Me.Label6)
        Me.pan_buttom.Controls.Add(Me.Label7)
        Me.pan_buttom.Controls.Add(Me.Label8)
        Me.pan_buttom.Controls.Add(Me.bt_save)
        Me.pan_buttom.Controls.Add(Me.bt_cancel)
        Me.pan_buttom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pan_buttom.Location = New System.Drawing.Point(0, 163)
        Me.pan_buttom.Name = "pan_buttom"
        Me.pan_buttom.Size = New System.Drawing.Size(307, 34)
        Me.pan_buttom.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(273, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 12)
        Me.Label5.TabIndex = 115
        Me.Label5.Text = "Label5"
        Me.Label5.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(273, 26)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 12)
        Me.Label6.TabIndex = 113
        Me.Label6.Text = "Label5"
        Me.Label6.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(273, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 112
        Me.Label7.Text = "Label5"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label7.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(273, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 12)
        Me.Label8.TabIndex = 110
        Me.Label8.Text = "Label5"
        Me.Label8.Visible = False
        '
        'codeAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(307, 197)
        Me.Controls.Add(Me.pan_buttom)
        Me.Controls.Add(Me.sortid)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.subject)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.code)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cataid)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "codeAdd"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.pan_buttom.ResumeLayout(False)
        Me.pan_buttom.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cataid As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents code As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents subject As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sortid As System.Windows.Forms.TextBox
    Friend WithEvents bt_save As System.Windows.Forms.Button
    Friend WithEvents bt_cancel As System.Windows.Forms.Button
    Friend WithEvents pan_buttom As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
