Imports Oracle.DataAccess.Client
Imports Oracle.DataAccess.Types

''' <summary>
''' Keeps Oracle connection settings in public fields; Query and GetDataTable both return Nothing
''' whatever sql they receive.
''' </summary>
Public Class clsOracle
    Public dt As DataTable
    Public ip As String
    Public port As String
    Public username As String
    Public password As String
    Public database As String
    Public codetype As String
    Public mulLanguage As Boolean

    Public Function Query(ByVal ds1 As DataSet, ByVal sql As String, ByVal database As String, ByVal tableName As String) As DataTable
        Return Nothing
    End Function

    Public Function GetDataTable(ByVal sql As String) As DataTable
        Return Nothing
    End Function

    Public Sub getAllTablesFields(ByVal ds_tmp As DataSet)

    End Sub

    ''' <summary>
    ''' Adds nothing to ds_tmp, which stays as the caller passed it.
    ''' </summary>
    Public Sub createDataset(ByVal ds_tmp As DataSet)

    End Sub

End Class
