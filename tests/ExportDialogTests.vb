Imports 关联自动切片生成DivCss软件数据库版

Public Class ExportDialogTests
    <Fact>
    Public Sub ExportShowsSiteAndCopyFoldersOfTheOpenDesign()
        Dim frm = MainWindowTests.StartMainWindow()
        Try
            ' The dialog takes its folders from the folder of this design path, so site and copy
            ' are expected as that folder plus "\site" and "\copy", joined with a backslash on
            ' every platform.
            welvidor.power.design_file_name = IO.Path.Combine(IO.Path.GetTempPath(), "welvidor", "page.xml")
            Dim site As String = Nothing, copy As String = Nothing
            AnswerModal(Sub() frm.导出ToolStripMenuItem.PerformClick(), "dlg_out_set", DialogResult.Cancel,
                        Sub(f)
                            site = CType(f, welvidor.dlg_out_set).txt_site_path.Text
                            copy = CType(f, welvidor.dlg_out_set).txt_copy_path.Text
                        End Sub)
            Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "welvidor")
            Assert.Equal(folder & "\site", site)
            Assert.Equal(folder & "\copy", copy)
        Finally
            ' The design name is reset so that later tests start with no design open.
            welvidor.power.design_file_name = Nothing
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ExportAndEditFillsThePathsFromTheChosenFolders()
        Dim frm = MainWindowTests.StartMainWindow()
        Try
            Dim code As String = Nothing, site As String = Nothing, site2 As String = Nothing, css As Boolean
            AnswerModal(Sub() frm.导出并编辑ToolStripMenuItem.PerformClick(), "dlg_out_set1", DialogResult.Cancel,
                        Sub(f)
                            Dim d = CType(f, welvidor.dlg_out_set1)
                            ' SelectedPath is set before the click so that the folder picker,
                            ' answered OK, returns it. Button1 fills the code path with a trailing
                            ' backslash and the site path with image\css\ under that folder.
                            d.FolderBrowserDialog1.SelectedPath = "/tmp/proj"
                            AnswerModal(Sub() d.Button1.PerformClick(), "DialogForm")
                            code = d.txt_code_path.Text
                            site = d.txt_site_path.Text
                            d.FolderBrowserDialog1.SelectedPath = "/tmp/site"
                            ' Button8 changes only the site path, to the chosen folder with a
                            ' trailing backslash.
                            AnswerModal(Sub() d.Button8.PerformClick(), "DialogForm")
                            site2 = d.txt_site_path.Text
                            'A cancelled picker changes neither path
                            d.FolderBrowserDialog1.SelectedPath = "/tmp/other"
                            ' Both pickers are cancelled here, and the two paths are read again to
                            ' show that they are unchanged.
                            AnswerModal(Sub() d.Button1.PerformClick(), "DialogForm", DialogResult.Cancel)
                            AnswerModal(Sub() d.Button8.PerformClick(), "DialogForm", DialogResult.Cancel)
                            code = d.txt_code_path.Text
                            site2 = d.txt_site_path.Text
                            ' After the box is unchecked, Button2 is expected to check out_css
                            ' again.
                            d.out_css.Checked = False
                            d.Button2.PerformClick()
                            css = d.out_css.Checked
                        End Sub)
            Assert.Equal("/tmp/proj\", code)
            Assert.Equal("/tmp/proj\image\css\", site)
            Assert.Equal("/tmp/site\", site2)
            Assert.True(css)
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub BatchOutputConfirmsOnlyWhileTheEditedBoxHoldsText()
        Dim frm = MainWindowTests.StartMainWindow()
        Try
            Dim states As New List(Of Boolean)
            AnswerModal(Sub() frm.批量生成文件ToolStripMenuItem.PerformClick(), "dlg_out_all", DialogResult.Cancel,
                        Sub(f)
                            Dim d = CType(f, welvidor.dlg_out_all)
                            ' The states are recorded after each edit: enabled with text, still
                            ' enabled after txt_pics goes from empty to "pics", disabled once
                            ' txt_pics is empty again, although txt_news still holds text.
                            d.txt_news.Text = "news"
                            states.Add(d.OK_Button.Enabled)
                            d.txt_pics.Text = ""
                            d.txt_pics.Text = "pics"
                            states.Add(d.OK_Button.Enabled)
                            d.txt_pics.Text = ""
                            states.Add(d.OK_Button.Enabled)
                        End Sub)
            Assert.Equal(New Boolean() {True, True, False}, states)
        Finally
            frm.Dispose()
        End Try
    End Sub
End Class
