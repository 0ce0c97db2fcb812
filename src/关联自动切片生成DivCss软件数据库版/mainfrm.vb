Imports welvidor
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports Microsoft.VisualBasic.FileIO
Namespace Global.关联自动切片生成DivCss软件数据库版
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class mainfrm
    Inherits System.Windows.Forms.Form
#Region "变量"

    ''' <summary>
    ''' Receives the export dialog from data_all.dlg_out each time the export menu item runs. Its
    ''' out_filename is overwritten just before the dialog is shown, so any value set on it
    ''' elsewhere does not survive into that export.
    ''' </summary>
    Public dlg_out As welvidor.dlg_out_set
    ''' <summary>
    ''' Receives data_all.dlg_out_edit when the export-and-edit item runs. Unlike dlg_out, nothing
    ''' on it is set here before showing, so it opens with whatever state the dialog already holds.
    ''' </summary>
    Public dlg_out_edit As welvidor.dlg_out_set1
    Private _createCodeDialog As welvidor.codeAdd
    Private _isLoading As Boolean
    Private _originPoint As Point
    Private _lastPoint As Point
    Private _ratioX As Decimal
    Private _ratioY As Decimal
    Private _sliceIndex As Integer
    Private _sliceCount As Integer
    ''' <summary>
    ''' Shown modally by the find/replace menu handler, so the same instance keeps its own fields
    ''' between uses rather than being rebuilt each time.
    ''' </summary>
    Private _findReplaceDialog As welvidor.dlg_seek_replace
#End Region
#Region "设计器生成的代码"

    Private _components As System.ComponentModel.IContainer
    Friend WithEvents MenuStrip主菜单 As System.Windows.Forms.MenuStrip
    Friend WithEvents 文件FToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打开OToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 保存SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 打印PToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打印预览VToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 退出XToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 编辑EToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 撤消UToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 重复RToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 剪切TToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 复制CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 粘贴PToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 全选AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 工具TToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 自定义CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 选项OToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 帮助HToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 内容CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 索引IToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 搜索SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 关于AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 导入图片ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Asked for a target path only when the current design has no file name yet. It is also passed
    ''' into rc and into both open routines, so those routines receive this same dialog instance.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents 视图VToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 图层ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 工具条ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新建NToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents 打开OToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents 保存SToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 帮助LToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Splitter2 As System.Windows.Forms.Splitter
    ''' <summary>
    ''' Filled with an empty design by new_design at load, then handed to rc and to both open
    ''' routines. Every path that starts or loads a design therefore works on this one tree.
    ''' </summary>
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents 导出ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 导出divcssToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_picture As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_code As System.Windows.Forms.TabPage
    Friend WithEvents 生成 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsb显示切片层 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsb显示图片 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsb显示背景 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents 背景全部不选择ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Holds a file name for the design. It is passed with file_ext into rc and into both open
    ''' routines rather than being read by the handlers in this file.
    ''' </summary>
    Friend WithEvents file_name As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 全部锁定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 全部不锁定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 批量更新多个设计文档ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A RichTextBox despite the name. It is handed to rc and to the open routines with rtb_css, so
    ''' the code text and the CSS text travel together wherever a design is loaded.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cm_richtext As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tmi_cut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmi_copy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_tree As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tmi_del As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 更新ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 我要提意见ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 导出 As System.Windows.Forms.ToolStripButton
    Friend WithEvents 删除ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 设计区最大ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 设计区还原ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 刷新ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 注册ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 语言ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 使用教程ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents 锁定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 全选ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer_picture As System.Windows.Forms.Timer
    Friend WithEvents 清空切片层ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 背景全选择ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 图片全不选择ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 图片全选择ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The main canvas for the design. It receives the blank design at load and is passed into
    ''' every open routine. It also supplies pic_image to the layer dialog and to table recognition,
    ''' so most work flows through this control.
    ''' </summary>
    Friend WithEvents Ctl_cut1 As welvidor.CutControl
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 清空辅助线ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 显示辅助线ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 隐藏辅助线ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 更新效果图ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 切片全部显示ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 切片全部不显示ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveFileDialog2 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ContextMenuStrip切片 As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' Paired with file_name and passed alongside it everywhere, so both values reach rc and the
    ''' open routines at the same time.
    ''' </summary>
    Friend WithEvents file_ext As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SjToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 包含文件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 背景ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 图片ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 数据DToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 连接到数据库ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage_dataset As System.Windows.Forms.TabPage
    Friend WithEvents 保存数据库设计文件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsb显示数据源 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents 还原位置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 删除切片ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Uc_data_set1 As welvidor.uc_data_set
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 批量生成文件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 批量生成列表添加修改ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 批量生成修改文件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 版本转换ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip_toolbar As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 显示文本ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 隐藏文本ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Timer_自动保存 As System.Windows.Forms.Timer
    Friend WithEvents Timer_清空 As System.Windows.Forms.Timer
    Friend WithEvents 重新计算字段长度ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 批量生成前台文件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 粘贴ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 横向重复背景ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 纵向重复背景ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 选中名称转为小写ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 选中名称转为大写ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 生成添加修改代码ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 根据页面控件生成创建表语句ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 根据效果图更新数据库设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsb显示控件 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents 生成模板代码ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 数据字段和所选切片名称一致ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsb显示字段 As System.Windows.Forms.ToolStripButton
    Friend WithEvents 智能规划ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage_program_code As System.Windows.Forms.TabPage
    Friend WithEvents codes As System.Windows.Forms.RichTextBox
    Friend WithEvents 插入ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 插入图片ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 插入FLASH动画ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 转换ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 转换为DIVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 转换为ULToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 转换为LIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 生成前台列表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 生成前台详细内容ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 刷新ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents 模板ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TitleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 导出并编辑ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 查找替换ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Uc_property1 As welvidor.uc_property
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 复制滑动门ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 粘贴滑动门ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 生成静态ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents 选中下面所有的ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 重新分配所有广告名称ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinkLabel_网站建设 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_代为切片 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_域名空间 As System.Windows.Forms.LinkLabel
    Friend WithEvents ToolStripMenuItem27 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 统计表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem28 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 显示样式编辑器ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 转换为SPANToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 转换为FROMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage_css As System.Windows.Forms.TabPage
    ''' <summary>
    ''' CSS text box. It is passed next to TextBox1 into rc and the open routines, so code text and
    ''' styles are loaded into the form together.
    ''' </summary>
    Friend WithEvents rtb_css As System.Windows.Forms.RichTextBox
    Friend WithEvents tsm_剪切 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_复制 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_粘贴 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 切片框架ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 自动规划当前切片ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 自动划分纵向小栏目ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 自动划分横向小栏目ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 文字识别ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 缩放效果图和设计区ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 自动生成水平方向指定大小和数量的切片ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 自动生成包含顶部底部包含文件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 复制属性ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 自动划分纵向小栏目1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 查找替换属性ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 所有图片不自动缩放ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 所有图片自动缩放ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem30 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 刷新数据库设计文件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 生成ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 按控件生成WEB20JS验证ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 自动生成垂直方向指定大小和数量的切片ToolStripMenuItem31 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Assigned to rc.mLastFile at load. rc uses this menu item for the recently opened list, so
    ''' renaming or removing it affects that list.
    ''' </summary>
    Friend WithEvents 最近打开ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 自动识别表格ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 批量增加文本ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 查找替换文本ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 实时备份ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 历史备份ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 查找ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
#End Region
    ''' <summary>
    ''' Closes the main form through the normal Close path, so the form's closing events still run
    ''' before it goes away.
    ''' </summary>
    Private Sub 退出XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 退出XToolStripMenuItem.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Export. The dialog's starting folder is the folder of the current design file when one
    ''' exists, otherwise the program's startup folder. For a design saved as proj\index.des the
    ''' dialog starts in proj. ShowDialog blocks until the dialog is closed.
    ''' </summary>
    Private Sub 导出ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 导出ToolStripMenuItem.Click
        dlg_out = data_all.dlg_out
        ' String.IsNullOrEmpty covers both a design that was never saved and a cleared name, so
        ' GetDirectoryName is only called on a real path.
        dlg_out.out_filename = If(String.IsNullOrEmpty(design_file_name), Application.StartupPath, IO.Path.GetDirectoryName(design_file_name))
        dlg_out.ShowDialog()
    End Sub
    ''' <summary>
    ''' Export-and-edit takes its dialog from data_all, as the plain export does. No starting folder
    ''' is set here, unlike the plain export.
    ''' </summary>
    Private Sub 导出并编辑ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 导出并编辑ToolStripMenuItem.Click
        dlg_out_edit = data_all.dlg_out_edit
        dlg_out_edit.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens the batch-generation dialog modally. Nothing on it is prepared first, so it relies
    ''' entirely on its own state.
    ''' </summary>
    Private Sub 批量生成文件ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 批量生成文件ToolStripMenuItem.Click
        _dlg_out_all.ShowDialog()
    End Sub
    ''' <summary>
    ''' Startup order matters. First an empty design is placed into the canvas and tree. Then every
    ''' control reference rc needs is assigned, and only after that is rc.init called, so init runs
    ''' with all of these fields already filled.
    ''' </summary>
    Private Sub mainfrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        new_design(Ctl_cut1, TreeView1)
        ' Each colon-separated group on these lines is a series of separate assignments onto rc
        ' inside one With block.
        With rc
            .mLastFile = 最近打开ToolStripMenuItem : .form = Me : .TreeView1 = TreeView1 : .Ctl_cut1 = Ctl_cut1
            .SaveFileDialog1 = SaveFileDialog1 : .SaveFileDialog2 = SaveFileDialog2 : .FolderBrowserDialog1 = FolderBrowserDialog1
            .TextBox1 = TextBox1 : .rtb_css = rtb_css : .file_name = file_name : .file_ext = file_ext
            .init()
        End With
    End Sub
    ''' <summary>
    ''' Public entry point that opens a design from a path supplied by the caller. It passes the
    ''' same controls, in the same order, as the Open menu handler; only the leading file name
    ''' argument differs. The fifth argument is Nothing in both calls.
    ''' </summary>
    Public Sub openInto(ByVal fn As String)
        open_design1(fn, Me, TreeView1, Ctl_cut1, Nothing, SaveFileDialog1, SaveFileDialog2, FolderBrowserDialog1, TextBox1, rtb_css, file_name, file_ext)
    End Sub
    ''' <summary>
    ''' One handler serves both the Open menu item and the Open toolbar button, so both always
    ''' behave the same.
    ''' </summary>
    Private Sub 打开OToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 打开OToolStripMenuItem.Click, 打开OToolStripButton.Click
        open_design(Me, TreeView1, Ctl_cut1, Nothing, SaveFileDialog1, SaveFileDialog2, FolderBrowserDialog1, TextBox1, rtb_css, file_name, file_ext)
    End Sub
    ''' <summary>
    ''' Save, shared by the Save menu item and toolbar button. When the design has no file name yet,
    ''' the user is asked for one. Cancelling leaves design_file_name unchanged and saves nothing.
    ''' After a first successful save, later presses skip the dialog and go straight to save_design.
    ''' </summary>
    Private Sub 保存SToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保存SToolStripMenuItem.Click, 保存SToolStripButton.Click
        If String.IsNullOrEmpty(design_file_name) Then
            If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            ' The chosen path becomes the current design name before save_design runs. Later
            ' exports then start in this file's folder.
            design_file_name = SaveFileDialog1.FileName
        End If
        save_design(Me)
    End Sub
    ''' <summary>
    ''' Import a background image. init_ofd_img runs before the dialog is shown, so the dialog is
    ''' prepared fresh each time. Only a confirmed selection changes anything.
    ''' </summary>
    Private Sub 导入图片ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 导入图片ToolStripMenuItem.Click
        init_ofd_img()
        If ofd_img_select.ShowDialog() = DialogResult.OK Then
            pic_file = ofd_img_select.FileName
            ' The path is written into the first row of dt_system_set as well as into pic_file, so
            ' that table must already hold at least one row.
            dt_system_set.Rows(0)("pic_file") = pic_file
            ' Image.FromFile throws if the chosen file cannot be read as an image. In that case
            ' the canvas keeps its previous picture, because the assignments below are not
            ' reached.
            Ctl_cut1.pic_image = Image.FromFile(pic_file)
            ' The picture box is given the very Image object stored in pic_image, so both refer to
            ' one image rather than two copies.
            Ctl_cut1.PictureBox1.Image = Ctl_cut1.pic_image
        End If
    End Sub
    ''' <summary>
    ''' Passes the current image reference to the layer dialog's own cut control and picture box. It
    ''' then shows the dialog non-modally, so the main window stays usable while it is open.
    ''' </summary>
    Private Sub 图层ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 图层ToolStripMenuItem.Click
        dlg_select_layer1.CutControl.pic_image = Ctl_cut1.pic_image
        dlg_select_layer1.CutControl.PictureBox1.Image = Ctl_cut1.pic_image
        dlg_select_layer1.Show()
    End Sub
    ''' <summary>
    ''' Table recognition. A new Bitmap is built from the canvas image, so recognition works on its
    ''' own bitmap and not on the canvas object. An image must be loaded on the canvas first.
    ''' </summary>
    Private Sub 自动识别表格ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 自动识别表格ToolStripMenuItem.Click
        Dim pd As New pic_Distinguish With {.bmp = New Bitmap(Ctl_cut1.pic_image)}
        ' The object initializer sets t first, by calling create_table, and then pic_image. The
        ' dialog therefore receives the table together with the same bitmap it was detected from.
        Dim dlg As New dlg_show_pic With {.t = pd.create_table(), .pic_image = pd.bmp}
        dlg.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens the statistics dialog modally. No data is passed to it here.
    ''' </summary>
    Private Sub 统计表ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 统计表ToolStripMenuItem.Click
        _dlg_data_tj.ShowDialog()
    End Sub
    ''' <summary>
    ''' Prepares and shows the include-files dialog. Its folder tree is rebuilt from the program's
    ''' startup folder. Its two table pickers are filled with the name of every table in ds.
    ''' </summary>
    Private Sub 包含文件ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 包含文件ToolStripMenuItem.Click
        ' GetFileName on a folder path returns the last folder segment, which becomes the root
        ' node's text.
        Dim folder As String = IO.Path.GetFileName(Application.StartupPath)
        ' The tree is cleared first because the same dialog instance is reused. Without this, each
        ' opening would add another copy of the root folder.
        _dlg_files.TreeView1.Nodes.Clear()
        ' Nodes.Add returns the node it creates, so AddDirectory receives the new root node to
        ' fill below.
        _dlg_files.AddDirectory(folder, Application.StartupPath, _dlg_files.TreeView1.Nodes.Add(folder))
        Dim tables As New DataTable
        tables.Columns.Add("name")
        tables.Columns.Add("displayname")
        ' Each table in ds becomes one row, with the same text in name and displayname. For
        ' example, tables news and product give two rows: news/news and product/product. An empty
        ' ds gives a table with no rows.
        For Each table As DataTable In ds.Tables
            tables.Rows.Add(table.TableName, table.TableName)
        Next
        _dlg_files.data_table.DataSource = tables
        ' A copy is bound to the second picker. If both were bound to the same DataTable on one
        ' form, they would share a binding position, and choosing an item in one would change the
        ' other.
        _dlg_files.template_item_field_id.DataSource = tables.Copy()
        _dlg_files.ShowDialog()
    End Sub
    ''' <summary>
    ''' Asks for a query, prefilled with "select * from ", and then a table name. Both go unchecked
    ''' into the data-table dialog before it is shown modally.
    ''' </summary>
    Private Sub 连接到数据库ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 连接到数据库ToolStripMenuItem.Click
        _dlg_data_table.tj = InputBox("SQL", "连接到数据库", "select * from ")
        _dlg_data_table.table_name = InputBox("表名", "连接到数据库")
        _dlg_data_table.ShowDialog()
    End Sub
    ''' <summary>
    ''' Code table maintenance. A window opens only when a name was typed. Apart from the window
    ''' title, the form is not given the name here. Each run opens a new, independent window.
    ''' </summary>
    Private Sub 代码表维护ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 代码表维护ToolStripMenuItem.Click
        Dim table As String = InputBox("代码表名称", "代码表维护")
        If table <> "" Then
            Dim frm As New code_catas With {.Text = "代码表-" & table}
            frm.Show()
        End If
    End Sub
    ''' <summary>
    ''' Adds a folder under a parent whose number the user types. Val reads only the leading digits,
    ''' so "12a" gives 12 and non-numeric text gives 0.
    ''' </summary>
    Private Sub 增加文件夹ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 增加文件夹ToolStripMenuItem.Click
        Dim frm As New code_cataAdd With {.flag = "folder", .id = Val(InputBox("上级文件夹编号", "增加文件夹"))}
        frm.ShowDialog()
    End Sub
    Private Sub 代码选择ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 代码选择ToolStripMenuItem.Click
        Dim dlg As New dlg_code_select
        dlg.dt = cls_db.Get_DataTable("select Code, Name from " & GetConfig("DatabaseName") & ".dbo.sys_catal where table_name = @p0 order by row_num", InputBox("代码表名称", "代码选择"))
        dlg.ShowDialog()
    End Sub
    ''' <summary>
    ''' Hosts the menu editor user control in a plain new form. The form's client area is sized to
    ''' the control, so the control fits exactly. It opens non-modally, and a new window is created
    ''' each time.
    ''' </summary>
    Private Sub 菜单编辑ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 菜单编辑ToolStripMenuItem.Click
        Dim editor As New uc_menu
        Dim host As New Form With {.Text = "菜单编辑", .ClientSize = editor.Size}
        host.Controls.Add(editor)
        host.Show()
    End Sub
    ''' <summary>
    ''' The flag prompt, prefilled with add, comes before the member number prompt because
    ''' initializer members are evaluated in order. The number goes through Val, as in the
    ''' add-folder handler. The control is hosted the same way as the menu editor.
    ''' </summary>
    Private Sub VIP会员ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VIP会员ToolStripMenuItem.Click
        Dim member As New uc_memberAdd With {.flag = InputBox("add 或 update", "VIP会员", "add"), .id = Val(InputBox("会员编号", "VIP会员"))}
        Dim host As New Form With {.Text = "VIP会员", .ClientSize = member.Size}
        host.Controls.Add(member)
        host.Show()
    End Sub
    ''' <summary>
    ''' Shows the style editor non-modally, so the user can keep editing in the main window
    ''' alongside it.
    ''' </summary>
    Private Sub 显示样式编辑器ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 显示样式编辑器ToolStripMenuItem.Click
        dlg_css_property1.Show()
    End Sub
    ''' <summary>
    ''' Opens the find/replace dialog modally, which blocks the main window until it is closed.
    ''' </summary>
    Private Sub 查找替换ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 查找替换ToolStripMenuItem.Click
        _findReplaceDialog.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows the text editor dialog modally. Because it is a field rather than a new object, its
    ''' state carries over between uses.
    ''' </summary>
    Private Sub 编辑HTMLJavascriptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 编辑HTMLJavascriptToolStripMenuItem.Click
        dlg_edit_text1.ShowDialog()
    End Sub
    ''' <summary>
    ''' A fresh dialog is created on each click, so no settings from an earlier use remain.
    ''' </summary>
    Private Sub 顶部底部标签设置ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 顶部底部标签设置ToolStripMenuItem.Click
        Dim dlg As New dlg_tab_set_top_buttom
        dlg.ShowDialog()
    End Sub
    ''' <summary>
    ''' A new data table dialog is created on each click and shown non-modally, so several can be
    ''' open at once.
    ''' </summary>
    Private Sub 地图统计ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 地图统计ToolStripMenuItem.Click
        Dim dlg As New DataTableDialog
        dlg.Show()
    End Sub
End Class
End Namespace
