<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlg_out_all
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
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
        Me.chk_news = New System.Windows.Forms.CheckBox
        Me.chk_new_view = New System.Windows.Forms.CheckBox
        Me.chk_pics = New System.Windows.Forms.CheckBox
        Me.chk_inner_page = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txt_new_view = New System.Windows.Forms.TextBox
        Me.txt_pics = New System.Windows.Forms.TextBox
        Me.txt_news = New System.Windows.Forms.TextBox
        Me.txt_inner_page = New System.Windows.Forms.TextBox
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(101, 167)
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
        Me.OK_Button.Text = "确认"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "取消"
        '
        'chk_news
        '
        Me.chk_news.AutoSize = True
        Me.chk_news.Checked = True
        Me.chk_news.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_news.Location = New System.Drawing.Point(20, 101)
        Me.chk_news.Name = "chk_news"
        Me.chk_news.Size = New System.Drawing.Size(96, 16)
        Me.chk_news.TabIndex = 2
        Me.chk_news.Text = "新闻列表页"
        Me.chk_news.UseVisualStyleBackColor = True
        '
        'chk_new_view
        '
        Me.chk_new_view.AutoSize = True
        Me.chk_new_view.Checked = True
        Me.chk_new_view.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_new_view.Location = New System.Drawing.Point(20, 25)
        Me.chk_new_view.Name = "chk_new_view"
        Me.chk_new_view.Size = New System.Drawing.Size(96, 16)
        Me.chk_new_view.TabIndex = 3
        Me.chk_new_view.Text = "新闻查看页"
        Me.chk_new_view.UseVisualStyleBackColor = True
        '
        'chk_pics
        '
        Me.chk_pics.AutoSize = True
        Me.chk_pics.Checked = True
        Me.chk_pics.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_pics.Location = New System.Drawing.Point(20, 62)
        Me.chk_pics.Name = "chk_pics"
        Me.chk_pics.Size = New System.Drawing.Size(96, 16)
        Me.chk_pics.TabIndex = 4
        Me.chk_pics.Text = "新闻图组页"
        Me.chk_pics.UseVisualStyleBackColor = True
        '
        'chk_inner_page
        '
        Me.chk_inner_page.AutoSize = True
        Me.chk_inner_page.Checked = True
        Me.chk_inner_page.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_inner_page.Location = New System.Drawing.Point(20, 140)
        Me.chk_inner_page.Name = "chk_inner_page"
        Me.chk_inner_page.Size = New System.Drawing.Size(96, 16)
        Me.chk_inner_page.TabIndex = 5
        Me.chk_inner_page.Text = "公用内容页"
        Me.chk_inner_page.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(303, 157)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        '
        'txt_new_view
        '
        Me.txt_new_view.Location = New System.Drawing.Point(120, 22)
        Me.txt_new_view.Name = "txt_new_view"
        Me.txt_new_view.Size = New System.Drawing.Size(160, 21)
        Me.txt_new_view.TabIndex = 7
        '
        'txt_pics
        '
        Me.txt_pics.Location = New System.Drawing.Point(120, 60)
        Me.txt_pics.Name = "txt_pics"
        Me.txt_pics.Size = New System.Drawing.Size(160, 21)
        Me.txt_pics.TabIndex = 8
        '
        'txt_news
        '
        Me.txt_news.Location = New System.Drawing.Point(120, 98)
        Me.txt_news.Name = "txt_news"
        Me.txt_news.Size = New System.Drawing.Size(160, 21)
        Me.txt_news.TabIndex = 9
        '
        'txt_inner_page
        '
        Me.txt_inner_page.Location = New System.Drawing.Point(120, 137)
        Me.txt_inner_page.Name = "txt_inner_page"
        Me.txt_inner_page.Size = New System.Drawing.Size(160, 21)
        Me.txt_inner_page.TabIndex = 10
        '
        'dlg_out_all
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(313, 199)
        Me.ControlBox = False
        Me.Controls.Add(Me.txt_inner_page)
        Me.Controls.Add(Me.txt_news)
        Me.Controls.Add(Me.txt_pics)
        Me.Controls.Add(Me.txt_new_view)
        Me.Controls.Add(Me.chk_inner_page)
        Me.Controls.Add(Me.chk_pics)
        Me.Controls.Add(Me.chk_new_view)
        Me.Controls.Add(Me.chk_news)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlg_out_all"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "批量生成"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents chk_news As System.Windows.Forms.CheckBox
    Friend WithEvents chk_new_view As System.Windows.Forms.CheckBox
    Friend WithEvents chk_pics As System.Windows.Forms.CheckBox
    Friend WithEvents chk_inner_page As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_new_view As System.Windows.Forms.TextBox
    Friend WithEvents txt_pics As System.Windows.Forms.TextBox
    Friend WithEvents txt_news As System.Windows.Forms.TextBox
    Friend WithEvents txt_inner_page As System.Windows.Forms.TextBox

End Class
