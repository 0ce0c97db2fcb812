''' <summary>Statements on the Access database that the "access" connection string of the settings names.</summary>
Public Class OleDbHelper
    ''' <summary>
    ''' Both public methods build their command here on their own connection; a Nothing parameter
    ''' array leaves the command without parameters.
    ''' </summary>
    Private Shared Function command(ByVal conn As OleDbConnection, ByVal type As CommandType, ByVal sql As String, ByVal parameters() As OleDbParameter) As OleDbCommand
        Dim cmd As New OleDbCommand(sql, conn)
        cmd.CommandType = type
        If parameters IsNot Nothing Then cmd.Parameters.AddRange(parameters)
        Return cmd
    End Function

    ''' <summary>The number of rows the statement changed.</summary>
    Public Shared Function ExecuteNonQuery(ByVal type As CommandType, ByVal sql As String, ByVal parameters() As OleDbParameter) As Integer
        ' Each call opens its own connection from MDIParent1.str, and the Using block closes it
        ' once the count returns.
        Using conn As New OleDbConnection(MDIParent1.str)
            conn.Open()
            Return command(conn, type, sql, parameters).ExecuteNonQuery()
        End Using
    End Function

    Public Shared Function ExecuteDataTable(ByVal type As CommandType, ByVal sql As String, ByVal parameters() As OleDbParameter) As DataTable
        Dim dt As New DataTable
        Using conn As New OleDbConnection(MDIParent1.str)
            ' The connection is not opened here: the adapter opens it for Fill and closes it
            ' again.
            Dim adapter As New OleDbDataAdapter(command(conn, type, sql, parameters))
            adapter.Fill(dt)
        End Using
        Return dt
    End Function
End Class
