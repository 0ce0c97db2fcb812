''' <summary>
''' The code-table database: the provider and connection string of the "sqlserver" connection in
''' the settings. Values given to ExecSQL are the statement's parameters @p0, @p1, ...
''' </summary>
Public Module cls_db
    Friend Function open_connection() As DbConnection
        Dim setting As System.Configuration.ConnectionStringSettings = System.Configuration.ConfigurationManager.ConnectionStrings("sqlserver")
        Dim conn As DbConnection = DbProviderFactories.GetFactory(setting.ProviderName).CreateConnection()
        conn.ConnectionString = setting.ConnectionString
        conn.Open()
        Return conn
    End Function

    Private Function command(ByVal conn As DbConnection, ByVal sql As String, ByVal values() As Object) As DbCommand
        Dim cmd As DbCommand = conn.CreateCommand()
        cmd.CommandText = sql
        For i As Integer = 0 To values.Length - 1
            Dim p As DbParameter = cmd.CreateParameter()
            p.ParameterName = "p" & i
            p.Value = values(i)
            cmd.Parameters.Add(p)
        Next
        Return cmd
    End Function

    Public Function Get_DataTable(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Dim dt As New DataTable
        Using conn As DbConnection = open_connection(), reader As DbDataReader = command(conn, sql, values).ExecuteReader()
            dt.Load(reader)
        End Using
        Return dt
    End Function

    ''' <summary>Runs the statement and gives the first value of its result (Nothing when none).</summary>
    Public Function ExecSQL(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using conn As DbConnection = open_connection()
            Return command(conn, sql, values).ExecuteScalar()
        End Using
    End Function

    Public Function Get_int(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Return CInt(ExecSQL(sql, values))
    End Function
End Module
