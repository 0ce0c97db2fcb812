''' <summary>
''' Shows the entries of one code table, held as sys_catal rows whose table_name comes from the form
''' title, in a grid one slice of row numbers at a time, filtered by a keyword matched against Name
''' or Code. A search or refresh counts the matching rows into _total, derives total_page and passes
''' a row range to set_page. set_page calls load_data to bind that slice to DataGrid1 and a
''' BindingManagerBase, fills cb_page with the slice's row numbers and reloads Dt_primary. The links
''' and cb_page move the binding position within the slice, and the next link loads the following
''' slice from its last row. Add and edit open frmParam_Detail and then reload.
''' </summary>
Public Class code_catas
    Inherits System.Windows.Forms.Form

    Private sql As String
    Private database_name As String = cast(GetConfig("DatabaseName"))
    Private table_name As String
    ''' <summary>
    ''' Rows per slice, read from the PageSize setting; it must parse as a non-zero integer, because
    ''' fresh and bt_search_Click divide by it.
    ''' </summary>
    Dim _page_size As Integer = Integer.Parse(cast(GetConfig("PageSize")))   '每页的记录数
    Dim _page As Integer = 1        '当前页
    Dim total_page As Integer       '总页数
    Dim _total As Integer           '记录数
    Dim second_click As Boolean = False
    Dim is_fresh As Boolean = True
    Private myBindingManagerBase As BindingManagerBase
    ''' <summary>
    ''' Dt holds the loaded slice behind the grid and binding; Dt_primary holds every entry of the
    ''' current table ordered by Code descending, so its first row carries the highest Code that
    ''' bt_add_Click builds on.
    ''' </summary>
    Private Dt As DataTable, Dt_primary As DataTable

    ''' <summary>
    ''' Enables the add, edit, delete, print, export and refresh buttons from the matching flags of
    ''' GetPurview(3).
    ''' </summary>
    Private Sub init()
        Me.bt_add.Enabled = GetPurview(3).Enabled
        Me.bt_edit.Enabled = GetPurview(3).Modified
        Me.bt_del.Enabled = GetPurview(3).Deleted
        Me.bt_print.Enabled = GetPurview(3).Print
        Me.bt_out_excel.Enabled = GetPurview(3).Output
        Me.bt_refresh.Enabled = GetPurview(3).Query
    End Sub


    ''' <summary>
    ''' start and last are the first and last row numbers of a slice; they become load_data's
    ''' row_num range and the cb_page items, so item index i is row start+i and equals the binding
    ''' position. For start 11 and last 20, cb_page lists 11 to 20.
    ''' </summary>
    Private Sub set_page(ByVal start As String, ByVal last As String)
        load_data(start, last)
        ' Each slice opens on its first row, so first and previous start disabled.
        Me.lk_first.Enabled = False
        Me.lk_previous.Enabled = False
        Me.cb_page.Items.Clear()
        For i As Integer = start To last
            Me.cb_page.Items.Add(i)
        Next
        If Me.cb_page.Items.Count > 0 Then
            Me.cb_page.SelectedIndex = 0
        End If
        ' Width is 10 pixels per character of the selected text plus 20, so "11" gives 40.
        Me.cb_page.Width = Me.cb_page.Text.Length * 10 + 20

        Me.lbl_total.Text = _total
        '得到主键表的所有内容
        sql = "SELECT * FROM " & Me.database_name & ".dbo.sys_catal where table_name='" & Replace(Me.table_name, "'", "''") & "' order by Code desc"
        Dt_primary = cls_db.Get_DataTable(sql)
        Me.cb_page.Width = Me.cb_page.Text.Length * 10 + 20
    End Sub

    Private Sub load_data(ByVal page_now As Integer, ByVal total_page As Integer)
        ' While the page box has focus and rows are loaded no query runs, so Dt and the binding
        ' keep their previous values.
        If MyBase.ActiveControl Is Me.cb_page AndAlso Dt IsNot Nothing Then
            Exit Sub
        End If
        ' The query numbers the table's matching sys_catal rows, keeps those between the two
        ' bounds inclusive, and left-joins a count of subject_catal rows per table_name and Code,
        ' so num is 0 for an entry with no such rows. The keyword goes in as @p0 wrapped in %
        ' wildcards.
        sql = "select row_num,tb.Code,Name,tb.table_name,isnull(num,0) as num from (select row_number() over (order by row_num) as row_num,Code,Name,table_name from " & Me.database_name & ".dbo.sys_catal where table_name='" & Replace(Me.table_name, "'", "''") & "' and (Name like @p0 or Code like @p0)) tb left join (select table_name,Code,COUNT(1) as num from " & Me.database_name & ".dbo.subject_catal group by table_name,code) ts on ts.table_name=tb.table_name and ts.Code=tb.Code where row_num>=" & page_now & " and row_num<= " & total_page & " order by row_num"
        Dt = cls_db.Get_DataTable(sql, "%" & Trim(Me.txt_keywords.Text) & "%")
        Me.DataGrid1.SetDataBinding(Dt, "")
        wsql("查询参数表")
        Me.Label1.Text = "共  " & Dt.Rows.Count & " 条记录"
        ' Taking the manager from the form's BindingContext for Dt ties Position to the grid's
        ' current row, which the navigation links and the edit and delete buttons read and set.
        Me.myBindingManagerBase = MyBase.BindingContext(Dt)
        Me.myBindingManagerBase_currentchanged(Nothing, Nothing)
    End Sub

    Private Sub fresh()

        InitDataGridView(Me.DataGrid1, Me.DataGridTableStyle1, Me.database_name)
        Me.Label1.Text = ""
        ' Clearing Dt means the next load_data always queries, because its early exit needs Dt to
        ' be set.
        Dt = Nothing
        Dt_primary = Nothing
        _total = tstr(cls_db.ExecSQL("select count(*) from " & Me.database_name & ".dbo.sys_catal where table_name='" & Replace(Me.table_name, "'", "''") & "' and (Name like @p0 or Code like @p0)", "%" & Trim(Me.txt_keywords.Text) & "%"))
        '控制每页记录数量,  之前将每页记录数写死为10,  现在根据_page_size的配置来定制
        total_page = ((_total - 1) \ _page_size) + 1                  '总页数
        ' With 25 rows and a page size of 10, total_page is (24 \ 10) + 1 = 3; with 0 rows it is
        ' (-1 \ 10) + 1 = 1, since \ truncates toward zero, so an empty result is one page with
        ' _end 0 and no rows load.
        If total_page = 1 Then
            Me.lk_first.Enabled = False
            Me.lk_previous.Enabled = False
            Me.lk_next.Enabled = False
            Me.lk_last.Enabled = False
        Else
            Me.lk_next.Enabled = True
            Me.lk_last.Enabled = True
        End If
        Dim _end As Integer
        ' A refresh starts again at page 1: a single page loads all _total rows and otherwise the
        ' first _page_size rows load; 下一页 loads the next page from the last row of a page.
        _page = 1
        If total_page = _page Then
            _end = _total
        Else
            _end = _page_size
        End If
        set_page(1, _end)

    End Sub

    ''' <summary>
    ''' The table name is the title text after its first "-"; the rewritten title still contains
    ''' "代码表-", so each later activation parses it again and reloads.
    ''' </summary>
    Private Sub code_catas_activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        If InStr(Me.Text, "代码表-") > 0 Then
            Me.table_name = Me.Text.Substring(Me.Text.IndexOf("-") + 1)
            Me.Text = ProjectName & "代码表-" & Me.table_name
            fresh()
        End If

    End Sub


    Private Sub bt_refurbish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub


    Private Sub myBindingManagerBase_currentchanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub


    ''' <summary>
    ''' Load runs before the first Activated event, so this first search uses CurFolderName as the
    ''' keyword, and the reload on activation reuses that same keyword box.
    ''' </summary>
    Private Sub code_catas_load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        set_subject()

        txt_keywords.Text = CurFolderName
        bt_search_Click(sender, e)
    End Sub

    Private Sub set_subject()
        InitDataGridView(Me.DataGrid1, Me.DataGridTableStyle1, Me.database_name)
    End Sub


    Private Sub bt_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_close.Click
        Me.Close()
    End Sub
    Private Sub txt_condition_leave(ByVal sender As Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Position is below 0 when the slice has no rows, so nothing is selected to delete.
    ''' </summary>
    Private Sub bt_del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_del.Click
        If Me.myBindingManagerBase.Position < 0 Then Exit Sub
        If Me.table_name = "card" Then
            ' This counts the cards linked through kkbh to the selected entry, so a link blocks
            ' deletion.
            sql = "select count(1) from card inner join subject_catal on card.kkbh=subject_catal.Code where subject_catal.Code=@p0"
            wsql(sql)
            If cls_db.Get_int(sql, Dt.Rows(Me.myBindingManagerBase.Position)("Code")) > 0 Then
                sql = "信息未关联的卡口，不能删除"
                MsgBox(sql)
                Exit Sub
            End If
        End If

        Dim answer As DialogResult = System.Windows.Forms.MessageBox.Show("确认删除？", Application.StartupPath, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If answer = Windows.Forms.DialogResult.Yes Then
            ' Code is parsed as an integer, so a non-numeric Code raises here instead of reaching
            ' the delete.
            Dim Code As Integer = Integer.Parse(cast(Dt.Rows(Me.myBindingManagerBase.Position)("Code")))
            sql = "delete from " & Me.database_name & ".dbo.sys_catal where table_name='" & Replace(Me.table_name, "'", "''") & "' and Code=" & Code & ""
            cls_db.ExecSQL(sql)
            Reload_ParamCATAL()
            fresh()
            lbl_total.Text = _total
        End If

    End Sub

    Private Sub bt_edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_edit.Click
        If Me.myBindingManagerBase.Position < 0 Then Exit Sub

        Dim Code As Integer = Integer.Parse(cast(Dt.Rows(Me.myBindingManagerBase.Position)("Code")))
        Dim item_name As String = cast(Dt.Rows(Me.myBindingManagerBase.Position)("name"))
        ' second_click is set when the selected row is the last one in the slice.
        If Me.myBindingManagerBase.Position + 1 >= Me.myBindingManagerBase.Count Then
            Me.second_click = True
        End If

        Dim frmDetail As New frmParam_Detail
        frmDetail.txt_code.Text = Code
        frmDetail.Text = item_name
        frmDetail.txt_name.Text = item_name
        frmDetail.lbl_table_name.Text = Me.table_name
        frmDetail.Tag = "edit"
        frmDetail.Show()

        ' The detail form is modeless, so this loop pumps messages until it is disposed; fresh and
        ' Reload_ParamCATAL run only after it closes.
        While Not frmDetail.IsDisposed
            Application.DoEvents()
        End While
        fresh()

        Reload_ParamCATAL()


    End Sub

    Private Sub bt_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_add.Click
        Dim frmDetail As New frmParam_Detail
        Dim Code As String
        frmDetail.Tag = "add"
        If Dt_primary.Rows.Count = 0 Then
            Code = "0001"
        Else
            ' The first row of Dt_primary has the highest Code; if it is "0007", the new Code is 7
            ' + 1, shown as "8" without the zero padding of the empty-table default "0001".
            Code = Integer.Parse(cast(Dt_primary.Rows(0)("Code"))) + 1
        End If
        frmDetail.txt_code.Text = Code
        frmDetail.lbl_table_name.Text = Me.table_name

        ' ShowDialog blocks until the detail form closes, so the reload that follows sees its
        ' result.
        frmDetail.ShowDialog()

        fresh()

        Reload_ParamCATAL()

    End Sub


    Private Sub cb_page_selected_index_changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cb_page.SelectedIndexChanged

        Me.myBindingManagerBase.Position = cb_page.SelectedIndex
    End Sub


    Private Sub lk_first_linkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lk_first.LinkClicked
        Me.myBindingManagerBase.Position = 0
    End Sub

    ''' <summary>
    ''' From position 1 this step lands on row 0, so first and previous switch off as it moves.
    ''' </summary>
    Private Sub lk_previous_linkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lk_previous.LinkClicked
        If Me.myBindingManagerBase.Position = 1 Then
            Me.lk_first.Enabled = False
            Me.lk_previous.Enabled = False
        End If
        myBindingManagerBase.Position -= 1
    End Sub

    Private Sub lk_last_linkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lk_last.LinkClicked
        ' Moves to the last row of the loaded slice, not of the last page.
        Me.myBindingManagerBase.Position = Me.cb_page.Items.Count - 1

    End Sub

    Private Sub lk_next_linkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lk_next.LinkClicked
        ' From the last row of a page the next page loads.
        If Me.myBindingManagerBase.Position = Me.myBindingManagerBase.Count - 1 AndAlso _page < total_page Then
            _page += 1
            ' With page size 10 and 25 rows, moving from page 2 to page 3 loads rows 21 to
            ' Math.Min(30, 25) = 25.
            set_page((_page - 1) * _page_size + 1, Math.Min(_page * _page_size, _total))
            Exit Sub
        End If
        ' Next and last switch off when this step lands on the last row of the last page.
        If Me.myBindingManagerBase.Position = (Me.myBindingManagerBase.Count - 2) AndAlso _page = total_page Then
            Me.lk_last.Enabled = False
            Me.lk_next.Enabled = False
        End If
        Me.myBindingManagerBase.Position += 1
    End Sub

    Private Sub bt_refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_refresh.Click
        fresh()
    End Sub

    ''' <summary>
    ''' Does what fresh does, but an empty keyword counts all of the table's rows with no Name or
    ''' Code filter.
    ''' </summary>
    Private Sub bt_search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_search.Click
        InitDataGridView(Me.DataGrid1, Me.DataGridTableStyle1, Me.database_name)
        Me.Label1.Text = ""
        Dt = Nothing
        Dt_primary = Nothing
        Me.txt_keywords.Text = Trim(Me.txt_keywords.Text)
        If Me.txt_keywords.Text = "" Then
            Me.lk_first.Enabled = False
            Me.lk_previous.Enabled = False
            _total = tstr(cls_db.ExecSQL("select count(*) from " & Me.database_name & ".dbo.sys_catal where table_name='" & Replace(Me.table_name, "'", "''") & "'"))
        Else
            Dim keywords As String = Replace(Me.txt_keywords.Text, "'", "''")
            ' The keyword is placed in the LIKE text with apostrophes doubled, where fresh passes
            ' it as a parameter.
            _total = tstr(cls_db.ExecSQL("select count(*) from " & Me.database_name & ".dbo.sys_catal where table_name='" & Replace(Me.table_name, "'", "''") & "' and (Name like '%" & keywords & "%' or Code like '%" & keywords & "%')"))
        End If
        '控制每页记录数量,  之前将每页记录数写死为10,  现在根据_page_size的配置来定制
        total_page = ((_total - 1) \ _page_size) + 1                  '总页数
        If total_page = 1 Then
            Me.lk_first.Enabled = False
            Me.lk_previous.Enabled = False
            Me.lk_next.Enabled = False
            Me.lk_last.Enabled = False
        Else
            Me.lk_next.Enabled = True
            Me.lk_last.Enabled = True
        End If
        Dim _end As Integer
        _page = 1
        If total_page = _page Then
            _end = _total
        Else
            _end = _page_size
        End If
        ' _page is 1 here, so the slice starts at row 1 and ends at _end.
        set_page(_page, _end)
    End Sub
End Class
