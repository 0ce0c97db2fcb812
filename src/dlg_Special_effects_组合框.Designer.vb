<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlg_Special_effects_组合框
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.is_menu_height = New System.Windows.Forms.TextBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.is_menu_width = New System.Windows.Forms.NumericUpDown()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.is_menu_bg = New welvidor.uc_img_select()
        Me.is_menu_bg_color = New welvidor.uc_select_color()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.is_menu_text_align = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.is_menu_font_size = New System.Windows.Forms.NumericUpDown()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.is_menu_color = New welvidor.uc_select_color()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.is_menu_font_bold = New System.Windows.Forms.CheckBox()
        Me.is_menu_space_bg_height = New System.Windows.Forms.NumericUpDown()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.is_menu_space_bg = New welvidor.uc_img_select()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.is_menu_border_width = New System.Windows.Forms.NumericUpDown()
        Me.is_menu_border_color = New welvidor.uc_select_color()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.is_menu_content = New System.Windows.Forms.TextBox()
        Me.bt_menu_content_item = New System.Windows.Forms.Button()
        Me.item_bg_img = New welvidor.uc_img_select()
        Me.item_bg_color = New welvidor.uc_select_color()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.item_select_bg_img = New welvidor.uc_img_select()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.item_select_bg_color = New welvidor.uc_select_color()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.line_height = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.is_menu_space_bg_color = New welvidor.uc_select_color()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.is_menu_width, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.is_menu_font_size, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.is_menu_space_bg_height, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.is_menu_border_width, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.line_height, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 62.18202!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 37.81798!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(263, 283)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "确定(&O)"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "取消(&C)"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(-89, 40)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(95, 12)
        Me.Label74.TabIndex = 137
        Me.Label74.Text = "父菜单宽度(&H)："
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(-89, 14)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(95, 12)
        Me.Label35.TabIndex = 135
        Me.Label35.Text = "父菜单高度(&H)："
        '
        'is_menu_height
        '
        Me.is_menu_height.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.is_menu_height.Location = New System.Drawing.Point(12, 11)
        Me.is_menu_height.Name = "is_menu_height"
        Me.is_menu_height.Size = New System.Drawing.Size(71, 21)
        Me.is_menu_height.TabIndex = 136
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(-89, 125)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(83, 12)
        Me.Label118.TabIndex = 127
        Me.Label118.Text = "前景图(&I)："
        '
        'is_menu_width
        '
        Me.is_menu_width.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.is_menu_width.Location = New System.Drawing.Point(12, 36)
        Me.is_menu_width.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.is_menu_width.Name = "is_menu_width"
        Me.is_menu_width.Size = New System.Drawing.Size(71, 21)
        Me.is_menu_width.TabIndex = 138
        Me.is_menu_width.Value = New Decimal(New Integer() {180, 0, 0, 0})
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(-89, 66)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(89, 12)
        Me.Label99.TabIndex = 125
        Me.Label99.Text = "背景颜色(&A)："
        '
        'is_menu_bg
        '
        Me.is_menu_bg.ButtonText = "选择图片(&S)"
        Me.is_menu_bg.FilenameValue = ""
        Me.is_menu_bg.Location = New System.Drawing.Point(61, 95)
        Me.is_menu_bg.Name = "is_menu_bg"
        Me.is_menu_bg.RelObjNamevalue = ""
        Me.is_menu_bg.Size = New System.Drawing.Size(170, 23)
        Me.is_menu_bg.TabIndex = 128
        '
        'is_menu_bg_color
        '
        Me.is_menu_bg_color.ButtonText = "选择颜色(&S)"
        Me.is_menu_bg_color.Location = New System.Drawing.Point(63, 65)
        Me.is_menu_bg_color.Name = "is_menu_bg_color"
        Me.is_menu_bg_color.Size = New System.Drawing.Size(125, 23)
        Me.is_menu_bg_color.TabIndex = 126
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(-81, 66)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(89, 12)
        Me.Label44.TabIndex = 137
        Me.Label44.Text = "字体颜色(&C)："
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(-81, 32)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(89, 12)
        Me.Label33.TabIndex = 143
        Me.Label33.Text = "文字对齐(&A)："
        '
        'is_menu_text_align
        '
        Me.is_menu_text_align.FormattingEnabled = True
        Me.is_menu_text_align.Items.AddRange(New Object() {"左", "中", "右"})
        Me.is_menu_text_align.Location = New System.Drawing.Point(30, 27)
        Me.is_menu_text_align.Name = "is_menu_text_align"
        Me.is_menu_text_align.Size = New System.Drawing.Size(96, 20)
        Me.is_menu_text_align.TabIndex = 148
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(-81, 92)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(89, 12)
        Me.Label38.TabIndex = 139
        Me.Label38.Text = "字体大小(&F)："
        '
        'is_menu_font_size
        '
        Me.is_menu_font_size.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.is_menu_font_size.Location = New System.Drawing.Point(30, 88)
        Me.is_menu_font_size.Name = "is_menu_font_size"
        Me.is_menu_font_size.Size = New System.Drawing.Size(96, 21)
        Me.is_menu_font_size.TabIndex = 146
        Me.is_menu_font_size.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(-81, 121)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(89, 12)
        Me.Label45.TabIndex = 141
        Me.Label45.Text = "字体颜色(&B)："
        '
        'is_menu_color
        '
        Me.is_menu_color.ButtonText = "选择颜色(&S)"
        Me.is_menu_color.Location = New System.Drawing.Point(149, 60)
        Me.is_menu_color.Name = "is_menu_color"
        Me.is_menu_color.Size = New System.Drawing.Size(75, 23)
        Me.is_menu_color.TabIndex = 149
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(-81, 147)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(89, 12)
        Me.Label100.TabIndex = 106
        Me.Label100.Text = "子菜单宽度(&W)："
        '
        'is_menu_font_bold
        '
        Me.is_menu_font_bold.AutoSize = True
        Me.is_menu_font_bold.Location = New System.Drawing.Point(234, 91)
        Me.is_menu_font_bold.Name = "is_menu_font_bold"
        Me.is_menu_font_bold.Size = New System.Drawing.Size(72, 16)
        Me.is_menu_font_bold.TabIndex = 142
        Me.is_menu_font_bold.Text = "加粗(&B)"
        Me.is_menu_font_bold.UseVisualStyleBackColor = True
        '
        'is_menu_space_bg_height
        '
        Me.is_menu_space_bg_height.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.is_menu_space_bg_height.Location = New System.Drawing.Point(12, 62)
        Me.is_menu_space_bg_height.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.is_menu_space_bg_height.Name = "is_menu_space_bg_height"
        Me.is_menu_space_bg_height.Size = New System.Drawing.Size(71, 21)
        Me.is_menu_space_bg_height.TabIndex = 144
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(-87, 16)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(101, 12)
        Me.Label102.TabIndex = 147
        Me.Label102.Text = "空白处高度(&H)："
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(-87, 43)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(101, 12)
        Me.Label106.TabIndex = 145
        Me.Label106.Text = "空白处背景："
        '
        'is_menu_space_bg
        '
        Me.is_menu_space_bg.ButtonText = "选择图片(&S)"
        Me.is_menu_space_bg.FilenameValue = ""
        Me.is_menu_space_bg.Location = New System.Drawing.Point(12, 113)
        Me.is_menu_space_bg.Name = "is_menu_space_bg"
        Me.is_menu_space_bg.RelObjNamevalue = ""
        Me.is_menu_space_bg.Size = New System.Drawing.Size(219, 23)
        Me.is_menu_space_bg.TabIndex = 150
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(-87, 169)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(89, 12)
        Me.Label101.TabIndex = 123
        Me.Label101.Text = "边框宽度(&O)："
        '
        'is_menu_border_width
        '
        Me.is_menu_border_width.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.is_menu_border_width.Location = New System.Drawing.Point(12, 164)
        Me.is_menu_border_width.Name = "is_menu_border_width"
        Me.is_menu_border_width.Size = New System.Drawing.Size(71, 21)
        Me.is_menu_border_width.TabIndex = 124
        Me.is_menu_border_width.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'is_menu_border_color
        '
        Me.is_menu_border_color.ButtonText = "选择颜色(&S)"
        Me.is_menu_border_color.Location = New System.Drawing.Point(89, 165)
        Me.is_menu_border_color.Name = "is_menu_border_color"
        Me.is_menu_border_color.Size = New System.Drawing.Size(142, 23)
        Me.is_menu_border_color.TabIndex = 122
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(-87, 199)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(89, 12)
        Me.Label103.TabIndex = 108
        Me.Label103.Text = "功能菜单(&C)："
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(-87, 235)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(89, 12)
        Me.Label104.TabIndex = 150
        Me.Label104.Text = "提示字符(&T)："
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(-87, 270)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(89, 12)
        Me.Label105.TabIndex = 149
        Me.Label105.Text = "可能输入(&I)："
        '
        'is_menu_content
        '
        Me.is_menu_content.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.is_menu_content.Location = New System.Drawing.Point(12, 195)
        Me.is_menu_content.Multiline = True
        Me.is_menu_content.Name = "is_menu_content"
        Me.is_menu_content.Size = New System.Drawing.Size(534, 25)
        Me.is_menu_content.TabIndex = 110
        '
        'bt_menu_content_item
        '
        Me.bt_menu_content_item.Location = New System.Drawing.Point(551, 200)
        Me.bt_menu_content_item.Name = "bt_menu_content_item"
        Me.bt_menu_content_item.Size = New System.Drawing.Size(31, 21)
        Me.bt_menu_content_item.TabIndex = 104
        Me.bt_menu_content_item.Text = "…"
        '
        'item_bg_img
        '
        Me.item_bg_img.ButtonText = "选择图片(&S)"
        Me.item_bg_img.FilenameValue = ""
        Me.item_bg_img.Location = New System.Drawing.Point(30, 46)
        Me.item_bg_img.Name = "item_bg_img"
        Me.item_bg_img.RelObjNamevalue = ""
        Me.item_bg_img.Size = New System.Drawing.Size(263, 23)
        Me.item_bg_img.TabIndex = 138
        '
        'item_bg_color
        '
        Me.item_bg_color.ButtonText = "选择颜色(&S)"
        Me.item_bg_color.Location = New System.Drawing.Point(129, 18)
        Me.item_bg_color.Name = "item_bg_color"
        Me.item_bg_color.Size = New System.Drawing.Size(164, 23)
        Me.item_bg_color.TabIndex = 136
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(-111, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 12)
        Me.Label5.TabIndex = 135
        Me.Label5.Text = "背景颜色(&C)："
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(-111, 51)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(143, 12)
        Me.Label6.TabIndex = 134
        Me.Label6.Text = "背景图片(&I)："
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.item_select_bg_img)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.item_select_bg_color)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(-92, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(326, 75)
        Me.GroupBox1.TabIndex = 152
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "选中菜单"
        '
        'item_select_bg_img
        '
        Me.item_select_bg_img.ButtonText = "选择图片(&S)"
        Me.item_select_bg_img.FilenameValue = ""
        Me.item_select_bg_img.Location = New System.Drawing.Point(61, 46)
        Me.item_select_bg_img.Name = "item_select_bg_img"
        Me.item_select_bg_img.RelObjNamevalue = ""
        Me.item_select_bg_img.Size = New System.Drawing.Size(263, 23)
        Me.item_select_bg_img.TabIndex = 136
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(-81, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(143, 12)
        Me.Label1.TabIndex = 133
        Me.Label1.Text = "背景图片(&I)："
        '
        'item_select_bg_color
        '
        Me.item_select_bg_color.ButtonText = "选择颜色(&S)"
        Me.item_select_bg_color.Location = New System.Drawing.Point(129, 18)
        Me.item_select_bg_color.Name = "item_select_bg_color"
        Me.item_select_bg_color.Size = New System.Drawing.Size(164, 23)
        Me.item_select_bg_color.TabIndex = 134
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(-81, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 12)
        Me.Label2.TabIndex = 131
        Me.Label2.Text = "背景颜色(&C)："
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.is_menu_height)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.is_menu_width)
        Me.GroupBox2.Controls.Add(Me.Label74)
        Me.GroupBox2.Location = New System.Drawing.Point(150, 89)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(95, 82)
        Me.GroupBox2.TabIndex = 152
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "尺寸"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.line_height)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label102)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.is_menu_space_bg_height)
        Me.GroupBox3.Controls.Add(Me.Label102)
        Me.GroupBox3.Controls.Add(Me.Label106)
        Me.GroupBox3.Controls.Add(Me.is_menu_space_bg_color)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.is_menu_space_bg)
        Me.GroupBox3.Controls.Add(Me.is_menu_border_color)
        Me.GroupBox3.Controls.Add(Me.Label101)
        Me.GroupBox3.Controls.Add(Me.is_menu_border_width)
        Me.GroupBox3.Controls.Add(Me.Label99)
        Me.GroupBox3.Controls.Add(Me.is_menu_bg)
        Me.GroupBox3.Controls.Add(Me.Label118)
        Me.GroupBox3.Controls.Add(Me.is_menu_bg_color)
        Me.GroupBox3.Location = New System.Drawing.Point(150, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(249, 184)
        Me.GroupBox3.TabIndex = 152
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "背景"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.item_bg_img)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.is_menu_color)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.is_menu_text_align)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.is_menu_font_bold)
        Me.GroupBox4.Controls.Add(Me.is_menu_font_size)
        Me.GroupBox4.Controls.Add(Me.item_bg_color)
        Me.GroupBox4.Controls.Add(Me.Label44)
        Me.GroupBox4.Location = New System.Drawing.Point(4, 172)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(315, 150)
        Me.GroupBox4.TabIndex = 153
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "内容："
        '
        'line_height
        '
        Me.line_height.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.line_height.Location = New System.Drawing.Point(12, 139)
        Me.line_height.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.line_height.Name = "line_height"
        Me.line_height.Size = New System.Drawing.Size(71, 21)
        Me.line_height.TabIndex = 154
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(-93, 124)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 12)
        Me.Label3.TabIndex = 153
        Me.Label3.Text = "行高(&H)："
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(-87, 94)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 12)
        Me.Label4.TabIndex = 151
        Me.Label4.Text = "空白处背景："
        '
        'is_menu_space_bg_color
        '
        Me.is_menu_space_bg_color.ButtonText = "选择颜色(&S)"
        Me.is_menu_space_bg_color.Location = New System.Drawing.Point(53, 90)
        Me.is_menu_space_bg_color.Name = "is_menu_space_bg_color"
        Me.is_menu_space_bg_color.Size = New System.Drawing.Size(178, 23)
        Me.is_menu_space_bg_color.TabIndex = 148
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(-87, 95)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(101, 12)
        Me.Label7.TabIndex = 152
        Me.Label7.Text = "空白处颜色："
        '
        'dlg_Special_effects_组合框
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(404, 324)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlg_Special_effects_组合框"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "组合框特效设计"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.is_menu_width, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.is_menu_font_size, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.is_menu_space_bg_height, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.is_menu_border_width, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.line_height, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Public WithEvents Label74 As System.Windows.Forms.Label
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents is_menu_height As System.Windows.Forms.TextBox
    Public WithEvents Label118 As System.Windows.Forms.Label
    Public WithEvents is_menu_width As System.Windows.Forms.NumericUpDown
    Public WithEvents Label99 As System.Windows.Forms.Label
    Public WithEvents is_menu_bg As welvidor.uc_img_select
    Public WithEvents is_menu_bg_color As welvidor.uc_select_color
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents is_menu_text_align As System.Windows.Forms.ComboBox
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents is_menu_font_size As System.Windows.Forms.NumericUpDown
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents is_menu_color As welvidor.uc_select_color
    Public WithEvents Label100 As System.Windows.Forms.Label
    Public WithEvents is_menu_font_bold As System.Windows.Forms.CheckBox
    Public WithEvents is_menu_space_bg_height As System.Windows.Forms.NumericUpDown
    Public WithEvents Label102 As System.Windows.Forms.Label
    Public WithEvents Label106 As System.Windows.Forms.Label
    Public WithEvents is_menu_space_bg As welvidor.uc_img_select
    Public WithEvents Label101 As System.Windows.Forms.Label
    Public WithEvents is_menu_border_width As System.Windows.Forms.NumericUpDown
    Public WithEvents is_menu_border_color As welvidor.uc_select_color
    Public WithEvents Label103 As System.Windows.Forms.Label
    Public WithEvents Label104 As System.Windows.Forms.Label
    Public WithEvents Label105 As System.Windows.Forms.Label
    Public WithEvents is_menu_content As System.Windows.Forms.TextBox
    Public WithEvents bt_menu_content_item As System.Windows.Forms.Button
    Public WithEvents item_bg_img As welvidor.uc_img_select
    Public WithEvents item_bg_color As welvidor.uc_select_color
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents item_select_bg_img As welvidor.uc_img_select
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents item_select_bg_color As welvidor.uc_select_color
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Public WithEvents line_height As System.Windows.Forms.NumericUpDown
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents is_menu_space_bg_color As welvidor.uc_select_color
    Public WithEvents Label7 As System.Windows.Forms.Label

End Class
