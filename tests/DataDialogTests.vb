Imports 关联自动切片生成DivCss软件数据库版

Public Class DataDialogTests
    <Fact>
    Public Sub StatisticsDialogAsksToAddBeforeClosingWithAKeyword()
        Dim frm = MainWindowTests.StartMainWindow()
        Try
            Dim message As String = Nothing, open_after_ok As Boolean, results As New List(Of DialogResult)
            AnswerModal(Sub() frm.统计表ToolStripMenuItem.PerformClick(), "dlg_data_tj", DialogResult.Cancel,
                        Sub(f)
                            Dim d = CType(f, welvidor.dlg_data_tj)
                            d.keyword.Text = "abc"
                            message = AnswerMessage(Sub() d.OK_Button.PerformClick())
                            open_after_ok = d.Visible
                            d.keyword.Text = ""
                            d.OK_Button.PerformClick()
                            results.Add(d.DialogResult)
                        End Sub)
            Assert.Equal("请点击添加按钮，保存此设置！", message)
            Assert.True(open_after_ok)
            AnswerModal(Sub() frm.统计表ToolStripMenuItem.PerformClick(), "dlg_data_tj", DialogResult.Cancel,
                        Sub(f)
                            Dim d = CType(f, welvidor.dlg_data_tj)
                            d.keyword.Text = "abc"
                            d.Cancel_Button.PerformClick()
                            results.Add(d.DialogResult)
                        End Sub)
            Assert.Equal(New DialogResult() {DialogResult.OK, DialogResult.Cancel}, results.ToArray)
            Assert.False(welvidor.power._dlg_data_tj.Visible)
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub IncludeFilesListsTheProgramFoldersAndTheDesignTablesAndClearsTheSelection()
        Dim frm = MainWindowTests.StartMainWindow()
        Try
            IO.Directory.CreateDirectory(IO.Path.Combine(Application.StartupPath, "welvidor_include", "css"))
            With welvidor.rs.Instance
                .db = "mysql" : .up_data_div_name = "div1" : .up_data_div_id = "1" : .imp_file = "a.html" : .data_table = "news"
            End With
            Dim root As TreeNode = Nothing, table As String = Nothing, count As Integer
            AnswerModal(Sub() frm.包含文件ToolStripMenuItem.PerformClick(), "dlg_files", DialogResult.Cancel,
                        Sub(f)
                            Dim d = CType(f, welvidor.dlg_files)
                            root = d.TreeView1.Nodes(0)
                            table = d.data_table.Text
                            count = d.template_item_field_id.Items.Count
                        End Sub)
            Assert.Equal(IO.Path.GetFileName(Application.StartupPath), root.Text)
            Assert.Equal(Application.StartupPath, root.Tag)
            Dim include = root.Nodes.Cast(Of TreeNode).Single(Function(n) n.Text = "welvidor_include")
            Assert.Equal("css", include.Nodes(0).Text)
            Assert.Equal("div", table)
            Assert.Equal(welvidor.power.ds.Tables.Count, count)
            With welvidor.rs.Instance
                Assert.Equal("", .db & .up_data_div_name & .up_data_div_id & .imp_file & .data_table)
            End With
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ConnectToDatabaseTakesTheSqlAndTableAndStopsAtOleDbUnderMono()
        Dim frm = MainWindowTests.StartMainWindow()
        Try
            Dim ex As Exception = Nothing
            Dim caught As Threading.ThreadExceptionEventHandler = Sub(sender, e) If ex Is Nothing Then ex = e.Exception
            AddHandler Application.ThreadException, caught
            AnswerModal(Sub() WithInputs(New String() {"select * from customers", "customers"}, Sub() Record.Exception(Sub() frm.连接到数据库ToolStripMenuItem.PerformClick())), "dlg_table", DialogResult.Cancel)
            RemoveHandler Application.ThreadException, caught
            Assert.Equal("select * from customers", welvidor.power._dlg_data_table.tj)
            Assert.Equal("customers", welvidor.power._dlg_data_table.table_name)
            Assert.IsType(Of NotImplementedException)(ex)
            Assert.Contains("OleDbConnection", ex.StackTrace)
            Assert.Contains("welvidor.mdb", welvidor.MDIParent1.str)
        Finally
            frm.Dispose()
        End Try
    End Sub
End Class
