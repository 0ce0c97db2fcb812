''' <summary>
''' Module-level state, shared by all callers without instances, holds a DataTable, an Integer index
''' starting at zero, and an ArrayList.
''' </summary>
Public Module out_bgs
    '生成背景图片模板

    Public dt_tj As New DataTable
    Public now_dt_tj_index As Integer = 0
    Public out_img_array As New ArrayList

    Public Sub init_dt_tj()
    End Sub

    Public Sub run_tj()
    End Sub

    Public Sub create_out_img()
    End Sub

    Public Sub out_bg_img(ByVal file_path As String, ByVal filename As String)
    End Sub

End Module
