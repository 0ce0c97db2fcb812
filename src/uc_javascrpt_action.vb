Imports System.Windows.Forms

''' <summary>
''' Holds an ordered list of action entries in action_click, which buttons add to, reorder, remove
''' from or clear, and which a double-click opens in a dialog.
''' </summary>
Public Class uc_javascrpt_action
    Public Event SelectChanged(ByVal html As String, ByVal innerhtml As String, ByVal selectList As ListBox)

    Private Sub Button28_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button28.Click
        ' Only one click action may be in the list.
        If action_click.Items.Contains("点击事件") Then
            Exit Sub
        End If
        action_click.Items.Add("点击事件")
    End Sub

    Private Sub Button30_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button30.Click
        ' Unlike the click entry, this entry has no duplicate check, so each click appends another
        ' copy.
        Me.action_click.Items.Add("添加行")
    End Sub

    Private Sub Button29_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button29.Click
        Dim index As Integer = Me.action_click.SelectedIndex
        ' The guard excludes -1 (nothing selected) and 0 (already at the top); for example, a
        ' selected index of 3 moves the item to index 2.
        If index > 0 Then
            Me.ShiftList(action_click, index, index - 1)
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.action_click.Items.Clear()
    End Sub

    Private Sub Button42_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button42.Click
        ' SelectedIndex is -1 when nothing is selected, and the guard keeps that value from
        ' reaching RemoveAt.
        If Me.action_click.SelectedIndex >= 0 Then
            Me.action_click.Items.RemoveAt(Me.action_click.SelectedIndex)
        End If
    End Sub

    Private Sub Button16_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Moves the item at m to n by removing and reinserting it, then selects it at n so that
    ''' repeated clicks keep moving the same entry.
    ''' </summary>
    Private Sub ShiftList(ByVal lb As ListBox, ByVal m As Integer, ByVal n As Integer)
        Dim temp As String
        temp = lb.Items(m)
        lb.Items.RemoveAt(m)
        lb.Items.Insert(n, temp)
        lb.SetSelected(n, True)
    End Sub

    Private Sub Button16_Click_1(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button17_Click_1(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button18_Click_1(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button19_Click_1(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub action_click_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles action_click.DoubleClick
        Dim dlg As New dlg_js_action
        ' The dialog gets this same ListBox instance, so any edits it makes appear directly in
        ' this control's list.
        dlg.action_click = Me.action_click
        dlg.ShowDialog()
    End Sub

End Class
