<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlg_data_tj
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
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.DataGrid3 = New System.Windows.Forms.DataGrid()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.keyword = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.data_table = New CSUST.Data.MultiColumnComboBoxEx()
        Me.template_item_field_id = New CSUST.Data.MultiColumnComboBoxEx()
        CType(Me.DataGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK_Button.Location = New System.Drawing.Point(221, 342)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 26)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "添加"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(427, 342)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(65, 26)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "退出"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(16, 339)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(58, 25)
        Me.Label18.TabIndex = 73
        Me.Label18.Text = "选择数据表"
        '
        'DataGrid3
        '
        Me.DataGrid3.DataMember = ""
        Me.DataGrid3.Location = New System.Drawing.Point(4, 87)
        Me.DataGrid3.Name = "DataGrid3"
        Me.DataGrid3.Size = New System.Drawing.Size(708, 114)
        Me.DataGrid3.TabIndex = 74
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(115, 223)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 26)
        Me.Label1.TabIndex = 172
        Me.Label1.Text = "关键词"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(554, 383)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(42, 26)
        Me.Button1.TabIndex = 177
        Me.Button1.Text = "保存"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(317, 224)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(67, 26)
        Me.Button2.TabIndex = 184
        Me.Button2.Text = "正则"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(190, 224)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 26)
        Me.Button3.TabIndex = 185
        Me.Button3.Text = "<"
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(61, 301)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(576, 28)
        Me.Label2.TabIndex = 188
        Me.Label2.Text = "例如： {.USER_NAME:.PREFIX@姓名}"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(61, 378)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(576, 51)
        Me.Label3.TabIndex = 189
        Me.Label3.Text = "Label3"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(591, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(118, 55)
        Me.Label4.TabIndex = 194
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(601, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(97, 28)
        Me.Label5.TabIndex = 195
        Me.Label5.Text = "所在行:第1列"
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(601, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(97, 28)
        Me.Label6.TabIndex = 196
        Me.Label6.Text = "所在行:第1列"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(108, 262)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(74, 28)
        Me.Button5.TabIndex = 201
        Me.Button5.Text = "查询"
        '
        'ComboBox1
        '
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox1.Location = New System.Drawing.Point(21, 223)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(88, 20)
        Me.ComboBox1.TabIndex = 202
        '
        'ComboBox2
        '
        Me.ComboBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox2.Location = New System.Drawing.Point(184, 28)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(358, 20)
        Me.ComboBox2.TabIndex = 203
        '
        'ComboBox3
        '
        Me.ComboBox3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox3.Location = New System.Drawing.Point(184, 2)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(358, 20)
        Me.ComboBox3.TabIndex = 204
        '
        'keyword
        '
        Me.keyword.Location = New System.Drawing.Point(184, 223)
        Me.keyword.Name = "keyword"
        Me.keyword.Size = New System.Drawing.Size(129, 20)
        Me.keyword.TabIndex = 205
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(0, 28)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox1.WordWrap = False
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(61, 262)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 29)
        Me.Label7.TabIndex = 214
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(388, 224)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(44, 26)
        Me.Button4.TabIndex = 213
        Me.Button4.Text = "ABC"
        '
        'data_table
        '
        Me.data_table.DisplayColumn = 0
        Me.data_table.DisplayMember = Nothing
        Me.data_table.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.data_table.Location = New System.Drawing.Point(594, 341)
        Me.data_table.Name = "data_table"
        Me.data_table.SelectedIndex = -1
        Me.data_table.Size = New System.Drawing.Size(128, 22)
        Me.data_table.Style = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.data_table.TabIndex = 215
        Me.data_table.Text = Nothing
        Me.data_table.ValueColumn = Nothing
        Me.data_table.ValueMember = Nothing
        '
        'template_item_field_id
        '
        Me.template_item_field_id.DisplayColumn = 0
        Me.template_item_field_id.DisplayMember = Nothing
        Me.template_item_field_id.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.template_item_field_id.Location = New System.Drawing.Point(327, 2)
        Me.template_item_field_id.Name = "template_item_field_id"
        Me.template_item_field_id.Size = New System.Drawing.Size(341, 24)
        Me.template_item_field_id.Style = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.template_item_field_id.TabIndex = 216
        Me.template_item_field_id.ValueColumn = Nothing
        Me.template_item_field_id.ValueMember = Nothing
        '
        'dlg_data_tj
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(716, 418)
        Me.ControlBox = False
        Me.Controls.Add(Me.template_item_field_id)
        Me.Controls.Add(Me.data_table)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.keyword)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGrid3)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "dlg_data_tj"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "添加统计项目"
        CType(Me.DataGrid3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents DataGrid3 As System.Windows.Forms.DataGrid
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Public WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Public WithEvents keyword As System.Windows.Forms.TextBox
    Public WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents data_table As CSUST.Data.MultiColumnComboBoxEx
    Friend WithEvents template_item_field_id As CSUST.Data.MultiColumnComboBoxEx
End Class
