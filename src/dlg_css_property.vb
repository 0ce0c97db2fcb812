''' <summary>
''' Closing is cancelled and the form is hidden instead, keeping the instance for reuse.
''' </summary>
Public Class dlg_css_property

    Private Sub dlg_css_property_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = True
        Me.Visible = False
    End Sub
End Class
