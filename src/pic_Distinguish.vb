Imports ocr
Public Class pic_Distinguish


    ''' <summary>
    ''' Both fields are Bitmap, since one As clause types every name listed before it.
    ''' </summary>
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
        Dim reval As String = OcrReader.Read(big_bitmap)

        Return reval
    End Function
End Class
