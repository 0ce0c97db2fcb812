''' <summary>
''' Shows a bitmap in a scrollable picture box and, on request, overlays red lines at table row and
''' column boundaries taken from the table held in t. The caller must assign pic_image before the
''' dialog loads, because Load sizes the box from it; t is optional. Toggling either checkbox
''' repaints the box, and the Paint handler redraws the lines at the box's current scale. Scrolling
''' the panel moves the box by hand.
''' </summary>
Public Class dlg_show_pic

    Public pic_image As Bitmap

    ''' <summary>
    ''' When this is Nothing, the picture is shown with no lines.
    ''' </summary>
    Public t As html.Table

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

    Private Sub show_row_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles show_row.CheckedChanged
        Me.PictureBox1.Refresh()
    End Sub

    Private Sub show_column_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles show_column.CheckedChanged
        Me.PictureBox1.Refresh()
    End Sub

    Private Sub PictureBox1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        If Not t Is Nothing Then
            Dim m1, m2 As Integer
            If Me.show_row.Checked Then
                ' Stops before the last row, so no line is drawn below the final row; the same
                ' holds for the last column below. Image coordinates are scaled by integer
                ' division: a row at y=100 with height 20, in a 1000-pixel-high image shown 500
                ' high, gives a line at 60.
                For m1 = 0 To t.rowy.Length - 2
                    e.Graphics.DrawLine(Pens.Red, 0, (t.rowy(m1) + t.rowh(m1)) * Me.PictureBox1.Height \ Me.pic_image.Height, Me.PictureBox1.Width, (t.rowy(m1) + t.rowh(m1)) * Me.PictureBox1.Height \ Me.pic_image.Height)
                Next

            End If

            If Me.show_column.Checked Then
                For m2 = 0 To t.colx.Length - 2
                    e.Graphics.DrawLine(Pens.Red, (t.colx(m2) + t.colw(m2)) * Me.PictureBox1.Width \ Me.pic_image.Width, 0, (t.colx(m2) + t.colw(m2)) * Me.PictureBox1.Width \ Me.pic_image.Width, Me.PictureBox1.Height)
                Next

            End If
        End If
    End Sub

    Private Sub PictureBox1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.SizeChanged
        Me.Refresh()
    End Sub

    Private Sub Panel1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel1.Scroll
        ' Keeps the box 12 pixels below the panel's top, shifted up by the scroll amount.
        Me.PictureBox1.Top = 12 - Me.Panel1.VerticalScroll.Value
    End Sub

    '图片按框宽缩放显示
    Private Sub dlg_show_pic_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PictureBox1.Image = pic_image
        ' Keeps the aspect ratio: an 800x400 image in a 600-wide box gets a height of 300.
        Me.PictureBox1.Height = Me.PictureBox1.Width * pic_image.Height \ pic_image.Width
    End Sub
End Class
