''' <summary>
''' Designer panel with a tree of data tables and a banded grid of their fields, where each field's
''' caption, input type, validation, list sources and add, edit and view options are set.
''' </summary>
Public Class uc_data_set
    ''' <summary>
    ''' Public field, so any code that holds this control can read or replace the value; it stays
    ''' Nothing until something assigns it.
    ''' </summary>
    Public oldTableName As String


    ''' <summary>
    ''' The Handles MyBase.Load clause ties this method to the control's own Load event, which a
    ''' UserControl raises before it is first shown.
    ''' </summary>
    Private Sub uc_data_set_load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Sub fillTreeview()

    End Sub

    Private Sub fillNode()

    End Sub


    ''' <summary>
    ''' In AfterSelect, e.Node is the node just selected, and e.Action tells whether the selection
    ''' came from the mouse, the keyboard or code.
    ''' </summary>
    Private Sub tv_data_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)
    End Sub

    ''' <summary>
    ''' Setting e.CancelEdit to True in BeforeLabelEdit keeps the node label from becoming editable.
    ''' </summary>
    Private Sub tv_data_BeforeLabelEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.NodeLabelEditEventArgs)
    End Sub

    ''' <summary>
    ''' AfterCheck is raised after a node's check box changes; e.Action is Unknown when code set the
    ''' check, which separates user clicks from changes made in code.
    ''' </summary>
    Private Sub tv_data_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)
    End Sub

    Sub FillPropertySet(ByVal table As String)
    End Sub

    ''' <summary>
    ''' In AfterLabelEdit, e.Label is Nothing when the user cancels the edit, and setting
    ''' e.CancelEdit to True keeps the node's old text.
    ''' </summary>
    Private Sub tv_data_AfterLabelEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.NodeLabelEditEventArgs)


    End Sub

    Function Query(ByVal sql As String, ByVal tableName As String) As DataTable
        Return Nothing
    End Function


    '选择填充字段
    Private Sub 选择填充字段ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    '选择填充code
    Private Sub 选择填充codeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    '选择填充从本数据集中获取
    Private Sub 选择填充从本数据集中获取ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    '自动填充combox
    Private Sub 自动填充code组合框ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    '全选js
    Private Sub 全选JSToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    '全不选js
    Private Sub 全不选JSToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    '反选js
    Private Sub 反选JSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    '清除专项数据
    Private Sub 清除组合框ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    '删除表
    Private Sub 删除此表ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    '复制表
    Private Sub 复制此表ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    '删除字段
    Private Sub 删除此字段ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    '增加字段
    Private Sub 增加字段ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    '上移
    Private Sub 上移此字段ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    '下移
    Private Sub 下移此字段ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    '全选
    Private Sub 全选ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    '全不选
    Private Sub 全不选ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    '反选
    Private Sub 反选ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


    Private Sub AdvBandedGridView1_ShownEditor(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub tv_data_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub

    ''' <summary>
    ''' KeyPress reports typed characters rather than keys; setting e.Handled to True discards the
    ''' character before it reaches the text.
    ''' </summary>
    Private Sub txtFieldName_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    End Sub

    ''' <summary>
    ''' KeyDown reports keys such as Enter and the arrows, and setting e.SuppressKeyPress to True
    ''' stops the KeyPress that would follow for the same key.
    ''' </summary>
    Private Sub txtFieldName_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub

    Private Sub ComboBoxEv5_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub

    Private Sub ComboBoxEv5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub comboBoxEv1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


    Private Sub comboBoxEv1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub

    Private Sub comboBoxEv6_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub

    Private Sub comboBoxEv6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub comboBoxEv2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub

    Private Sub comboBoxEv2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

End Class
