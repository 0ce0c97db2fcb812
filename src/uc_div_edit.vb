''' <summary>
''' Hosts the slice tree, the slicing canvas (Ctl_cut1) and the property panel. Menu handlers act on
''' Ctl_cut1's current selection.
''' </summary>
Public Class uc_div_edit
    Inherits System.Windows.Forms.UserControl

#Region "执行事件"
    ''' <summary>
    ''' Fills the property panel from the selected slice. currentSel_cutbox starts as Nothing, so
    ''' call this only once a slice is selected.
    ''' </summary>
    Public Sub update_property_panel()
        '常规属性
        Me.Uc_property1.tb_name.Text = Me.Ctl_cut1.currentSel_cutbox.Read("name")
        'div宽高

        Me.Uc_property1.lb_DIV_width.Text = "W:" & Me.Ctl_cut1.currentSel_cutbox.Read("div_new_width")
        ' The size appears only as read-only label text: "W:" and "H:" are prefixed to the stored
        ' width and height strings.
        Me.Uc_property1.lb_div_height.Text = "H:" & Me.Ctl_cut1.currentSel_cutbox.Read("div_new_height")


        '多列属性
        Me.Uc_property1.tb_column.Text = Me.Ctl_cut1.currentSel_cutbox.Read("columCount")


        Me.Uc_property1.combo_column_model.Text = Me.Ctl_cut1.currentSel_cutbox.Read("columnMode")
        ' Both the picker's NewColor and Value take the slice's rule color, so the two start out
        ' the same for each newly selected slice.
        Me.Uc_property1.clr_column.NewColor = Me.Ctl_cut1.currentSel_cutbox.column_rule_color
        Me.Uc_property1.clr_column.Value = Me.Ctl_cut1.currentSel_cutbox.column_rule_color
        ' The label shows the stored rule width with "PX" appended, so a stored "2" reads "2PX".
        Me.Uc_property1.lbColumRule.Text = Me.Ctl_cut1.currentSel_cutbox.Read("columRule") + "PX"
        ' The slider gets the same stored value converted to its numeric Value, so that value must
        ' be numeric and within the slider's range.
        Me.Uc_property1.sldColumRule.Value = Me.Ctl_cut1.currentSel_cutbox.Read("columRule")
        '链接属性（设置）
        Me.Uc_property1.combo_link.Text = Me.Ctl_cut1.currentSel_cutbox.Read("link")

    End Sub

    Private Sub 导出ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 导出ToolStripMenuItem.Click
        Me.Ctl_cut1.export_slice()


    End Sub
    Private Sub 导出并编辑ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 导出并编辑ToolStripMenuItem.Click
        ' The flag is set on the selected slice before export_slice runs, which is the only
        ' difference from the plain export item above. A slice must be selected.
        Me.Ctl_cut1.currentSel_cutbox.is_Export = 1
        Me.Ctl_cut1.export_slice()
    End Sub
    Private Sub 删除ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 删除ToolStripMenuItem.Click
        Me.Ctl_cut1.Delete_slice()

    End Sub
    Public Sub refresh_tree()
        Me.TreeView1.Nodes.Clear()
        ' The tree is rebuilt from scratch under a single root node, and ExpandAll then makes
        ' every filled node visible.
        fillTree(dt, Me.TreeView1.Nodes.Add("切片"), "0", Nothing)
        Me.TreeView1.ExpandAll()
    End Sub

    Private Sub Ctl_cut1__select_cut() Handles Ctl_cut1._select_cut
        Me.update_property_panel()
    End Sub

    ''' <summary>
    ''' One handler serves both the add and delete events, so the tree is rebuilt whenever the set
    ''' of slices changes.
    ''' </summary>
    Private Sub Ctl_cut1_slices_changed() Handles Ctl_cut1._add_cut, Ctl_cut1._del_cut
        Me.refresh_tree()
    End Sub
    Private Sub 锁定ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 锁定ToolStripMenuItem.Click


        Me.Ctl_cut1.lock_slice()
        ' This handler is not tied to Ctl_cut1's add or delete events, so it rebuilds the tree
        ' itself after locking.
        Me.refresh_tree()

    End Sub
    ''' <summary>
    ''' This is bound to Ctl_cut1.KeyDown, not to this control, so arrow keys move slices only while
    ''' the canvas has focus.
    ''' </summary>
    Private Sub uc_div_edit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Ctl_cut1.KeyDown
        '处理上下左右移动
        If e.KeyValue = Keys.Left Then Me.Ctl_cut1.moveleft()
        If e.KeyValue = Keys.Right Then Me.Ctl_cut1.moveright()
        If e.KeyValue = Keys.Up Then Me.Ctl_cut1.moveup()
        If e.KeyValue = Keys.Down Then Me.Ctl_cut1.movedown()

    End Sub
    Private Sub 缩放效果图和设计区_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 缩放效果图和设计区.Click
        Me.Ctl_cut1.zoom_picture_and_design() '缩放设计图和效果图
    End Sub
    Private Sub 文字识别ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 文字识别ToolStripMenuItem.Click
        Me.Ctl_cut1.slice_OCR()
    End Sub

    Private Sub TreeView1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TreeView1.GotFocus
    End Sub

    Private Sub TreeView1_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterCheck
        ' Pending window messages are processed before AfterCheck returns.
        Application.DoEvents()
    End Sub

#End Region

    ''' <summary>
    ''' This empty handler is also bound to the recognition menu item's Click, so that click's work
    ''' comes only from the handler above.
    ''' </summary>
    Private Sub 文字识别ToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 文字识别ToolStripMenuItem.Click
    End Sub

End Class
