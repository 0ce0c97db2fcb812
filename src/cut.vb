Imports DotNet.Utilities
Imports System.Data.OracleClient
Imports System.Drawing
Imports System.Drawing.Imaging

''' <summary>
''' Members of a Module are implicitly Shared and callable without qualification anywhere in the
''' project, so every Public field below is one process-wide value that any caller can read or
''' overwrite.
''' </summary>
Public Module cut

    ''' <summary>
    ''' Has no initializer, so it starts as Nothing; VB's = operator treats Nothing as equal to "",
    ''' but calling a String method on it before assignment would throw.
    ''' </summary>
    Public css_body_create As String
    ''' <summary>
    ''' The value is decrypted from a numeric argument when the module is first accessed; all
    ''' initializers here run in declaration order inside the module's type initializer, so an
    ''' exception from any DecryptString call surfaces as a TypeInitializationException and leaves
    ''' every member of the module unusable.
    ''' </summary>
    Public out_format As String = Encryption.RijndaelDecryptor.DecryptString(8380)
    ''' <summary>
    ''' Starts as an explicit empty string rather than Nothing, so string instance methods can be
    ''' called on it safely before any assignment.
    ''' </summary>
    Public out_file_encode As String = ""
    Public background_image As String = ""
    Public background_repeat As String = ""
    ''' <summary>
    ''' Unlike the neighbouring fields initialized to "", this one and txt_fontcolor start as
    ''' Nothing until some caller assigns them.
    ''' </summary>
    Public background_position As String
    Public txt_fontcolor As String
    ''' <summary>
    ''' Decrypted in the same type initializer as out_format, right after it, so it depends on the
    ''' same decryptor being available at first access.
    ''' </summary>
    Public txt_bgcolor As String = Encryption.RijndaelDecryptor.DecryptString(8388)
    Public css_file As String = ""
    Public css_body As String = Encryption.RijndaelDecryptor.DecryptString(8392)
    Public css_name_model As String = Encryption.RijndaelDecryptor.DecryptString(8396)
    ''' <summary>
    ''' Starts False; this module never reads or writes it again, so any change comes only from
    ''' outside callers.
    ''' </summary>
    Public css_link_create As Boolean = False
    ''' <summary>
    ''' These link-style strings and css_links have no initializers and stay Nothing until assigned
    ''' externally.
    ''' </summary>
    Public css_link_normal As String
    Public css_link_visited As String
    Public css_link_hover As String
    Public css_link_active As String
    Public css_text_decoration As String
    Public css_links As String

    ''' <summary>
    ''' Returns an empty string without reading dt or a, so passing Nothing for either argument has
    ''' no effect on the result.
    ''' </summary>
    Function get_data_source_name(ByVal dt As DataTable, ByVal a As DataRow) As String
        Return ""
    End Function


    ''' <summary>
    ''' Like the other get_ functions here, the result is always "" and does not depend on the table
    ''' or row passed in.
    ''' </summary>
    Function get_up_form_id(ByVal dt As DataTable, ByVal a As DataRow) As String
        Return ""
    End Function

    Function get_up_data_source_name(ByVal dt As DataTable, ByVal a As DataRow) As String
        Return ""
    End Function
    Function get_up_data_top_num(ByVal dt As DataTable, ByVal a As DataRow) As String
        Return ""
    End Function
    Function get_up_width_and_height(ByVal dt As DataTable, ByVal a As DataRow) As String
        Return ""
    End Function

    Function get_up_data_table(ByVal dt As DataTable, ByVal a As DataRow) As String
        Return ""
    End Function
    ''' <summary>
    ''' Returns True unconditionally, so any caller branching on it always takes the True path
    ''' whatever the row holds.
    ''' </summary>
    Function check_buttom_is_have_data_top_num(ByVal dt As DataTable, ByVal a As DataRow) As Boolean
        Return True
    End Function

    Function check_buttom_is_have_swf_switch(ByVal dt As DataTable, ByVal a As DataRow) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Also constant True; the row and table are ignored.
    ''' </summary>
    Function check_up_have_more_cut(ByVal dt As DataTable, ByVal a As DataRow) As Boolean
        Return True
    End Function
    Function check_up_is_scroll(ByVal dt As DataTable, ByVal a As DataRow) As Boolean
        Return True
    End Function
    Function get_up_scroll_style(ByVal dt As DataTable, ByVal a As DataRow) As String
        Return ""
    End Function
    ''' <summary>
    ''' Returns "", so appending its result to generated markup adds nothing; div_name and
    ''' _space_level are not read.
    ''' </summary>
    Function create_is_data_list_code(ByVal dt As DataTable, ByVal div_name As String, ByVal _space_level As String, ByVal a As DataRow) As String
        Return ""
    End Function

    Function create_include_file_code(ByVal dt As DataTable, ByVal _space_level As String, ByVal a As DataRow) As String
        Return ""
    End Function

    Function create_video_code(ByVal dt As DataTable, ByVal _space_level As String, ByVal a As DataRow) As String
        Return ""
    End Function
    ''' <summary>
    ''' Constant True, independent of dt and a.
    ''' </summary>
    Function check_down_have_is_pages_content(ByVal dt As DataTable, ByVal a As DataRow) As Boolean
        Return True
    End Function


    ''' <summary>
    ''' Each create_*_code function from here on returns an empty string and reads none of its
    ''' parameters.
    ''' </summary>
    Function create_data_table_code(ByVal dt As DataTable, ByVal _space_level As String, ByVal a As DataRow) As String
        Return ""
    End Function

    Function create_is_scroll_code(ByVal dt As DataTable, ByVal div_name As String, ByVal _space_level As String, ByVal a As DataRow) As String
        Return ""
    End Function
    Function create_is_combox_code(ByVal dt As DataTable, ByVal div_name As String, ByVal _space_level As String, ByVal a As DataRow) As String
        Return ""
    End Function

    Function create_is_pages_num_code(ByVal dt As DataTable, ByVal div_name As String, ByVal _space_level As String, ByVal a As DataRow) As String
        Return ""
    End Function

    Function create_is_button_img_code(ByVal dt As DataTable, ByVal div_name As String, ByVal _space_level As String, ByVal a As DataRow) As String
        Return ""
    End Function
    Function create_is_textbox_code(ByVal dt As DataTable, ByVal div_name As String, ByVal _space_level As String, ByVal a As DataRow) As String
        Return ""
    End Function

    Function create_is_hidden_code(ByVal dt As DataTable, ByVal div_name As String, ByVal _space_level As String, ByVal a As DataRow) As String
        Return ""
    End Function

    Function create_is_password_code(ByVal dt As DataTable, ByVal div_name As String, ByVal _space_level As String, ByVal a As DataRow) As String
        Return ""
    End Function

    Function create_is_textarea_code(ByVal dt As DataTable, ByVal div_name As String, ByVal _space_level As String, ByVal a As DataRow) As String
        Return ""
    End Function

    ''' <summary>
    ''' Has no As clause, so its declared result type is Object; it returns Nothing, and callers
    ''' must allow for that before using the value, for example by treating it as empty when
    ''' concatenating with &amp;.
    ''' </summary>
    Function deal_data_format(ByVal table_name As String, ByVal name As String, ByVal a As DataRow, ByVal old_field As String)
        Return Nothing
    End Function
    Function create_is_data_banner(ByVal dt As DataTable, ByVal div_name As String, ByVal _space_level As String, ByVal a As DataRow) As String
        Return ""
    End Function
    Function create_is_data_banner_admin(ByVal dt As DataTable, ByVal div_name As String, ByVal _space_level As String, ByVal a As DataRow) As String
        Return ""
    End Function
    Function create_word_data_link_code(ByVal dt As DataTable, ByVal _space_level As String, ByVal a As DataRow) As String
        Return ""
    End Function


    Function create_text_code(ByVal dt As DataTable, ByVal _space_level As String, ByVal a As DataRow) As String
        Return ""
    End Function

    Function create_is_label_code(ByVal dt As DataTable, ByVal div_name As String, ByVal _space_level As String, ByVal a As DataRow) As String
        Return ""
    End Function

    Function create_is_checkbox_code(ByVal dt As DataTable, ByVal div_name As String, ByVal _space_level As String, ByVal a As DataRow) As String
        Return ""
    End Function

    Function create_is_radio_code(ByVal dt As DataTable, ByVal div_name As String, ByVal _space_level As String, ByVal a As DataRow) As String
        Return ""
    End Function


    ''' <summary>
    ''' Declared without a return type, so it yields an Object, which is Nothing here; none of the
    ''' three arguments is read.
    ''' </summary>
    Function create_js_action(ByVal dt As DataTable, ByVal div_name As String, ByVal a As DataRow)
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns Nothing as an Object as well; num_i and action are accepted but not used.
    ''' </summary>
    Function create_js_action_detail(ByVal dt As DataTable, ByVal div_name As String, ByVal a As DataRow, ByVal num_i As String, ByVal action As String)
        Return Nothing
    End Function
   
    Function create_data_bg_code(ByVal dt As DataTable, ByVal _space_level As String, ByVal div_name As String, ByVal a As DataRow) As String
        Return ""
    End Function
    Function create_data_img_code(ByVal dt As DataTable, ByVal _space_level As String, ByVal div_name As String, ByVal a As DataRow) As String
        Return ""
    End Function

    Function create_data_img_link_code(ByVal dt As DataTable, ByVal _space_level As String, ByVal div_name As String, ByVal a As DataRow) As String
        Return ""
    End Function

    Function create_img(ByVal dt As DataTable, ByVal _space_level As String, ByVal a As DataRow) As String
        Return ""
    End Function

    Function create_is_html_tab(ByVal dt As DataTable, ByVal div_name As String, ByVal _space_level As String, ByVal a As DataRow) As String
        Return ""
    End Function

    Function create_flash(ByVal dt As DataTable, ByVal _space_level As String, ByVal a As DataRow) As String
        Return ""
    End Function
    ''' <summary>
    ''' is_swf_files, w and h are not read; the result is always "".
    ''' </summary>
    Function create_flash_switch_static_code(ByVal dt As DataTable, ByVal _space_level As String, ByVal is_swf_files As String, ByVal w As String, ByVal h As String, ByVal a As DataRow) As String
        Return ""
    End Function

    Function create_flash_switch_code_focus(ByVal dt As DataTable, ByVal _space_level As String, ByVal a As DataRow) As String
        Return ""
    End Function

    Function create_flash_switch_code_Pixviewer(ByVal dt As DataTable, ByVal _space_level As String, ByVal a As DataRow) As String
        Return ""
    End Function

    Function create_flash_switch_code3(ByVal dt As DataTable, ByVal _space_level As String, ByVal a As DataRow) As String
        Return ""
    End Function
    ''' <summary>
    ''' The body is empty, so calling it has no side effects: nothing is written to file_path and
    ''' the row is not read.
    ''' </summary>
    Sub create_flash_switch_code4_xml(ByVal dt As DataTable, ByVal _space_level As String, ByVal a As DataRow, ByVal file_path As String)

    End Sub
    Function create_flash_switch_code4(ByVal dt As DataTable, ByVal _space_level As String, ByVal a As DataRow) As String
        Return ""
    End Function

  
    Function create_flash_switch_code(ByVal dt As DataTable, ByVal _space_level As String, ByVal a As DataRow) As String
        Return ""
    End Function

    ''' <summary>
    ''' Takes only strings and no table, yet still returns "" regardless of font_color, bgcolor or
    ''' title_show.
    ''' </summary>
    Function create_flash_switch_js_Bcastr3(ByVal _space_level As String, ByVal font_color As String, ByVal bgcolor As String, ByVal title_show As String) As String
        Return ""
    End Function
    Function create_is_menu_content_code(ByVal dt As DataTable, ByVal _space_level As String, ByVal div_name As String, ByVal a As DataRow) As String
        Return ""
    End Function
    Function create_is_menu_content_code_top(ByVal dt As DataTable, ByVal _space_level As String, ByVal div_name As String, ByVal a As DataRow) As String
        Return ""
    End Function
    Function create_is_menu_content_code_bottom(ByVal dt As DataTable, ByVal _space_level As String, ByVal div_name As String, ByVal a As DataRow) As String
        Return ""
    End Function

    ''' <summary>
    ''' The identifier contains non-ASCII characters, so callers must spell it exactly as declared.
    ''' </summary>
    Function create_Special_effects_组合框(ByVal dt As DataTable, ByVal _space_level As String, ByVal div_name As String, ByVal a As DataRow) As String
        Return ""
    End Function

    Function create_js_pre_load_pic(ByVal dt As DataTable, ByVal div_name As String) As String
        Return ""
    End Function

    ''' <summary>
    ''' Returns Nothing as an Object; dt and div_name are not read.
    ''' </summary>
    Function create_js_move(ByVal dt As DataTable, ByVal div_name As String)
        Return Nothing
    End Function

    Function create_control_init_value(ByVal dt As DataTable, ByVal div_name As String)
        Return Nothing
    End Function

    ''' <summary>
    ''' Empty Sub; calling it produces no output and changes no shared state.
    ''' </summary>
    Sub create_js(ByVal dt As DataTable, ByVal _space_level As String, ByVal div_name As String, ByVal a As DataRow)

    End Sub

    ''' <summary>
    ''' The body is empty, so bmp is left unchanged and old_x and old_y have no effect; callers
    ''' should not expect drawing onto the bitmap.
    ''' </summary>
    Sub autoDraw(ByVal Ctl_cut1 As CutControl, ByVal bmp As Bitmap, ByVal old_x As Integer, ByVal old_y As Integer)

    End Sub
    ''' <summary>
    ''' Also empty; the control, bitmap and offsets are not touched.
    ''' </summary>
    Sub autoDrawSubDiv(ByVal Ctl_cut1 As CutControl, ByVal bmp As Bitmap, ByVal old_x As Integer, ByVal old_y As Integer)

    End Sub

    ''' <summary>
    ''' Returns Nothing instead of a Bitmap and ignores bmp, so a caller that uses the result must
    ''' check for Nothing first or it will get a NullReferenceException.
    ''' </summary>
    Function SetBitMapToBlackAndWhite(ByVal bmp As Bitmap) As Bitmap
        Return Nothing
    End Function
 
    Function create_form_js_submit(ByVal dt As DataTable, ByVal _space_level As String, ByVal div_name As String, ByVal a As DataRow) As String
        Return ""
    End Function

    Function create_ajax_auto_refresh(ByVal dt As DataTable, ByVal _space_level As String, ByVal div_name As String, ByVal a As DataRow) As String
        Return ""
    End Function
    ''' <summary>
    ''' No As clause, so the result is an Object; it is always Nothing regardless of id.
    ''' </summary>
    Function get_name(ByVal id As String)
        Return Nothing
    End Function


    ''' <summary>
    ''' Same shape as get_name: Object result, always Nothing, id not read.
    ''' </summary>
    Function get_ctl_tip(ByVal id As String)
        Return Nothing
    End Function

End Module
