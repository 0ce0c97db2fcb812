''' <summary>Settings, conversions of database values, the SQL log and the code-table cache.</summary>
Public Module sys_lib
    ''' <summary>The title before a screen's name.</summary>
    Public ProjectName As String = GetConfig("ProjectName")
    ''' <summary>The folder whose name the code table searches first; none at the start.</summary>
    Public CurFolderName As String = ""
    ''' <summary>The cached code list, all entries of sys_catal.</summary>
    Public ParamCATAL As DataTable

    Public Function GetConfig(ByVal key As String) As String
        Return System.Configuration.ConfigurationManager.AppSettings(key)
    End Function

    ''' <summary>A database value as text; a null value gives "".</summary>
    Public Function cast(ByVal value As Object) As String
        If value Is Nothing OrElse IsDBNull(value) Then Return ""
        Return value.ToString
    End Function

    ''' <summary>A database value as trimmed text; a null value gives "".</summary>
    Public Function tstr(ByVal value As Object) As String
        Return cast(value).Trim
    End Function

    ''' <summary>Appends the SQL or note, with the time, to sql.log in the program's folder.</summary>
    Public Sub wsql(ByVal text As String)
        IO.File.AppendAllText(IO.Path.Combine(Application.StartupPath, "sql.log"), Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & text & vbCrLf)
    End Sub

    ''' <summary>Gives the grid the table style (and no other) for the tables of the database.</summary>
    Public Sub InitDataGridView(ByVal grid As DataGrid, ByVal style As DataGridTableStyle, ByVal database_name As String)
        grid.TableStyles.Clear()
        style.MappingName = database_name
        grid.TableStyles.Add(style)
    End Sub

    Public Sub Reload_ParamCATAL()
        ParamCATAL = cls_db.Get_DataTable("select * from " & GetConfig("DatabaseName") & ".dbo.sys_catal order by table_name, row_num")
    End Sub

    ''' <summary>The rights on entry n: the setting "Purview" &amp; n, six 0/1 flags separated by commas.</summary>
    Public Function GetPurview(ByVal n As Integer) As Purview
        Dim flags() As String = (GetConfig("Purview" & n) & ",,,,,").Split(","c)
        Return New Purview With {.Enabled = flags(0) = "1", .Modified = flags(1) = "1", .Deleted = flags(2) = "1", .Print = flags(3) = "1", .Output = flags(4) = "1", .Query = flags(5) = "1"}
    End Function
End Module

Public Class Purview
    Public Enabled, Modified, Deleted, Print, Output, Query As Boolean
End Class
