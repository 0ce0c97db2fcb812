<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_div_edit
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_div_edit))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Ctl_cut1 = New welvidor.CutControl
        Me.Uc_property1 = New welvidor.uc_property
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.ContextMenuStrip切片 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.锁定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.转换ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.转换为DIVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.转换为ULToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.转换为LIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripSeparator
        Me.背景ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.横向重复背景ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.纵向重复背景ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.图片ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator
        Me.插入ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.插入图片ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.插入FLASH动画ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.模板ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TitleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripSeparator
        Me.导出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.导出并编辑ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.删除ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator
        Me.包含文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripSeparator
        Me.缩放效果图和设计区 = New System.Windows.Forms.ToolStripMenuItem
        Me.自动规划当前切片ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.文字识别ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.复制ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.粘贴ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.ContextMenuStrip切片.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Ctl_cut1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Uc_property1)
        Me.SplitContainer1.Size = New System.Drawing.Size(150, 150)
        Me.SplitContainer1.SplitterDistance = 473
        Me.SplitContainer1.TabIndex = 0
        Me.SplitContainer1.Text = "SplitContainer1"
        '
        'Ctl_cut1
        '
        Me.Ctl_cut1.BackColor_edit = System.Drawing.Color.Black
        Me.Ctl_cut1.border_color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ctl_cut1.ContextMenuStrip = Me.ContextMenuStrip切片
        Me.Ctl_cut1.currentSel_cutbox = Nothing
        Me.Ctl_cut1.currentSel_comp = Nothing
        Me.Ctl_cut1.currentSel_cutbox_after_adjust = Nothing
        Me.Ctl_cut1.currentSel_cutbox_before_adjust = Nothing
        Me.Ctl_cut1.currentSel_cutbox_before_delta = Nothing
        Me.Ctl_cut1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ctl_cut1.is_show_layout = False
        Me.Ctl_cut1.Location = New System.Drawing.Point(0, 0)
        Me.Ctl_cut1.Name = "Ctl_cut1"
        Me.Ctl_cut1.Size = New System.Drawing.Size(473, 150)
        Me.Ctl_cut1.TabIndex = 0
        '
        'Uc_property1
        '
        Me.Uc_property1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Uc_property1.is_open_synchronous_preview = False
        Me.Uc_property1.Location = New System.Drawing.Point(0, 0)
        Me.Uc_property1.Name = "Uc_property1"
        Me.Uc_property1.Size = New System.Drawing.Size(150, 150)
        Me.Uc_property1.TabIndex = 0
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.TreeView1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer1)
        Me.SplitContainer2.Size = New System.Drawing.Size(430, 150)
        Me.SplitContainer2.SplitterDistance = 138
        Me.SplitContainer2.TabIndex = 1
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.ImageIndex = 3
        Me.TreeView1.ImageList = Nothing
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.SelectedImageIndex = 3
        Me.TreeView1.Size = New System.Drawing.Size(138, 150)
        Me.TreeView1.TabIndex = 0
        '
        'ContextMenuStrip切片
        '
        Me.ContextMenuStrip切片.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.锁定ToolStripMenuItem, Me.转换ToolStripMenuItem, Me.ToolStripMenuItem16, Me.背景ToolStripMenuItem, Me.图片ToolStripMenuItem, Me.ToolStripMenuItem12, Me.插入ToolStripMenuItem, Me.模板ToolStripMenuItem, Me.ToolStripMenuItem20, Me.导出ToolStripMenuItem, Me.导出并编辑ToolStripMenuItem, Me.删除ToolStripMenuItem, Me.ToolStripMenuItem7, Me.包含文件ToolStripMenuItem, Me.ToolStripMenuItem22, Me.缩放效果图和设计区, Me.自动规划当前切片ToolStripMenuItem, Me.文字识别ToolStripMenuItem, Me.复制ToolStripMenuItem, Me.粘贴ToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.ContextMenuStrip切片.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip切片.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContextMenuStrip切片.Size = New System.Drawing.Size(217, 388)
        '
        '锁定ToolStripMenuItem
        '
        Me.锁定ToolStripMenuItem.Image = CType(resources.GetObject("锁定ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.锁定ToolStripMenuItem.Name = "锁定ToolStripMenuItem"
        Me.锁定ToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.锁定ToolStripMenuItem.Text = "锁定"
        '
        '转换ToolStripMenuItem
        '
        Me.转换ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.转换为DIVToolStripMenuItem, Me.转换为ULToolStripMenuItem, Me.转换为LIToolStripMenuItem})
        Me.转换ToolStripMenuItem.Name = "转换ToolStripMenuItem"
        Me.转换ToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.转换ToolStripMenuItem.Text = "转换"
        '
        '转换为DIVToolStripMenuItem
        '
        Me.转换为DIVToolStripMenuItem.Name = "转换为DIVToolStripMenuItem"
        Me.转换为DIVToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.转换为DIVToolStripMenuItem.Text = "转换为 DIV"
        '
        '转换为ULToolStripMenuItem
        '
        Me.转换为ULToolStripMenuItem.Name = "转换为ULToolStripMenuItem"
        Me.转换为ULToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.转换为ULToolStripMenuItem.Text = "转换为 UL"
        '
        '转换为LIToolStripMenuItem
        '
        Me.转换为LIToolStripMenuItem.Name = "转换为LIToolStripMenuItem"
        Me.转换为LIToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.转换为LIToolStripMenuItem.Text = "转换为 LI"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(213, 6)
        '
        '背景ToolStripMenuItem
        '
        Me.背景ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.横向重复背景ToolStripMenuItem, Me.纵向重复背景ToolStripMenuItem1})
        Me.背景ToolStripMenuItem.Name = "背景ToolStripMenuItem"
        Me.背景ToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.背景ToolStripMenuItem.Text = "背景"
        '
        '横向重复背景ToolStripMenuItem
        '
        Me.横向重复背景ToolStripMenuItem.Name = "横向重复背景ToolStripMenuItem"
        Me.横向重复背景ToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.横向重复背景ToolStripMenuItem.Text = "横向重复背景"
        '
        '纵向重复背景ToolStripMenuItem1
        '
        Me.纵向重复背景ToolStripMenuItem1.Name = "纵向重复背景ToolStripMenuItem1"
        Me.纵向重复背景ToolStripMenuItem1.Size = New System.Drawing.Size(140, 22)
        Me.纵向重复背景ToolStripMenuItem1.Text = "纵向重复背景"
        '
        '图片ToolStripMenuItem
        '
        Me.图片ToolStripMenuItem.Name = "图片ToolStripMenuItem"
        Me.图片ToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.图片ToolStripMenuItem.Text = "图片"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(213, 6)
        '
        '插入ToolStripMenuItem
        '
        Me.插入ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.插入图片ToolStripMenuItem, Me.插入FLASH动画ToolStripMenuItem})
        Me.插入ToolStripMenuItem.Name = "插入ToolStripMenuItem"
        Me.插入ToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.插入ToolStripMenuItem.Text = "插入"
        '
        '插入图片ToolStripMenuItem
        '
        Me.插入图片ToolStripMenuItem.Name = "插入图片ToolStripMenuItem"
        Me.插入图片ToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.插入图片ToolStripMenuItem.Text = "插入图片"
        '
        '插入FLASH动画ToolStripMenuItem
        '
        Me.插入FLASH动画ToolStripMenuItem.Name = "插入FLASH动画ToolStripMenuItem"
        Me.插入FLASH动画ToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.插入FLASH动画ToolStripMenuItem.Text = "插入FLASH动画"
        '
        '模板ToolStripMenuItem
        '
        Me.模板ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentToolStripMenuItem, Me.TitleToolStripMenuItem, Me.ToolStripMenuItem25})
        Me.模板ToolStripMenuItem.Name = "模板ToolStripMenuItem"
        Me.模板ToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.模板ToolStripMenuItem.Text = "模板"
        '
        'ContentToolStripMenuItem
        '
        Me.ContentToolStripMenuItem.Name = "ContentToolStripMenuItem"
        Me.ContentToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.ContentToolStripMenuItem.Text = "内容模块"
        '
        'TitleToolStripMenuItem
        '
        Me.TitleToolStripMenuItem.Name = "TitleToolStripMenuItem"
        Me.TitleToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.TitleToolStripMenuItem.Text = "标题模块"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(134, 22)
        Me.ToolStripMenuItem25.Text = "自定义模板"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(213, 6)
        '
        '导出ToolStripMenuItem
        '
        Me.导出ToolStripMenuItem.Name = "导出ToolStripMenuItem"
        Me.导出ToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.导出ToolStripMenuItem.Text = "导出"
        '
        '导出并编辑ToolStripMenuItem
        '
        Me.导出并编辑ToolStripMenuItem.Name = "导出并编辑ToolStripMenuItem"
        Me.导出并编辑ToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.导出并编辑ToolStripMenuItem.Text = "导出并编辑"
        '
        '删除ToolStripMenuItem
        '
        Me.删除ToolStripMenuItem.Image = CType(resources.GetObject("删除ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.删除ToolStripMenuItem.Name = "删除ToolStripMenuItem"
        Me.删除ToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.删除ToolStripMenuItem.Text = "删除"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(213, 6)
        '
        '包含文件ToolStripMenuItem
        '
        Me.包含文件ToolStripMenuItem.Name = "包含文件ToolStripMenuItem"
        Me.包含文件ToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.包含文件ToolStripMenuItem.Text = "包含文件"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(213, 6)
        '
        '缩放效果图和设计区
        '
        Me.缩放效果图和设计区.Name = "缩放效果图和设计区"
        Me.缩放效果图和设计区.Size = New System.Drawing.Size(216, 22)
        Me.缩放效果图和设计区.Text = "缩放效果图和设计区"
        '
        '自动规划当前切片ToolStripMenuItem
        '
        Me.自动规划当前切片ToolStripMenuItem.Name = "自动规划当前切片ToolStripMenuItem"
        Me.自动规划当前切片ToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.自动规划当前切片ToolStripMenuItem.Text = "自动规划当前切片"
        '
        '文字识别ToolStripMenuItem
        '
        Me.文字识别ToolStripMenuItem.Name = "文字识别ToolStripMenuItem"
        Me.文字识别ToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.文字识别ToolStripMenuItem.Text = "文字识别"
        '
        '复制ToolStripMenuItem
        '
        Me.复制ToolStripMenuItem.Name = "复制ToolStripMenuItem"
        Me.复制ToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.复制ToolStripMenuItem.Text = "复制"
        '
        '粘贴ToolStripMenuItem
        '
        Me.粘贴ToolStripMenuItem.Name = "粘贴ToolStripMenuItem"
        Me.粘贴ToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.粘贴ToolStripMenuItem.Text = "粘贴"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(213, 6)
        '
        'uc_div_edit
        '
        Me.Controls.Add(Me.SplitContainer2)
        Me.Name = "uc_div_edit"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.ContextMenuStrip切片.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Ctl_cut1 As welvidor.CutControl
    Friend WithEvents Uc_property1 As welvidor.uc_property
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Public WithEvents ContextMenuStrip切片 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 锁定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 转换ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 转换为DIVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 转换为ULToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 转换为LIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 背景ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 横向重复背景ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 纵向重复背景ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 图片ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 插入ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 插入图片ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 插入FLASH动画ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 模板ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TitleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 导出ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 导出并编辑ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 删除ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 包含文件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 缩放效果图和设计区 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 自动规划当前切片ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 文字识别ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 复制ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 粘贴ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator

End Class
