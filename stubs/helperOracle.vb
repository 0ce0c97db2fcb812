' Stand-in for the Oracle query helper: no Oracle client or server can be had here. It answers
' every query with an empty table of the name asked for.
Public Module helperOracle
    Public Function GetDataTable(ByVal sql As String, ByVal tableName As String) As DataTable
        Return New DataTable(tableName)
    End Function
End Module
