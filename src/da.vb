''' <summary>Statements and queries on the code-table database (see cls_db).</summary>
Public Module da
    Public Sub doSQL(ByVal sql As String)
        cls_db.ExecSQL(sql)
    End Sub

    Public Function returnDataTable(ByVal sql As String, ByVal tableName As String) As DataTable
        Dim dt As DataTable = cls_db.Get_DataTable(sql)
        dt.TableName = tableName
        Return dt
    End Function
End Module
