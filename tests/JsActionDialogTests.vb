Imports 关联自动切片生成DivCss软件数据库版

Public Class JsActionDialogTests
    <Fact>
    Public Sub SnippetButtonsPutTheirLinesOnTheClipboard()
        Dim frm = MainWindowTests.StartMainWindow()
        Try
            ' Selecting the effects tab and pumping messages lets the javascript action control
            ' inside it be shown before its buttons are used.
            frm.Uc_property1._tabControl2.SelectedTab = frm.Uc_property1._effectsTab
            Application.DoEvents()
            Dim js = frm.Uc_property1._javascriptAction1
            js.Button28.PerformClick()
            js.action_click.SelectedIndex = 0
            Dim clips As New List(Of String)
            ' The double-click is raised through the protected OnDoubleClick; the dialog must
            ' receive the same action_click list.
            Dim dlg = AnswerModal(Sub() Raise(js.action_click, "OnDoubleClick"), "dlg_js_action", DialogResult.Cancel,
                        Sub(f)
                            Dim d = CType(f, welvidor.dlg_js_action)
                            d.CTZQX.Text = "box1"
                            ' The clipboard is read right after each click, because each button
                            ' replaces the text of the one before.
                            For Each b As Button In New Button() {d.添加弹出提示, d.隐藏层, d.显示层, d.Button9, d.Button35}
                                b.PerformClick()
                                clips.Add(Clipboard.GetText())
                            Next
                        End Sub)
            Assert.Same(js.action_click, CType(dlg, welvidor.dlg_js_action).action_click)
            ' The expected function name ends with the sum of the character codes of 点, 击, 事 and
            ' 件.
            Dim n = AscW("点"c) + AscW("击"c) + AscW("事"c) + AscW("件"c)
            Assert.Equal("<script language=""javascript"">" & vbCrLf & "function tankuang" & n & "(){" & vbCrLf, clips(0))
            Assert.Equal("BoxNumber=document.getElementById(""box1"");" & vbTab & vbCrLf & "BoxNumber.style.visibility = ""hidden"";" & vbTab & vbCrLf, clips(1))
            Assert.Equal("BoxNumber=document.getElementById(""box1"");" & vbTab & vbCrLf & "BoxNumber.style.visibility = ""visible"";" & vbTab & vbCrLf, clips(2))
            Assert.Equal("if  (confirm(""你确定要删除该文件吗？"")) {" & vbCrLf, clips(3))
            Assert.Equal("alert(000);" & vbCrLf, clips(4))
        Finally
            frm.Dispose()
        End Try
    End Sub
End Class
