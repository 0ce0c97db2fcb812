''' <summary>
''' Holds one public string and six handlers for the selected condition, each with an empty body, so
''' the class itself does nothing when these run.
''' </summary>
Public Class uc_tab_item

    ''' <summary>
    ''' Starts as Nothing because the field has no initialiser, until outside code assigns it.
    ''' </summary>
    Public is_html_tab_captions_menu As String

    ''' <summary>
    ''' Each handler takes plain EventArgs, so no drag data, mouse position or key code reaches it.
    ''' </summary>
    Private Sub selected_condition_dragover(ByVal sender As System.Object, ByVal e As EventArgs)

    End Sub

    Private Sub selected_condition_mousedown(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub selected_condition_focus(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub selected_condition_keydown(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub selected_condition_mouseup(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub selected_condition_dragdrop(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

End Class
