' Dismisses the dialog by setting an OK or Cancel DialogResult and hiding the form, rather than
' disposing it.
Imports System.Windows.Forms

Public Class dlg_edit_text


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' On a form shown with ShowDialog, setting DialogResult ends the modal loop, and the
        ' caller receives OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK

        Me.Visible = False

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Visible = False
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
