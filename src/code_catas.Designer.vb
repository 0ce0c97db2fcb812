<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class code_catas
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(code_catas))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.DataGrid1 = New System.Windows.Forms.DataGrid()
        Me.lbl_total = New System.Windows.Forms.Label()
        Me.lbl_page_tip = New System.Windows.Forms.Label()
        Me.cb_page = New System.Windows.Forms.ComboBox()
        Me.lk_last = New System.Windows.Forms.LinkLabel()
        Me.lk_next = New System.Windows.Forms.LinkLabel()
        Me.lk_previous = New System.Windows.Forms.LinkLabel()
        Me.lk_first = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.bt_add = New System.Windows.Forms.Button()
        Me.bt_print = New System.Windows.Forms.Button()
        Me.bt_out_excel = New System.Windows.Forms.Button()
        Me.bt_close = New System.Windows.Forms.Button()
        Me.bt_refresh = New System.Windows.Forms.Button()
        Me.bt_del = New System.Windows.Forms.Button()
        Me.bt_edit = New System.Windows.Forms.Button()
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle()
        Me.IdColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.dgc_subject = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.SerialColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.bt_search = New System.Windows.Forms.Button()
        Me.txt_keywords = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 333)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(706, 40)
        Me.Panel1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.DataGrid1)
        Me.Panel2.Controls.Add(Me.lbl_total)
        Me.Panel2.Controls.Add(Me.lbl_page_tip)
        Me.Panel2.Controls.Add(Me.cb_page)
        Me.Panel2.Controls.Add(Me.lk_last)
        Me.Panel2.Controls.Add(Me.lk_next)
        Me.Panel2.Controls.Add(Me.lk_previous)
        Me.Panel2.Controls.Add(Me.lk_first)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 373)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(706, 290)
        Me.Panel2.TabIndex = 1
        '
        'DataGrid1
        '
        Me.DataGrid1.CaptionVisible = False
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Location = New System.Drawing.Point(0, 60)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.Size = New System.Drawing.Size(706, 230)
        Me.DataGrid1.TabIndex = 4
        '
        'lbl_total
        '
        Me.lbl_total.Location = New System.Drawing.Point(304, 32)
        Me.lbl_total.Name = "lbl_total"
        Me.lbl_total.Size = New System.Drawing.Size(40, 24)
        Me.lbl_total.TabIndex = 16
        Me.lbl_total.Text = "0"
        '
        'lbl_page_tip
        '
        Me.lbl_page_tip.Location = New System.Drawing.Point(440, 32)
        Me.lbl_page_tip.Name = "lbl_page_tip"
        Me.lbl_page_tip.Size = New System.Drawing.Size(64, 16)
        Me.lbl_page_tip.TabIndex = 17
        Me.lbl_page_tip.Text = "页次:"
        '
        'cb_page
        '
        Me.cb_page.ItemHeight = 12
        Me.cb_page.Location = New System.Drawing.Point(496, 32)
        Me.cb_page.Name = "cb_page"
        Me.cb_page.Size = New System.Drawing.Size(56, 20)
        Me.cb_page.TabIndex = 18
        '
        'lk_last
        '
        Me.lk_last.Location = New System.Drawing.Point(680, 32)
        Me.lk_last.Name = "lk_last"
        Me.lk_last.Size = New System.Drawing.Size(32, 24)
        Me.lk_last.TabIndex = 15
        Me.lk_last.TabStop = True
        Me.lk_last.Text = "末页"
        '
        'lk_next
        '
        Me.lk_next.Location = New System.Drawing.Point(600, 32)
        Me.lk_next.Name = "lk_next"
        Me.lk_next.Size = New System.Drawing.Size(40, 24)
        Me.lk_next.TabIndex = 14
        Me.lk_next.TabStop = True
        Me.lk_next.Text = "下一页"
        '
        'lk_previous
        '
        Me.lk_previous.Location = New System.Drawing.Point(552, 32)
        Me.lk_previous.Name = "lk_previous"
        Me.lk_previous.Size = New System.Drawing.Size(40, 24)
        Me.lk_previous.TabIndex = 13
        Me.lk_previous.TabStop = True
        Me.lk_previous.Text = "上一页"
        '
        'lk_first
        '
        Me.lk_first.Location = New System.Drawing.Point(648, 32)
        Me.lk_first.Name = "lk_first"
        Me.lk_first.Size = New System.Drawing.Size(32, 24)
        Me.lk_first.TabIndex = 12
        Me.lk_first.TabStop = True
        Me.lk_first.Text = "首页"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(349, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "条记录"
        '
        'bt_add
        '
        Me.bt_add.Location = New System.Drawing.Point(16, 8)
        Me.bt_add.Name = "bt_add"
        Me.bt_add.Size = New System.Drawing.Size(64, 24)
        Me.bt_add.TabIndex = 2
        Me.bt_add.Text = "添加(&A)"
        '
        'bt_print
        '
        Me.bt_print.Location = New System.Drawing.Point(232, 8)
        Me.bt_print.Name = "bt_print"
        Me.bt_print.Size = New System.Drawing.Size(64, 24)
        Me.bt_print.TabIndex = 6
        Me.bt_print.Text = "打印(&Y)"
        '
        'bt_out_excel
        '
        Me.bt_out_excel.Location = New System.Drawing.Point(304, 8)
        Me.bt_out_excel.Name = "bt_out_excel"
        Me.bt_out_excel.Size = New System.Drawing.Size(88, 24)
        Me.bt_out_excel.TabIndex = 7
        Me.bt_out_excel.Text = "导出 Excel(&X)"
        '
        'bt_close
        '
        Me.bt_close.Location = New System.Drawing.Point(552, 8)
        Me.bt_close.Name = "bt_close"
        Me.bt_close.Size = New System.Drawing.Size(64, 24)
        Me.bt_close.TabIndex = 10
        Me.bt_close.Text = "关闭(&C)"
        '
        'bt_refresh
        '
        Me.bt_refresh.Location = New System.Drawing.Point(480, 8)
        Me.bt_refresh.Name = "bt_refresh"
        Me.bt_refresh.Size = New System.Drawing.Size(64, 24)
        Me.bt_refresh.TabIndex = 9
        Me.bt_refresh.Text = "刷新(&R)"
        '
        'bt_del
        '
        Me.bt_del.Location = New System.Drawing.Point(160, 8)
        Me.bt_del.Name = "bt_del"
        Me.bt_del.Size = New System.Drawing.Size(64, 24)
        Me.bt_del.TabIndex = 5
        Me.bt_del.Text = "删除(&D)"
        '
        'bt_edit
        '
        Me.bt_edit.Location = New System.Drawing.Point(88, 8)
        Me.bt_edit.Name = "bt_edit"
        Me.bt_edit.Size = New System.Drawing.Size(64, 24)
        Me.bt_edit.TabIndex = 4
        Me.bt_edit.Text = "修改(&E)"
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.AllowSorting = False
        Me.DataGridTableStyle1.AlternatingBackColor = System.Drawing.Color.LightCyan
        Me.DataGridTableStyle1.BackColor = System.Drawing.Color.AliceBlue
        Me.DataGridTableStyle1.DataGrid = Nothing
        Me.DataGridTableStyle1.ForeColor = System.Drawing.Color.Black
        Me.DataGridTableStyle1.GridLineColor = System.Drawing.Color.GreenYellow
        Me.DataGridTableStyle1.GridLineStyle = System.Windows.Forms.DataGridLineStyle.Solid
        Me.DataGridTableStyle1.HeaderBackColor = System.Drawing.Color.MediumTurquoise
        Me.DataGridTableStyle1.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.Color.Black
        Me.DataGridTableStyle1.LinkColor = System.Drawing.Color.Blue
        Me.DataGridTableStyle1.RowHeadersVisible = False
        Me.DataGridTableStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Me.DataGridTableStyle1.SelectionForeColor = System.Drawing.Color.White
        '
        'IdColumn
        '
        Me.IdColumn.Format = ""
        Me.IdColumn.FormatInfo = Nothing
        Me.IdColumn.Width = 50
        '
        'dgc_subject
        '
        Me.dgc_subject.Format = ""
        Me.dgc_subject.FormatInfo = Nothing
        Me.dgc_subject.Width = 250
        '
        'SerialColumn
        '
        Me.SerialColumn.Format = ""
        Me.SerialColumn.FormatInfo = Nothing
        Me.SerialColumn.Width = 75
        '
        'bt_search
        '
        Me.bt_search.Location = New System.Drawing.Point(656, 8)
        Me.bt_search.Name = "bt_search"
        Me.bt_search.Size = New System.Drawing.Size(40, 24)
        Me.bt_search.TabIndex = 11
        Me.bt_search.Text = "查询"
        '
        'txt_keywords
        '
        Me.txt_keywords.Location = New System.Drawing.Point(656, 40)
        Me.txt_keywords.Name = "txt_keywords"
        Me.txt_keywords.Size = New System.Drawing.Size(40, 21)
        Me.txt_keywords.TabIndex = 12
        Me.txt_keywords.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(648, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 40)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "名称搜索"
        '
        'code_catas
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(706, 373)
        Me.Controls.Add(Me.txt_keywords)
        Me.Controls.Add(Me.bt_search)
        Me.Controls.Add(Me.bt_edit)
        Me.Controls.Add(Me.bt_add)
        Me.Controls.Add(Me.bt_print)
        Me.Controls.Add(Me.bt_out_excel)
        Me.Controls.Add(Me.bt_close)
        Me.Controls.Add(Me.bt_refresh)
        Me.Controls.Add(Me.bt_del)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "code_catas"
        Me.Text = "代码表维护"
        Me.Panel2.ResumeLayout(False)
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents lbl_total As System.Windows.Forms.Label
    Friend WithEvents lbl_page_tip As System.Windows.Forms.Label
    Friend WithEvents cb_page As System.Windows.Forms.ComboBox
    Friend WithEvents lk_last As System.Windows.Forms.LinkLabel
    Friend WithEvents lk_next As System.Windows.Forms.LinkLabel
    Friend WithEvents lk_previous As System.Windows.Forms.LinkLabel
    Friend WithEvents lk_first As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bt_add As System.Windows.Forms.Button
    Friend WithEvents bt_print As System.Windows.Forms.Button
    Friend WithEvents bt_out_excel As System.Windows.Forms.Button
    Friend WithEvents bt_close As System.Windows.Forms.Button
    Friend WithEvents bt_refresh As System.Windows.Forms.Button
    Friend WithEvents bt_del As System.Windows.Forms.Button
    Friend WithEvents bt_edit As System.Windows.Forms.Button
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents IdColumn As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgc_subject As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents SerialColumn As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents bt_search As System.Windows.Forms.Button
    Friend WithEvents txt_keywords As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
