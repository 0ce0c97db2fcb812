Imports System.Data.SqlClient

''' <summary>
''' Keeps SQL Server connection settings in public fields that callers assign directly, and offers
''' query methods that each return a fixed value without opening a connection. Callers must check
''' every DataTable result for Nothing before reading rows.
''' </summary>
Public Class SqlServerDatabase
    Public dt As DataTable
    Public ip As String
    Public port As String
    Public username As String
    Public password As String
    Public database As String
    Public codetype As String
    Public mulLanguage As Boolean
    Public SqlCon As SqlConnection

    Public Function Query(ByVal ds1 As DataSet, ByVal sql As String, ByVal database As String, ByVal tableName As String) As DataTable
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns True for any sql, including Nothing or an empty string, so True does not confirm
    ''' that a statement ran.
    ''' </summary>
    Public Function ExecuteSql(ByVal sql As String) As Boolean
        Return True
    End Function

    Public Function GetDataTable(ByVal sql As String) As DataTable
        Return Nothing
    End Function

    Public Function GetDataTable(ByVal table As String, ByVal sql As String, ByVal currentIndex As Integer, ByVal pageSize As Integer) As DataTable
        Return Nothing
    End Function

    Public Sub getAllTablesFields(ByVal ds_tmp As DataSet)

    End Sub

    Public Sub createDataset(ByVal ds_tmp As DataSet)

    End Sub

End Class
