Imports 关联自动切片生成DivCss软件数据库版

Public Class SmallDialogTests
    <Fact>
    Public Sub StyleEditorHidesOnCloseAndShowsAgain()
        Dim frm = MainWindowTests.StartMainWindow()
        Try
            frm.显示样式编辑器ToolStripMenuItem.PerformClick()
            Assert.True(frm.dlg_css_property1.Visible)
            frm.dlg_css_property1.Close()
            ' Close must hide the editor rather than dispose it, so Visible and IsDisposed are
            ' both False.
            Assert.False(frm.dlg_css_property1.Visible Or frm.dlg_css_property1.IsDisposed)
            frm.显示样式编辑器ToolStripMenuItem.PerformClick()
            Assert.True(frm.dlg_css_property1.Visible)
            frm.dlg_css_property1.Hide()
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub FindReplaceAndTabSettingsOpenAndCloseWithTheirResult()
        Dim frm = MainWindowTests.StartMainWindow()
        Try
            ' AnswerModal returns the dialog it answered, so NotNull shows the find dialog really
            ' opened.
            Assert.NotNull(AnswerModal(Sub() frm.查找替换ToolStripMenuItem.PerformClick(), "dlg_seek_replace", DialogResult.Cancel))
            Dim results As New List(Of DialogResult)
            ' The requested answer is Abort, yet the recorded results are OK and Cancel. The
            ' result therefore comes from the button pressed inside each dialog.
            Dim ok = AnswerModal(Sub() frm.顶部底部标签设置ToolStripMenuItem.PerformClick(), "dlg_tab_set_top_buttom", DialogResult.Abort, Sub(f) CType(f, welvidor.dlg_tab_set_top_buttom).OK_Button.PerformClick())
            Dim cancel = AnswerModal(Sub() frm.顶部底部标签设置ToolStripMenuItem.PerformClick(), "dlg_tab_set_top_buttom", DialogResult.Abort, Sub(f) CType(f, welvidor.dlg_tab_set_top_buttom).Cancel_Button.PerformClick())
            results.Add(ok.DialogResult)
            results.Add(cancel.DialogResult)
            ' Neither dialog is still visible once its button has closed it.
            Assert.False(ok.Visible Or cancel.Visible)
            Assert.Equal(New DialogResult() {DialogResult.OK, DialogResult.Cancel}, results.ToArray)
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub HtmlEditorHidesWithItsResult()
        Dim frm = MainWindowTests.StartMainWindow()
        Try
            Dim results As New List(Of DialogResult)
            AnswerModal(Sub() frm.编辑HTMLJavascriptToolStripMenuItem.PerformClick(), "dlg_edit_text", DialogResult.Abort, Sub(f) CType(f, welvidor.dlg_edit_text).OK_Button.PerformClick())
            ' Reading the result from frm.dlg_edit_text1 ties the dialog shown by the menu item to
            ' that field of the main window.
            results.Add(frm.dlg_edit_text1.DialogResult)
            AnswerModal(Sub() frm.编辑HTMLJavascriptToolStripMenuItem.PerformClick(), "dlg_edit_text", DialogResult.Abort, Sub(f) CType(f, welvidor.dlg_edit_text).Cancel_Button.PerformClick())
            results.Add(frm.dlg_edit_text1.DialogResult)
            Assert.Equal(New DialogResult() {DialogResult.OK, DialogResult.Cancel}, results.ToArray)
            Assert.False(frm.dlg_edit_text1.Visible)
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub MapStatisticsBecomesAHiddenInnerWindowWhenClosed()
        Dim frm = MainWindowTests.StartMainWindow()
        Try
            frm.地图统计ToolStripMenuItem.PerformClick()
            ' Single requires exactly one DataTableDialog to be open.
            Dim map = Application.OpenForms.OfType(Of welvidor.DataTableDialog).Single()
            Assert.True(map.TopLevel And map.Visible)
            map.Close()
            ' Close leaves the same object, now no longer top-level and hidden, instead of
            ' disposing it.
            Assert.False(map.TopLevel Or map.Visible)
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub DisposedDialogsAndControlsAreReleased()
        ' Each control is created with no parent and disposed at once, and the type name labels a
        ' failing case.
        For Each c As Control In New Control() {New welvidor.dlg_out_set1, New welvidor.dlg_seek_replace, New welvidor.bcastr3, New welvidor.CutControl}
            c.Dispose()
            Assert.True(c.IsDisposed, c.GetType.Name)
        Next
    End Sub

    <Fact>
    Public Sub DesignedDialogsShowTheirGroupsAndButtonsInside()
        Using effects As New welvidor.dlg_Special_effects_组合框, codes As New welvidor.dlg_code_select_from_ds
            Assert.Same(effects, effects.GroupBox1.Parent)
            ' GroupBox1 must sit directly on the dialog, and TableLayoutPanel1 must end within the
            ' client width.
            Assert.True(codes.TableLayoutPanel1.Right <= codes.ClientSize.Width)
        End Using
    End Sub
End Class
