Public Class dlg_css_property

    Private Sub dlg_css_property_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancel the close and only hide, so this instance can be shown again.
        e.Cancel = True
        Me.Visible = False
    End Sub
End Class
