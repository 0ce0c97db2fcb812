Namespace Global.关联自动切片生成DivCss软件数据库版
Partial Public Class mainfrm
    Friend WithEvents Uc_div_edit1 As welvidor.uc_div_edit
    Friend dlg_select_layer1 As New welvidor.dlg_select_layer
    Friend WithEvents 代码表维护ToolStripMenuItem As New System.Windows.Forms.ToolStripMenuItem("代码表维护")
    Friend WithEvents 增加文件夹ToolStripMenuItem As New System.Windows.Forms.ToolStripMenuItem("增加文件夹")
    Friend WithEvents 代码选择ToolStripMenuItem As New System.Windows.Forms.ToolStripMenuItem("代码选择")
    Friend WithEvents 菜单编辑ToolStripMenuItem As New System.Windows.Forms.ToolStripMenuItem("菜单编辑")
    Friend WithEvents VIP会员ToolStripMenuItem As New System.Windows.Forms.ToolStripMenuItem("VIP会员")
    Friend WithEvents 编辑HTMLJavascriptToolStripMenuItem As New System.Windows.Forms.ToolStripMenuItem("编辑HTML-Javascript")
    Friend WithEvents 顶部底部标签设置ToolStripMenuItem As New System.Windows.Forms.ToolStripMenuItem("顶部底部标签设置")
    Friend WithEvents 地图统计ToolStripMenuItem As New System.Windows.Forms.ToolStripMenuItem("地图统计")
    Friend dlg_css_property1 As New welvidor.dlg_css_property
    Friend dlg_edit_text1 As New welvidor.dlg_edit_text

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip主菜单 = New System.Windows.Forms.MenuStrip
        Me.文件FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.打开OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.保存SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.最近打开ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.导入图片ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.导出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.导出并编辑ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.批量生成文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.退出XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.编辑EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.查找替换ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.视图VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.图层ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.显示样式编辑器ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.数据DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.统计表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.包含文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.连接到数据库ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.工具TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.自动识别表格ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.打开OToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.保存SToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.file_name = New System.Windows.Forms.ToolStripTextBox
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.SaveFileDialog1.DefaultExt = "xml"
        Me.SaveFileDialog1.Filter = "设计文件|*.xml|所有文件|*.*"
        Me.Uc_div_edit1 = New welvidor.uc_div_edit
        Me._findReplaceDialog = New welvidor.dlg_seek_replace
        Me.MenuStrip主菜单.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip主菜单
        '
        Me.MenuStrip主菜单.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.文件FToolStripMenuItem, Me.编辑EToolStripMenuItem, Me.视图VToolStripMenuItem, Me.数据DToolStripMenuItem, Me.工具TToolStripMenuItem})
        Me.MenuStrip主菜单.Name = "MenuStrip主菜单"
        Me.文件FToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.打开OToolStripMenuItem, Me.保存SToolStripMenuItem, Me.最近打开ToolStripMenuItem, Me.toolStripSeparator, Me.导入图片ToolStripMenuItem, Me.导出ToolStripMenuItem, Me.导出并编辑ToolStripMenuItem, Me.批量生成文件ToolStripMenuItem, Me.toolStripSeparator1, Me.退出XToolStripMenuItem})
        Me.文件FToolStripMenuItem.Text = "文件(&F)"
        Me.打开OToolStripMenuItem.Text = "打开(&O)"
        Me.保存SToolStripMenuItem.Text = "保存(&S)"
        Me.最近打开ToolStripMenuItem.Text = "最近打开"
        Me.导入图片ToolStripMenuItem.Text = "导入图片"
        Me.导出ToolStripMenuItem.Text = "导出"
        Me.导出并编辑ToolStripMenuItem.Text = "导出并编辑"
        Me.批量生成文件ToolStripMenuItem.Text = "批量生成文件"
        Me.退出XToolStripMenuItem.Text = "退出(&X)"
        Me.编辑EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.查找替换ToolStripMenuItem})
        Me.编辑EToolStripMenuItem.Text = "编辑(&E)"
        Me.查找替换ToolStripMenuItem.Text = "查找替换"
        Me.视图VToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.图层ToolStripMenuItem, Me.显示样式编辑器ToolStripMenuItem})
        Me.视图VToolStripMenuItem.Text = "视图(&V)"
        Me.图层ToolStripMenuItem.Text = "图层"
        Me.显示样式编辑器ToolStripMenuItem.Text = "显示样式编辑器"
        Me.数据DToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.统计表ToolStripMenuItem, Me.包含文件ToolStripMenuItem, Me.连接到数据库ToolStripMenuItem})
        Me.数据DToolStripMenuItem.Text = "数据(&D)"
        Me.统计表ToolStripMenuItem.Text = "统计表"
        Me.包含文件ToolStripMenuItem.Text = "包含文件"
        Me.连接到数据库ToolStripMenuItem.Text = "连接到数据库"
        Me.工具TToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.自动识别表格ToolStripMenuItem, Me.代码表维护ToolStripMenuItem, Me.增加文件夹ToolStripMenuItem, Me.代码选择ToolStripMenuItem, Me.菜单编辑ToolStripMenuItem, Me.VIP会员ToolStripMenuItem, Me.编辑HTMLJavascriptToolStripMenuItem, Me.顶部底部标签设置ToolStripMenuItem, Me.地图统计ToolStripMenuItem})
        Me.工具TToolStripMenuItem.Text = "工具(&T)"
        Me.自动识别表格ToolStripMenuItem.Text = "自动识别表格"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.打开OToolStripButton, Me.保存SToolStripButton, Me.file_name})
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.打开OToolStripButton.Text = "打开"
        Me.保存SToolStripButton.Text = "保存"
        Me.file_name.Name = "file_name"
        Me.file_name.AutoSize = False
        Me.file_name.Size = New System.Drawing.Size(300, 25)
        '
        'Uc_div_edit1
        '
        Me.Uc_div_edit1.Size = New System.Drawing.Size(1000, 630)
        Me.Uc_div_edit1.SplitContainer2.SplitterDistance = 180
        Me.Uc_div_edit1.SplitContainer1.SplitterDistance = 520
        Me.Uc_div_edit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Uc_div_edit1.Name = "Uc_div_edit1"
        Me.TreeView1 = Me.Uc_div_edit1.TreeView1
        Me.Ctl_cut1 = Me.Uc_div_edit1.Ctl_cut1
        Me.Uc_property1 = Me.Uc_div_edit1.Uc_property1
        '
        'mainfrm
        '
        Me.ClientSize = New System.Drawing.Size(1256, 680)
        Me.Controls.Add(Me.Uc_div_edit1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip主菜单)
        Me.MainMenuStrip = Me.MenuStrip主菜单
        Me.Name = "mainfrm"
        Me.Text = "welvidor"
        Me.MenuStrip主菜单.ResumeLayout(False)
        Me.MenuStrip主菜单.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
End Namespace
