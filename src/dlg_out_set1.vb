''' <summary>
''' Lets the user choose folders through one shared FolderBrowserDialog and puts each chosen path,
''' with a trailing backslash, into a text box; the other buttons only tick option checkboxes.
''' Choosing the code folder also resets the css/image folder to an "image\css\" subfolder under it,
''' so a custom css folder must be chosen afterwards with Button8 or it is overwritten.
''' </summary>
Public Class dlg_out_set1
    Public is_load As Boolean
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.FolderBrowserDialog1.ShowNewFolderButton = True
        ' Set the Help text description.
        Me.FolderBrowserDialog1.Description = "选择一个vb的源代码文件夹代码复制进去"
        ' The Then branch is empty, so a cancelled dialog or an empty selection leaves both text
        ' boxes as they were.
        If Me.FolderBrowserDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK OrElse Me.FolderBrowserDialog1.SelectedPath = "" Then
        Else
            Me.txt_code_path.Text = Me.FolderBrowserDialog1.SelectedPath & "\"
            ' For example, choosing C:\src gives C:\src\ here and C:\src\image\css\ for the site
            ' path.
            Me.txt_site_path.Text = Me.txt_code_path.Text & "image\css\"
        End If
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Me.FolderBrowserDialog1.ShowNewFolderButton = True
        ' Set the Help text description.
        Me.FolderBrowserDialog1.Description = "选择css和图片的生成文件夹"
        If Me.FolderBrowserDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK OrElse Me.FolderBrowserDialog1.SelectedPath = "" Then
        Else
            ' This replaces the default site path that Button1 derives from the code folder.
            Me.txt_site_path.Text = Me.FolderBrowserDialog1.SelectedPath & "\"
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Each of these buttons only sets its checkbox; none of them clears one.
        Me.out_css.Checked = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.out_html.Checked = True
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.out_html1.Checked = True
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.out_css1.Checked = True
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.FolderBrowserDialog1.ShowNewFolderButton = True
        ' Set the Help text description.
        Me.FolderBrowserDialog1.Description = "生成文件到指定位置"
        ' A cancelled dialog or an empty selection keeps the previous copy path.
        If Me.FolderBrowserDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK OrElse Me.FolderBrowserDialog1.SelectedPath = "" Then
        Else
            Me.txt_copy_path.Text = Me.FolderBrowserDialog1.SelectedPath & "\"

        End If
    End Sub
End Class
