''' <summary>
''' Dialog class with a public string property, values, which starts as "" for callers to set or
''' read. Only the OK and Cancel handlers are bound through Handles clauses; the leaf, root, select
''' and clear menu handlers have none, so they run only if wired with AddHandler.
''' </summary>
Public Class dlg_Special_effects_组合框

    Public Property values As String = ""

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

    End Sub

    Private Sub try_leaf_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub try_root_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub select_leaf_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub clear_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
