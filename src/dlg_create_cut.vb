''' <summary>
''' Dialog class that holds a public CutControl reference and an integer for code outside it, and
''' connects handlers to the OK button and to value changes of the margin_left, margin_right, one_w
''' and num inputs.
''' </summary>
Public Class dlg_create_cut
    ''' <summary>
    ''' Public, so code outside the dialog can set or read it directly.
    ''' </summary>
    Public Ctl_cut1 As CutControl
    Public old_w As Integer
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

    End Sub

    Private Sub margin_left_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles margin_left.ValueChanged
    End Sub

    Private Sub one_w_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles one_w.ValueChanged
    End Sub

    Private Sub num_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles num.ValueChanged
    End Sub

    Private Sub margin_right_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles margin_right.ValueChanged
    End Sub
End Class
