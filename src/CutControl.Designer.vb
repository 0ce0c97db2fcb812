<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CutControl
    Inherits System.Windows.Forms.UserControl

    'Windows 窗体设计器所必需的
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents stb_bl As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents stb_tmd As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents stb_tmd10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_tmd20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_tmd30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_tmd40 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_tmd50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_tmd60 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_tmd70 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_tmd80 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_tmd90 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_tmd5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_tmd2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_tmd1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_tmd100 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_bl1000 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_bl900 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_bl800 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_bl700 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_bl600 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_bl500 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_bl400 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_bl300 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_bl200 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_bl100 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents stb_bl90 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_bl80 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_bl70 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_bl60 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_bl50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_bl40 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_bl30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_bl20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_bl10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_bl5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb_bl2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents VScrollBar1 As System.Windows.Forms.VScrollBar
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsb_select As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsb_div As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsb_ul As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsb_li As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsb_move As System.Windows.Forms.ToolStripButton
    Friend WithEvents ContextMenuStrip_toolbar As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 显示文本ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 隐藏文本ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripContainer1 As System.Windows.Forms.ToolStripContainer
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton左对齐 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton垂直居中对齐 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton右对齐 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton上对齐 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton水平居中对齐 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton下对齐 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton宽度一致 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton高度一致 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton完全相同 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton垂直间距相同 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton水平间距相同 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ContextMenuStrip切片 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 锁定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 转换ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 转换为DIVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 转换为ULToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 转换为LIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 转换为SPANToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 转换为FROMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents 自动划分纵向小栏目ToolStripMenuItem27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 自动划分横向小栏目ToolStripMenuItem28 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 复制滑动门ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 粘贴滑动门ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ts_show As System.Windows.Forms.ToolStrip
    Friend WithEvents ts_show_word As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ZoomSplitButton As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ZoomMenuItem100 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomMenuItem90 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomMenuItem80 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomMenuItem70 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomMenuItem60 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomMenuItem50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomMenuItem40 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomMenuItem30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsb_pic_file As System.Windows.Forms.ToolStripTextBox

    ''' <summary>
    ''' 鼠标点下标志
    ''' </summary>
    ''' <remarks></remarks>
    Private _isSelecting As Boolean
    ''' <summary>
    ''' 点下鼠标的开始点
    ''' </summary>
    ''' <remarks></remarks>
    Public StartPoint As Point
    ''' <summary>
    ''' 点下鼠标的结束点
    ''' </summary>
    ''' <remarks></remarks>
    Public EndPoint As Point
    ''' <summary>
    ''' 鼠标当前点
    ''' </summary>
    ''' <remarks></remarks>
    Public now_p As Point

    ''' <summary>
    ''' 鼠标点下时当前x
    ''' </summary>
    ''' <remarks></remarks>
    Public _cursorX As Integer
    ''' <summary>
    ''' 鼠标点下时当前y
    ''' </summary>
    ''' <remarks></remarks>
    Public _cursorY As Integer


    ''' <summary>
    ''' 鼠标点下时的旧x
    ''' </summary>
    ''' <remarks></remarks>
    Public _old_x As Integer
    ''' <summary>
    ''' 鼠标点下时的旧y
    ''' </summary>
    ''' <remarks></remarks>
    Public _old_y As Integer
    ''' <summary>
    ''' 漫游图片
    ''' </summary>
    ''' <remarks></remarks>
    Public pic_image As Image

    ''' <summary>
    ''' 寻找切片的取点
    ''' </summary>
    ''' <remarks></remarks>
    Public _find_point As Rectangle
    Public _find_x As Boolean
    Public _find_y As Boolean
    Public _find_direct_x As Integer
    Public _find_direct_y As Integer
    ''' <summary>
    ''' 是否显示切片
    ''' </summary>
    ''' <remarks></remarks>
    Public _is_show_cut As Boolean
    ''' <summary>
    ''' 是否显示切片的背景
    ''' </summary>
    ''' <remarks></remarks>
    Public _is_show_cut_bg As Boolean
    ''' <summary>
    ''' 是否显示切片的图片
    ''' </summary>
    ''' <remarks></remarks>
    Public _is_show_cut_img As Boolean
    ''' <summary>
    ''' 是否显示切片的数据区
    ''' </summary>
    ''' <remarks></remarks>
    Public _is_show_cut_data_table As Boolean
    ''' <summary>
    ''' 是否显示切片的控件
    ''' </summary>
    ''' <remarks></remarks>
    Public _is_show_cut_control As Boolean
    ''' <summary>
    ''' 是否显示切片的字段
    ''' </summary>
    ''' <remarks></remarks>
    Public _is_show_cut_field As Boolean
    ''' <summary>
    ''' 是否显示排序描述
    ''' </summary>
    ''' <remarks></remarks>
    Public _is_show_tab_item As Boolean
    ''' <summary>
    ''' 更改标题描述
    ''' </summary>
    ''' <remarks></remarks>
    Public _is_html_tab_item_caption As String
    ''' <summary>
    ''' 导航父层
    ''' </summary>
    ''' <remarks></remarks>
    Public _is_html_tab_item_father As String
    Private _isResizing As Boolean
    ''' <summary>
    ''' 标记文件名，如果出现则标题就显示文件名，不显示XXXX文章
    ''' </summary>
    ''' <remarks></remarks>
    Public _file_name As Boolean
    ''' <summary>
    ''' 当前添加的切片名字
    ''' </summary>
    ''' <remarks></remarks>
    Public _add_cut_ids As String
    ''' <summary>
    ''' 当前选择的切片
    ''' </summary>
    ''' <remarks></remarks>
    Public _select_cut_name As String

    Private _isDragging As Boolean
    Private _dragOffsetX As Integer
    Private _dragOffsetY As Integer
    Private _isMoving As Boolean
    Private _selectedRow As System.Data.DataRow

    Public Sub New()
        InitializeComponent()
        Me.view_percent = 100
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabStop = False
        '
        'CutControl
        '
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "CutControl"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

End Class
