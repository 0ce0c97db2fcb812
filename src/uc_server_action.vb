Imports System.Windows.Forms
Public Delegate Sub SelectChangedEventHandler(ByVal html As String, ByVal innerhtml As String, ByVal selectList As ListBox)

Public Class uc_server_action

    Public Event SelectChanged As SelectChangedEventHandler '当控件状态发生变化时，引发事件

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        If action_click.SelectedItem = "" Then
            MessageBox.Show("请选择一个动作！")
        Else
            action_click.Items.RemoveAt(Me.action_click.SelectedIndex)

        End If

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        OpenFileDialog1.Multiselect = True
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then

            For i As Integer = 0 To OpenFileDialog1.FileNames.Length - 1
                action_click.Items.Add("点击：" + OpenFileDialog1.FileNames(i))

            Next
        Else
            Exit Sub
        End If
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        ' Each selected entry changes places with the one above it and stays selected.
        For i As Integer = 1 To Me.action_click.Items.Count - 1
            If Me.action_click.GetSelected(i) Then
                Dim above As Object = Me.action_click.Items(i - 1)
                Me.action_click.Items(i - 1) = Me.action_click.Items(i)
                Me.action_click.Items(i) = above
                Me.action_click.SetSelected(i - 1, True)
            End If
        Next
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        If action_click.SelectedItem = "" Then
            MessageBox.Show("请选择一个动作！")
        Else
            action_click.Items.RemoveAt(Me.action_click.SelectedIndex)
        End If

    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        action_click.Items.Clear()
    End Sub

    Private Sub action_click_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If action_click.SelectedItem = "" Then
            MessageBox.Show("请选择一个动作！")
            Exit Sub
        End If
        For i As Integer = 0 To Me.action_click.SelectedItems.Count - 1
            action_click.Items.Add(Me.action_click.SelectedItems(i))
        Next

    End Sub

End Class
