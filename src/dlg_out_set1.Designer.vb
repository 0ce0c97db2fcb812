<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlg_out_set1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.out_pic = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txt_site_path = New System.Windows.Forms.TextBox
        Me.Button8 = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.Label2 = New System.Windows.Forms.Label
        Me.txt_code_path = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.out_css = New System.Windows.Forms.CheckBox
        Me.out_html = New System.Windows.Forms.CheckBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.out_code = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.out_html1 = New System.Windows.Forms.CheckBox
        Me.out_css1 = New System.Windows.Forms.CheckBox
        Me.txt_copy_path = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.out_pic1 = New System.Windows.Forms.CheckBox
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(244, 251)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 23
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "确定"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "取消"
        '
        'out_pic
        '
        Me.out_pic.AutoSize = True
        Me.out_pic.Checked = True
        Me.out_pic.CheckState = System.Windows.Forms.CheckState.Checked
        Me.out_pic.Location = New System.Drawing.Point(14, 92)
        Me.out_pic.Name = "out_pic"
        Me.out_pic.Size = New System.Drawing.Size(168, 16)
        Me.out_pic.TabIndex = 28
        Me.out_pic.Text = "将图片文件生成到指定文件夹"
        Me.out_pic.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(30, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "生成位置"
        '
        'txt_site_path
        '
        Me.txt_site_path.Location = New System.Drawing.Point(89, 40)
        Me.txt_site_path.Name = "txt_site_path"
        Me.txt_site_path.Size = New System.Drawing.Size(225, 21)
        Me.txt_site_path.TabIndex = 32
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(333, 39)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(57, 23)
        Me.Button8.TabIndex = 33
        Me.Button8.Text = "设置"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 130)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 12)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "vb代码生成"
        '
        'txt_code_path
        '
        Me.txt_code_path.Location = New System.Drawing.Point(89, 122)
        Me.txt_code_path.Name = "txt_code_path"
        Me.txt_code_path.Size = New System.Drawing.Size(225, 21)
        Me.txt_code_path.TabIndex = 36
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(333, 121)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(57, 23)
        Me.Button1.TabIndex = 37
        Me.Button1.Text = "设置"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'out_css
        '
        Me.out_css.AutoSize = True
        Me.out_css.Checked = True
        Me.out_css.CheckState = System.Windows.Forms.CheckState.Checked
        Me.out_css.Location = New System.Drawing.Point(14, 19)
        Me.out_css.Name = "out_css"
        Me.out_css.Size = New System.Drawing.Size(180, 16)
        Me.out_css.TabIndex = 39
        Me.out_css.Text = "将css生成到图片所在的文件夹"
        Me.out_css.UseVisualStyleBackColor = True
        '
        'out_html
        '
        Me.out_html.AutoSize = True
        Me.out_html.Checked = True
        Me.out_html.CheckState = System.Windows.Forms.CheckState.Checked
        Me.out_html.Location = New System.Drawing.Point(14, 41)
        Me.out_html.Name = "out_html"
        Me.out_html.Size = New System.Drawing.Size(180, 16)
        Me.out_html.TabIndex = 40
        Me.out_html.Text = "将html生成到图片所在的文件夹"
        Me.out_html.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(333, 69)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(57, 23)
        Me.Button2.TabIndex = 41
        Me.Button2.Text = "设置"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(333, 94)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(57, 23)
        Me.Button3.TabIndex = 42
        Me.Button3.Text = "设置"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'out_code
        '
        Me.out_code.AutoSize = True
        Me.out_code.Checked = True
        Me.out_code.CheckState = System.Windows.Forms.CheckState.Checked
        Me.out_code.Location = New System.Drawing.Point(14, 127)
        Me.out_code.Name = "out_code"
        Me.out_code.Size = New System.Drawing.Size(240, 16)
        Me.out_code.TabIndex = 43
        Me.out_code.Text = "将生成的vb代码复制到renvezo里面"
        Me.out_code.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.out_html1)
        Me.GroupBox1.Controls.Add(Me.out_css1)
        Me.GroupBox1.Controls.Add(Me.txt_copy_path)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.out_pic1)
        Me.GroupBox1.Controls.Add(Me.out_css)
        Me.GroupBox1.Controls.Add(Me.out_pic)
        Me.GroupBox1.Controls.Add(Me.out_html)
        Me.GroupBox1.Controls.Add(Me.out_code)
        Me.GroupBox1.Controls.Add(Me.txt_code_path)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.txt_site_path)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(423, 237)
        Me.GroupBox1.TabIndex = 44
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "指定文件路径的生成文件"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(262, 197)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(57, 23)
        Me.Button4.TabIndex = 49
        Me.Button4.Text = "设置"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'out_html1
        '
        Me.out_html1.AutoSize = True
        Me.out_html1.Location = New System.Drawing.Point(14, 221)
        Me.out_html1.Name = "out_html1"
        Me.out_html1.Size = New System.Drawing.Size(78, 16)
        Me.out_html1.TabIndex = 48
        Me.out_html1.Text = "html生成"
        Me.out_html1.UseVisualStyleBackColor = True
        Me.out_html1.Visible = False
        '
        'out_css1
        '
        Me.out_css1.AutoSize = True
        Me.out_css1.Location = New System.Drawing.Point(14, 199)
        Me.out_css1.Name = "out_css1"
        Me.out_css1.Size = New System.Drawing.Size(66, 16)
        Me.out_css1.TabIndex = 47
        Me.out_css1.Text = "css生成"
        Me.out_css1.UseVisualStyleBackColor = True
        Me.out_css1.Visible = False
        '
        'txt_copy_path
        '
        Me.txt_copy_path.Location = New System.Drawing.Point(89, 198)
        Me.txt_copy_path.Name = "txt_copy_path"
        Me.txt_copy_path.Size = New System.Drawing.Size(167, 21)
        Me.txt_copy_path.TabIndex = 46
        Me.txt_copy_path.Visible = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(333, 195)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(57, 23)
        Me.Button5.TabIndex = 45
        Me.Button5.Text = "设置"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 203)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 12)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "复制到路径"
        Me.Label3.Visible = False
        '
        'out_pic1
        '
        Me.out_pic1.AutoSize = True
        Me.out_pic1.Checked = True
        Me.out_pic1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.out_pic1.Location = New System.Drawing.Point(14, 176)
        Me.out_pic1.Name = "out_pic1"
        Me.out_pic1.Size = New System.Drawing.Size(168, 16)
        Me.out_pic1.TabIndex = 29
        Me.out_pic1.Text = "将图片文件生成到指定文件夹"
        Me.out_pic1.UseVisualStyleBackColor = True
        Me.out_pic1.Visible = False
        '
        'dlg_out_set1
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(441, 286)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlg_out_set1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "gualian配置"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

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
    Friend WithEvents txt_code_path As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents out_css As System.Windows.Forms.CheckBox
    Friend WithEvents out_html As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents out_code As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents out_html1 As System.Windows.Forms.CheckBox
    Friend WithEvents out_css1 As System.Windows.Forms.CheckBox
    Friend WithEvents txt_copy_path As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents out_pic1 As System.Windows.Forms.CheckBox

End Class
