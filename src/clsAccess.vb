' Groups public String, Boolean and DataTable fields with a query function and three methods, each
' taking a DataSet that the caller supplies.
Imports Microsoft.VisualBasic
Imports System.Data
Imports System.Data.OleDb
Imports System
Imports System.Web
Imports System.io
Imports System.Web.UI.WebControls

Public Class clsAccess
    Public dt As DataTable
    ''' <summary>
    ''' These public Strings hold Nothing until a caller assigns them, and mulLanguage starts as
    ''' False.
    ''' </summary>
    Public ip, port, username, password, database, codetype As String
    Public mulLanguage As Boolean

    Function Query(ByVal ds1 As DataSet, ByVal sql As String, ByVal database As String, ByVal tableName As String) As DataTable

    End Function

    Public Sub getAllTablesFields(ByVal ds_tmp As DataSet)

    End Sub

    Public Sub getAllViewsFields(ByVal ds_tmp As DataSet)

    End Sub

    Public Sub createDataset(ByVal ds_tmp As DataSet)

    End Sub
End Class
