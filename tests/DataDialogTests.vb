Imports 关联自动切片生成DivCss软件数据库版

Public Class DataDialogTests
    <Fact>
    Public Sub StatisticsDialogAsksToAddBeforeClosingWithAKeyword()
        Dim frm = MainWindowTests.StartMainWindow()
        Try
            ' These locals are filled inside the inspect callback, which runs on a timer tick
            ' during the dialog's modal loop; they are checked after AnswerModal returns.
            Dim message As String = Nothing, open_after_ok As Boolean, results As New List(Of DialogResult)
            AnswerModal(Sub() frm.统计表ToolStripMenuItem.PerformClick(), "dlg_data_tj", DialogResult.Cancel,
                        Sub(f)
                            Dim d = CType(f, welvidor.dlg_data_tj)
                            ' With a keyword typed, OK must only warn and keep the dialog visible;
                            ' once the keyword is cleared, OK closes the dialog with
                            ' DialogResult.OK.
                            d.keyword.Text = "abc"
                            message = AnswerMessage(Sub() d.OK_Button.PerformClick())
                            open_after_ok = d.Visible
                            d.keyword.Text = ""
                            d.OK_Button.PerformClick()
                            results.Add(d.DialogResult)
                        End Sub)
            Assert.Equal("请点击添加按钮，保存此设置！", message)
            Assert.True(open_after_ok)
            ' On the second opening, Cancel must close the dialog even though a keyword is typed,
            ' giving the Cancel that is recorded second.
            AnswerModal(Sub() frm.统计表ToolStripMenuItem.PerformClick(), "dlg_data_tj", DialogResult.Cancel,
                        Sub(f)
                            Dim d = CType(f, welvidor.dlg_data_tj)
                            d.keyword.Text = "abc"
                            d.Cancel_Button.PerformClick()
                            results.Add(d.DialogResult)
                        End Sub)
            Assert.Equal(New DialogResult() {DialogResult.OK, DialogResult.Cancel}, results.ToArray)
            ' power._dlg_data_tj is the instance that the menu item shows, and it is used again
            ' below after being closed.
            Assert.False(welvidor.power._dlg_data_tj.Visible)
            'A second refresh of the grid replaces its table style
            Dim tj = welvidor.power._dlg_data_tj
            ' A table name is added and selected so that data_structure_refresh has a table to
            ' describe; after two calls, the style count must still be 1.
            tj.data_table.Items.Add("orders")
            tj.data_table.SelectedItem = "orders"
            tj.data_structure_refresh()
            tj.data_structure_refresh()
            Assert.Equal(1, tj.DataGrid3.TableStyles.Count)
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub IncludeFilesListsTheProgramFoldersAndTheDesignTablesAndClearsTheSelection()
        Dim frm = MainWindowTests.StartMainWindow()
        Try
            ' A known folder with a subfolder is created under the startup folder, so the tree
            ' must show welvidor_include with css beneath it.
            IO.Directory.CreateDirectory(IO.Path.Combine(Application.StartupPath, "welvidor_include", "css"))
            ' All five fields of rs.Instance are made non-empty so the test can check that opening
            ' the dialog empties every one of them.
            With welvidor.rs.Instance
                .db = "mysql" : .up_data_div_name = "div1" : .up_data_div_id = "1" : .imp_file = "a.html" : .data_table = "news"
            End With
            Dim root As TreeNode = Nothing, table As String = Nothing, count As Integer
            ' The values are captured inside the callback because the dialog is closed with Cancel
            ' straight afterwards.
            AnswerModal(Sub() frm.包含文件ToolStripMenuItem.PerformClick(), "dlg_files", DialogResult.Cancel,
                        Sub(f)
                            Dim d = CType(f, welvidor.dlg_files)
                            root = d.TreeView1.Nodes(0)
                            table = d.data_table.Text
                            count = d.template_item_field_id.Items.Count
                        End Sub)
            ' The root node carries the startup folder's last name as its text and the full path
            ' as its Tag.
            Assert.Equal(IO.Path.GetFileName(Application.StartupPath), root.Text)
            Assert.Equal(Application.StartupPath, root.Tag)
            Dim include = root.Nodes.Cast(Of TreeNode).Single(Function(n) n.Text = "welvidor_include")
            Assert.Equal("css", include.Nodes(0).Text)
            ' The table box is expected to read "div", although rs.Instance.data_table was set to
            ' "news" before opening.
            Assert.Equal("div", table)
            ' The field list holds one item per table in power.ds.
            Assert.Equal(welvidor.power.ds.Tables.Count, count)
            With welvidor.rs.Instance
                Assert.Equal("", .db & .up_data_div_name & .up_data_div_id & .imp_file & .data_table)
            End With
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ConnectToDatabaseShowsTheRowsOfTheSqlTitledWithTheTableName()
        Dim frm = MainWindowTests.StartMainWindow()
        Try
            ' The rows are counted straight through OleDbHelper so the count can be compared with
            ' what the dialog shows.
            Dim rows = welvidor.OleDbHelper.ExecuteDataTable(CommandType.Text, "select * from ch3_bcloth3", Nothing).Rows.Count
            Dim title As String = Nothing, shown As DataTable = Nothing, messages As New List(Of String), positions As New List(Of Integer)
            ' The two input boxes are answered in order, first with the SQL and then with the
            ' window title.
            AnswerModal(Sub() WithInputs(New String() {"select * from ch3_bcloth3", "会员"}, Sub() frm.连接到数据库ToolStripMenuItem.PerformClick()), "dlg_table", DialogResult.Cancel,
                        Sub(f)
                            Dim d = CType(f, welvidor.dlg_table)
                            title = d.Text
                            shown = d.DataGrid3.DataSource
                            ' bmg is the currency manager for the shown table; each button press
                            ' is followed by a read of its Position.
                            Dim bmg = d.BindingContext(shown)
                            ' Expected trace: Button2 shows the row count as text and leaves the
                            ' position at rows − 1; from 0, Button1 also moves to rows − 1;
                            ' Button3 moves to rows, the extra row of the shown table, which holds
                            ' rows + 1 rows. Its message is cut to its first 10 characters.
                            messages.Add(AnswerMessage(Sub() d.Button2.PerformClick()))
                            positions.Add(bmg.Position)
                            bmg.Position = 0
                            d.Button1.PerformClick()
                            positions.Add(bmg.Position)
                            messages.Add(AnswerMessage(Sub() d.Button3.PerformClick()).Substring(0, 10))
                            positions.Add(bmg.Position)
                        End Sub)
            Assert.Equal("会员", title)
            Assert.True(rows >= 3)
            Assert.Equal(rows + 1, shown.Rows.Count)
            ' The row with id 1 must carry 张三 as its realname, as loaded into the database.
            Assert.Equal("张三", shown.Select("id = 1")(0)("realname"))
            Assert.Equal(New String() {rows.ToString, "Place your"}, messages.ToArray)
            Assert.Equal(New Integer() {rows - 1, rows - 1, rows}, positions.ToArray)
        Finally
            frm.Dispose()
        End Try
    End Sub
End Class
