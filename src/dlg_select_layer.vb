Imports ICSharpCode.TextEditor.Document
Imports System.text.RegularExpressions
Public Class dlg_select_layer
    ''' <summary>
    ''' Filled from CutControl by the deactivate handler; Nothing until the form first loses focus.
    ''' </summary>
    Public _select_cut As String
    Public _select_names As String
    Public _select_ids As String
    ''' <summary>
    ''' Last width and height recorded by the resize handler, applied to the form again whenever it
    ''' is activated.
    ''' </summary>
    Dim _old_w As Integer
    Dim _old_h As Integer

    ''' <summary>
    ''' A user close only hides the form and cancels the close, so this same instance keeps its
    ''' selection fields for later reads; other close reasons let the form close normally.
    ''' </summary>
    Private Sub dlg_select_layer_fromclosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            Me.Hide()
            e.Cancel = True
        End If
    End Sub
    Private Sub dlg_select_layer_resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        _old_w = Me.Width
        _old_h = Me.Height
    End Sub
    Private Sub dlg_select_layer_activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Me.Width = _old_w
        Me.Height = _old_h
    End Sub
    Private Sub dlg_select_layer_deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        ' The selection is captured each time the dialog loses focus, so callers read these fields
        ' afterwards.
        Me._select_cut = Me.CutControl._selected_allcut()
        Me._select_names = Me.CutControl._selected_names
        Me._select_ids = Me.CutControl._selected_ids
    End Sub
End Class
