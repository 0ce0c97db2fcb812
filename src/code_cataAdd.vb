Imports System.Data.OleDb
''' <summary>
''' Dialog that adds a child folder under the catalog row whose id the caller sets. Load keeps that
''' parent row in catalog_table, and Save builds the new path from it, inserts the row through da,
''' then closes.
''' </summary>
Public Class code_cataAdd
    Public flag As String '判断添加的是文件夹还是文件
    Public id As Integer '添加到的文件夹
    Dim absolutePath As String '绝对路径
    Dim catalog_table As DataTable
   
    Private Sub bt_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_save.Click
        If subject.Text = "" Then
            MessageBox.Show("请输入主题！")
        Else

            If flag = "folder" Then
                ' Parent path plus subject plus a backslash, so "C:\docs\" with subject "A" gives
                ' "C:\docs\A\".
                absolutePath = catalog_table.Rows(0).Item("absolutePath") & subject.Text & "\"
                ' Single quotes are doubled so a subject such as "Bob's" stays inside its SQL
                ' literal.
                da.doSQL("insert into catalog (absolutePath,parentId,hasChildren,isNew,isOpen,subject,sort) values ('" & Replace(absolutePath, "'", "''") & "'," & id & ",0,0,0,'" & Replace(subject.Text, "'", "''") & "','12345')")
                Me.Close()
            End If

        End If
    End Sub

    Private Sub bt_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cancel.Click
        Me.Close()
    End Sub

    Private Sub code_cataAdd_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Set id before showing the form, because Load reads the parent row by it.
        catalog_table = da.returnDataTable("select * from catalog where isenable=0 and id='" & id & "'", "catalog")
        ' Subject is usually still empty here, so Save rebuilds this path.
        absolutePath = catalog_table.Rows(0).Item("absolutePath") & subject.Text & "\"

    End Sub
End Class
