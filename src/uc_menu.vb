''' <summary>
''' Buttons on a menu-editing control open modal picker dialogs, usually seeded with a text box's
''' current text, and copy a chosen value back only when the dialog returns OK, so cancelling leaves
''' the box unchanged. Two link pickers receive a link and its target, but only the link is written
''' back. The field-selector dialog fills the data table, condition and title-field boxes.
''' </summary>
Public Class uc_menu

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The target text only seeds the dialog; url_target keeps its own text whatever is chosen.
        Dim form As New uc_selmenulink(Me.menu_link.Text, Me.url_target.Text)
        If form.ShowDialog = DialogResult.OK Then
            Me.menu_link.Text = form.url_txt.Text
        End If
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Dim form As New su_selfield(Me.data_tj.Text)
        If form.ShowDialog = DialogResult.OK Then
            Me.data_tj.Text = form.sele_sql.Text
        End If
    End Sub


    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim form As New su_selfield(Me.template_item_field_title.Text)
        If form.ShowDialog = DialogResult.OK Then
            ' This reads the list's selected value, whereas the other field-selector handlers take
            ' the SQL text box.
            Me.template_item_field_title.Text = form.selzd.SelectedValue
        End If
    End Sub


    Private Sub Button10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' An empty string seeds the dialog, so it opens with no preset from data_table.
        Dim form As New su_selfield("")
        If form.ShowDialog = DialogResult.OK Then
            Me.data_table.Text = form.sele_sql.Text
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Same flow as Button1_Click, applied to the second link pair.
        Dim form As New uc_selmenulink(Me.menu_link1.Text, Me.url_target1.Text)
        If form.ShowDialog = DialogResult.OK Then
            Me.menu_link1.Text = form.url_txt.Text
        End If
    End Sub

End Class
