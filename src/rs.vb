''' <summary>
''' The selection shared by the data dialogs: database kind, the upper data slice, the imported
''' file and the data table, and the upload settings that dlg_files reads.
''' </summary>
Public Class rs
    Public Shared ReadOnly Instance As New rs

    Public db As String = ""
    Public up_data_div_name As String = ""
    Public up_data_div_id As String = ""
    Public imp_file As String = ""
    Public data_table As String = ""
    Public table_name As String = ""
    Public upd_path1 As String = ""
    Public user_id As String = ""
    Public month_root As String = ""
    ''' <summary>The open connection whose Execute runs a statement; none is opened in this program.</summary>
    Public conn As Object
End Class
