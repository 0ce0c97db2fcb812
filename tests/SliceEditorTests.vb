Imports System.Reflection
Imports 关联自动切片生成DivCss软件数据库版

Public Class SliceEditorTests
    ''' <summary>
    ''' A 1200x900 picture, red left half, blue right half, a green square at (100,100,50,50) and
    ''' "123" written at (300,400).
    ''' </summary>
    Friend Shared Function MakePicture() As String
        ' Every call writes to the same file in a fixed temp folder, overwriting the previous
        ' picture.
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "welvidor_tests")
        IO.Directory.CreateDirectory(folder)
        Dim file = IO.Path.Combine(folder, "page.png")
        Using b As New Bitmap(1200, 900), g As Graphics = Graphics.FromImage(b)
            g.FillRectangle(Brushes.Red, 0, 0, 600, 900)
            g.FillRectangle(Brushes.Blue, 600, 0, 600, 900)
            g.FillRectangle(Brushes.Lime, 100, 100, 50, 50)
            ' The white backing spans 280–580 by 380–500, which lies wholly in the red half and
            ' gives the text a plain ground.
            g.FillRectangle(Brushes.White, 280, 380, 300, 120)
            g.DrawString("123", New Font(FontFamily.GenericSansSerif, 48), Brushes.Black, 300, 400)
            b.Save(file, Imaging.ImageFormat.Png)
        End Using
        Return file
    End Function

    ''' <summary>The main window with the picture imported through 导入图片.</summary>
    Friend Shared Function WindowWithPicture() As mainfrm
        Dim frm = MainWindowTests.StartMainWindow()
        ' The file name is set on the shared open-file dialog before the import item runs, so
        ' answering that dialog with Open loads this picture.
        welvidor.power.ofd_img_select.FileName = MakePicture()
        AnswerModal(Sub() frm.导入图片ToolStripMenuItem.PerformClick(), "DialogForm", DialogResult.OK, Sub(f) ClickButton(f, "Open"))
        Return frm
    End Function

    Private Shared Function Slice(ByVal id As Integer) As DataRow
        ' Select returns the matching rows of welvidor.power.dt, and indexing (0) throws if no
        ' slice has that id.
        Return welvidor.power.dt.Select("id = " & id)(0)
    End Function

    Private Shared Function Box(ByVal row As DataRow) As Rectangle
        Return New Rectangle(row("x"), row("y"), row("w"), row("h"))
    End Function

    <Fact>
    Public Sub ImportShowsThePictureWithScrollBars()
        Dim frm = WindowWithPicture()
        Try
            Assert.Equal(New Size(1200, 900), frm.Ctl_cut1.PictureBox1.Image.Size)
            ' At full scale the 1200x900 picture is expected to overflow the canvas, so both
            ' scroll bars show.
            Assert.True(frm.Ctl_cut1.HorizontalScroll.Visible And frm.Ctl_cut1.VerticalScroll.Visible)
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub DraggingDrawsSelectsAndMovesSlicesAndFillsThePanel()
        Dim frm = WindowWithPicture()
        Try
            ' The first drag draws slice 1 at 10,10 with size 100x50. The second drag draws slice
            ' 2, which becomes the one shown in the panel.
            Drag(frm.Ctl_cut1.PictureBox1, 10, 10, 110, 60)
            Drag(frm.Ctl_cut1.PictureBox1, 300, 300, 340, 400)
            Assert.Equal(New Rectangle(10, 10, 100, 50), Box(Slice(1)))
            Assert.Equal(New String() {"div1", "div2"}, frm.TreeView1.Nodes(0).Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToArray)
            Assert.Equal("div2", frm.Uc_property1.tb_name.Text)
            ' A drag that does not move is a click: it selects slice 1 without drawing a slice,
            ' and the panel shows its size.
            Drag(frm.Ctl_cut1.PictureBox1, 20, 20, 20, 20)
            Assert.Equal("div1", frm.Uc_property1.tb_name.Text)
            Assert.Equal("W:100", frm.Uc_property1.lb_DIV_width.Text)
            Assert.Equal("H:50", frm.Uc_property1.lb_div_height.Text)
            Assert.Equal("0PX", frm.Uc_property1.lbColumRule.Text)
            ' A drag that starts inside slice 1 moves it by 30,25, from 10,10 to 40,35, and keeps
            ' its size.
            Drag(frm.Ctl_cut1.PictureBox1, 20, 20, 50, 45)
            Assert.Equal(New Rectangle(40, 35, 100, 50), Box(Slice(1)))
            ' A one-pixel drag on empty ground is expected to create no slice, so the count stays
            ' at 2.
            Drag(frm.Ctl_cut1.PictureBox1, 800, 800, 801, 801)
            Assert.Equal(2, welvidor.power.dt.Rows.Count)
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ExportWritesTheSlicePixelsAndOpensTheEditor()
        Dim frm = WindowWithPicture()
        Try
            ' This slice covers 90..159 on both axes. The green square at 100..149 becomes 10..59
            ' in the export, and pixels 5 and 60 remain red.
            Drag(frm.Ctl_cut1.PictureBox1, 90, 90, 160, 160)
            frm.Uc_div_edit1.导出ToolStripMenuItem.PerformClick()
            Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "welvidor_tests", "div1.png")
            Using b As New Bitmap(file)
                Assert.Equal(New Size(70, 70), b.Size)
                Assert.Equal(Color.Red.ToArgb, b.GetPixel(5, 5).ToArgb)
                Assert.Equal(Color.Lime.ToArgb, b.GetPixel(10, 10).ToArgb)
                Assert.Equal(Color.Lime.ToArgb, b.GetPixel(59, 59).ToArgb)
                Assert.Equal(Color.Red.ToArgb, b.GetPixel(60, 60).ToArgb)
            End Using
            ' The file is deleted so the next assertion proves that export-and-edit writes it
            ' again.
            IO.File.Delete(file)
            welvidor.power.pic_edit_soft = "true"
            frm.Uc_div_edit1.导出并编辑ToolStripMenuItem.PerformClick()
            Assert.True(IO.File.Exists(file))
            ' is_Export is 1 on the current slice after the export.
            Assert.Equal(1, frm.Ctl_cut1.currentSel_cutbox.is_Export)
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub DeleteLockZoomAndOcrActOnTheSelectedSlice()
        Dim frm = WindowWithPicture()
        Try
            Dim edit = frm.Uc_div_edit1
            ' The slice covers the "123" text on its white backing, so recognition has the digits
            ' to read.
            Drag(frm.Ctl_cut1.PictureBox1, 290, 390, 560, 490)
            edit.文字识别ToolStripMenuItem.PerformClick()
            Assert.Contains("123", Slice(1)("text"))
            edit.删除ToolStripMenuItem.PerformClick()
            Assert.Equal(0, welvidor.power.dt.Rows.Count)
            ' A second delete when no slice is left must not throw.
            edit.删除ToolStripMenuItem.PerformClick()
            Drag(frm.Ctl_cut1.PictureBox1, 10, 10, 110, 60)
            edit.锁定ToolStripMenuItem.PerformClick()
            ' Locking adds a suffix to the slice's tree node, and the following drag inside the
            ' locked slice must leave its box unchanged.
            Assert.Equal("div1 (锁定)", frm.TreeView1.Nodes(0).Nodes(0).Text)
            Drag(frm.Ctl_cut1.PictureBox1, 20, 20, 60, 60)
            Assert.Equal(New Rectangle(10, 10, 100, 50), Box(Slice(1)))
            edit.缩放效果图和设计区.PerformClick()
            ' Zooming shows the picture at half size, 600x450, so canvas coordinates double when
            ' stored. The drag 100,100 to 150,125 becomes box 200,200 with size 100x50.
            Assert.Equal(New Size(600, 450), frm.Ctl_cut1.PictureBox1.Size)
            Drag(frm.Ctl_cut1.PictureBox1, 100, 100, 150, 125)
            Assert.Equal(New Rectangle(200, 200, 100, 50), Box(Slice(2)))
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ArrowKeysMoveTheClickedSliceByOnePixelAndLeaveTheOther()
        Dim frm = WindowWithPicture()
        Try
            Drag(frm.Ctl_cut1.PictureBox1, 10, 10, 110, 60)
            Drag(frm.Ctl_cut1.PictureBox1, 200, 200, 300, 300)
            Drag(frm.Ctl_cut1.PictureBox1, 20, 20, 20, 20)
            ' After the click the canvas must be its container's active control, or the arrow keys
            ' would not reach it.
            Assert.Same(frm.Ctl_cut1, frm.Ctl_cut1.Parent.GetContainerControl().ActiveControl)
            Dim wndproc = GetType(Control).GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic)
            For Each key As Keys In New Keys() {Keys.Left, Keys.Up, Keys.Up, Keys.Right, Keys.Right, Keys.Right, Keys.Down}
                ' as the message loop delivers a key: PreProcessMessage (focus moves) first, then KeyDown if not taken
                Dim msg = Message.Create(frm.Ctl_cut1.Handle, &H100, New IntPtr(key), IntPtr.Zero)
                ' WndProc is protected, so it is invoked by reflection only when PreProcessMessage
                ' does not take the key.
                If Not frm.Ctl_cut1.PreProcessMessage(msg) Then wndproc.Invoke(frm.Ctl_cut1, New Object() {msg})
            Next
            Assert.Same(frm.Ctl_cut1, frm.Ctl_cut1.Parent.GetContainerControl().ActiveControl)
            ' The keys add up to two steps right and one step up, so slice 1 moves from 10,10 to
            ' 12,9. Slice 2 keeps its place because only the clicked slice moves.
            Assert.Equal(New Rectangle(12, 9, 100, 50), Box(Slice(1)))
            Assert.Equal(New Rectangle(200, 200, 100, 100), Box(Slice(2)))
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub LayerDialogShowsTheDesignAndKeepsItsSelection()
        Dim frm = WindowWithPicture()
        Try
            Drag(frm.Ctl_cut1.PictureBox1, 10, 10, 110, 60)
            Drag(frm.Ctl_cut1.PictureBox1, 200, 200, 300, 300)
            frm.图层ToolStripMenuItem.PerformClick()
            Dim layers = frm.dlg_select_layer1
            ' The layer dialog shows the same image object as the main canvas, not a copy of it.
            Assert.Same(frm.Ctl_cut1.pic_image, layers.CutControl.PictureBox1.Image)
            ' The click on slice 2 replaces the selection of slice 1 instead of adding to it, so
            ' only slice 2 is reported below.
            Drag(layers.CutControl.PictureBox1, 20, 20, 20, 20)
            Drag(layers.CutControl.PictureBox1, 250, 250, 250, 250)
            ' OnDeactivate is invoked directly to trigger the dialog's hand-back of its selection
            ' without a real focus change.
            GetType(Form).GetMethod("OnDeactivate", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(layers, New Object() {EventArgs.Empty})
            Assert.Equal("div2", layers._select_names)
            Assert.Equal("2", layers._select_ids)
            Assert.Equal("div2(2)", layers._select_cut)
            layers.Size = New Size(500, 300)
            ' A user close only hides the dialog, which is why reopening it keeps the size set
            ' before the close.
            layers.Close()
            Assert.False(layers.Visible)
            frm.图层ToolStripMenuItem.PerformClick()
            Assert.Equal(New Size(500, 300), layers.Size)
            'Only a close by the user is turned into hiding; an exit of the program closes it
            Dim exiting As New FormClosingEventArgs(CloseReason.ApplicationExitCall, False)
            GetType(Form).GetMethod("OnFormClosing", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(layers, New Object() {exiting})
            ' Cancel stays False, so the exit close is let through.
            Assert.False(exiting.Cancel)
            ' Hide leaves the dialog out of sight without closing it before the main window is
            ' disposed.
            layers.Hide()
        Finally
            frm.Dispose()
        End Try
    End Sub
End Class
