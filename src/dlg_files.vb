Imports System.IO
Imports MySql.Data.MySqlClient
Imports Oracle.DataAccess.Client
Imports System.Data.Common

Public Class dlg_files

    Public dt As DataTable
    Public table_name As String
    Dim bindingmanager As BindingManagerBase
    Private currentPath As String
    Private currentFileName As String
    Public select_path As String
    Public select_path1 As String
    Public obj As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs a query through the helper for the engine named in constr.Instance.db. The MySQL branch
    ''' names the result table with tableName, while the Oracle branch always uses "excel_sele". Any
    ''' other engine value shows an error and End terminates the whole application, so callers never
    ''' receive Nothing.
    ''' </summary>
    Function Query(ByVal sql As String, ByVal tableName As String) As DataTable
        If constr.Instance.db = "mysql" Then
            Return helperMySQL.GetDataTable(sql, tableName)
        ElseIf constr.Instance.db = "oracle" Then
            Return helperOracle.GetDataTable(sql, "excel_sele")
        Else
            ms.err("数据库连接失败：" & vbCrLf & vbCrLf & "即将退出程序！")
            End
        End If
    End Function

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a '...' SQL literal; for example
    ''' O'Neil becomes O''Neil.
    ''' </summary>
    Private Function SqlQuote(ByVal value As Object) As String
        Return Replace(CStr(value), "'", "''")
    End Function

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub dlg_files_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

    End Sub

    Private Sub dlg_files_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Resets the shared rs.Instance fields when the dialog closes, so values chosen here are not
    ''' left behind for later readers of rs.Instance.
    ''' </summary>
    Private Sub dlg_files_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        rs.Instance.db = ""
        rs.Instance.up_data_div_name = ""
        rs.Instance.up_data_div_id = ""
        rs.Instance.imp_file = ""
        rs.Instance.data_table = ""

    End Sub
    Private Sub dlg_files_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        data_table.ColWidth = "50;80"
        data_table.DisplayMember = "displayname"
        data_table.ValueMember = "name"
        data_table.SelectedIndex = 0
        template_item_field_id.ColWidth = "50;80"
        template_item_field_id.DisplayMember = "displayname"
        template_item_field_id.ValueMember = "name"
        template_item_field_id.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Builds the tree depth-first: each subdirectory becomes a node, and the recursive call fills
    ''' that node before its next sibling is added. A Nothing nodeFather puts nodes at the top
    ''' level. Any exception, such as a denied directory, silently ends the scan of that level and
    ''' keeps the nodes already added.
    ''' </summary>
    Public Sub AddDirectory(ByVal strFatherPath As String, ByVal strPath As String, ByVal nodeFather As TreeNode)
        Dim ndTemp As TreeNode
        Dim dirinfo As New System.IO.DirectoryInfo(strPath)

        Try
            For Each dirs As DirectoryInfo In dirinfo.GetDirectories()
                If nodeFather Is Nothing Then
                    ndTemp = TreeView1.Nodes.Add(dirs.Name)
                Else
                    ndTemp = nodeFather.Nodes.Add(dirs.Name)
                End If
                ndTemp.ContextMenuStrip = ContextMenuStrip2
                ' Tag holds the tree path (node texts joined by the TreeView separator), not the
                ' disk path. The root is the exception: it receives the disk path below.
                ndTemp.Tag = ndTemp.FullPath
                AddDirectory(strFatherPath, dirs.FullName, ndTemp)
            Next

            ' 判断是否是根目录
            If strFatherPath = dirinfo.Name Then
                nodeFather.Tag = dirinfo.FullName
            End If
        Catch ex As Exception
        End Try
    End Sub

    Public Function get_father_text(ByVal node As TreeNode, ByVal tmp As String) As String

    End Function

    Public Sub put_text()
        '判断是否有目录
        If TreeView1.SelectedNode.GetNodeCount(False) = 0 Then
        Else
        End If
    End Sub
    '检查文件夹下文件是否属于擅长专业
    Public Sub seek_treeview_and_insert(ByVal node As TreeNode, ByVal filename As String)

        ' Acts only when the node's tree path contains both "_cd" and rs.Instance.upd_path1. Child
        ' paths include their ancestors' text, so the recursion at the end reaches the whole
        ' subtree.
        Dim file_owner As String = node.FullPath
        If node.FullPath.IndexOf("_cd") > -1 Then
            If node.FullPath.IndexOf(rs.Instance.upd_path1) > -1 Then
                file_owner = node.FullPath
                Dim sql As String = "업로드_파일_테이블 삽입"
                Dim login_id As String = rs.Instance.user_id
                ' Everything below files node. Customer is the folder name in its path before the
                ' first "_cd", e.g. "root\abc_cd1\a.txt" gives "abc".
                Dim customer As String = file_owner.Substring(0, file_owner.IndexOf("_cd"))
                customer = customer.Substring(customer.LastIndexOf("\") + 1)
                Dim str_days As String
                ' With no login, the date folder is empty, so the target becomes month_root & "\"
                ' followed directly by the empty login folder.
                If login_id = "" Then
                    str_days = ""
                Else
                    ' Keeps the last four characters of the server's YYYYMMDD date, which are the
                    ' month and day. This names one folder per day under month_root.
                    str_days = Strings.Right(Query(If(constr.Instance.db = "mysql", "SELECT DATE_FORMAT(NOW(), '%Y%m%d')", "SELECT TO_CHAR(sysdate, 'YYYYMMDD') FROM dual"), "reg").Rows(0).Item(0), 4)
                End If
                Dim fullPATH As String = rs.Instance.month_root & str_days & "\"
                '判断目录是否存在，不存在则新建。
                check_is_exists(fullPATH)
                check_is_exists(fullPATH & login_id)
                ' Mid(table_name, 14) takes the table name from its 14th character onward. The row
                ' is matched on the parent node's Tag as caption, plus customer and login. When no
                ' row matches, the customer folder is created and the code argument is left empty.
                If Query("select * from syvatia." & Microsoft.VisualBasic.Mid(rs.Instance.table_name, 14) & " where caption='" & SqlQuote(node.Parent.Tag) & "' and customer='" & SqlQuote(customer) & "' and login_id='" & SqlQuote(login_id) & "'", "usable_voucher_information").Rows.Count <= 0 Then
                    check_is_exists(fullPATH & login_id & "\" & customer)
                    ' The command text is followed by positional quoted arguments: file name,
                    ' extension part, target file path, a single space, login, customer, code and
                    ' table name. Their order must match what the command expects.
                    rs.Instance.conn.Execute(sql & " '" & SqlQuote(node.Text) & "' ,'" & SqlQuote(strRight(node.Text, ".")) & "', '" & SqlQuote(fullPATH & login_id & "\" & customer & "\" & node.Text) & "',' ' ,'" & SqlQuote(login_id) & "','" & SqlQuote(customer) & "', '' ,'" & Microsoft.VisualBasic.Mid(rs.Instance.table_name, 14) & "'")
                Else
                    ' Reuses the code from the first matching voucher row. This branch does not
                    ' create the customer folder.
                    rs.Instance.conn.Execute(sql & " '" & SqlQuote(node.Text) & "' ,'" & SqlQuote(strRight(node.Text, ".")) & "' , '" & SqlQuote(fullPATH & login_id & "\" & customer & "\" & node.Text) & "',' ' , '" & SqlQuote(login_id) & "','" & SqlQuote(customer) & "', '" & SqlQuote(Query("select code from syvatia." & Microsoft.VisualBasic.Mid(rs.Instance.table_name, 14) & " where caption='" & SqlQuote(node.Parent.Tag) & "' and customer='" & SqlQuote(customer) & "' and login_id='" & SqlQuote(login_id) & "'", "usable_voucher_id").Rows(0).Item(0)) & "','" & Microsoft.VisualBasic.Mid(rs.Instance.table_name, 14) & "'")

                End If

                ' Each child is processed with the same path checks and its own database insert.
                For Each node1 As TreeNode In node.Nodes
                    seek_treeview_and_insert(node1, node1.Text)
                Next
            End If
        End If
    End Sub

    Private Sub Form4_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
End Class
