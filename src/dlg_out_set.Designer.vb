<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlg_out_set
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.out_pic = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txt_site_path = New System.Windows.Forms.TextBox
        Me.Button8 = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.Label2 = New System.Windows.Forms.Label
        Me.txt_copy_path = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.out_css = New System.Windows.Forms.CheckBox
        Me.out_file = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.out_file1 = New System.Windows.Forms.CheckBox
        Me.out_css1 = New System.Windows.Forms.CheckBox
        Me.out_pic1 = New System.Windows.Forms.CheckBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.is_copy = New System.Windows.Forms.CheckBox
        Me.out_cs = New System.Windows.Forms.CheckBox
        Me.out_cs1 = New System.Windows.Forms.CheckBox
        Me.out_js1 = New System.Windows.Forms.CheckBox
        Me.out_js = New System.Windows.Forms.CheckBox
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(152, 406)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "确定"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "取消"
        '
        'out_pic
        '
        Me.out_pic.Checked = True
        Me.out_pic.CheckState = System.Windows.Forms.CheckState.Checked
        Me.out_pic.Location = New System.Drawing.Point(12, 110)
        Me.out_pic.Name = "out_pic"
        Me.out_pic.Size = New System.Drawing.Size(135, 24)
        Me.out_pic.TabIndex = 5
        Me.out_pic.Text = "输出图片"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 12)
        Me.Label1.TabIndex = 53
        Me.Label1.Text = "保存位置："
        '
        'txt_site_path
        '
        Me.txt_site_path.Location = New System.Drawing.Point(78, 15)
        Me.txt_site_path.Name = "txt_site_path"
        Me.txt_site_path.Size = New System.Drawing.Size(225, 21)
        Me.txt_site_path.TabIndex = 47
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(309, 13)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(50, 22)
        Me.Button8.TabIndex = 48
        Me.Button8.Text = "浏览"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 12)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = "复制位置："
        '
        'txt_copy_path
        '
        Me.txt_copy_path.Location = New System.Drawing.Point(9, 94)
        Me.txt_copy_path.Name = "txt_copy_path"
        Me.txt_copy_path.Size = New System.Drawing.Size(294, 21)
        Me.txt_copy_path.TabIndex = 54
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(309, 92)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(50, 22)
        Me.Button1.TabIndex = 55
        Me.Button1.Text = "浏览"
        '
        'out_css
        '
        Me.out_css.Checked = True
        Me.out_css.CheckState = System.Windows.Forms.CheckState.Checked
        Me.out_css.Location = New System.Drawing.Point(12, 144)
        Me.out_css.Name = "out_css"
        Me.out_css.Size = New System.Drawing.Size(135, 24)
        Me.out_css.TabIndex = 57
        Me.out_css.Text = "输出CSS"
        '
        'out_file
        '
        Me.out_file.Checked = True
        Me.out_file.CheckState = System.Windows.Forms.CheckState.Checked
        Me.out_file.Location = New System.Drawing.Point(12, 12)
        Me.out_file.Name = "out_file"
        Me.out_file.Size = New System.Drawing.Size(135, 24)
        Me.out_file.TabIndex = 58
        Me.out_file.Text = "输出文件"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.out_file1)
        Me.GroupBox1.Controls.Add(Me.out_css1)
        Me.GroupBox1.Controls.Add(Me.out_pic1)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.is_copy)
        Me.GroupBox1.Controls.Add(Me.out_cs)
        Me.GroupBox1.Controls.Add(Me.out_cs1)
        Me.GroupBox1.Controls.Add(Me.out_js1)
        Me.GroupBox1.Controls.Add(Me.out_js)
        Me.GroupBox1.Controls.Add(Me.out_file)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.out_css)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txt_copy_path)
        Me.GroupBox1.Controls.Add(Me.out_pic)
        Me.GroupBox1.Location = New System.Drawing.Point(68, 48)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(381, 337)
        Me.GroupBox1.TabIndex = 59
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "输出内容"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(9, 304)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(50, 22)
        Me.Button2.TabIndex = 63
        Me.Button2.Text = "浏览"
        '
        'out_file1
        '
        Me.out_file1.Checked = True
        Me.out_file1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.out_file1.Location = New System.Drawing.Point(12, 177)
        Me.out_file1.Name = "out_file1"
        Me.out_file1.Size = New System.Drawing.Size(135, 24)
        Me.out_file1.TabIndex = 66
        Me.out_file1.Text = "输出文件"
        '
        'out_css1
        '
        Me.out_css1.Checked = True
        Me.out_css1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.out_css1.Location = New System.Drawing.Point(12, 210)
        Me.out_css1.Name = "out_css1"
        Me.out_css1.Size = New System.Drawing.Size(135, 24)
        Me.out_css1.TabIndex = 65
        Me.out_css1.Text = "输出CSS"
        '
        'out_pic1
        '
        Me.out_pic1.Checked = True
        Me.out_pic1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.out_pic1.Location = New System.Drawing.Point(12, 243)
        Me.out_pic1.Name = "out_pic1"
        Me.out_pic1.Size = New System.Drawing.Size(135, 24)
        Me.out_pic1.TabIndex = 64
        Me.out_pic1.Text = "输出图片"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(308, 142)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(50, 22)
        Me.Button3.TabIndex = 62
        Me.Button3.Text = "浏览"
        '
        'is_copy
        '
        Me.is_copy.Checked = True
        Me.is_copy.CheckState = System.Windows.Forms.CheckState.Checked
        Me.is_copy.Location = New System.Drawing.Point(12, 45)
        Me.is_copy.Name = "is_copy"
        Me.is_copy.Size = New System.Drawing.Size(135, 24)
        Me.is_copy.TabIndex = 61
        Me.is_copy.Text = "是否部署"
        '
        'out_cs
        '
        Me.out_cs.Checked = True
        Me.out_cs.CheckState = System.Windows.Forms.CheckState.Checked
        Me.out_cs.Location = New System.Drawing.Point(161, 12)
        Me.out_cs.Name = "out_cs"
        Me.out_cs.Size = New System.Drawing.Size(135, 24)
        Me.out_cs.TabIndex = 60
        Me.out_cs.Text = "输出测试片｛JS+CSS｝"
        '
        'out_cs1
        '
        Me.out_cs1.Checked = True
        Me.out_cs1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.out_cs1.Location = New System.Drawing.Point(161, 144)
        Me.out_cs1.Name = "out_cs1"
        Me.out_cs1.Size = New System.Drawing.Size(135, 23)
        Me.out_cs1.TabIndex = 60
        Me.out_cs1.Text = "输出测试片｛JS+CSS｝"
        '
        'out_js1
        '
        Me.out_js1.Checked = True
        Me.out_js1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.out_js1.Location = New System.Drawing.Point(161, 45)
        Me.out_js1.Name = "out_js1"
        Me.out_js1.Size = New System.Drawing.Size(135, 24)
        Me.out_js1.TabIndex = 60
        Me.out_js1.Text = "输出JS"
        '
        'out_js
        '
        Me.out_js.Checked = True
        Me.out_js.CheckState = System.Windows.Forms.CheckState.Checked
        Me.out_js.Location = New System.Drawing.Point(161, 178)
        Me.out_js.Name = "out_js"
        Me.out_js.Size = New System.Drawing.Size(135, 23)
        Me.out_js.TabIndex = 60
        Me.out_js.Text = "输出JS"
        '
        'dlg_out_set
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(511, 461)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txt_site_path)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlg_out_set"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "输出设置"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents out_pic As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_site_path As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_copy_path As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents out_css As System.Windows.Forms.CheckBox
    Friend WithEvents out_file As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents out_file1 As System.Windows.Forms.CheckBox
    Friend WithEvents out_css1 As System.Windows.Forms.CheckBox
    Friend WithEvents out_pic1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents is_copy As System.Windows.Forms.CheckBox
    Friend WithEvents out_cs As System.Windows.Forms.CheckBox
    Friend WithEvents out_cs1 As System.Windows.Forms.CheckBox
    Public WithEvents out_js1 As System.Windows.Forms.CheckBox
    Public WithEvents out_js As System.Windows.Forms.CheckBox

End Class
