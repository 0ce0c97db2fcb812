Imports 关联自动切片生成DivCss软件数据库版

Public Class FileMenuTests
    ''' <summary>
    ''' The recent list file lies under the user's application data folder, named by
    ''' str_lib.w3m_txt; the tests delete it so that its entries come only from them.
    ''' </summary>
    Private Shared ReadOnly RecentList As String = IO.Path.Combine(Application.UserAppDataPath, "Recent Files", welvidor.str_lib.w3m_txt)

    ''' <summary>
    ''' Each slice row becomes "name,x,y,w,h", so the slices can be compared as strings before the
    ''' save and after each reopen.
    ''' </summary>
    Private Shared Function Slices() As String()
        Return welvidor.power.dt.Rows.Cast(Of DataRow).Select(Function(r) String.Join(",", r("name"), r("x"), r("y"), r("w"), r("h"))).ToArray
    End Function

    <Fact>
    Public Sub SavedDesignReopensFromTheRecentMenuAndFromOpen()
        ' Removing the old list and design file means the Exists check proves that this save wrote
        ' the file and the menu holds one entry.
        If IO.File.Exists(RecentList) Then IO.File.Delete(RecentList)
        Dim design = IO.Path.Combine(IO.Path.GetTempPath(), "welvidor_tests", "design.xml")
        If IO.File.Exists(design) Then IO.File.Delete(design)
        Dim frm = SliceEditorTests.WindowWithPicture()
        Dim saved() As String
        Try
            ' Two drags make two slices, which the reopened tree must show as div1 and div2.
            Drag(frm.Ctl_cut1.PictureBox1, 10, 10, 110, 60)
            Drag(frm.Ctl_cut1.PictureBox1, 200, 200, 300, 350)
            saved = Slices()
            frm.SaveFileDialog1.FileName = design
            ' FileName is preset, and the save dialog is answered by clicking its Save button.
            AnswerModal(Sub() frm.保存SToolStripButton.PerformClick(), "DialogForm", DialogResult.OK, Sub(f) ClickButton(f, "Save"))
            Assert.True(IO.File.Exists(design))
        Finally
            frm.Dispose()
        End Try
        frm = MainWindowTests.StartMainWindow()
        Try
            ' A fresh main window starts with no slices, so the slices compared below can only
            ' come from the saved file.
            Assert.Empty(welvidor.power.dt.Rows)
            Dim entry = frm.最近打开ToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem).Single()
            Assert.Equal(design, entry.Tag)
            entry.PerformClick()
            Assert.Equal(saved, Slices())
            Assert.Equal(New Size(1200, 900), frm.Ctl_cut1.PictureBox1.Image.Size)
            Assert.Equal(New String() {"div1", "div2"}, frm.TreeView1.Nodes(0).Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToArray)
            Assert.Equal(design, frm.file_name.Text)
            Assert.Equal("design.xml", frm.Text)
            Assert.Equal(design, welvidor.power.design_file_name)
            ' The design is cleared before the Open dialog, in which TypeFileName puts the path
            ' into the name box.
            welvidor.power.new_design(frm.Ctl_cut1, frm.TreeView1)
            AnswerModal(Sub() frm.打开OToolStripMenuItem.PerformClick(), "DialogForm", DialogResult.OK,
                        Sub(f)
                            TypeFileName(f, design)
                            ClickButton(f, "Open")
                        End Sub)
            Assert.Equal(saved, Slices())
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub RecentListKeepsTenNewestFirstOncePerFileAndIgnoresEmptyNames()
        If IO.File.Exists(RecentList) Then IO.File.Delete(RecentList)
        Dim frm = MainWindowTests.StartMainWindow()
        Try
            ' After 11 writes, d1 is the oldest and is dropped; writing d5 again moves it to the
            ' front without a duplicate, and the empty name adds nothing, leaving ten lines.
            For i As Integer = 1 To 11
                welvidor.power.rc.WriteRecentFiles("/designs/d" & i & ".xml")
            Next
            welvidor.power.rc.WriteRecentFiles("/designs/d5.xml")
            welvidor.power.rc.WriteRecentFiles("")
            Dim lines = IO.File.ReadAllLines(RecentList)
            Assert.Equal(New String() {"/designs/d5.xml", "/designs/d11.xml", "/designs/d10.xml", "/designs/d9.xml", "/designs/d8.xml", "/designs/d7.xml", "/designs/d6.xml", "/designs/d4.xml", "/designs/d3.xml", "/designs/d2.xml"}, lines)
        Finally
            frm.Dispose()
        End Try
    End Sub
End Class
