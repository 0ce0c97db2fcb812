Imports ocr
Public Class pic_Distinguish


    Public bmp, bmp_2_color As Bitmap

    Public pic_dt, pic_dt_2_color As DataTable

    Public dlg_progress As dlg_jingdu

    Public Sub init()
    End Sub

    Public Sub init_bmp()
    End Sub

    Public Overloads Sub init_pic_table()
    End Sub

    Public Sub init_pic_table2()
    End Sub

    Public Function create_table() As html.Table
        '行、列为图片中横线、竖线之间的带；没有表格线时整张图片为一行一列
        Dim t As New html.Table
        Dim rows As List(Of Integer) = table_lines(bmp.Height, bmp.Width, Function(i, j) bmp.GetPixel(j, i))
        Dim cols As List(Of Integer) = table_lines(bmp.Width, bmp.Height, Function(i, j) bmp.GetPixel(i, j))
        t.rowy = rows.Take(rows.Count - 1).ToArray
        t.rowh = rows.Skip(1).Select(Function(y, k) y - rows(k)).ToArray
        t.colx = cols.Take(cols.Count - 1).ToArray
        t.colw = cols.Skip(1).Select(Function(x, k) x - cols(k)).ToArray
        Return t
    End Function

    Function get_lines() As html.Table
    End Function

    Public Sub auto_cut()
    End Sub

    Function get_height() As Integer

    End Function

    Function getMaxColor()

    End Function

    ''' <summary>
    ''' The text read in the bitmap.
    ''' </summary>
    Public Function word_ocr(ByVal big_bitmap As Bitmap) As String
        Return OcrReader.Read(big_bitmap)
    End Function

    ''' <summary>
    ''' The starts of the table lines across one direction of the picture: a line is a run of
    ''' pixel rows (or columns) that are dark over at least half their length. Fewer than two lines
    ''' give the picture's two edges.
    ''' </summary>
    Private Function table_lines(ByVal count As Integer, ByVal length As Integer, ByVal pixel As Func(Of Integer, Integer, Color)) As List(Of Integer)
        Dim lines As New List(Of Integer)
        Dim in_line As Boolean = False
        For i As Integer = 0 To count - 1
            Dim dark As Integer = 0
            For j As Integer = 0 To length - 1
                If pixel(i, j).GetBrightness < 0.5 Then dark += 1
            Next
            If dark * 2 >= length And Not in_line Then lines.Add(i)
            in_line = dark * 2 >= length
        Next
        If lines.Count < 2 Then lines = New List(Of Integer) From {0, count}
        Return lines
    End Function
End Class
