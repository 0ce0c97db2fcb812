Imports System.Reflection
Imports 关联自动切片生成DivCss软件数据库版

Public Class MainWindowTests
    ''' <summary>The main window as the program's start creates it (My.Application's OnCreateMainForm).</summary>
    Friend Shared Function StartMainWindow() As mainfrm
        'The fonts of earlier windows are finalized here, not on the finalizer thread while this window lays out text
        GC.Collect()
        GC.WaitForPendingFinalizers()
        ' The protected OnCreateMainForm is invoked and MainForm is read through reflection, so
        ' the window is built just as at program start.
        Dim app As New welvidor.My.MyApplication()
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim frm As mainfrm = app.GetType().GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app)
        frm.Show()
        ' Pumping messages once lets the handlers that run on showing finish before a test acts on
        ' the window.
        Application.DoEvents()
        Return frm
    End Function

    <Fact>
    Public Sub MainWindowShowsMenuTreeCanvasAndPanel()
        Dim frm = StartMainWindow()
        Try
            ' The main window's tree, canvas and property panel must be the same objects as those
            ' inside Uc_div_edit1.
            Assert.Same(frm.MenuStrip主菜单, frm.MainMenuStrip)
            Assert.Contains(frm.打开OToolStripMenuItem, frm.文件FToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem)())
            Assert.Same(frm.Uc_div_edit1.TreeView1, frm.TreeView1)
            Assert.Same(frm.Uc_div_edit1.Ctl_cut1, frm.Ctl_cut1)
            Assert.Same(frm.Uc_div_edit1.Uc_property1, frm.Uc_property1)
            Assert.True(frm.TreeView1.Visible And frm.Ctl_cut1.Visible And frm.Uc_property1.Visible)
            Assert.Contains(frm.Ctl_cut1.PictureBox1, frm.Ctl_cut1.Controls.Cast(Of Control)())
            ' The exit menu item must dispose the window.
            frm.退出XToolStripMenuItem.PerformClick()
            Assert.True(frm.IsDisposed)
        Finally
            frm.Dispose()
        End Try
    End Sub
End Class
