<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class bcastr4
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.is_swf_switch_button_color = New welvidor.uc_select_color()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.is_swf_files = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.is_swf_switch_bg_color = New welvidor.uc_select_color()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.is_swf_switch_color = New welvidor.uc_select_color()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.is_swf_show_title = New System.Windows.Forms.CheckBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.is_swf_switch_content_type = New System.Windows.Forms.ComboBox()
        Me.Uc_data1 = New welvidor.uc_data()
        Me.SuspendLayout()
        '
        'is_swf_switch_button_color
        '
        Me.is_swf_switch_button_color.Name = "is_swf_switch_button_color"
        Me.is_swf_switch_button_color.Location = New System.Drawing.Point(80, 30)
        '
        'Panel1
        '
        Me.Panel1.Name = "Panel1"
        '
        'Button13
        '
        Me.Button13.Name = "Button13"
        '
        'Label38
        '
        Me.Label38.Name = "Label38"
        Me.Label38.Location = New System.Drawing.Point(3, 6)
        Me.Label38.AutoSize = True
        Me.Label38.Text = "图片文件:"
        '
        'is_swf_files
        '
        Me.is_swf_files.Name = "is_swf_files"
        Me.is_swf_files.Location = New System.Drawing.Point(80, 3)
        Me.is_swf_files.Size = New System.Drawing.Size(164, 21)
        '
        'GroupBox2
        '
        Me.GroupBox2.Name = "GroupBox2"
        '
        'is_swf_switch_bg_color
        '
        Me.is_swf_switch_bg_color.Name = "is_swf_switch_bg_color"
        Me.is_swf_switch_bg_color.Location = New System.Drawing.Point(80, 57)
        '
        'Label107
        '
        Me.Label107.Name = "Label107"
        Me.Label107.Location = New System.Drawing.Point(3, 33)
        Me.Label107.AutoSize = True
        Me.Label107.Text = "按钮颜色:"
        '
        'is_swf_switch_color
        '
        Me.is_swf_switch_color.Name = "is_swf_switch_color"
        Me.is_swf_switch_color.Location = New System.Drawing.Point(80, 84)
        '
        'Label108
        '
        Me.Label108.Name = "Label108"
        Me.Label108.Location = New System.Drawing.Point(3, 60)
        Me.Label108.AutoSize = True
        Me.Label108.Text = "背景颜色:"
        '
        'Label109
        '
        Me.Label109.Name = "Label109"
        Me.Label109.Location = New System.Drawing.Point(3, 87)
        Me.Label109.AutoSize = True
        Me.Label109.Text = "文字颜色:"
        '
        'is_swf_show_title
        '
        Me.is_swf_show_title.Name = "is_swf_show_title"
        Me.is_swf_show_title.Location = New System.Drawing.Point(80, 110)
        Me.is_swf_show_title.AutoSize = True
        Me.is_swf_show_title.Text = "显示标题"
        '
        'TabControl1
        '
        Me.TabControl1.Name = "TabControl1"
        '
        'TabPage1
        '
        Me.TabPage1.Name = "TabPage1"
        '
        'TabPage2
        '
        Me.TabPage2.Name = "TabPage2"
        '
        'Label1
        '
        Me.Label1.Name = "Label1"
        Me.Label1.Location = New System.Drawing.Point(3, 139)
        Me.Label1.AutoSize = True
        Me.Label1.Text = "内容类型:"
        '
        'is_swf_switch_content_type
        '
        Me.is_swf_switch_content_type.Name = "is_swf_switch_content_type"
        Me.is_swf_switch_content_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.is_swf_switch_content_type.Items.AddRange(New Object() {"图片", "数据"})
        Me.is_swf_switch_content_type.Location = New System.Drawing.Point(80, 136)
        '
        'Uc_data1
        '
        Me.Uc_data1.Name = "Uc_data1"
        '
        'bcastr4
        '
        Me.Name = "bcastr4"
        Me.AutoSize = True
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label38, Me.is_swf_files, Me.Label107, Me.is_swf_switch_button_color, Me.Label108, Me.is_swf_switch_bg_color, Me.Label109, Me.is_swf_switch_color, Me.is_swf_show_title, Me.Label1, Me.is_swf_switch_content_type})
        Me.Size = New System.Drawing.Size(250, 165)
        Me.ResumeLayout(False)
    End Sub

    Public WithEvents is_swf_switch_button_color As welvidor.uc_select_color
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents Button13 As System.Windows.Forms.Button
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents is_swf_files As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents is_swf_switch_bg_color As welvidor.uc_select_color
    Public WithEvents Label107 As System.Windows.Forms.Label
    Public WithEvents is_swf_switch_color As welvidor.uc_select_color
    Public WithEvents Label108 As System.Windows.Forms.Label
    Public WithEvents Label109 As System.Windows.Forms.Label
    Public WithEvents is_swf_show_title As System.Windows.Forms.CheckBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents is_swf_switch_content_type As System.Windows.Forms.ComboBox
    Friend WithEvents Uc_data1 As welvidor.uc_data
End Class
