Imports System.Reflection
Imports 关联自动切片生成DivCss软件数据库版

''' <summary>The code-table screens against the PostgreSQL database that stubs/postgres.sh loads.</summary>
Public Class CodeTableTests
    ''' <summary>
    ''' Every query in this class uses this table name, qualified with the configured database name;
    ''' each statement also filters on table_name, so only the code tables t_test, t_none and color
    ''' are read or changed.
    ''' </summary>
    Private Shared ReadOnly Catal As String = welvidor.GetConfig("DatabaseName") & ".dbo.sys_catal"

    ''' <summary>Code table t_test with the 25 entries 1001..1025 named 颜色1..颜色25.</summary>
    Private Shared Sub SeedCodes()
        ' Deleting first means a rerun or an earlier test's edits leave exactly the 25 seeded
        ' rows; the codes are 1000 + i, so i = 1 gives 1001 and i = 25 gives 1025.
        welvidor.cls_db.ExecSQL("delete from " & Catal & " where table_name = @p0", "t_test")
        For i As Integer = 1 To 25
            welvidor.cls_db.ExecSQL("insert into " & Catal & " (Code, Name, table_name) values (@p0, @p1, @p2)", 1000 + i, "颜色" & i, "t_test")
        Next
    End Sub

    ''' <summary>
    ''' The codes come back in ascending order, so a test can compare them directly with
    ''' Enumerable.Range.
    ''' </summary>
    Private Shared Function Codes() As Integer()
        Return welvidor.cls_db.Get_DataTable("select Code from " & Catal & " where table_name = @p0 order by Code", "t_test").Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))).ToArray
    End Function

    ''' <summary>
    ''' LinkLabel's protected OnLinkClicked is called through reflection with the label's first
    ''' link, raising LinkClicked as a real click would; each call is one step.
    ''' </summary>
    Private Shared Sub ClickLink(ByVal link As LinkLabel, ByVal times As Integer)
        For i As Integer = 1 To times
            GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(link, New Object() {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        Next
    End Sub

    ''' <summary>
    ''' The grid's DataSource is cast to DataTable, so this throws if the screen binds anything
    ''' else.
    ''' </summary>
    Private Shared Function Search(ByVal screen As welvidor.code_catas, ByVal keywords As String) As DataTable
        screen.txt_keywords.Text = keywords
        screen.bt_search.PerformClick()
        Return CType(screen.DataGrid1.DataSource, DataTable)
    End Function

    ''' <summary>
    ''' The code is read from txt_code before saving, so it is the code the detail window proposes;
    ''' the Cancel answer applies only if the window is still open after the save. The result is
    ''' Nothing when no detail window opens.
    ''' </summary>
    Private Shared Function AddedCode(ByVal screen As welvidor.code_catas, ByVal name As String) As String
        Dim added As String = Nothing
        AnswerModal(Sub() screen.bt_add.PerformClick(), "frmParam_Detail", DialogResult.Cancel,
                    Sub(f)
                        Dim d = CType(f, welvidor.frmParam_Detail)
                        added = d.txt_code.Text
                        d.txt_name.Text = name
                        d.bt_save.PerformClick()
                    End Sub)
        Return added
    End Function

    <Fact>
    Public Sub CodeTableListsPagesSearchesAddsEditsAndDeletes()
        SeedCodes()
        ' Emptying t_none lets the last part of this test start from a code table with no entries.
        welvidor.cls_db.ExecSQL("delete from " & Catal & " where table_name = @p0", "t_none")
        Dim frm = MainWindowTests.StartMainWindow()
        Try
            ' The input box that the menu item shows is answered with the code table name t_test.
            WithInputs(New String() {"t_test"}, Sub() frm.代码表维护ToolStripMenuItem.PerformClick())
            Dim screen = Application.OpenForms.OfType(Of welvidor.code_catas).Single()
            ' Form's protected OnActivated is raised through reflection because the screen is
            ' never truly activated here; it is raised again later after the title names another
            ' table.
            Dim activate = Sub() GetType(Form).GetMethod("OnActivated", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(screen, New Object() {EventArgs.Empty})
            activate()
            Assert.EndsWith("代码表-t_test", screen.Text)
            '25 entries at 10 a page: 3 pages, the first 10 rows shown, the count 25
            Assert.Equal("25", screen.lbl_total.Text)
            Assert.Equal(10, screen.cb_page.Items.Count)
            Assert.Equal("共  10 条记录", screen.Label1.Text)
            '下一页 goes on from the last row of a page to the next page and stops at the last row
            ClickLink(screen.lk_next, 10)
            Assert.Equal(11, screen.cb_page.Items(0))
            Assert.True(screen.lk_next.Enabled)
            ClickLink(screen.lk_next, 14)
            Assert.Equal("共  5 条记录", screen.Label1.Text)
            Assert.False(screen.lk_next.Enabled)
            'A search lists the matching rows only; 10 matches are one page
            Dim found = Search(screen, "颜色2")
            Assert.Equal("7", screen.lbl_total.Text)
            Assert.Equal("颜色2", found.Rows(0)("Name"))
            Assert.Equal(7, found.Rows.Count)
            ' "101" matches only the codes 1010 to 1019, which makes 10 rows on one page, so 10
            ' further clicks must leave the count at 10.
            Search(screen, "101")
            ClickLink(screen.lk_next, 10)
            Assert.Equal("共  10 条记录", screen.Label1.Text)
            'With nothing listed, edit and delete do nothing
            Assert.Empty(Search(screen, "zzz").Rows)
            ' Edit must open no detail window here, and delete must show no message box, so
            ' AnswerMessage returns Nothing.
            screen.bt_edit.PerformClick()
            Assert.Null(AnswerMessage(Sub() screen.bt_del.PerformClick()))
            'A refresh while the page box has focus still loads the rows
            screen.txt_keywords.Text = ""
            screen.ActiveControl = screen.cb_page
            screen.bt_refresh.PerformClick()
            Assert.Equal("共  10 条记录", screen.Label1.Text)
            ' With codes 1001 to 1025 in the table, the add window is expected to propose 1026,
            ' giving 26 codes afterwards.
            Assert.Equal("1026", AddedCode(screen, "白色"))
            Assert.Equal(Enumerable.Range(1001, 26).ToArray, Codes())
            ' The second page entry selects code 1002, the code that the edit window must show.
            screen.cb_page.SelectedIndex = 1
            AnswerModal(Sub() screen.bt_edit.PerformClick(), "frmParam_Detail", DialogResult.Cancel,
                        Sub(f)
                            Dim d = CType(f, welvidor.frmParam_Detail)
                            Assert.Equal("1002", d.txt_code.Text)
                            d.txt_name.Text = "黑色"
                            d.bt_save.PerformClick()
                        End Sub)
            ' The name is read back from the database, not from the grid, to prove that the save
            ' reached the table.
            Assert.Equal("黑色", welvidor.cls_db.ExecSQL("select Name from " & Catal & " where table_name = @p0 and Code = 1002", "t_test"))
            ' The third entry is code 1003; answering Yes deletes it, so 25 of the 26 rows remain.
            screen.cb_page.SelectedIndex = 2
            Assert.Equal("确认删除？", AnswerMessage(Sub() screen.bt_del.PerformClick(), DialogResult.Yes))
            Assert.DoesNotContain(1003, Codes())
            Assert.Equal("25", screen.lbl_total.Text)
            'An empty table starts at code 0001 and goes on from it
            screen.Text = "代码表-t_none"
            activate()
            ' An empty table proposes the code 0001, and the next proposal after it is "2",
            ' without the zero padding.
            Assert.Equal("0001", AddedCode(screen, "甲"))
            Assert.Equal("2", AddedCode(screen, "乙"))
            screen.Close()
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub AddFolderAsksForASubjectThenInsertsTheChildPath()
        ' Removing earlier docs rows lets the check read the single new row as Rows(0).
        welvidor.cls_db.ExecSQL("delete from catalog where subject = 'docs'")
        Dim frm = MainWindowTests.StartMainWindow()
        Try
            Dim message As String = Nothing
            ' The input box is answered with "1", which becomes the parentId. The first save, with
            ' no subject, must show a warning; a second save after typing a subject inserts the
            ' row.
            AnswerModal(Sub() WithInputs(New String() {"1"}, Sub() frm.增加文件夹ToolStripMenuItem.PerformClick()), "code_cataAdd", DialogResult.Cancel,
                        Sub(f)
                            Dim d = CType(f, welvidor.code_cataAdd)
                            message = AnswerMessage(Sub() d.bt_save.PerformClick())
                            d.subject.Text = "docs"
                            d.bt_save.PerformClick()
                        End Sub)
            Assert.Equal("请输入主题！", message)
            Dim child = welvidor.cls_db.Get_DataTable("select absolutePath, parentId from catalog where subject = @p0", "docs")
            ' The expected path is root\ followed by the subject and a backslash.
            Assert.Equal("root\docs\", child.Rows(0)("absolutePath"))
            Assert.Equal(1, child.Rows(0)("parentId"))
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub CodeSelectionMovesBetweenRowsAndReturnsThePosition()
        Dim frm = MainWindowTests.StartMainWindow()
        Try
            ' Three presses of Button2 and one of Button1 must leave the position that OK returns
            ' as selectValue at "2".
            Dim dlg = AnswerModal(Sub() WithInputs(New String() {"color"}, Sub() frm.代码选择ToolStripMenuItem.PerformClick()), "dlg_code_select", DialogResult.Cancel,
                        Sub(f)
                            Dim d = CType(f, welvidor.dlg_code_select)
                            d.Button2.PerformClick()
                            d.Button2.PerformClick()
                            d.Button2.PerformClick()
                            d.Button1.PerformClick()
                            d.OK_Button.PerformClick()
                        End Sub)
            Dim selected = CType(dlg, welvidor.dlg_code_select)
            ' The count query over the same table_name checks that dt holds every row of the color
            ' code table.
            Assert.Equal(CInt(welvidor.cls_db.ExecSQL("select count(*) from " & Catal & " where table_name = @p0", "color")), selected.dt.Rows.Count)
            Assert.Equal("2", selected.selectValue)
            Assert.Equal(DialogResult.OK, selected.DialogResult)
        Finally
            frm.Dispose()
        End Try
    End Sub
End Class
