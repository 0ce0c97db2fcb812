''' <summary>
''' Reports which button closed the dialog: each click handler sets DialogResult, which ends a
''' ShowDialog call and returns that value to the caller.
''' </summary>
Public Class dlg_tab_set_top_buttom

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

End Class
