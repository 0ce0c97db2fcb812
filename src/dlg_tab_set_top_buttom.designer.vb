<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlg_tab_set_top_buttom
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dlg_tab_set_top_buttom))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.is_html_tab_caption_not_selected_bg_color = New uc_select_color()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.is_html_tab_caption_not_selected_bg_img = New uc_img_select()
        Me.is_html_tab_caption_not_selected_font_size = New System.Windows.Forms.NumericUpDown()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.is_html_tab_caption_not_selected_font_color = New uc_select_color()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.is_html_tab_caption_not_selected_font_bold = New System.Windows.Forms.CheckBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.is_html_tab_caption_selected_bg_color = New uc_select_color()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.is_html_tab_caption_selected_bg_img = New uc_img_select()
        Me.is_html_tab_caption_selected_font_size = New System.Windows.Forms.NumericUpDown()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.is_html_tab_caption_selected_font_bold = New System.Windows.Forms.CheckBox()
        Me.is_html_tab_caption_selected_font_color = New uc_select_color()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.is_html_tab_caption_not_selected_font_size, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        CType(Me.is_html_tab_caption_selected_font_size, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 143)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(443, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(90, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "确定"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(288, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "取消"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.is_html_tab_caption_not_selected_bg_color)
        Me.GroupBox3.Controls.Add(Me.Label130)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.is_html_tab_caption_not_selected_bg_img)
        Me.GroupBox3.Controls.Add(Me.is_html_tab_caption_not_selected_font_size)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.is_html_tab_caption_not_selected_font_color)
        Me.GroupBox3.Controls.Add(Me.Label74)
        Me.GroupBox3.Controls.Add(Me.Label75)
        Me.GroupBox3.Controls.Add(Me.is_html_tab_caption_not_selected_font_bold)
        Me.GroupBox3.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(435, 110)
        Me.GroupBox3.TabIndex = 144
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "不选中 "
        '
        'is_html_tab_caption_not_selected_bg_color
        '
        Me.is_html_tab_caption_not_selected_bg_color.BackColor = System.Drawing.Color.Transparent
        Me.is_html_tab_caption_not_selected_bg_color.Location = New System.Drawing.Point(61, 77)
        Me.is_html_tab_caption_not_selected_bg_color.Name = "is_html_tab_caption_not_selected_bg_color"
        Me.is_html_tab_caption_not_selected_bg_color.selected_color = System.Drawing.Color.Black
        Me.is_html_tab_caption_not_selected_bg_color.Size = New System.Drawing.Size(56, 23)
        Me.is_html_tab_caption_not_selected_bg_color.TabIndex = 1099
        '
        'Label130
        '
        Me.Label130.Location = New System.Drawing.Point(7, 79)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(54, 15)
        Me.Label130.TabIndex = 1098
        Me.Label130.Text = "背景颜色:"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(7, 55)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(50, 14)
        Me.Label33.TabIndex = 1027
        Me.Label33.Text = "背景图片:"
        '
        'is_html_tab_caption_not_selected_bg_img
        '
        Me.is_html_tab_caption_not_selected_bg_img.BackColor = System.Drawing.Color.Transparent
        Me.is_html_tab_caption_not_selected_bg_img.Location = New System.Drawing.Point(61, 52)
        Me.is_html_tab_caption_not_selected_bg_img.Name = "is_html_tab_caption_not_selected_bg_img"
        Me.is_html_tab_caption_not_selected_bg_img.selected_value = Nothing
        Me.is_html_tab_caption_not_selected_bg_img.Size = New System.Drawing.Size(366, 21)
        Me.is_html_tab_caption_not_selected_bg_img.TabIndex = 229
        '
        'is_html_tab_caption_not_selected_font_size
        '
        Me.is_html_tab_caption_not_selected_font_size.Location = New System.Drawing.Point(368, 22)
        Me.is_html_tab_caption_not_selected_font_size.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.is_html_tab_caption_not_selected_font_size.Minimum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.is_html_tab_caption_not_selected_font_size.Name = "is_html_tab_caption_not_selected_font_size"
        Me.is_html_tab_caption_not_selected_font_size.Size = New System.Drawing.Size(45, 21)
        Me.is_html_tab_caption_not_selected_font_size.TabIndex = 1026
        Me.is_html_tab_caption_not_selected_font_size.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(323, 26)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(52, 12)
        Me.Label35.TabIndex = 1025
        Me.Label35.Text = "字体大小:"
        '
        'is_html_tab_caption_not_selected_font_color
        '
        Me.is_html_tab_caption_not_selected_font_color.BackColor = System.Drawing.Color.Transparent
        Me.is_html_tab_caption_not_selected_font_color.Location = New System.Drawing.Point(61, 20)
        Me.is_html_tab_caption_not_selected_font_color.Name = "is_html_tab_caption_not_selected_font_color"
        Me.is_html_tab_caption_not_selected_font_color.selected_color = System.Drawing.Color.Black
        Me.is_html_tab_caption_not_selected_font_color.Size = New System.Drawing.Size(56, 23)
        Me.is_html_tab_caption_not_selected_font_color.TabIndex = 1024
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(7, 19)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(54, 13)
        Me.Label74.TabIndex = 1023
        Me.Label74.Text = "字体颜色:"
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(161, 26)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(41, 12)
        Me.Label75.TabIndex = 1022
        Me.Label75.Text = "是否粗:"
        '
        'is_html_tab_caption_not_selected_font_bold
        '
        Me.is_html_tab_caption_not_selected_font_bold.AutoSize = True
        Me.is_html_tab_caption_not_selected_font_bold.Location = New System.Drawing.Point(205, 24)
        Me.is_html_tab_caption_not_selected_font_bold.Name = "is_html_tab_caption_not_selected_font_bold"
        Me.is_html_tab_caption_not_selected_font_bold.Size = New System.Drawing.Size(15, 14)
        Me.is_html_tab_caption_not_selected_font_bold.TabIndex = 0
        Me.is_html_tab_caption_not_selected_font_bold.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox15.Controls.Add(Me.is_html_tab_caption_selected_bg_color)
        Me.GroupBox15.Controls.Add(Me.Label132)
        Me.GroupBox15.Controls.Add(Me.Label80)
        Me.GroupBox15.Controls.Add(Me.is_html_tab_caption_selected_bg_img)
        Me.GroupBox15.Controls.Add(Me.is_html_tab_caption_selected_font_size)
        Me.GroupBox15.Controls.Add(Me.Label81)
        Me.GroupBox15.Controls.Add(Me.is_html_tab_caption_selected_font_bold)
        Me.GroupBox15.Controls.Add(Me.is_html_tab_caption_selected_font_color)
        Me.GroupBox15.Controls.Add(Me.Label79)
        Me.GroupBox15.Controls.Add(Me.Label76)
        Me.GroupBox15.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(435, 110)
        Me.GroupBox15.TabIndex = 145
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "选中 "
        '
        'is_html_tab_caption_selected_bg_color
        '
        Me.is_html_tab_caption_selected_bg_color.BackColor = System.Drawing.Color.Transparent
        Me.is_html_tab_caption_selected_bg_color.Location = New System.Drawing.Point(61, 77)
        Me.is_html_tab_caption_selected_bg_color.Name = "is_html_tab_caption_selected_bg_color"
        Me.is_html_tab_caption_selected_bg_color.selected_color = System.Drawing.Color.Black
        Me.is_html_tab_caption_selected_bg_color.Size = New System.Drawing.Size(56, 23)
        Me.is_html_tab_caption_selected_bg_color.TabIndex = 1100
        '
        'Label132
        '
        Me.Label132.Location = New System.Drawing.Point(7, 79)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(54, 15)
        Me.Label132.TabIndex = 1099
        Me.Label132.Text = "背景颜色:"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(7, 55)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(50, 14)
        Me.Label80.TabIndex = 1027
        Me.Label80.Text = "背景图片:"
        '
        'is_html_tab_caption_selected_bg_img
        '
        Me.is_html_tab_caption_selected_bg_img.BackColor = System.Drawing.Color.Transparent
        Me.is_html_tab_caption_selected_bg_img.Location = New System.Drawing.Point(61, 52)
        Me.is_html_tab_caption_selected_bg_img.Name = "is_html_tab_caption_selected_bg_img"
        Me.is_html_tab_caption_selected_bg_img.selected_value = Nothing
        Me.is_html_tab_caption_selected_bg_img.Size = New System.Drawing.Size(366, 21)
        Me.is_html_tab_caption_selected_bg_img.TabIndex = 230
        '
        'is_html_tab_caption_selected_font_size
        '
        Me.is_html_tab_caption_selected_font_size.Location = New System.Drawing.Point(368, 22)
        Me.is_html_tab_caption_selected_font_size.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.is_html_tab_caption_selected_font_size.Minimum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.is_html_tab_caption_selected_font_size.Name = "is_html_tab_caption_selected_font_size"
        Me.is_html_tab_caption_selected_font_size.Size = New System.Drawing.Size(45, 21)
        Me.is_html_tab_caption_selected_font_size.TabIndex = 1026
        Me.is_html_tab_caption_selected_font_size.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(323, 26)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(52, 12)
        Me.Label81.TabIndex = 1025
        Me.Label81.Text = "字体大小:"
        '
        'is_html_tab_caption_selected_font_bold
        '
        Me.is_html_tab_caption_selected_font_bold.AutoSize = True
        Me.is_html_tab_caption_selected_font_bold.Location = New System.Drawing.Point(205, 24)
        Me.is_html_tab_caption_selected_font_bold.Name = "is_html_tab_caption_selected_font_bold"
        Me.is_html_tab_caption_selected_font_bold.Size = New System.Drawing.Size(15, 14)
        Me.is_html_tab_caption_selected_font_bold.TabIndex = 0
        Me.is_html_tab_caption_selected_font_bold.UseVisualStyleBackColor = True
        '
        'is_html_tab_caption_selected_font_color
        '
        Me.is_html_tab_caption_selected_font_color.BackColor = System.Drawing.Color.Transparent
        Me.is_html_tab_caption_selected_font_color.Location = New System.Drawing.Point(61, 20)
        Me.is_html_tab_caption_selected_font_color.Name = "is_html_tab_caption_selected_font_color"
        Me.is_html_tab_caption_selected_font_color.selected_color = System.Drawing.Color.Black
        Me.is_html_tab_caption_selected_font_color.Size = New System.Drawing.Size(56, 23)
        Me.is_html_tab_caption_selected_font_color.TabIndex = 1024
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(7, 19)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(54, 13)
        Me.Label79.TabIndex = 1023
        Me.Label79.Text = "字体颜色:"
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(161, 26)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(41, 12)
        Me.Label76.TabIndex = 1022
        Me.Label76.Text = "是否粗:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(443, 143)
        Me.TabControl1.TabIndex = 146
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(435, 117)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "不鼠标指向"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        Me.TabPage2.Controls.Add(Me.GroupBox15)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(435, 117)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "鼠标指向"
        '
        'dlg_tab_set_top_buttom
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(443, 172)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlg_tab_set_top_buttom"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.is_html_tab_caption_not_selected_font_size, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.is_html_tab_caption_selected_font_size, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents is_html_tab_caption_not_selected_bg_color As uc_select_color
    Public WithEvents Label130 As System.Windows.Forms.Label
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents is_html_tab_caption_not_selected_bg_img As uc_img_select
    Public WithEvents is_html_tab_caption_not_selected_font_size As System.Windows.Forms.NumericUpDown
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents is_html_tab_caption_not_selected_font_color As uc_select_color
    Public WithEvents Label74 As System.Windows.Forms.Label
    Public WithEvents Label75 As System.Windows.Forms.Label
    Public WithEvents is_html_tab_caption_not_selected_font_bold As System.Windows.Forms.CheckBox
    Public WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Public WithEvents is_html_tab_caption_selected_bg_color As uc_select_color
    Public WithEvents Label132 As System.Windows.Forms.Label
    Public WithEvents Label80 As System.Windows.Forms.Label
    Public WithEvents is_html_tab_caption_selected_bg_img As uc_img_select
    Public WithEvents is_html_tab_caption_selected_font_size As System.Windows.Forms.NumericUpDown
    Public WithEvents Label81 As System.Windows.Forms.Label
    Public WithEvents is_html_tab_caption_selected_font_bold As System.Windows.Forms.CheckBox
    Public WithEvents is_html_tab_caption_selected_font_color As uc_select_color
    Public WithEvents Label79 As System.Windows.Forms.Label
    Public WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage

End Class
