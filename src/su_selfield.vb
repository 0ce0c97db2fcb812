''' <summary>
''' The condition or field of a menu item: the SQL text (sele_sql), starting from the caller's
''' text, and a field (selzd) among the columns of the design's slice table; 确定 keeps them.
''' </summary>
Public Class su_selfield
    Inherits System.Windows.Forms.Form

    Friend sele_sql As New TextBox
    Friend selzd As New ComboBox
    Friend bt_ok As New Button
    Friend bt_cancel As New Button

    Public Sub New(ByVal text As String)
        sele_sql.Multiline = True
        sele_sql.Text = text
        sele_sql.SetBounds(12, 12, 300, 80)
        selzd.DropDownStyle = ComboBoxStyle.DropDownList
        selzd.DataSource = power.dt.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToList
        selzd.SetBounds(12, 100, 160, 21)
        bt_ok.Text = "确定"
        bt_ok.DialogResult = DialogResult.OK
        bt_ok.SetBounds(156, 135, 75, 25)
        bt_cancel.Text = "取消"
        bt_cancel.DialogResult = DialogResult.Cancel
        bt_cancel.SetBounds(237, 135, 75, 25)
        Me.Controls.AddRange(New Control() {sele_sql, selzd, bt_ok, bt_cancel})
        Me.CancelButton = bt_cancel
        Me.ClientSize = New Size(324, 172)
        Me.Text = "字段"
    End Sub
End Class
