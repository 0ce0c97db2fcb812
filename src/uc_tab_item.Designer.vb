<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_tab_item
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.not_select_bg = New welvidor.uc_img_select()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.select_bg = New welvidor.uc_img_select()
        Me.w = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.url_target = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.url = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.caption = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.selected_condition = New ICSharpCode.TextEditor.TextEditorControl()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.not_select_bg)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.select_bg)
        Me.Panel1.Controls.Add(Me.w)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.url_target)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.url)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.caption)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label74)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.selected_condition)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(583, 402)
        Me.Panel1.TabIndex = 0
        '
        'not_select_bg
        '
        Me.not_select_bg.a_width = 0
        Me.not_select_bg.call_form = Me
        Me.not_select_bg.disable_img = Nothing
        Me.not_select_bg.down_img = Nothing
        Me.not_select_bg.elm_id = ""
        Me.not_select_bg.html_elm = Nothing
        Me.not_select_bg.ie_1 = Nothing
        Me.not_select_bg.ie_event_handling_bind_1 = Nothing
        Me.not_select_bg.ie_event_handling_bind_2 = Nothing
        Me.not_select_bg.ie_event_handling_bind_3 = Nothing
        Me.not_select_bg.ie_event_handling_bind_close_time = Nothing
        Me.not_select_bg.ie_event_handling_bind_open_time = Nothing
        Me.not_select_bg.ie_event_handling_bind_type = Nothing
        Me.not_select_bg.ie_event_handling_eventHandler_1 = Nothing
        Me.not_select_bg.ie_event_handling_eventHandler_3 = Nothing
        Me.not_select_bg.ie_form = Nothing
        Me.not_select_bg.ie_id = Nothing
        Me.not_select_bg.is_buf_show_disp_guid = False
        Me.not_select_bg.Location = New System.Drawing.Point(243, 326)
        Me.not_select_bg.Name = "not_select_bg"
        Me.not_select_bg.select_img_expand_top_html_xy = Nothing
        Me.not_select_bg.small_img = Nothing
        Me.not_select_bg.uc_img_select_img_only_expand_key = 0
        Me.not_select_bg.Size = New System.Drawing.Size(36, 36)
        Me.not_select_bg.TabIndex = 29
        Me.not_select_bg.up_img = Nothing
        Me.not_select_bg.use_1_img = False
        Me.not_select_bg.w_h_expand_size = New System.Drawing.Point(0, 0)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(108, 336)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 12)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "未选中状态"
        '
        'select_bg
        '
        Me.select_bg.a_width = 0
        Me.select_bg.call_form = Me
        Me.select_bg.disable_img = Nothing
        Me.select_bg.down_img = Nothing
        Me.select_bg.elm_id = ""
        Me.select_bg.html_elm = Nothing
        Me.select_bg.ie_1 = Nothing
        Me.select_bg.ie_event_handling_bind_1 = Nothing
        Me.select_bg.ie_event_handling_bind_2 = Nothing
        Me.select_bg.ie_event_handling_bind_3 = Nothing
        Me.select_bg.ie_event_handling_bind_close_time = Nothing
        Me.select_bg.ie_event_handling_bind_open_time = Nothing
        Me.select_bg.ie_event_handling_bind_type = Nothing
        Me.select_bg.ie_event_handling_eventHandler_1 = Nothing
        Me.select_bg.ie_event_handling_eventHandler_3 = Nothing
        Me.select_bg.ie_form = Nothing
        Me.select_bg.ie_id = Nothing
        Me.select_bg.is_buf_show_disp_guid = False
        Me.select_bg.Location = New System.Drawing.Point(53, 326)
        Me.select_bg.Name = "select_bg"
        Me.select_bg.select_img_expand_top_html_xy = Nothing
        Me.select_bg.small_img = Nothing
        Me.select_bg.uc_img_select_img_only_expand_key = 0
        Me.select_bg.Size = New System.Drawing.Size(36, 36)
        Me.select_bg.TabIndex = 26
        Me.select_bg.up_img = Nothing
        Me.select_bg.use_1_img = False
        Me.select_bg.w_h_expand_size = New System.Drawing.Point(0, 0)
        '
        'w
        '
        Me.w.Location = New System.Drawing.Point(241, 31)
        Me.w.Name = "w"
        Me.w.Size = New System.Drawing.Size(39, 21)
        Me.w.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(178, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 12)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "标题宽度："
        '
        'url_target
        '
        Me.url_target.FormattingEnabled = True
        Me.url_target.Location = New System.Drawing.Point(53, 61)
        Me.url_target.Name = "url_target"
        Me.url_target.Size = New System.Drawing.Size(116, 20)
        Me.url_target.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(18, 65)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "跳转"
        '
        'url
        '
        Me.url.Location = New System.Drawing.Point(53, 35)
        Me.url.Name = "url"
        Me.url.Size = New System.Drawing.Size(116, 21)
        Me.url.TabIndex = 4
        Me.url.Text = "javascript:void();"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(18, 39)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 12)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "网址"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(292, 86)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(162, 55)
        Me.Button8.TabIndex = 2
        Me.Button8.Text = "双击获取(Ctrl + Q)"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(179, 86)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(107, 55)
        Me.Button9.TabIndex = 2
        Me.Button9.Text = "双击获取(Ctrl + Q)"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'caption
        '
        Me.caption.Location = New System.Drawing.Point(53, 8)
        Me.caption.Name = "caption"
        Me.caption.Size = New System.Drawing.Size(218, 21)
        Me.caption.TabIndex = 1
        Me.caption.Text = "<caption>"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 12)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "<span>"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(326, 162)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(0, 12)
        Me.Label74.TabIndex = 14
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(31, 372)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "条件："
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(473, 347)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 48)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "保存(可选，&S)"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'selected_condition
        '
        Me.selected_condition.AllowDrop = True
        Me.selected_condition.IsIconBarVisible = False
        Me.selected_condition.IsReadOnly = False
        Me.selected_condition.Location = New System.Drawing.Point(53, 372)
        Me.selected_condition.Name = "selected_condition"
        Me.selected_condition.ShowEOLMarkers = True
        Me.selected_condition.ShowSpaces = True
        Me.selected_condition.ShowTabs = True
        Me.selected_condition.ShowVRuler = True
        Me.selected_condition.Size = New System.Drawing.Size(414, 23)
        Me.selected_condition.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 102)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "切换按钮"
        '
        'uc_tab_item
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Name = "uc_tab_item"
        Me.Size = New System.Drawing.Size(585, 403)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents not_select_bg As uc_img_select
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents select_bg As uc_img_select
    Friend WithEvents w As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents url_target As System.Windows.Forms.ComboBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents url As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Button8 As System.Windows.Forms.Button
    Public WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents caption As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label74 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents selected_condition As ICSharpCode.TextEditor.TextEditorControl
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class
