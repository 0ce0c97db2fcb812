' Stand-in for System.Data.OleDb, which Mono does not implement, and for the Access database that
' can't be had. Declared in the framework's namespace, so the files' imports and calls stay as they
' are; each class does its work through the matching Npgsql object on the PostgreSQL database that
' the "access" connection string names (stubs/postgres.sh, stubs/access.sql). Only the members the
' program calls. The ? placeholders are bound by position, in the order of the parameters, as OleDb
' binds them.
Namespace Global.System.Data.OleDb
    Public Class OleDbConnection
        Implements IDisposable
        Friend ReadOnly connection As Npgsql.NpgsqlConnection

        Public Sub New(ByVal connectionString As String)
            connection = New Npgsql.NpgsqlConnection(connectionString)
        End Sub

        Public Sub Open()
            connection.Open()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            connection.Dispose()
        End Sub
    End Class

    ''' <summary>Bound by position, so the name is not kept.</summary>
    Public Class OleDbParameter
        Public ReadOnly Value As Object

        Public Sub New(ByVal name As String, ByVal value As Object)
            Me.Value = value
        End Sub
    End Class

    Public Class OleDbCommand
        Public CommandType As CommandType = CommandType.Text
        Public ReadOnly Parameters As New List(Of OleDbParameter)
        Private ReadOnly sql As String
        Private ReadOnly connection As OleDbConnection

        Public Sub New(ByVal sql As String, ByVal connection As OleDbConnection)
            Me.sql = sql
            Me.connection = connection
        End Sub

        ''' <summary>The Npgsql command: the n-th ? outside quotes becomes @pn, bound to the n-th parameter.</summary>
        Friend Function to_npgsql() As Npgsql.NpgsqlCommand
            Dim text As New Text.StringBuilder, quoted As Boolean, n As Integer
            Dim cmd As New Npgsql.NpgsqlCommand With {.Connection = connection.connection, .CommandType = CommandType}
            For Each c As Char In sql
                If c = "'"c Then quoted = Not quoted
                If c = "?"c And Not quoted Then
                    text.Append("@p" & n)
                    cmd.Parameters.AddWithValue("p" & n, If(Parameters(n).Value, DBNull.Value))
                    n += 1
                Else
                    text.Append(c)
                End If
            Next
            cmd.CommandText = text.ToString
            Return cmd
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return to_npgsql().ExecuteNonQuery()
        End Function
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly command As OleDbCommand

        Public Sub New(ByVal command As OleDbCommand)
            Me.command = command
        End Sub

        Public Sub New(ByVal sql As String, ByVal connection As OleDbConnection)
            Me.New(New OleDbCommand(sql, connection))
        End Sub

        ''' <summary>Opens and closes the connection itself when it is closed, as a data adapter does.</summary>
        Public Function Fill(ByVal table As DataTable) As Integer
            Return New Npgsql.NpgsqlDataAdapter(command.to_npgsql()).Fill(table)
        End Function
    End Class
End Namespace
