''' <summary>Queries the MySQL database that the "mysql" connection string of the settings names.</summary>
Public Module helperMySQL
    Public Function GetDataTable(ByVal sql As String, ByVal tableName As String) As DataTable
        Dim result As New DataTable(tableName)
        Using conn As New MySqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("mysql").ConnectionString)
            Using adapter As New MySqlDataAdapter(sql, conn)
                adapter.Fill(result)
            End Using
        End Using
        Return result
    End Function
End Module
