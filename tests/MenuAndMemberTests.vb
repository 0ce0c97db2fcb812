Imports 关联自动切片生成DivCss软件数据库版

Public Class MenuAndMemberTests
    ''' <summary>
    ''' Hosted searches only the direct children of each open form for controls of type T and
    ''' returns the last match in OpenForms order. The tests use it to reach the control on the form
    ''' a menu click has just opened. Last throws when no open form holds such a control.
    ''' </summary>
    Private Shared Function Hosted(Of T As Control)() As T
        Return Application.OpenForms.Cast(Of Form).SelectMany(Function(f) f.Controls.OfType(Of T)()).Last()
    End Function

    <Fact>
    Public Sub MenuEditorTakesBackTheLinkAndFieldDialogValues()
        ' The window comes from MainWindowTests, and every test disposes it in Finally, so a
        ' failed assertion still tears it down.
        Dim frm = MainWindowTests.StartMainWindow()
        Try
            frm.菜单编辑ToolStripMenuItem.PerformClick()
            Dim menu = Hosted(Of welvidor.uc_menu)()
            ' The link and target are seeded before Button1 so the dialog callback can prove it
            ' receives the editor's current values.
            menu.menu_link.Text = "old.aspx"
            menu.url_target.Text = "_blank"
            Dim target As String = Nothing
            ' The callback runs while the link dialog is shown. It checks that the current link
            ' was passed in, records the target the dialog was given and edits the link, and the
            ' OK answer must carry the edit back into menu_link.
            AnswerModal(Sub() menu.Button1.PerformClick(), "uc_selmenulink", DialogResult.OK,
                        Sub(f)
                            Dim d = CType(f, welvidor.uc_selmenulink)
                            Assert.Equal("old.aspx", d.url_txt.Text)
                            target = d.url_target.Text
                            d.url_txt.Text = "news.aspx"
                        End Sub)
            ' target is read only after AnswerModal returns, because the callback assigns the
            ' captured variable while the dialog is open.
            Assert.Equal("_blank", target)
            Assert.Equal("news.aspx", menu.menu_link.Text)
            ' With Cancel the edit made inside the dialog must be discarded, so the link keeps the
            ' value accepted by the previous OK.
            AnswerModal(Sub() menu.Button1.PerformClick(), "uc_selmenulink", DialogResult.Cancel, Sub(f) CType(f, welvidor.uc_selmenulink).url_txt.Text = "other.aspx")
            Assert.Equal("news.aspx", menu.menu_link.Text)
            ' Seeding data_tj lets the su_selfield callback confirm that Button15 passes the
            ' field's text into sele_sql and takes the edited sele_sql back.
            menu.data_tj.Text = "id > 0"
            AnswerModal(Sub() menu.Button15.PerformClick(), "su_selfield", DialogResult.OK,
                        Sub(f)
                            Dim d = CType(f, welvidor.su_selfield)
                            Assert.Equal("id > 0", d.sele_sql.Text)
                            d.sele_sql.Text = "id > 5"
                        End Sub)
            Assert.Equal("id > 5", menu.data_tj.Text)
            ' The same su_selfield dialog serves three buttons with different outputs. Button9
            ' takes the selected selzd item into the title field, and Button10 takes sele_sql into
            ' data_table.
            AnswerModal(Sub() menu.Button9.PerformClick(), "su_selfield", DialogResult.OK, Sub(f) CType(f, welvidor.su_selfield).selzd.SelectedItem = "name")
            Assert.Equal("name", menu.template_item_field_title.Text)
            AnswerModal(Sub() menu.Button10.PerformClick(), "su_selfield", DialogResult.OK, Sub(f) CType(f, welvidor.su_selfield).sele_sql.Text = "news")
            Assert.Equal("news", menu.data_table.Text)
            menu.FindForm().Close()
        Finally
            frm.Dispose()
        End Try
    End Sub

    Private Shared Function MemberRow(ByVal id As Integer) As DataRow
        ' The id is concatenated into the SQL as an integer, and the row is read through
        ' welvidor.OleDbHelper. Rows(0) throws when no row has that id.
        Return welvidor.OleDbHelper.ExecuteDataTable(CommandType.Text, "select * from ch3_bcloth3 where id = " & id, Nothing).Rows(0)
    End Function

    <Fact>
    Public Sub MemberFormAsksForTheNameThenThePhoneAndSavesTheMemberInItsRow()
        Dim frm = MainWindowTests.StartMainWindow()
        Try
            ' isMember is reset on row 2 so the save below must write 1 itself rather than find it
            ' left over from an earlier run.
            welvidor.OleDbHelper.ExecuteNonQuery(CommandType.Text, "update ch3_bcloth3 set isMember = 0 where id = 2", Nothing)
            ' WithInputs answers the two prompts in order. The flag and id assertions show the
            ' first answer becomes the form's mode and the second the row id.
            WithInputs(New String() {"add", "2"}, Sub() frm.VIP会员ToolStripMenuItem.PerformClick())
            Dim member = Hosted(Of welvidor.uc_memberAdd)()
            Assert.Equal("add", member.flag)
            Assert.Equal(2, member.id)
            'The style options are a group of their own beside the product options
            member.RadioButton2.Checked = True
            member.RadioButton5.Checked = True
            Assert.True(member.RadioButton2.Checked)
            ' With every field empty only the name message appears, and after the name is filled
            ' the phone message follows, so validation checks the name before the phone.
            Assert.Equal("VIP名称不能为空.", AnswerMessage(Sub() member.Button1.PerformClick()))
            member.realname.Text = "Alice"
            Assert.Equal("电话号码不能为空.", AnswerMessage(Sub() member.Button1.PerformClick()))
            member.phone.Text = "555-0100"
            member.email.Text = "alice@example.com"
            ' A successful add reports two messages, the row id first and the success text second.
            Assert.Equal(New String() {"2", "成功添加VIP客户."}, AnswerMessages(Sub() member.Button1.PerformClick()))
            Dim row = MemberRow(2)
            ' price1 is expected to come back as an empty string alongside the saved member
            ' fields.
            Assert.Equal(New Object() {1, "Alice", "555-0100", "alice@example.com", ""}, New Object() {row("isMember"), row("realname"), row("handphone"), row("email"), row("price1")})
            ' With id 99 the test expects the save to echo that id and then report failure,
            ' because ch3_bcloth3 has no such row.
            member.id = 99
            Assert.Equal(New String() {"99", "保存失败."}, AnswerMessages(Sub() member.Button1.PerformClick()))
            member.FindForm().Close()
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub MemberFormShowsTheStoredRowAndUpdatesItWithTheEditsAndCloses()
        Dim frm = MainWindowTests.StartMainWindow()
        Try
            ' email is set to null so the test can check that a null column shows as an empty text
            ' box, and isMember is reset so the update must set it.
            welvidor.OleDbHelper.ExecuteNonQuery(CommandType.Text, "update ch3_bcloth3 set isMember = 0, email = null where id = 3", Nothing)
            ' The row is read before the form opens so that the expected field texts come from the
            ' database, not from literals.
            Dim before = MemberRow(3)
            WithInputs(New String() {"update", "3"}, Sub() frm.VIP会员ToolStripMenuItem.PerformClick())
            Dim member = Hosted(Of welvidor.uc_memberAdd)()
            Dim host = member.FindForm()
            Assert.Equal(New String() {before("realname"), before("handphone"), ""}, New String() {member.realname.Text, member.phone.Text, member.email.Text})
            member.realname.Text = ""
            ' Clearing the loaded name must trigger the same empty-name check in update mode as in
            ' add mode.
            Assert.Equal("VIP名称不能为空.", AnswerMessage(Sub() member.Button1.PerformClick()))
            member.realname.Text = "Carol"
            ' An update reports a single message, unlike an add, and closes the host form. host
            ' was captured while the form was still open so its IsDisposed can be checked.
            Assert.Equal(New String() {"成功更新VIP客户."}, AnswerMessages(Sub() member.Button1.PerformClick()))
            Assert.True(host.IsDisposed)
            Dim after = MemberRow(3)
            Assert.Equal(1, after("isMember"))
            Assert.Equal("Carol", after("realname"))
            ' The phone is unchanged, so the update writes back the untouched field as it was
            ' loaded.
            Assert.Equal(before("handphone"), after("handphone"))
        Finally
            frm.Dispose()
        End Try
    End Sub
End Class
