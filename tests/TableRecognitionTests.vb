Imports System.Reflection
Imports 关联自动切片生成DivCss软件数据库版

Public Class TableRecognitionTests
    ''' <summary>The main window with a picture on its canvas: dark lines at ys and xs on a light ground.</summary>
    Private Shared Function WindowWithLines(ByVal ys() As Integer, ByVal xs() As Integer) As mainfrm
        Dim frm = MainWindowTests.StartMainWindow()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "welvidor_tests", "table.png")
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(file))
        Using b As New Bitmap(800, 600), g As Graphics = Graphics.FromImage(b)
            g.Clear(Color.WhiteSmoke)
            For Each y In ys
                ' Each horizontal line is 2 pixels thick and runs from x 100 to 700 inclusive.
                g.FillRectangle(Brushes.Black, 100, y, 601, 2)
            Next
            For Each x In xs
                ' Each vertical line runs from the smallest y to the largest plus 2.
                ' DefaultIfEmpty(100) keeps Min and Max from throwing when ys is empty.
                g.FillRectangle(Brushes.Black, x, ys.DefaultIfEmpty(100).Min, 2, ys.DefaultIfEmpty(100).Max - ys.DefaultIfEmpty(100).Min + 2)
            Next
            b.Save(file, Imaging.ImageFormat.Png)
        End Using
        welvidor.power.ofd_img_select.FileName = file
        AnswerModal(Sub() frm.导入图片ToolStripMenuItem.PerformClick(), "DialogForm", DialogResult.OK, Sub(f) ClickButton(f, "Open"))
        Return frm
    End Function

    ''' <summary>The picture box of the dialog as it paints, with rows and columns ticked as given.</summary>
    Private Shared Function Painted(ByVal d As welvidor.dlg_show_pic, ByVal rows As Boolean, ByVal cols As Boolean) As Bitmap
        d.show_row.Checked = rows
        d.show_column.Checked = cols
        Dim b As New Bitmap(d.PictureBox1.Width, d.PictureBox1.Height)
        Using g As Graphics = Graphics.FromImage(b)
            ' OnPaint is invoked by reflection on a Graphics over a bitmap the size of the box, so
            ' the painting is captured without showing the dialog.
            GetType(PictureBox).GetMethod("OnPaint", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(d.PictureBox1, New Object() {New PaintEventArgs(g, New Rectangle(Point.Empty, b.Size))})
        End Using
        Return b
    End Function

    <Fact>
    Public Sub AGridGivesItsRowsAndColumnsAndTheirLinesArePainted()
        Dim frm = WindowWithLines(New Integer() {100, 200, 300, 450}, New Integer() {100, 400, 700})
        Try
            Dim t As welvidor.html.Table = Nothing
            Dim red As Func(Of Bitmap, Integer, Integer, Boolean) = Function(b, x, y) b.GetPixel(x, y).ToArgb = Color.Red.ToArgb
            Dim plain As Bitmap = Nothing, rows As Bitmap = Nothing, cols As Bitmap = Nothing
            AnswerModal(Sub() frm.自动识别表格ToolStripMenuItem.PerformClick(), "dlg_show_pic", DialogResult.OK,
                        Sub(f)
                            Dim d = CType(f, welvidor.dlg_show_pic)
                            t = d.t
                            Assert.Same(d.pic_image, d.PictureBox1.Image)
                            rows = Painted(d, True, False)
                            cols = Painted(d, False, True)
                            plain = Painted(d, False, False)
                        End Sub)
            ' The lines at 100, 200, 300 and 450 give three rows starting at the first three
            ' lines, with heights 100, 100 and 150. The lines at 100, 400 and 700 give two
            ' columns, each 300 wide.
            Assert.Equal(New Integer() {100, 200, 300}, t.rowy)
            Assert.Equal(New Integer() {100, 100, 150}, t.rowh)
            Assert.Equal(New Integer() {100, 400}, t.colx)
            Assert.Equal(New Integer() {300, 300}, t.colw)
            '600 wide box for the 800 wide picture: rows end at 200 and 300, drawn at 150 and 225
            Assert.True(red(rows, 50, 150) And red(rows, 50, 225) And Not red(rows, 50, 337))
            ' At the 0.75 scale the inner column line x 400 is drawn at 300. The outer line x 100,
            ' drawn at 75, stays unpainted, and so does 337, where the last row line would fall.
            Assert.True(red(cols, 300, 20) And Not red(cols, 75, 20) And Not red(rows, 300, 20))
            ' With both boxes unticked no red is painted.
            Assert.False(red(plain, 50, 150) Or red(plain, 300, 20))
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub APictureWithoutLinesIsOneRowAndOneColumnWithNoLinesDrawn()
        Dim frm = WindowWithLines(New Integer() {}, New Integer() {})
        Try
            Dim t As welvidor.html.Table = Nothing
            Dim drawn As Bitmap = Nothing
            AnswerModal(Sub() frm.自动识别表格ToolStripMenuItem.PerformClick(), "dlg_show_pic", DialogResult.Cancel,
                        Sub(f)
                            t = CType(f, welvidor.dlg_show_pic).t
                            drawn = Painted(CType(f, welvidor.dlg_show_pic), True, True)
                        End Sub)
            ' With no lines the single row and column start at 0 and span the whole 800x600
            ' picture.
            Assert.Equal(New Integer() {0}, t.rowy)
            Assert.Equal(New Integer() {600}, t.rowh)
            Assert.Equal(New Integer() {0}, t.colx)
            Assert.Equal(New Integer() {800}, t.colw)
            ' Sampling every 7 pixels checks the whole painted box for red without reading every
            ' pixel.
            For x As Integer = 0 To drawn.Width - 1 Step 7
                For y As Integer = 0 To drawn.Height - 1 Step 7
                    Assert.NotEqual(Color.Red.ToArgb, drawn.GetPixel(x, y).ToArgb)
                Next
            Next
        Finally
            frm.Dispose()
        End Try
    End Sub
End Class
