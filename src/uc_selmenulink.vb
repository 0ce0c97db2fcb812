''' <summary>Link of a menu item: the address (url_txt) and its target; 确定 keeps them.</summary>
Public Class uc_selmenulink
    Inherits System.Windows.Forms.Form

    Friend url_txt As New TextBox
    Friend url_target As New ComboBox
    Friend bt_ok As New Button
    Friend bt_cancel As New Button

    ''' <summary>
    ''' The caller reads url_txt and url_target back after 确定; the dialog itself saves nothing.
    ''' </summary>
    Public Sub New(ByVal link As String, ByVal target As String)
        url_txt.Text = link
        url_txt.SetBounds(12, 12, 300, 21)
        ' These are the four standard HTML targets; the editable combo box still accepts any other
        ' target text.
        url_target.Items.AddRange(New Object() {"_blank", "_self", "_parent", "_top"})
        url_target.Text = target
        url_target.SetBounds(12, 42, 120, 21)
        bt_ok.Text = "确定"
        bt_ok.DialogResult = DialogResult.OK
        bt_ok.SetBounds(156, 75, 75, 25)
        bt_cancel.Text = "取消"
        bt_cancel.DialogResult = DialogResult.Cancel
        bt_cancel.SetBounds(237, 75, 75, 25)
        Me.Controls.AddRange(New Control() {url_txt, url_target, bt_ok, bt_cancel})
        ' Enter and Esc close the dialog with OK or Cancel through the buttons' DialogResult.
        Me.AcceptButton = bt_ok
        Me.CancelButton = bt_cancel
        Me.ClientSize = New Size(324, 112)
        Me.Text = "链接"
    End Sub
End Class
