' A Windows Forms dialog class that holds a public selected-value string and a binding manager
' field, with handlers for form load and grid mouse, double-click and navigate events.
Imports System.Windows.Forms

Public Class dlg_code_select_from_ds
    ''' <summary>
    ''' Public, so code outside the dialog can read or set it directly.
    ''' </summary>
    Public selectValue As String

    ''' <summary>
    ''' Dim at class level makes this a private field.
    ''' </summary>
    Dim _bm As BindingManagerBase

    Private Sub dlg_index_select_from_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' These grid handlers have no Handles clause, so they run only if attached with AddHandler.
    ''' </summary>
    Private Sub DataGridX_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataGridX_MouseUp(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataGridX_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataGridX_Navigate(ByVal sender As System.Object, ByVal e As System.Windows.Forms.NavigateEventArgs)

    End Sub
End Class
