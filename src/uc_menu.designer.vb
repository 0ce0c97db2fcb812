<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_menu
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.menu_title = New System.Windows.Forms.TextBox
        Me.menu_link = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.template_item_field_title = New System.Windows.Forms.ComboBox
        Me.para_field = New System.Windows.Forms.ComboBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.data_table = New System.Windows.Forms.TextBox
        Me.Button10 = New System.Windows.Forms.Button
        Me.Label25 = New System.Windows.Forms.Label
        Me.url_target = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.data_tj = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.url_target1 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.menu_link1 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.para_value_field = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'menu_title
        '
        Me.menu_title.Location = New System.Drawing.Point(72, 11)
        Me.menu_title.Name = "menu_title"
        Me.menu_title.Size = New System.Drawing.Size(285, 21)
        Me.menu_title.TabIndex = 59
        '
        'menu_link
        '
        Me.menu_link.Location = New System.Drawing.Point(62, 23)
        Me.menu_link.Multiline = True
        Me.menu_link.Name = "menu_link"
        Me.menu_link.Size = New System.Drawing.Size(352, 39)
        Me.menu_link.TabIndex = 75
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 12)
        Me.Label1.TabIndex = 60
        Me.Label1.Text = "菜单标题："
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(2, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "链接URL:"
        '
        'Button9
        '
        Me.Button9.BackgroundImage = Global.welvidor.My.Resources.Resources.GouJian
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.Location = New System.Drawing.Point(315, 144)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(20, 20)
        Me.Button9.TabIndex = 202
        Me.ToolTip1.SetToolTip(Me.Button9, "字段构建器")
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(82, 312)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(166, 28)
        Me.Button8.TabIndex = 182
        Me.Button8.Text = "添加"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(16, 183)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(162, 24)
        Me.CheckBox1.TabIndex = 181
        Me.CheckBox1.Text = "仅在父值=当前值时显示"
        '
        'template_item_field_title
        '
        Me.template_item_field_title.DisplayMember = "zd"
        Me.template_item_field_title.Enabled = False
        Me.template_item_field_title.FormattingEnabled = True
        Me.template_item_field_title.Location = New System.Drawing.Point(116, 113)
        Me.template_item_field_title.Name = "template_item_field_title"
        Me.template_item_field_title.Size = New System.Drawing.Size(199, 20)
        Me.template_item_field_title.TabIndex = 180
        Me.template_item_field_title.ValueMember = "zd"
        '
        'para_field
        '
        Me.para_field.DisplayMember = "zd"
        Me.para_field.FormattingEnabled = True
        Me.para_field.Location = New System.Drawing.Point(116, 13)
        Me.para_field.Name = "para_field"
        Me.para_field.Size = New System.Drawing.Size(199, 20)
        Me.para_field.TabIndex = 178
        Me.para_field.ValueMember = "zd"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(40, 17)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(77, 12)
        Me.Label19.TabIndex = 179
        Me.Label19.Text = "参数选择字段"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(52, 118)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(65, 12)
        Me.Label18.TabIndex = 183
        Me.Label18.Text = "实际值字段"
        '
        'data_table
        '
        Me.data_table.Location = New System.Drawing.Point(116, 11)
        Me.data_table.Name = "data_table"
        Me.data_table.Size = New System.Drawing.Size(198, 21)
        Me.data_table.TabIndex = 196
        '
        'Button10
        '
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.Image = Global.welvidor.My.Resources.Resources.GouJian
        Me.Button10.Location = New System.Drawing.Point(315, 10)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(19, 20)
        Me.Button10.TabIndex = 195
        Me.ToolTip1.SetToolTip(Me.Button10, "选择数据表")
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(52, 16)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(65, 12)
        Me.Label25.TabIndex = 194
        Me.Label25.Text = "数据表名："
        '
        'url_target
        '
        Me.url_target.DisplayMember = "sel_name"
        Me.url_target.DropDownHeight = 134
        Me.url_target.DropDownWidth = 112
        Me.url_target.FormattingEnabled = True
        Me.url_target.IntegralHeight = False
        Me.url_target.Location = New System.Drawing.Point(116, 38)
        Me.url_target.Name = "url_target"
        Me.url_target.Size = New System.Drawing.Size(92, 20)
        Me.url_target.TabIndex = 192
        Me.url_target.ValueMember = "sel_name"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(47, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 12)
        Me.Label7.TabIndex = 193
        Me.Label7.Text = "打开目标："
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.menu_link)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button15)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.data_tj)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Location = New System.Drawing.Point(0, 345)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(420, 95)
        Me.Panel1.TabIndex = 201
        Me.Panel1.Visible = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(114, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(148, 21)
        Me.Button1.TabIndex = 79
        Me.Button1.Text = "编辑"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.Image = Global.welvidor.My.Resources.Resources.GouJian
        Me.Button15.Location = New System.Drawing.Point(387, 66)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(19, 20)
        Me.Button15.TabIndex = 88
        Me.ToolTip1.SetToolTip(Me.Button15, "字段构建器")
        Me.Button15.UseVisualStyleBackColor = True
        '
        'data_tj
        '
        Me.data_tj.Location = New System.Drawing.Point(62, 66)
        Me.data_tj.Name = "data_tj"
        Me.data_tj.Size = New System.Drawing.Size(323, 21)
        Me.data_tj.TabIndex = 87
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(40, 71)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(17, 12)
        Me.Label20.TabIndex = 86
        Me.Label20.Text = "SQL"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.url_target1)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.menu_link1)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Location = New System.Drawing.Point(82, 135)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(418, 68)
        Me.Panel2.TabIndex = 204
        Me.Panel2.Visible = False
        '
        'url_target1
        '
        Me.url_target1.DisplayMember = "sel_name"
        Me.url_target1.DropDownHeight = 134
        Me.url_target1.DropDownWidth = 112
        Me.url_target1.FormattingEnabled = True
        Me.url_target1.IntegralHeight = False
        Me.url_target1.Location = New System.Drawing.Point(63, 6)
        Me.url_target1.Name = "url_target1"
        Me.url_target1.Size = New System.Drawing.Size(92, 20)
        Me.url_target1.TabIndex = 197
        Me.url_target1.ValueMember = "sel_name"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(-2, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 12)
        Me.Label3.TabIndex = 198
        Me.Label3.Text = "打开目标："
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(65, 28)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(275, 21)
        Me.Button2.TabIndex = 77
        Me.Button2.Text = "编辑"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Image = Global.welvidor.My.Resources.Resources.GouJian
        Me.Button3.Location = New System.Drawing.Point(345, 5)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(19, 20)
        Me.Button3.TabIndex = 89
        Me.ToolTip1.SetToolTip(Me.Button3, "选择模板")
        Me.Button3.UseVisualStyleBackColor = False
        '
        'menu_link1
        '
        Me.menu_link1.Location = New System.Drawing.Point(233, 6)
        Me.menu_link1.Name = "menu_link1"
        Me.menu_link1.ReadOnly = True
        Me.menu_link1.Size = New System.Drawing.Size(103, 21)
        Me.menu_link1.TabIndex = 90
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(164, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 12)
        Me.Label4.TabIndex = 91
        Me.Label4.Text = "参数连接："
        '
        'para_value_field
        '
        Me.para_value_field.DisplayMember = "form_table"
        Me.para_value_field.FormattingEnabled = True
        Me.para_value_field.Location = New System.Drawing.Point(116, 156)
        Me.para_value_field.Name = "para_value_field"
        Me.para_value_field.Size = New System.Drawing.Size(199, 20)
        Me.para_value_field.TabIndex = 219
        Me.para_value_field.ValueMember = "form_table"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(77, 156)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 12)
        Me.Label5.TabIndex = 220
        Me.Label5.Text = "父值："
        '
        'uc_menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.para_value_field)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.template_item_field_title)
        Me.Controls.Add(Me.para_field)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.data_table)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.url_target)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.menu_title)
        Me.Controls.Add(Me.Label1)
        Me.Name = "uc_menu"
        Me.Size = New System.Drawing.Size(420, 445)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents menu_title As System.Windows.Forms.TextBox
    Friend WithEvents menu_link As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents template_item_field_title As System.Windows.Forms.ComboBox
    Friend WithEvents para_field As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents data_table As System.Windows.Forms.TextBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents url_target As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents data_tj As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents url_target1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents menu_link1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents para_value_field As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
