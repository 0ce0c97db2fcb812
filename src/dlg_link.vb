''' <summary>
''' Declares event handlers for the dlg_link dialog, and since every handler body is empty, raising
''' these events changes no state.
''' </summary>
Public Class dlg_link

    ''' <summary>
    ''' Has no Handles clause, so a click reaches it only if the event is wired elsewhere, for
    ''' example with AddHandler.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Bound to the 选择模板项目 button, so renaming Button11 in the designer breaks this Handles clause.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Also has no Handles clause, as does rb_table_CheckedChanged, so neither CheckedChanged
    ''' handler is bound by this code.
    ''' </summary>
    Private Sub rdb_field_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub rb_table_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
