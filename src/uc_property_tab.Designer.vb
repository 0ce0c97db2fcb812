<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_property_tab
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
        Me.is_html_tab_caption_pre_height = New System.Windows.Forms.NumericUpDown
        Me.Label139 = New System.Windows.Forms.Label
        Me.is_html_tab_caption_last_bg_color = New welvidor.uc_select_color
        Me.Label135 = New System.Windows.Forms.Label
        Me.is_html_tab_captions_position = New System.Windows.Forms.ComboBox
        Me.is_html_tab_caption_last_bg = New welvidor.uc_img_select
        Me.Label98 = New System.Windows.Forms.Label
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.is_html_tab_content_bg_color = New welvidor.uc_select_color
        Me.Label33 = New System.Windows.Forms.Label
        Me.is_html_tab_content_bg = New welvidor.uc_img_select
        Me.Label96 = New System.Windows.Forms.Label
        Me.is_html_tab_content_margin_top = New System.Windows.Forms.NumericUpDown
        Me.is_html_tab_content_margin_left = New System.Windows.Forms.NumericUpDown
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.is_html_tab_caption_height = New System.Windows.Forms.NumericUpDown
        Me.is_html_tab_caption_padding_up = New System.Windows.Forms.NumericUpDown
        Me.Label85 = New System.Windows.Forms.Label
        Me.is_html_tab_caption_width = New System.Windows.Forms.NumericUpDown
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.is_html_tab_content_have = New System.Windows.Forms.CheckBox
        Me.Button20 = New System.Windows.Forms.Button
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.is_html_tab_caption_space_height = New System.Windows.Forms.NumericUpDown
        Me.Label141 = New System.Windows.Forms.Label
        Me.is_html_tab_caption_space_bg_color = New welvidor.uc_select_color
        Me.Label134 = New System.Windows.Forms.Label
        Me.is_html_tab_caption_space_width = New System.Windows.Forms.NumericUpDown
        Me.Label87 = New System.Windows.Forms.Label
        Me.is_html_tab_caption_space_bg = New welvidor.uc_img_select
        Me.Label34 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.is_html_tab_caption_not_selected_bg_color = New welvidor.uc_select_color
        Me.Label130 = New System.Windows.Forms.Label
        Me.is_html_tab_caption_not_selected_bg_img = New welvidor.uc_img_select
        Me.is_html_tab_caption_not_selected_font_size = New System.Windows.Forms.NumericUpDown
        Me.Label35 = New System.Windows.Forms.Label
        Me.is_html_tab_caption_not_selected_font_color = New welvidor.uc_select_color
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.is_html_tab_caption_not_selected_font_bold = New System.Windows.Forms.CheckBox
        Me.Label131 = New System.Windows.Forms.Label
        Me.is_html_tab_caption_pre_width = New System.Windows.Forms.NumericUpDown
        Me.Label89 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.is_html_tab_captions_total_width = New System.Windows.Forms.NumericUpDown
        Me.Label137 = New System.Windows.Forms.Label
        Me.is_html_tab_caption_bg_color = New welvidor.uc_select_color
        Me.Label133 = New System.Windows.Forms.Label
        Me.is_html_tab_caption_bg = New welvidor.uc_img_select
        Me.Label91 = New System.Windows.Forms.Label
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.is_html_tab_caption_selected_bg_color = New welvidor.uc_select_color
        Me.Label132 = New System.Windows.Forms.Label
        Me.is_html_tab_caption_selected_bg_img = New welvidor.uc_img_select
        Me.is_html_tab_caption_selected_font_size = New System.Windows.Forms.NumericUpDown
        Me.Label81 = New System.Windows.Forms.Label
        Me.is_html_tab_caption_selected_font_bold = New System.Windows.Forms.CheckBox
        Me.is_html_tab_caption_selected_font_color = New welvidor.uc_select_color
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.is_html_tab = New System.Windows.Forms.CheckBox
        Me.is_html_tab_bg = New welvidor.uc_img_select
        Me.Label90 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.is_html_tab_caption_last_content = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.is_html_tab_caption_last_align = New System.Windows.Forms.ComboBox
        CType(Me.is_html_tab_caption_pre_height, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        CType(Me.is_html_tab_content_margin_top, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.is_html_tab_content_margin_left, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        CType(Me.is_html_tab_caption_height, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.is_html_tab_caption_padding_up, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.is_html_tab_caption_width, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        CType(Me.is_html_tab_caption_space_height, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.is_html_tab_caption_space_width, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.is_html_tab_caption_not_selected_font_size, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.is_html_tab_caption_pre_width, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.is_html_tab_captions_total_width, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        CType(Me.is_html_tab_caption_selected_font_size, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'is_html_tab_caption_pre_height
        '
        Me.is_html_tab_caption_pre_height.BackColor = System.Drawing.Color.LightSteelBlue
        Me.is_html_tab_caption_pre_height.Location = New System.Drawing.Point(300, 82)
        Me.is_html_tab_caption_pre_height.Name = "is_html_tab_caption_pre_height"
        Me.is_html_tab_caption_pre_height.Size = New System.Drawing.Size(50, 21)
        Me.is_html_tab_caption_pre_height.TabIndex = 123
        Me.is_html_tab_caption_pre_height.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(185, 86)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(113, 12)
        Me.Label139.TabIndex = 122
        Me.Label139.Text = "首选项选择时的高度"
        '
        'is_html_tab_caption_last_bg_color
        '
        Me.is_html_tab_caption_last_bg_color.BackColor = System.Drawing.Color.Transparent
        Me.is_html_tab_caption_last_bg_color.Location = New System.Drawing.Point(75, 73)
        Me.is_html_tab_caption_last_bg_color.Name = "is_html_tab_caption_last_bg_color"
        Me.is_html_tab_caption_last_bg_color.Size = New System.Drawing.Size(171, 21)
        Me.is_html_tab_caption_last_bg_color.TabIndex = 37
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(5, 77)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(65, 12)
        Me.Label135.TabIndex = 36
        Me.Label135.Text = "背景颜色:"
        '
        'is_html_tab_captions_position
        '
        Me.is_html_tab_captions_position.Items.AddRange(New Object() {"上", "下"})
        Me.is_html_tab_captions_position.Location = New System.Drawing.Point(92, 82)
        Me.is_html_tab_captions_position.Name = "is_html_tab_captions_position"
        Me.is_html_tab_captions_position.Size = New System.Drawing.Size(84, 20)
        Me.is_html_tab_captions_position.TabIndex = 86
        '
        'is_html_tab_caption_last_bg
        '
        Me.is_html_tab_caption_last_bg.BackColor = System.Drawing.Color.Transparent
        Me.is_html_tab_caption_last_bg.Location = New System.Drawing.Point(75, 97)
        Me.is_html_tab_caption_last_bg.Name = "is_html_tab_caption_last_bg"
        Me.is_html_tab_caption_last_bg.Size = New System.Drawing.Size(286, 21)
        Me.is_html_tab_caption_last_bg.TabIndex = 35
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(5, 101)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(65, 12)
        Me.Label98.TabIndex = 34
        Me.Label98.Text = "背景图片:"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.is_html_tab_content_bg_color)
        Me.GroupBox17.Controls.Add(Me.Label33)
        Me.GroupBox17.Controls.Add(Me.is_html_tab_content_bg)
        Me.GroupBox17.Controls.Add(Me.Label96)
        Me.GroupBox17.Controls.Add(Me.is_html_tab_content_margin_top)
        Me.GroupBox17.Controls.Add(Me.is_html_tab_content_margin_left)
        Me.GroupBox17.Controls.Add(Me.Label95)
        Me.GroupBox17.Controls.Add(Me.Label93)
        Me.GroupBox17.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox17.Location = New System.Drawing.Point(14, 1158)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(368, 127)
        Me.GroupBox17.TabIndex = 80
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "内容"
        '
        'is_html_tab_content_bg_color
        '
        Me.is_html_tab_content_bg_color.BackColor = System.Drawing.Color.Transparent
        Me.is_html_tab_content_bg_color.Location = New System.Drawing.Point(67, 72)
        Me.is_html_tab_content_bg_color.Name = "is_html_tab_content_bg_color"
        Me.is_html_tab_content_bg_color.Size = New System.Drawing.Size(171, 21)
        Me.is_html_tab_content_bg_color.TabIndex = 37
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(5, 75)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(65, 12)
        Me.Label33.TabIndex = 36
        Me.Label33.Text = "背景颜色:"
        '
        'is_html_tab_content_bg
        '
        Me.is_html_tab_content_bg.BackColor = System.Drawing.Color.Transparent
        Me.is_html_tab_content_bg.Location = New System.Drawing.Point(67, 96)
        Me.is_html_tab_content_bg.Name = "is_html_tab_content_bg"
        Me.is_html_tab_content_bg.Size = New System.Drawing.Size(293, 21)
        Me.is_html_tab_content_bg.TabIndex = 35
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(5, 101)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(65, 12)
        Me.Label96.TabIndex = 34
        Me.Label96.Text = "背景图片:"
        '
        'is_html_tab_content_margin_top
        '
        Me.is_html_tab_content_margin_top.BackColor = System.Drawing.Color.LightSteelBlue
        Me.is_html_tab_content_margin_top.Location = New System.Drawing.Point(67, 42)
        Me.is_html_tab_content_margin_top.Minimum = New Decimal(New Integer() {200, 0, 0, -2147483648})
        Me.is_html_tab_content_margin_top.Name = "is_html_tab_content_margin_top"
        Me.is_html_tab_content_margin_top.Size = New System.Drawing.Size(50, 21)
        Me.is_html_tab_content_margin_top.TabIndex = 33
        '
        'is_html_tab_content_margin_left
        '
        Me.is_html_tab_content_margin_left.BackColor = System.Drawing.Color.LightSteelBlue
        Me.is_html_tab_content_margin_left.Location = New System.Drawing.Point(67, 16)
        Me.is_html_tab_content_margin_left.Minimum = New Decimal(New Integer() {200, 0, 0, -2147483648})
        Me.is_html_tab_content_margin_left.Name = "is_html_tab_content_margin_left"
        Me.is_html_tab_content_margin_left.Size = New System.Drawing.Size(50, 21)
        Me.is_html_tab_content_margin_left.TabIndex = 28
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(3, 20)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(57, 12)
        Me.Label95.TabIndex = 27
        Me.Label95.Text = "相对间距:"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(5, 46)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(41, 12)
        Me.Label93.TabIndex = 31
        Me.Label93.Text = "高度:"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.is_html_tab_caption_height)
        Me.GroupBox16.Controls.Add(Me.is_html_tab_caption_padding_up)
        Me.GroupBox16.Controls.Add(Me.Label85)
        Me.GroupBox16.Controls.Add(Me.is_html_tab_caption_width)
        Me.GroupBox16.Controls.Add(Me.Label78)
        Me.GroupBox16.Controls.Add(Me.Label83)
        Me.GroupBox16.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox16.Location = New System.Drawing.Point(12, 10)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(368, 66)
        Me.GroupBox16.TabIndex = 79
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "标签"
        '
        'is_html_tab_caption_height
        '
        Me.is_html_tab_caption_height.BackColor = System.Drawing.Color.LightSteelBlue
        Me.is_html_tab_caption_height.Location = New System.Drawing.Point(201, 15)
        Me.is_html_tab_caption_height.Name = "is_html_tab_caption_height"
        Me.is_html_tab_caption_height.Size = New System.Drawing.Size(50, 21)
        Me.is_html_tab_caption_height.TabIndex = 26
        Me.is_html_tab_caption_height.Value = New Decimal(New Integer() {24, 0, 0, 0})
        '
        'is_html_tab_caption_padding_up
        '
        Me.is_html_tab_caption_padding_up.BackColor = System.Drawing.Color.LightSteelBlue
        Me.is_html_tab_caption_padding_up.Location = New System.Drawing.Point(87, 16)
        Me.is_html_tab_caption_padding_up.Name = "is_html_tab_caption_padding_up"
        Me.is_html_tab_caption_padding_up.Size = New System.Drawing.Size(36, 21)
        Me.is_html_tab_caption_padding_up.TabIndex = 30
        Me.is_html_tab_caption_padding_up.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(140, 18)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(53, 12)
        Me.Label85.TabIndex = 25
        Me.Label85.Text = "整体高度"
        '
        'is_html_tab_caption_width
        '
        Me.is_html_tab_caption_width.BackColor = System.Drawing.Color.LightSteelBlue
        Me.is_html_tab_caption_width.Location = New System.Drawing.Point(201, 39)
        Me.is_html_tab_caption_width.Name = "is_html_tab_caption_width"
        Me.is_html_tab_caption_width.Size = New System.Drawing.Size(50, 21)
        Me.is_html_tab_caption_width.TabIndex = 26
        Me.is_html_tab_caption_width.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(126, 43)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(65, 12)
        Me.Label78.TabIndex = 25
        Me.Label78.Text = "标签宽度限制"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(7, 18)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(77, 12)
        Me.Label83.TabIndex = 13
        Me.Label83.Text = "标签上端空隙:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.is_html_tab_content_have)
        Me.GroupBox1.Controls.Add(Me.Button20)
        Me.GroupBox1.Controls.Add(Me.GroupBox14)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox13)
        Me.GroupBox1.Controls.Add(Me.GroupBox15)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox1.Location = New System.Drawing.Point(14, 140)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(387, 501)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tab(选项卡)标签样式"
        '
        'is_html_tab_content_have
        '
        Me.is_html_tab_content_have.AutoSize = True
        Me.is_html_tab_content_have.Location = New System.Drawing.Point(14, 257)
        Me.is_html_tab_content_have.Name = "is_html_tab_content_have"
        Me.is_html_tab_content_have.Size = New System.Drawing.Size(72, 16)
        Me.is_html_tab_content_have.TabIndex = 1
        Me.is_html_tab_content_have.Text = "是否存在"
        '
        'Button20
        '
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button20.Location = New System.Drawing.Point(328, 473)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(46, 23)
        Me.Button20.TabIndex = 0
        Me.Button20.Text = "复制"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.is_html_tab_caption_space_height)
        Me.GroupBox14.Controls.Add(Me.Label141)
        Me.GroupBox14.Controls.Add(Me.is_html_tab_caption_space_bg_color)
        Me.GroupBox14.Controls.Add(Me.Label134)
        Me.GroupBox14.Controls.Add(Me.is_html_tab_caption_space_width)
        Me.GroupBox14.Controls.Add(Me.Label87)
        Me.GroupBox14.Controls.Add(Me.is_html_tab_caption_space_bg)
        Me.GroupBox14.Controls.Add(Me.Label34)
        Me.GroupBox14.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox14.Location = New System.Drawing.Point(14, 373)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(360, 94)
        Me.GroupBox14.TabIndex = 80
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Tab(选项卡)标签间空隙"
        '
        'is_html_tab_caption_space_height
        '
        Me.is_html_tab_caption_space_height.BackColor = System.Drawing.Color.LightSteelBlue
        Me.is_html_tab_caption_space_height.Location = New System.Drawing.Point(260, 39)
        Me.is_html_tab_caption_space_height.Name = "is_html_tab_caption_space_height"
        Me.is_html_tab_caption_space_height.Size = New System.Drawing.Size(50, 21)
        Me.is_html_tab_caption_space_height.TabIndex = 130
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(232, 43)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(29, 12)
        Me.Label141.TabIndex = 129
        Me.Label141.Text = "高度"
        '
        'is_html_tab_caption_space_bg_color
        '
        Me.is_html_tab_caption_space_bg_color.BackColor = System.Drawing.Color.Transparent
        Me.is_html_tab_caption_space_bg_color.Location = New System.Drawing.Point(75, 40)
        Me.is_html_tab_caption_space_bg_color.Name = "is_html_tab_caption_space_bg_color"
        Me.is_html_tab_caption_space_bg_color.Size = New System.Drawing.Size(150, 21)
        Me.is_html_tab_caption_space_bg_color.TabIndex = 37
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(5, 44)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(65, 12)
        Me.Label134.TabIndex = 36
        Me.Label134.Text = "背景颜色:"
        '
        'is_html_tab_caption_space_width
        '
        Me.is_html_tab_caption_space_width.BackColor = System.Drawing.Color.LightSteelBlue
        Me.is_html_tab_caption_space_width.Location = New System.Drawing.Point(182, 14)
        Me.is_html_tab_caption_space_width.Name = "is_html_tab_caption_space_width"
        Me.is_html_tab_caption_space_width.Size = New System.Drawing.Size(50, 21)
        Me.is_html_tab_caption_space_width.TabIndex = 26
        Me.is_html_tab_caption_space_width.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(134, 19)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(29, 12)
        Me.Label87.TabIndex = 25
        Me.Label87.Text = "宽度"
        '
        'is_html_tab_caption_space_bg
        '
        Me.is_html_tab_caption_space_bg.BackColor = System.Drawing.Color.Transparent
        Me.is_html_tab_caption_space_bg.Location = New System.Drawing.Point(75, 64)
        Me.is_html_tab_caption_space_bg.Name = "is_html_tab_caption_space_bg"
        Me.is_html_tab_caption_space_bg.Size = New System.Drawing.Size(235, 21)
        Me.is_html_tab_caption_space_bg.TabIndex = 35
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(5, 68)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(65, 12)
        Me.Label34.TabIndex = 34
        Me.Label34.Text = "背景图片:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.is_html_tab_caption_not_selected_bg_color)
        Me.GroupBox3.Controls.Add(Me.Label130)
        Me.GroupBox3.Controls.Add(Me.is_html_tab_caption_not_selected_bg_img)
        Me.GroupBox3.Controls.Add(Me.is_html_tab_caption_not_selected_font_size)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.is_html_tab_caption_not_selected_font_color)
        Me.GroupBox3.Controls.Add(Me.Label74)
        Me.GroupBox3.Controls.Add(Me.Label75)
        Me.GroupBox3.Controls.Add(Me.is_html_tab_caption_not_selected_font_bold)
        Me.GroupBox3.Controls.Add(Me.Label131)
        Me.GroupBox3.Controls.Add(Me.is_html_tab_caption_pre_width)
        Me.GroupBox3.Controls.Add(Me.Label89)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox3.Location = New System.Drawing.Point(14, 161)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(364, 110)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Tab(选项卡)标签样式(未选)"
        '
        'is_html_tab_caption_not_selected_bg_color
        '
        Me.is_html_tab_caption_not_selected_bg_color.BackColor = System.Drawing.Color.Transparent
        Me.is_html_tab_caption_not_selected_bg_color.Location = New System.Drawing.Point(75, 15)
        Me.is_html_tab_caption_not_selected_bg_color.Name = "is_html_tab_caption_not_selected_bg_color"
        Me.is_html_tab_caption_not_selected_bg_color.Size = New System.Drawing.Size(171, 21)
        Me.is_html_tab_caption_not_selected_bg_color.TabIndex = 37
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(5, 19)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(65, 12)
        Me.Label130.TabIndex = 36
        Me.Label130.Text = "背景颜色:"
        '
        'is_html_tab_caption_not_selected_bg_img
        '
        Me.is_html_tab_caption_not_selected_bg_img.BackColor = System.Drawing.Color.Transparent
        Me.is_html_tab_caption_not_selected_bg_img.Location = New System.Drawing.Point(75, 39)
        Me.is_html_tab_caption_not_selected_bg_img.Name = "is_html_tab_caption_not_selected_bg_img"
        Me.is_html_tab_caption_not_selected_bg_img.Size = New System.Drawing.Size(286, 21)
        Me.is_html_tab_caption_not_selected_bg_img.TabIndex = 35
        '
        'is_html_tab_caption_not_selected_font_size
        '
        Me.is_html_tab_caption_not_selected_font_size.BackColor = System.Drawing.Color.LightSteelBlue
        Me.is_html_tab_caption_not_selected_font_size.Location = New System.Drawing.Point(75, 86)
        Me.is_html_tab_caption_not_selected_font_size.Name = "is_html_tab_caption_not_selected_font_size"
        Me.is_html_tab_caption_not_selected_font_size.Size = New System.Drawing.Size(48, 21)
        Me.is_html_tab_caption_not_selected_font_size.TabIndex = 28
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(5, 43)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(65, 12)
        Me.Label35.TabIndex = 34
        Me.Label35.Text = "背景图片:"
        '
        'is_html_tab_caption_not_selected_font_color
        '
        Me.is_html_tab_caption_not_selected_font_color.BackColor = System.Drawing.Color.Transparent
        Me.is_html_tab_caption_not_selected_font_color.Location = New System.Drawing.Point(150, 62)
        Me.is_html_tab_caption_not_selected_font_color.Name = "is_html_tab_caption_not_selected_font_color"
        Me.is_html_tab_caption_not_selected_font_color.Size = New System.Drawing.Size(171, 21)
        Me.is_html_tab_caption_not_selected_font_color.TabIndex = 37
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(5, 67)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(77, 12)
        Me.Label74.TabIndex = 36
        Me.Label74.Text = "文字默认样式:"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(5, 91)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(65, 12)
        Me.Label75.TabIndex = 30
        Me.Label75.Text = "标签文字:"
        '
        'is_html_tab_caption_not_selected_font_bold
        '
        Me.is_html_tab_caption_not_selected_font_bold.AutoSize = True
        Me.is_html_tab_caption_not_selected_font_bold.Location = New System.Drawing.Point(83, 65)
        Me.is_html_tab_caption_not_selected_font_bold.Name = "is_html_tab_caption_not_selected_font_bold"
        Me.is_html_tab_caption_not_selected_font_bold.Size = New System.Drawing.Size(60, 16)
        Me.is_html_tab_caption_not_selected_font_bold.TabIndex = 1
        Me.is_html_tab_caption_not_selected_font_bold.Text = "是否粗体"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(130, 90)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(17, 12)
        Me.Label131.TabIndex = 25
        Me.Label131.Text = "px"
        '
        'is_html_tab_caption_pre_width
        '
        Me.is_html_tab_caption_pre_width.BackColor = System.Drawing.Color.LightSteelBlue
        Me.is_html_tab_caption_pre_width.Location = New System.Drawing.Point(262, 86)
        Me.is_html_tab_caption_pre_width.Name = "is_html_tab_caption_pre_width"
        Me.is_html_tab_caption_pre_width.Size = New System.Drawing.Size(50, 21)
        Me.is_html_tab_caption_pre_width.TabIndex = 126
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(155, 90)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(101, 12)
        Me.Label89.TabIndex = 125
        Me.Label89.Text = "选项卡的默认宽度"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.is_html_tab_captions_total_width)
        Me.GroupBox13.Controls.Add(Me.Label137)
        Me.GroupBox13.Controls.Add(Me.is_html_tab_caption_bg_color)
        Me.GroupBox13.Controls.Add(Me.Label133)
        Me.GroupBox13.Controls.Add(Me.is_html_tab_caption_bg)
        Me.GroupBox13.Controls.Add(Me.Label91)
        Me.GroupBox13.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox13.Location = New System.Drawing.Point(14, 276)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(365, 91)
        Me.GroupBox13.TabIndex = 80
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "选项卡标题栏"
        '
        'is_html_tab_captions_total_width
        '
        Me.is_html_tab_captions_total_width.BackColor = System.Drawing.Color.LightSteelBlue
        Me.is_html_tab_captions_total_width.Location = New System.Drawing.Point(87, 14)
        Me.is_html_tab_captions_total_width.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.is_html_tab_captions_total_width.Name = "is_html_tab_captions_total_width"
        Me.is_html_tab_captions_total_width.Size = New System.Drawing.Size(50, 21)
        Me.is_html_tab_captions_total_width.TabIndex = 26
        Me.is_html_tab_captions_total_width.Value = New Decimal(New Integer() {320, 0, 0, 0})
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(4, 18)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(77, 12)
        Me.Label137.TabIndex = 25
        Me.Label137.Text = "Tab标题栏宽:"
        '
        'is_html_tab_caption_bg_color
        '
        Me.is_html_tab_caption_bg_color.BackColor = System.Drawing.Color.Transparent
        Me.is_html_tab_caption_bg_color.Location = New System.Drawing.Point(77, 39)
        Me.is_html_tab_caption_bg_color.Name = "is_html_tab_caption_bg_color"
        Me.is_html_tab_caption_bg_color.Size = New System.Drawing.Size(171, 21)
        Me.is_html_tab_caption_bg_color.TabIndex = 37
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(7, 43)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(65, 12)
        Me.Label133.TabIndex = 36
        Me.Label133.Text = "背景颜色:"
        '
        'is_html_tab_caption_bg
        '
        Me.is_html_tab_caption_bg.BackColor = System.Drawing.Color.Transparent
        Me.is_html_tab_caption_bg.Location = New System.Drawing.Point(77, 63)
        Me.is_html_tab_caption_bg.Name = "is_html_tab_caption_bg"
        Me.is_html_tab_caption_bg.Size = New System.Drawing.Size(276, 21)
        Me.is_html_tab_caption_bg.TabIndex = 35
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(7, 65)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(65, 12)
        Me.Label91.TabIndex = 34
        Me.Label91.Text = "背景图片:"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.is_html_tab_caption_selected_bg_color)
        Me.GroupBox15.Controls.Add(Me.Label132)
        Me.GroupBox15.Controls.Add(Me.is_html_tab_caption_selected_bg_img)
        Me.GroupBox15.Controls.Add(Me.is_html_tab_caption_selected_font_size)
        Me.GroupBox15.Controls.Add(Me.Label81)
        Me.GroupBox15.Controls.Add(Me.is_html_tab_caption_selected_font_bold)
        Me.GroupBox15.Controls.Add(Me.is_html_tab_caption_selected_font_color)
        Me.GroupBox15.Controls.Add(Me.Label79)
        Me.GroupBox15.Controls.Add(Me.Label76)
        Me.GroupBox15.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox15.Location = New System.Drawing.Point(13, 43)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(364, 110)
        Me.GroupBox15.TabIndex = 0
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Tab(选项卡)标签样式(已选择)"
        '
        'is_html_tab_caption_selected_bg_color
        '
        Me.is_html_tab_caption_selected_bg_color.BackColor = System.Drawing.Color.Transparent
        Me.is_html_tab_caption_selected_bg_color.Location = New System.Drawing.Point(75, 15)
        Me.is_html_tab_caption_selected_bg_color.Name = "is_html_tab_caption_selected_bg_color"
        Me.is_html_tab_caption_selected_bg_color.Size = New System.Drawing.Size(171, 21)
        Me.is_html_tab_caption_selected_bg_color.TabIndex = 37
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(5, 19)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(65, 12)
        Me.Label132.TabIndex = 36
        Me.Label132.Text = "背景颜色:"
        '
        'is_html_tab_caption_selected_bg_img
        '
        Me.is_html_tab_caption_selected_bg_img.BackColor = System.Drawing.Color.Transparent
        Me.is_html_tab_caption_selected_bg_img.Location = New System.Drawing.Point(75, 39)
        Me.is_html_tab_caption_selected_bg_img.Name = "is_html_tab_caption_selected_bg_img"
        Me.is_html_tab_caption_selected_bg_img.Size = New System.Drawing.Size(286, 21)
        Me.is_html_tab_caption_selected_bg_img.TabIndex = 35
        '
        'is_html_tab_caption_selected_font_size
        '
        Me.is_html_tab_caption_selected_font_size.BackColor = System.Drawing.Color.LightSteelBlue
        Me.is_html_tab_caption_selected_font_size.Location = New System.Drawing.Point(75, 86)
        Me.is_html_tab_caption_selected_font_size.Name = "is_html_tab_caption_selected_font_size"
        Me.is_html_tab_caption_selected_font_size.Size = New System.Drawing.Size(50, 21)
        Me.is_html_tab_caption_selected_font_size.TabIndex = 28
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(5, 43)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(65, 12)
        Me.Label81.TabIndex = 34
        Me.Label81.Text = "背景图片:"
        '
        'is_html_tab_caption_selected_font_bold
        '
        Me.is_html_tab_caption_selected_font_bold.AutoSize = True
        Me.is_html_tab_caption_selected_font_bold.Location = New System.Drawing.Point(83, 65)
        Me.is_html_tab_caption_selected_font_bold.Name = "is_html_tab_caption_selected_font_bold"
        Me.is_html_tab_caption_selected_font_bold.Size = New System.Drawing.Size(60, 16)
        Me.is_html_tab_caption_selected_font_bold.TabIndex = 1
        Me.is_html_tab_caption_selected_font_bold.Text = "是否粗体"
        '
        'is_html_tab_caption_selected_font_color
        '
        Me.is_html_tab_caption_selected_font_color.BackColor = System.Drawing.Color.Transparent
        Me.is_html_tab_caption_selected_font_color.Location = New System.Drawing.Point(150, 63)
        Me.is_html_tab_caption_selected_font_color.Name = "is_html_tab_caption_selected_font_color"
        Me.is_html_tab_caption_selected_font_color.Size = New System.Drawing.Size(171, 21)
        Me.is_html_tab_caption_selected_font_color.TabIndex = 37
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(5, 67)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(77, 12)
        Me.Label79.TabIndex = 36
        Me.Label79.Text = "文字默认样式:"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(5, 91)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(65, 12)
        Me.Label76.TabIndex = 30
        Me.Label76.Text = "标签文字:"
        '
        'is_html_tab
        '
        Me.is_html_tab.AutoSize = True
        Me.is_html_tab.Location = New System.Drawing.Point(14, 84)
        Me.is_html_tab.Name = "is_html_tab"
        Me.is_html_tab.Size = New System.Drawing.Size(72, 16)
        Me.is_html_tab.TabIndex = 1
        Me.is_html_tab.Text = "是否存在"
        '
        'is_html_tab_bg
        '
        Me.is_html_tab_bg.Location = New System.Drawing.Point(84, 650)
        Me.is_html_tab_bg.Name = "is_html_tab_bg"
        Me.is_html_tab_bg.Size = New System.Drawing.Size(317, 21)
        Me.is_html_tab_bg.TabIndex = 70
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(6, 654)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(77, 12)
        Me.Label90.TabIndex = 69
        Me.Label90.Text = "背景图片：　:"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 100
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.ReshowDelay = 20
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(336, 118)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(64, 23)
        Me.Button1.TabIndex = 74
        Me.Button1.Text = "同步数据"
        Me.ToolTip1.SetToolTip(Me.Button1, "将所有数据同步到其他版面中")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 674)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 12)
        Me.Label1.TabIndex = 76
        Me.Label1.Text = "最后一栏:"
        '
        'is_html_tab_caption_last_content
        '
        Me.is_html_tab_caption_last_content.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.is_html_tab_caption_last_content.Location = New System.Drawing.Point(14, 882)
        Me.is_html_tab_caption_last_content.Multiline = True
        Me.is_html_tab_caption_last_content.Name = "is_html_tab_caption_last_content"
        Me.is_html_tab_caption_last_content.Size = New System.Drawing.Size(387, 269)
        Me.is_html_tab_caption_last_content.TabIndex = 77
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(16, 851)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(385, 23)
        Me.Button2.TabIndex = 78
        Me.Button2.Text = "点击模板"
        Me.ToolTip1.SetToolTip(Me.Button2, "generate contentd.htm code")
        Me.Button2.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.is_html_tab_caption_last_bg_color)
        Me.GroupBox2.Controls.Add(Me.is_html_tab_caption_last_align)
        Me.GroupBox2.Controls.Add(Me.Label135)
        Me.GroupBox2.Controls.Add(Me.is_html_tab_caption_last_bg)
        Me.GroupBox2.Controls.Add(Me.Label98)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox2.Location = New System.Drawing.Point(14, 709)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(387, 128)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "最后一个 Tab(选项卡)标签样式"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 12)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "对齐方式:"
        '
        'is_html_tab_caption_last_align
        '
        Me.is_html_tab_caption_last_align.Items.AddRange(New Object() {"left", "center", "right"})
        Me.is_html_tab_caption_last_align.Location = New System.Drawing.Point(75, 46)
        Me.is_html_tab_caption_last_align.Name = "is_html_tab_caption_last_align"
        Me.is_html_tab_caption_last_align.Size = New System.Drawing.Size(89, 20)
        Me.is_html_tab_caption_last_align.TabIndex = 35
        '
        'uc_property_tab
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.is_html_tab_caption_last_content)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.is_html_tab_bg)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox16)
        Me.Controls.Add(Me.is_html_tab)
        Me.Controls.Add(Me.is_html_tab_captions_position)
        Me.Controls.Add(Me.Label139)
        Me.Controls.Add(Me.is_html_tab_caption_pre_height)
        Me.Controls.Add(Me.GroupBox17)
        Me.Name = "uc_property_tab"
        Me.Size = New System.Drawing.Size(417, 1295)
        CType(Me.is_html_tab_caption_pre_height, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.is_html_tab_content_margin_top, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.is_html_tab_content_margin_left, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.is_html_tab_caption_height, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.is_html_tab_caption_padding_up, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.is_html_tab_caption_width, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.is_html_tab_caption_space_height, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.is_html_tab_caption_space_width, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.is_html_tab_caption_not_selected_font_size, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.is_html_tab_caption_pre_width, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.is_html_tab_captions_total_width, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.is_html_tab_caption_selected_font_size, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents is_html_tab_caption_pre_height As System.Windows.Forms.NumericUpDown
    Public WithEvents Label139 As System.Windows.Forms.Label
    Public WithEvents is_html_tab_caption_last_bg_color As welvidor.uc_select_color
    Public WithEvents Label135 As System.Windows.Forms.Label
    Public WithEvents is_html_tab_captions_position As System.Windows.Forms.ComboBox
    Public WithEvents is_html_tab_caption_last_bg As welvidor.uc_img_select
    Public WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Public WithEvents is_html_tab_content_bg_color As welvidor.uc_select_color
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents is_html_tab_content_bg As welvidor.uc_img_select
    Public WithEvents Label96 As System.Windows.Forms.Label
    Public WithEvents is_html_tab_content_margin_top As System.Windows.Forms.NumericUpDown
    Public WithEvents is_html_tab_content_margin_left As System.Windows.Forms.NumericUpDown
    Public WithEvents Label95 As System.Windows.Forms.Label
    Public WithEvents Label93 As System.Windows.Forms.Label
    Public WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Public WithEvents is_html_tab_caption_height As System.Windows.Forms.NumericUpDown
    Public WithEvents is_html_tab_caption_padding_up As System.Windows.Forms.NumericUpDown
    Public WithEvents Label85 As System.Windows.Forms.Label
    Public WithEvents is_html_tab_caption_width As System.Windows.Forms.NumericUpDown
    Public WithEvents Label78 As System.Windows.Forms.Label
    Public WithEvents Label83 As System.Windows.Forms.Label
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents is_html_tab_content_have As System.Windows.Forms.CheckBox
    Public WithEvents Button20 As System.Windows.Forms.Button
    Public WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Public WithEvents is_html_tab_caption_space_height As System.Windows.Forms.NumericUpDown
    Public WithEvents Label141 As System.Windows.Forms.Label
    Public WithEvents is_html_tab_caption_space_bg_color As welvidor.uc_select_color
    Public WithEvents Label134 As System.Windows.Forms.Label
    Public WithEvents is_html_tab_caption_space_width As System.Windows.Forms.NumericUpDown
    Public WithEvents Label87 As System.Windows.Forms.Label
    Public WithEvents is_html_tab_caption_space_bg As welvidor.uc_img_select
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents is_html_tab_caption_not_selected_bg_color As welvidor.uc_select_color
    Public WithEvents Label130 As System.Windows.Forms.Label
    Public WithEvents is_html_tab_caption_not_selected_bg_img As welvidor.uc_img_select
    Public WithEvents is_html_tab_caption_not_selected_font_size As System.Windows.Forms.NumericUpDown
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents is_html_tab_caption_not_selected_font_color As welvidor.uc_select_color
    Public WithEvents Label74 As System.Windows.Forms.Label
    Public WithEvents Label75 As System.Windows.Forms.Label
    Public WithEvents is_html_tab_caption_not_selected_font_bold As System.Windows.Forms.CheckBox
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Public WithEvents is_html_tab_caption_pre_width As System.Windows.Forms.NumericUpDown
    Public WithEvents Label89 As System.Windows.Forms.Label
    Public WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Public WithEvents is_html_tab_captions_total_width As System.Windows.Forms.NumericUpDown
    Public WithEvents Label137 As System.Windows.Forms.Label
    Public WithEvents is_html_tab_caption_bg_color As welvidor.uc_select_color
    Public WithEvents Label133 As System.Windows.Forms.Label
    Public WithEvents is_html_tab_caption_bg As welvidor.uc_img_select
    Public WithEvents Label91 As System.Windows.Forms.Label
    Public WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Public WithEvents is_html_tab_caption_selected_bg_color As welvidor.uc_select_color
    Public WithEvents Label132 As System.Windows.Forms.Label
    Public WithEvents is_html_tab_caption_selected_bg_img As welvidor.uc_img_select
    Public WithEvents is_html_tab_caption_selected_font_size As System.Windows.Forms.NumericUpDown
    Public WithEvents Label81 As System.Windows.Forms.Label
    Public WithEvents is_html_tab_caption_selected_font_bold As System.Windows.Forms.CheckBox
    Public WithEvents is_html_tab_caption_selected_font_color As welvidor.uc_select_color
    Public WithEvents Label79 As System.Windows.Forms.Label
    Public WithEvents Label76 As System.Windows.Forms.Label
    Public WithEvents is_html_tab As System.Windows.Forms.CheckBox
    Public WithEvents is_html_tab_bg As welvidor.uc_img_select
    Public WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents is_html_tab_caption_last_content As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents is_html_tab_caption_last_align As System.Windows.Forms.ComboBox
End Class
