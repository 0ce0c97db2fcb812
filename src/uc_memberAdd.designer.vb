<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_memberAdd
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
        Me.lbl_realname = New System.Windows.Forms.Label
        Me.realname = New System.Windows.Forms.TextBox
        Me.lbl_mobile = New System.Windows.Forms.Label
        Me.phone = New System.Windows.Forms.TextBox
        Me.lbl_email = New System.Windows.Forms.Label
        Me.email = New System.Windows.Forms.TextBox
        Me.lbl_qq = New System.Windows.Forms.Label
        Me.qq = New System.Windows.Forms.TextBox
        Me.lbl_address = New System.Windows.Forms.Label
        Me.address = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.SuspendLayout()
        '
        'lbl_realname
        '
        Me.lbl_realname.AutoSize = True
        Me.lbl_realname.Location = New System.Drawing.Point(40, 50)
        Me.lbl_realname.Name = "lbl_realname"
        Me.lbl_realname.Size = New System.Drawing.Size(65, 12)
        Me.lbl_realname.TabIndex = 0
        Me.lbl_realname.Text = "*VIP名称："
        '
        'realname
        '
        Me.realname.Location = New System.Drawing.Point(112, 46)
        Me.realname.Name = "realname"
        Me.realname.Size = New System.Drawing.Size(244, 21)
        Me.realname.TabIndex = 1
        '
        'lbl_mobile
        '
        Me.lbl_mobile.AutoSize = True
        Me.lbl_mobile.Location = New System.Drawing.Point(40, 92)
        Me.lbl_mobile.Name = "lbl_mobile"
        Me.lbl_mobile.Size = New System.Drawing.Size(65, 12)
        Me.lbl_mobile.TabIndex = 2
        Me.lbl_mobile.Text = "*电话号码："
        '
        'phone
        '
        Me.phone.Location = New System.Drawing.Point(112, 88)
        Me.phone.Name = "phone"
        Me.phone.Size = New System.Drawing.Size(244, 21)
        Me.phone.TabIndex = 3
        '
        'lbl_email
        '
        Me.lbl_email.AutoSize = True
        Me.lbl_email.Location = New System.Drawing.Point(52, 135)
        Me.lbl_email.Name = "lbl_email"
        Me.lbl_email.Size = New System.Drawing.Size(53, 12)
        Me.lbl_email.TabIndex = 4
        Me.lbl_email.Text = "电子邮件："
        '
        'email
        '
        Me.email.Location = New System.Drawing.Point(112, 131)
        Me.email.Name = "email"
        Me.email.Size = New System.Drawing.Size(244, 21)
        Me.email.TabIndex = 5
        '
        'lbl_qq
        '
        Me.lbl_qq.AutoSize = True
        Me.lbl_qq.Location = New System.Drawing.Point(76, 174)
        Me.lbl_qq.Name = "lbl_qq"
        Me.lbl_qq.Size = New System.Drawing.Size(17, 12)
        Me.lbl_qq.TabIndex = 6
        Me.lbl_qq.Text = "QQ"
        '
        'qq
        '
        Me.qq.Location = New System.Drawing.Point(112, 170)
        Me.qq.Name = "qq"
        Me.qq.Size = New System.Drawing.Size(244, 21)
        Me.qq.TabIndex = 7
        '
        'lbl_address
        '
        Me.lbl_address.AutoSize = True
        Me.lbl_address.Location = New System.Drawing.Point(52, 215)
        Me.lbl_address.Name = "lbl_address"
        Me.lbl_address.Size = New System.Drawing.Size(53, 12)
        Me.lbl_address.TabIndex = 8
        Me.lbl_address.Text = "联系地址："
        '
        'address
        '
        Me.address.Location = New System.Drawing.Point(112, 211)
        Me.address.Multiline = True
        Me.address.Name = "address"
        Me.address.Size = New System.Drawing.Size(244, 107)
        Me.address.TabIndex = 9
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(112, 338)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 23)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "确定"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(136, 8)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(59, 16)
        Me.RadioButton3.TabIndex = 11
        Me.RadioButton3.Text = "3K产品"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(69, 8)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(59, 16)
        Me.RadioButton2.TabIndex = 12
        Me.RadioButton2.Text = "2K产品"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(3, 8)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(59, 16)
        Me.RadioButton1.TabIndex = 13
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "1K产品"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(417, 135)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 12)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "无边距+阴影+背景："
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(417, 184)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 12)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "无边距+无阴影+背景"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(417, 235)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 12)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "有边距+阴影+背景"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(417, 278)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(107, 12)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "有边距+阴影+无背景"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton4.TabIndex = 18
        Me.RadioButton4.Text = "省份"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(0, 49)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton5.TabIndex = 19
        Me.RadioButton5.Text = "省份"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(0, 100)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton6.TabIndex = 20
        Me.RadioButton6.Text = "省份"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RadioButton4)
        Me.Panel1.Controls.Add(Me.RadioButton5)
        Me.Panel1.Controls.Add(Me.RadioButton6)
        Me.Panel1.Location = New System.Drawing.Point(458, 133)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(50, 116)
        '
        'uc_memberAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.address)
        Me.Controls.Add(Me.lbl_address)
        Me.Controls.Add(Me.qq)
        Me.Controls.Add(Me.lbl_qq)
        Me.Controls.Add(Me.email)
        Me.Controls.Add(Me.lbl_email)
        Me.Controls.Add(Me.phone)
        Me.Controls.Add(Me.lbl_mobile)
        Me.Controls.Add(Me.realname)
        Me.Controls.Add(Me.lbl_realname)
        Me.Name = "uc_memberAdd"
        Me.Size = New System.Drawing.Size(639, 413)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_realname As System.Windows.Forms.Label
    Friend WithEvents realname As System.Windows.Forms.TextBox
    Friend WithEvents lbl_mobile As System.Windows.Forms.Label
    Friend WithEvents phone As System.Windows.Forms.TextBox
    Friend WithEvents lbl_email As System.Windows.Forms.Label
    Friend WithEvents email As System.Windows.Forms.TextBox
    Friend WithEvents lbl_qq As System.Windows.Forms.Label
    Friend WithEvents qq As System.Windows.Forms.TextBox
    Friend WithEvents lbl_address As System.Windows.Forms.Label
    Friend WithEvents address As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

End Class
