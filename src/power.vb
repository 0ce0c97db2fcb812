Imports System.Data.SqlClient
Imports JalriNixHtml
Imports welvidor.html
Imports System.Security.Permissions
Imports System.Drawing.Imaging
Imports System.IO
Imports System.IO.Directory
Imports System.Data.OleDb

''' <summary>
''' Keeps the editor's shared state in module-level fields and works on one in-memory design: a
''' table of rectangular slices cut from a single image. new_design builds the slice table and a
''' one-row settings table once, puts both in the shared DataSet, and empties them on later calls.
''' add, select_cut and fillTree then append rows, hit-test a point against them and mirror their
''' parent links into a TreeView. save_design writes that DataSet to the XML file at
''' design_file_name and records the path in the recent-files menu, while open_design1 resets
''' through new_design, reads the XML back, reloads the image named in the settings row and rebuilds
''' the tree. out_pic crops one slice row's rectangle from the image into a PNG, and picEdit hands a
''' file to the external editor named in the application settings. These routines share dt, ds,
''' dt_system_set, pic_file and design_file_name instead of taking them as arguments, so new_design
''' has to have run before rows are added, selected or saved.
''' </summary>
Public Module power
    Public property_ok As Boolean = False
    Structure PicSize
        Dim direct As String
        Dim id As String
    End Structure
    Public repeat_level As Integer = -1

    Public is_create_static As Boolean = False
    Public is_create_data_banner_admin As Boolean = False
    Public all_path_is_absolute As String = ""
    Public _names_array As New ArrayList
    Public site_path As String = ""
    Public init_ok As Boolean = False
    Public is_select_color As Boolean = False
    Public is_picture_refresh As Boolean = False
    ''' <summary>
    ''' Path given straight to DataSet.WriteXml by save_design. new_design sets it to an empty
    ''' string and open_design1 sets it to the opened path, so it must hold a real path again before
    ''' save_design runs, or WriteXml throws.
    ''' </summary>
    Public design_file_name As String
    Public iniPath As String = ""
    Public copyright As String = ""
    Public copyright1 As String = ""
    Public sub_copyright As String = ""
    Public copyright_type As String = ""
    Public out_css_in As String
    Public update_url As String = ""
    ''' <summary>
    ''' Read once when the module is first used. A missing key leaves it Nothing, and then the
    ''' Process.Start call made through picEdit fails and RunPicEdit returns False instead of
    ''' throwing.
    ''' </summary>
    Public pic_edit_soft As String = System.Configuration.ConfigurationManager.AppSettings("pic_edit_soft")
    Public NL As String = Environment.NewLine
    Public show_news As String
    Public open_new As String
    Public operation_flag As String = ""
    Public div_static_content As String = ""
    Public div_static_code As String = ""
    Public div_content As String = ""
    Public css As String = ""
    Public code_cs As String = ""
    Public js As String = ""
    Public js_file As String = ""
    Public flag_select As String = ""
    Public flag_select_all As Boolean = False
    Public flag_select_id As String
    Public flag_select_index As String
    Public select_shift As Boolean = False
    Public _property_select_tab_index As Integer = 0

    ''' <summary>
    ''' Holds dt and dt_system_set after the first new_design call; save_design and open_design1
    ''' write and read both tables through it as one XML document.
    ''' </summary>
    Public ds As New DataSet
    ''' <summary>
    ''' Slice table named "div" with one row per rectangle. x, y, w and h are in pixels of the
    ''' design image, and upid gives the parent row's id, with 0 for the top level. Its columns
    ''' exist only after new_design runs, and add relies on their order.
    ''' </summary>
    Public dt As New DataTable
    Public dt_tmp_use As New DataTable
    Public dt_help_line As New DataTable
    ''' <summary>
    ''' Settings table with a single pic_file column; row 0 carries the design image path in and out
    ''' of the XML file.
    ''' </summary>
    Public dt_system_set As New DataTable
    Public dt_div_css As New DataTable


    Public sql As String = ""
    Public _err As String = ""
    Public div_name As String = ""
    Public _color_cut As String
    Public _color_ul As String
    Public _color_li As String
    Public _color_help_line As String
    Public _color_area_select As String
    Public _color_cut_selected As String
    Public _color_cut_normal As String
    Public old_width As Integer
    Public old_height As Integer
    ''' <summary>
    ''' Shared image picker; init_ofd_img sets its filter, so that call has to come before the
    ''' dialog is shown for the filter to apply.
    ''' </summary>
    Public ofd_img_select As New OpenFileDialog
    ''' <summary>
    ''' Recent-files menu. save_design and open_design1 each call WriteRecentFiles and then add with
    ''' the same path, once the file has been written or read.
    ''' </summary>
    Public rc As New recent_file_menu
    Public rc1 As New history_file_menu
    Public rc2 As New history_file_menu
    Public fb As New FolderBrowserDialog
    
    Public _dlg_files As New dlg_files
    Public _dlg_data_tj As New dlg_data_tj
    Public _dlg_data_table As New dlg_table
    Public _dlg_create_cut As New dlg_create_cut
    Public _dlg_create_cut_h As New welvidor.dlg_create_cut
    Public _dlg_set_subject As New dlg_set_subject


    Public level1 As Boolean = True
    Public level2 As Boolean = True
    Public level3 As Boolean = True
    Public level4 As Boolean = True
    Public level5 As Boolean = True
    Public level6 As Boolean = True
    Public level7 As Boolean = True
    Public level8 As Boolean = True
    Public level9 As Boolean = True
    Public ps As New PicSize
    Public old_x As Integer
    Public old_y As Integer
    ''' <summary>
    ''' Design image path. open_design1 copies it from row 0 of dt_system_set. save_design writes
    ''' the table and not this field, so the value that reaches the file is the one held in that
    ''' row.
    ''' </summary>
    Public pic_file As String
    Public newImage As Image
    Public old_percent As Integer
    Public percent As Decimal = 1

    Public node_select_status As Boolean = False
    Public is_create_edit_code As Boolean = False
    Private _dlg_out_set As New dlg_out_set
    Private _dlg_out_set1 As New dlg_out_set1
    Public _dlg_out_all As New dlg_out_all
    Public _is_out_all As Boolean = False

     'API声明
    Private Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    ''' <summary>
    ''' Win32 ANSI call that writes a key value into a section of an INI file, creating the file or
    ''' section if needed.
    ''' </summary>
    Private Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
    Private Declare Function GetTempPath Lib "kernel32" Alias "GetTempPathA" (ByVal nBufferLength As Long, ByVal lpBuffer As String) As Long
    ''' <summary>
    ''' WinINet check of whether a connection to the given URL can be made; the
    ''' FLAG_ICC_FORCE_CONNECTION flag below makes it actually attempt the connection.
    ''' </summary>
    Public Declare Function InternetCheckConnection Lib "wininet.dll" Alias "InternetCheckConnectionA" (ByVal lpszUrl As String, ByVal dwFlags As Long, ByVal dwReserved As Long) As Long
    Public Const FLAG_ICC_FORCE_CONNECTION As Integer = &H1

    Public Sub AutoSizeTable(ByVal datagrid As DataGrid)

    End Sub

    Private Sub ResizeDataGridColumns(ByVal datagrid As DataGrid, ByVal width As Integer)
    End Sub

    Public Sub init_con(ByVal filename As String)
       
    End Sub

    Public Function GetDataTable(ByVal con As OleDbConnection, ByVal sql As String) As DataTable
        Return Nothing
    End Function

    Public Function GetDataTableFromDataTable(ByVal old_dt As DataTable, ByVal condition As String, ByVal orderby As String) As DataTable
        Return Nothing
    End Function

    Public Function GetDataTableFromDataTable(ByVal top_num As Integer, ByVal old_dt As DataTable, ByVal condition As String, ByVal orderby As String) As DataTable
        Return Nothing
    End Function

    Public Function ExecuteSql(ByVal conn As OleDbConnection, ByVal sql As String) As Boolean
        Return True

    End Function

    Public Function filterHtml(ByVal tmpstr As String) As String
        
        Return ""
    End Function

    Public Sub WriteErr(ByVal ex As Exception, ByVal sql As String)
    End Sub

    Public Function subStr(ByVal str As String, ByVal len As Integer) As String


        Return ""
    End Function

    Public Function IsDateTime(ByVal strValue As String) As Boolean

        Return True
    End Function

    Public Function count_field_len(ByVal w As Integer, ByVal h As Integer, ByVal bold As Object, ByVal font_size As String) As Integer

        Return 0
    End Function

    Sub init_dt_start_num()

        
   End Sub

    Sub check_dt_start_num()


    End Sub

    ''' <summary>
    ''' Picks the new id as one more than the largest id already in dt, starting from 1. Gaps below
    ''' the largest id are not filled: an empty table gives 1, and ids 1, 2 and 5 give 6 even though
    ''' 3 and 4 are free. Returns the id as text, the same form fillTree stores in node tags.
    ''' </summary>
    Public Function add(ByVal Ctl_cut1 As CutControl, ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, ByVal h As Integer, ByVal is_tab_item As String, ByVal is_html_tab_item_father As String, ByVal is_html_tab_item_caption As String) As String
        '新切片：下一个编号，名称 div+编号，放在顶层
        Dim id As Integer = 1
        ' Running maximum: each row offers its id plus one and id keeps the larger value, so the
        ' order of the rows does not affect the result.
        For Each r As DataRow In dt.Rows
            id = Math.Max(id, r("id") + 1)
        Next
        ' Values follow the column order built in new_design. div_new_width and div_new_height
        ' start equal to w and h, lock starts False, and the column, link, rule colour, export and
        ' text fields get their starting values. Calling this before new_design has created the
        ' columns makes Rows.Add throw, because more values are given than the table has columns.
        dt.Rows.Add(id, 0, "div" & id, x, y, w, h, False, w, h, "1", "", "0", "", Color.Black.ToArgb, 0, "")
        Return id.ToString
    End Function

    Public Function add(ByVal Ctl_cut1 As CutControl, ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, ByVal h As Integer, ByVal is_tab_item As String, ByVal is_html_tab_item_father As String, ByVal is_html_tab_item_caption As String, ByVal fields() As String, ByVal values() As String) As String


        Return ""
    End Function
    Sub init_old_position()

    End Sub

    Public Sub area_select(ByVal p1 As Point, ByVal p2 As Point, ByVal cut As CutControl)

    End Sub

    Public Function refresh_div(ByVal pic As Image, ByVal dt As DataTable, ByVal flag As Boolean, ByVal div_name As String, ByVal lbl As Label, ByVal pb As ProgressBar) As String

        Return ""
    End Function

    Public Function create_css(ByVal pic As Image, ByVal tmp_dt As DataTable, ByVal lbl As Label, ByVal pb As ProgressBar) As String

        Return ""
    End Function

    Public Function get_count(ByVal old_dt As DataTable, ByVal tj As String) As Object

       Return Nothing
    End Function


    Public Function top_div_data_top_num_not_is_zero(ByVal dt As DataTable, ByVal upid As String) As Boolean
        

        Return True
    End Function

    Public Function check_direct(ByVal dt As DataTable, ByVal a As DataRow) As String

        Return ""
    End Function

    Public Function check_sub_direct(ByVal dt As DataTable, ByVal a As DataRow) As String

        Return ""
    End Function

    Public Function get_up_is_width_100(ByVal dt As DataTable, ByVal a As DataRow) As Boolean

        Return True
    End Function
    Public Function get_margin_left(ByVal dt As DataTable, ByVal dr As DataRow, ByVal upid As String, ByVal direct As String) As String

        Return ""
    End Function
    Public Function get_margin(ByVal dt As DataTable, ByVal dr As DataRow, ByVal upid As String, ByVal direct As String) As String

        Return ""
    End Function

    Public Function getSubject(ByVal dt As DataTable, ByVal returnField As String, ByVal tj As String) As String

        Return ""
    End Function

    Public Sub refresh_structure()

    End Sub
    Public Sub update_dt_by_id_deal(ByVal dt As DataTable, ByVal id As String, ByVal upid As String, ByVal level As String, ByVal rootid As String)

        
    End Sub
    Public Sub update_dt_by_id_deal(ByVal dt As DataTable, ByVal id As String)

    End Sub

    Public Sub update_dt(ByVal dt As DataTable, ByVal id As String, ByVal field As String, ByVal field_value As String)

       
    End Sub

    ''' <summary>
    ''' Builds the tree depth first. For the given upid it selects the child rows sorted by id, adds
    ''' a node for each and recurses with that row's id, so a call with "0" on a root node
    ''' reproduces the whole hierarchy. upid is pasted into the filter text, so it must be a number:
    ''' an empty string makes the expression invalid and Select throws. A row whose upid chain loops
    ''' back to itself would make the recursion never end.
    ''' </summary>
    Public Sub fillTree(ByVal dt As DataTable, ByVal node As TreeNode, ByVal upid As String, ByVal lbl As Label)
        For Each r As DataRow In dt.Select("upid = " & upid, "id")
            ' Locked rows get the " (锁定)" suffix on their label. lock must hold a Boolean, as rows
            ' from add do, for the If test to convert it.
            Dim n As TreeNode = node.Nodes.Add(r("name") & If(r("lock"), " (锁定)", ""))
            ' The tag keeps the row id as a string, so a node can be matched back to its row
            ' without parsing the label text.
            n.Tag = r("id").ToString
            fillTree(dt, n, r("id").ToString, lbl)
        Next
    End Sub
    Public Sub tree_node_select(ByVal tv As TreeView, ByVal node As TreeNode)

       
    End Sub
    Public Function fill_div(ByVal dt As DataTable, ByVal old_space_level As String, ByVal level As Integer, ByVal upid As String, ByVal sub_direct As String, ByVal div_name As String, ByVal lbl As Label, ByVal pb As ProgressBar) As String


        Return ""
    End Function

    Public Sub update_cut_position(ByVal i As Integer)

       
    End Sub
    Public Sub update_cute_size(ByVal Ctl_cut1 As CutControl, ByVal x As Integer, ByVal y As Integer)

     
    End Sub

    Public Function GetEncoderInfo(ByVal mimeType As String) As ImageCodecInfo

        Return Nothing
    End Function

    Public Sub deal_png(ByVal filename As String, ByVal new_filename As String)


    End Sub

    Public Sub del_tree_node(ByVal TreeView1 As TreeView, ByVal nodes As TreeNodeCollection, ByVal id As String)

        
    End Sub

    Sub del_tab_item(ByVal father As String)


    End Sub

    Public Sub DeleteTreeDiv(ByVal TreeView1 As TreeView)


    End Sub
 
    Public Function ExecuteCmd(ByVal infile As String, ByVal outfile As String)


        Return Nothing
    End Function
    ''' <summary>
    ''' Copies one slice out of the design image at full size. A new bitmap the size of the row's w
    ''' and h receives the source rectangle at x and y with the same width and height, so nothing is
    ''' scaled. For a row with x 10, y 20, w 100 and h 50, the result is 100 by 50 pixels holding
    ''' image columns 10 to 109 and rows 20 to 69. Any part of the rectangle lying outside the image
    ''' stays transparent in the new 32-bit bitmap.
    ''' </summary>
    Public Function out_pic(ByVal dr As DataRow, ByVal pic As Image, ByVal file_path As String, ByVal filename As String)
        ' Path.Combine uses filename alone when it is an absolute path; this combined path is also
        ' the value returned.
        Dim file As String = Path.Combine(file_path, filename)
        ' A w or h of 0 makes the Bitmap constructor throw, so a slice with no area cannot be
        ' exported.
        Using part As New Bitmap(CInt(dr("w")), CInt(dr("h")))
            Using g As Graphics = Graphics.FromImage(part)
                ' GraphicsUnit.Pixel makes both rectangles count in pixels, so the image's own
                ' resolution setting does not change the copied area.
                g.DrawImage(pic, New Rectangle(0, 0, part.Width, part.Height), New Rectangle(dr("x"), dr("y"), dr("w"), dr("h")), GraphicsUnit.Pixel)
            End Using
            ' Saved after the Graphics has been disposed, so all drawing is complete. The format
            ' is always PNG whatever extension filename has, and an existing file at that path is
            ' replaced.
            part.Save(file, ImageFormat.Png)
        End Using
        Return file
    End Function

    Public Function out_pics(ByVal dt As DataTable, ByVal pic As Image, ByVal file_path As String, ByVal tmp As String, ByVal lbl As Label, ByVal pb As ProgressBar)


        Return Nothing
    End Function

    Public Function out_div(ByVal dt As DataTable, ByVal pic As Image, ByVal filename As String, ByVal lbl As Label, ByVal fb As FolderBrowserDialog, ByVal pb As ProgressBar) As Boolean

       
        Return True
    End Function

    Public Function create_all_inner_page(ByVal dt As DataTable, ByVal pic As Image, ByVal dlg As dlg_out_set, ByVal tmp As String, ByVal lbl As Label, ByVal pb As ProgressBar)

        Return Nothing
    End Function

    Public Function out_div1(ByVal dt As DataTable, ByVal pic As Image, ByVal dlg As dlg_out_set, ByVal file_path As String, ByVal tmp As String, ByVal lbl As Label, ByVal num As Integer, ByVal pb As ProgressBar) As Boolean

        
        Return True
    End Function

    Public Function out_div2(ByVal dt As DataTable, ByVal pic As Image, ByVal file_name As String, ByVal dlg As dlg_out_set1, ByVal out_file_name As String, ByVal out_file_name1 As String, ByVal file_path As String, ByVal code_path As String, ByVal copy_path As String, ByVal tmp As String, ByVal lbl As Label, ByVal pb As ProgressBar) As Boolean

        
        Return True
    End Function

    Public Sub out_swf(ByVal file_path As String)


    End Sub

    Public Sub out_js(ByVal file_path As String)


    End Sub
    Public Function isInSelectArea(ByVal Ctl_cut1 As CutControl, ByVal p1 As Point) As Boolean

       
        Return True
    End Function


    Public Function check_is_in_div(ByVal cut As CutControl, ByVal m As Point) As Boolean

       
        Return True
    End Function

    ''' <summary>
    ''' Scans from the last row back to the first, so where slices overlap, the one added later
    ''' wins. m must be in the same image pixel coordinates as the rows' x and y. Rectangle.Contains
    ''' includes the left and top edges but not the right and bottom ones: a slice with x 0 and w
    ''' 100 contains a point at x 99 but not one at x 100.
    ''' </summary>
    Public Function select_cut(ByVal cut As CutControl, ByVal m As Point, ByVal is_dlg As Boolean) As String
        '最上面（最后添加）的包含该点的切片
        For i As Integer = dt.Rows.Count - 1 To 0 Step -1
            Dim r As DataRow = dt.Rows(i)
            If New Rectangle(r("x"), r("y"), r("w"), r("h")).Contains(m) Then Return r("id").ToString
        Next
        ' An empty string means no slice lies under the point.
        Return ""
    End Function
    Public Sub select_down(ByVal id As String)

       
    End Sub

    Public Function is_more_cut() As Boolean

        
        Return True
    End Function
    Public Sub setCombox(ByVal cbx As ComboBox, ByVal value As String)

        
    End Sub

    Public Sub setCombox(ByVal cbx As ComboBox, ByVal ValueMember As String, ByVal value As String)

      
    End Sub

    Public Function get_string_char_num(ByVal instr As String, ByVal flag As Char) As Integer


        Return 0
    End Function

#Region "代码编辑器"
    Public Sub SeekColorRow(ByVal str1 As String, ByVal color As System.Drawing.Color, ByVal code As RichTextBox)

    End Sub


    Public Sub SeekColorWord(ByVal str1 As String, ByVal color As System.Drawing.Color, ByVal code As RichTextBox)

       
    End Sub
    Public Sub SeekColorIt(ByVal str1 As String, ByVal str2 As String, ByVal color As System.Drawing.Color, ByVal code As RichTextBox)

       
    End Sub
    Public Sub colorCode(ByVal code As RichTextBox)

      

    End Sub

#End Region

#Region "下载"


    Public Function GetINI(ByVal Section As String, ByVal AppName As String, ByVal lpDefault As String, ByVal FileName As String) As String


        Return ""
    End Function

    
    Public Function WriteINI(ByVal Section As String, ByVal AppName As String, ByVal lpDefault As String, ByVal FileName As String) As Long

       
        Return 0
    End Function

    Public Sub GetPowerINI()

      
    End Sub

    Public Sub DownFile(ByVal URL As String, ByVal Filename As String, ByVal Prog As ProgressBar)


    End Sub

    
    Public Sub DownFile(ByVal URL As String, ByVal Filename As String)


    End Sub


#End Region

    Public Function ToHexColor(ByVal color As System.Drawing.Color) As String

        Return ""
    End Function

    Public Function ReadTextFile(ByVal path As String)


        Return Nothing
    End Function
 

    Public Sub CreateTextFile(ByVal out_file_name As String)

       
    End Sub

    Public Function writeText(ByVal path As String, ByVal opi As Integer, ByVal msg As String)

      
        Return Nothing
    End Function

    Public Sub check_data_systemset(ByVal conn As OleDbConnection)


    End Sub

    Public Sub check_new_data_field(ByVal tmp_dt As DataTable, ByVal field As String, ByVal field_type As String, ByVal DefaultValue As String)

      
    End Sub

    Public Function check_data_field(ByVal conn As OleDbConnection, ByVal tmp_dt As DataTable, ByVal table As String, ByVal field As String, ByVal field_type As String) As Boolean


        Return True
    End Function

    Public Sub update_data_field(ByVal conn As OleDbConnection, ByVal table As String, ByVal field As String, ByVal field_type As String)


    End Sub

    Public Sub check_data_structure(ByVal database As String)

       
    End Sub

    Public Sub check_new_data_structure()

   
    End Sub

    Public Sub save_dt1()


    End Sub

    Public Sub save_dt2(ByVal fn As String)


    End Sub

    Public Function convert_color(ByVal color) As System.Drawing.Color

        Return Nothing
    End Function

    Public Sub get_system_set(ByVal file_name As ToolStripTextBox, ByVal file_ext As ToolStripComboBox, ByVal Ctl_cut1 As CutControl, ByVal SaveFileDialog1 As SaveFileDialog, ByVal SaveFileDialog2 As SaveFileDialog, ByVal FolderBrowserDialog1 As FolderBrowserDialog, ByVal rtb_div As RichTextBox, ByVal rtb_css As RichTextBox)


    End Sub

    ''' <summary>
    ''' Resets the design to empty while keeping the table schema. On the first call it also creates
    ''' that schema and registers both tables in ds.
    ''' </summary>
    Public Sub new_design(ByVal Ctl_cut1 As CutControl, ByVal TreeView1 As TreeView)
        '切片表与系统设置表（效果图）组成设计文件的数据集
        If dt.Columns.Count = 0 Then
            ' The schema is built only while dt has no columns, so later calls skip it. Adding the
            ' columns again would fail on their duplicate names, and adding dt to ds a second time
            ' would throw because it already belongs to a DataSet.
            dt.TableName = "div"
            ' names and types are paired by index, so both arrays must keep the same length and
            ' order; add passes its row values in this same order.
            Dim names() As String = {"id", "upid", "name", "x", "y", "w", "h", "lock", "div_new_width", "div_new_height", "columCount", "columnMode", "columRule", "link", "column_rule_color", "is_Export", "text"}
            Dim types() As Type = {GetType(Integer), GetType(Integer), GetType(String), GetType(Integer), GetType(Integer), GetType(Integer), GetType(Integer), GetType(Boolean), GetType(Integer), GetType(Integer), _
                                   GetType(String), GetType(String), GetType(String), GetType(String), GetType(Integer), GetType(Integer), GetType(String)}
            For i As Integer = 0 To names.Length - 1
                dt.Columns.Add(names(i), types(i))
            Next
            dt_system_set.TableName = "system_set"
            ' Added without a type, so pic_file is a String column.
            dt_system_set.Columns.Add("pic_file")
            ds.Tables.Add(dt)
            ds.Tables.Add(dt_system_set)
        End If
        ' Clear removes rows only; the columns and the tables' place in ds stay.
        dt.Clear()
        dt_system_set.Clear()
        ' One blank row, so that row 0 always exists after a reset; open_design1 clears it again
        ' before loading.
        dt_system_set.Rows.Add("")
        pic_file = ""
        design_file_name = ""
        ' Both image references are dropped, so the canvas shows nothing until a new image is
        ' loaded.
        Ctl_cut1.pic_image = Nothing
        Ctl_cut1.PictureBox1.Image = Nothing
        TreeView1.Nodes.Clear()
    End Sub

    ''' <summary>
    ''' The file holds both tables and is written together with its schema. The form title and the
    ''' recent-files menu change only after WriteXml returns, so a failed write leaves them as they
    ''' were.
    ''' </summary>
    Public Sub save_design(ByVal frm As Form)
        '切片表和效果图路径写入设计文件，并记入最近打开
        ds.WriteXml(design_file_name, XmlWriteMode.WriteSchema)
        frm.Text = Path.GetFileName(design_file_name)
        rc.WriteRecentFiles(design_file_name)
        rc.add(design_file_name)
    End Sub

    Public Sub autoSave()

       
    End Sub

    ''' <summary>
    ''' Replaces the current design with the one in fn. It resets, reads the file, reloads the
    ''' image, rebuilds the tree, and then updates the title and the recent-files menu.
    ''' </summary>
    Public Sub open_design1(ByVal fn As String, ByVal frm As Form, ByVal tv As TreeView, ByVal Ctl_cut1 As CutControl, ByVal lbl_tip As Label, ByVal SaveFileDialog1 As SaveFileDialog, ByVal SaveFileDialog2 As SaveFileDialog, ByVal FolderBrowserDialog1 As FolderBrowserDialog, ByVal textbox1 As RichTextBox, ByVal rtb_css As RichTextBox, ByVal file_name As ToolStripTextBox, ByVal file_ext As ToolStripComboBox)
        new_design(Ctl_cut1, tv)
        ' new_design leaves a blank row in the settings table, and ReadXml adds rows to whatever
        ' is there. Without this clear, row 0 would stay blank and the image path stored in the
        ' file would be missed.
        dt_system_set.Clear()
        ' IgnoreSchema reads the data into the schema new_design built. Elements for tables or
        ' columns outside that schema are dropped, and the schema that save_design wrote into the
        ' file is not used.
        ds.ReadXml(fn, XmlReadMode.IgnoreSchema)
        design_file_name = fn
        ' A file with no system_set row leaves the table empty, and this lookup then throws.
        pic_file = dt_system_set.Rows(0)("pic_file").ToString
        If pic_file <> "" Then
            ' Image.FromFile keeps the image file locked until the image is disposed, and it
            ' throws if the path no longer exists.
            Ctl_cut1.pic_image = Image.FromFile(pic_file)
            Ctl_cut1.PictureBox1.Image = Ctl_cut1.pic_image
        End If
        ' Top-level slices have upid 0, so starting from "0" under a new root node shows every
        ' slice reachable from the top.
        fillTree(dt, tv.Nodes.Add("切片"), "0", lbl_tip)
        tv.ExpandAll()
        file_name.Text = fn
        frm.Text = Path.GetFileName(fn)
        rc.WriteRecentFiles(fn)
        rc.add(fn)
    End Sub
    ''' <summary>
    ''' Only a confirmed choice in the dialog loads anything; cancelling leaves the current design
    ''' and every shared field unchanged.
    ''' </summary>
    Public Sub open_design(ByVal frm As Form, ByVal tv As TreeView, ByVal Ctl_cut1 As CutControl, ByVal lbl_tip As Label, ByVal SaveFileDialog1 As SaveFileDialog, ByVal SaveFileDialog2 As SaveFileDialog, ByVal FolderBrowserDialog1 As FolderBrowserDialog, ByVal textbox1 As RichTextBox, ByVal rtb_css As RichTextBox, ByVal file_name As ToolStripTextBox, ByVal file_ext As ToolStripComboBox)
        Dim ofd As New OpenFileDialog
        ofd.Filter = "设计文件|*.xml|所有文件|*.*"
        If ofd.ShowDialog() = DialogResult.OK Then
            open_design1(ofd.FileName, frm, tv, Ctl_cut1, lbl_tip, SaveFileDialog1, SaveFileDialog2, FolderBrowserDialog1, textbox1, rtb_css, file_name, file_ext)
        End If
    End Sub
    Public Sub new_design(ByVal Ctl_cut1 As CutControl, ByVal TreeView1 As TreeView, ByVal frm As Form)

       
    End Sub
 
#Region "============层============"
    Public Sub add_node(ByVal node As TreeNode, ByVal upid As String, ByVal id As String)
       
    End Sub

    Public Function PastDiv(ByVal Ctl_cut1 As CutControl) As Boolean
        
        Return True
    End Function

    Public Function PastDiv(ByVal is_html_tab_item_caption As String, ByVal is_html_tab_item_father As String) As Boolean


        Return True
    End Function

    Sub copyDiv()


    End Sub

    Public Sub cutDiv()


    End Sub

    Public Function seek_up_layer_data_table(ByVal upid As String) As String

        Return ""
    End Function

#End Region

    Public Function CheckNetWork() As String

        Return ""
    End Function

    Public Function CheckInetConnection(ByVal sUrlOfInterest As String) As Boolean

        

        Return True
    End Function

    Public Function IsValidEmail(ByVal email As String) As Boolean
        

        Return True
    End Function

    Public Function InsertStr2Textbox(ByVal InsertString As String, ByVal curtextbox As TextBox) As Integer

        Return 0
    End Function

    Public Sub ChangeColor(ByVal filename As String)


    End Sub

#Region "图片编辑"

    ''' <summary>
    ''' Quotes the file name so a path containing spaces reaches the external editor as a single
    ''' argument. The True or False from RunPicEdit is not used here, so a failed start shows
    ''' nothing to the user.
    ''' </summary>
    Public Sub picEdit(ByVal filename As String)
        RunPicEdit(New ProcessStartInfo(pic_edit_soft, """" & filename & """"))
    End Sub

    ''' <summary>
    ''' Starts the program without waiting for it to finish. Any exception from Process.Start, such
    ''' as a missing program file or an empty program path, is caught and reported as False.
    ''' </summary>
    Public Function RunPicEdit(ByVal psi As System.Diagnostics.ProcessStartInfo) As Boolean
        Try
            Process.Start(psi)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

#End Region


#Region "生成层"
  
    Public Sub refresh_tree(ByVal dt As DataTable, ByVal lb As Label, ByVal tv As TreeView, ByVal pb As ProgressBar)


    End Sub

    Public Function create_div_css(ByVal pic As Image, ByVal dt As DataTable, ByVal lb As Label, ByVal pb As ProgressBar, ByVal tv As TreeView) As String


        Return ""
    End Function

 
    Public Function out_pic(ByVal dt As DataTable, ByVal Ctl_cut1 As CutControl, ByVal div_name As String, ByVal is_edit As Boolean) As Boolean


        Return True
    End Function
#End Region


    Public Sub run(ByVal file_name As ToolStripTextBox, ByVal Uc_property1 As uc_property, ByVal TextBox1 As RichTextBox, ByVal TreeView1 As TreeView, ByVal Ctl_cut1 As CutControl)


    End Sub
    Public Sub key_deal(ByVal form As Form, ByVal Ctl_cut1 As CutControl, ByVal TreeView1 As TreeView, ByVal e As KeyEventArgs, ByVal file_name As ToolStripTextBox, ByVal Uc_property1 As uc_property, ByVal TextBox1 As RichTextBox)


    End Sub
    Public Sub tree_node_selected(ByVal TreeView1 As TreeView, ByVal Ctl_cut1 As CutControl)


    End Sub

    Public Function de_str(ByVal oldstr As String) As String


        Return ""
    End Function
    Public Sub createDir(ByVal path As String)

       
    End Sub

#Region "保存属性"

    Public Sub save_property_item(ByVal op_field As String, ByVal field As String, ByVal o As ICSharpCode.TextEditor.TextEditorControl)

        
    End Sub
    Public Sub save_property_item(ByVal op_field As String, ByVal field As String, ByVal o As RichTextBox)
        
    End Sub
    Public Sub save_property_item(ByVal op_field As String, ByVal field As String, ByVal o As uc_select_color)
        
    End Sub
    Public Sub save_property_item(ByVal op_field As String, ByVal field As String, ByVal o As uc_img_select)


    End Sub
 
    Public Sub save_property_item(ByVal op_field As String, ByVal field As String, ByVal o As ListBox)

        

    End Sub

    Public Sub save_property_item(ByVal op_field As String, ByVal field As String, ByVal o As TextBox)
       
    End Sub
    Public Sub save_property_item(ByVal op_field As String, ByVal field As String, ByVal o As System.Windows.Forms.CheckBox, ByVal isBoolean As Boolean)

       
    End Sub
    Public Sub save_property_item(ByVal op_field As String, ByVal field As String, ByVal o As RadioButton)

       
    End Sub
    Public Sub save_property_item(ByVal op_field As String, ByVal field As String, ByVal bool_value As Boolean)
       
    End Sub
    Public Sub save_property_item(ByVal op_field As String, ByVal field As String, ByVal o As NumericUpDown)

       
    End Sub
  
    Public Sub save_property_item(ByVal op_field As String, ByVal field As String, ByVal o As ComboBox)

        

    End Sub

#End Region

   
#Region "解压缩文件"

    Public Sub un_rar()
       
    End Sub

    Public Sub Unpacked(ByVal r As RARNET.Decompressor.RAREntry)

       
    End Sub
    Public Sub InProgress(ByVal fTotalFileSize As Long, ByVal fUnpacked As Long, ByRef Disposition As RARNET.Decompressor.RarDisposition)

        
    End Sub


#End Region

    ''' <summary>
    ''' Each filter entry is a description and a pattern list separated by |, with ; between
    ''' patterns. The second entry lets any file be chosen.
    ''' </summary>
    Public Sub init_ofd_img()
        ofd_img_select.Filter = "图片文件|*.jpg;*.jpeg;*.gif;*.png;*.bmp|所有文件|*.*"
    End Sub
#Region "init file menu"
  
  
    Private Function is_exists_design_file() As Boolean

        Return True
    End Function

    Private Function init_file_history() As Boolean


        Return True
    End Function
#End Region
 
    Public Function get_table_from_str() As welvidor.html.Table


        Return Nothing
    End Function

End Module
