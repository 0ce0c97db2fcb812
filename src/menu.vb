Imports DevExpress.XtraTreeList
Imports System.Data
Imports DiyTable

Public Class menu
 
    Public values As String '用于操作的临时变量
    ''' <summary>
    ''' These are private scratch strings that cannot be reached from outside the class.
    ''' </summary>
    Private menu_temp1 As String
    Private menu_temp2 As String

    '-- 所有的栏目属性
    Public is_menu As String '是否为栏目
    Public is_menu_Direction As String '是横行或坚向
    ''' <summary>
    ''' Widths, heights, sizes and flags are all stored as String, so any numeric use needs parsing
    ''' first.
    ''' </summary>
    Public is_menu_width As String '宽度 
    Public is_menu_height As String 'tr的高度
    Public is_menu_bg_color As String 'tr的背景色
    Public is_menu_bg As String 'tr的背景

    Public is_menu_html_content As String '内容是html的起始位置
    Public is_menu_content As String
    Public is_menu_color As String
    Public is_menu_font_size As String
    Public is_menu_font_bold As String
    Public is_menu_text_align As String
    Public is_menu_border_color As String
    Public is_menu_border_width As String
    Public is_menu_space_bg As String '是否有左右块
    Public is_menu_space_bg_height As String

    Public is_menu_over_color As String
    Public is_menu_over_bg As String
 
    ''' <summary>
    ''' Does nothing when called, so every field keeps its prior value.
    ''' </summary>
    Public Sub init()
    End Sub
    ''' <summary>
    ''' Returns Nothing whatever level, row and name are passed, so callers must handle a Nothing
    ''' result.
    ''' </summary>
    Public Function get_menu_content(ByVal _space_level As String, ByVal a as DataRow,ByVal div_menu_name as string) As Object
        Return Nothing
    End Function
End Class
