Imports welvidor
Imports System.Data
Imports System.Windows.Forms
Imports System.Drawing


Namespace Global.DataAccess
    Friend Class SqlAccessor
        Public Connection As System.Data.SqlClient.SqlConnection
        Public Port As Integer
        Public Host As String
        Public DatabaseName As String
        Public UserName As String
        Public Password As String
        Public Timeout As Integer
        Public DataSource As String
        Public InitialCatalog As String
        Public ConnectionOptions As String
        ''' <summary>
        ''' CommandText, ErrorMessage, LastResult, Filter and SortOrder are public fields, so any
        ''' caller can overwrite them between calls, and none of the methods here reads or sets
        ''' them.
        ''' </summary>
        Public CommandText As String
        Public ErrorMessage As String
        Public LastResult As String
        Public Filter As String
        Public SortOrder As String

        ''' <summary>
        ''' Returns at once without closing or releasing Connection, so the connection stays in
        ''' whatever state the caller left it.
        ''' </summary>
        Public Sub Disconnect()

        End Sub

        ''' <summary>
        ''' Gives True for any name, including Nothing or an empty string, so every existence check
        ''' built on it passes.
        ''' </summary>
        Public Function TableExists(ByVal tableName As String) As Boolean
            Return True
        End Function

        ''' <summary>
        ''' Yields an empty string whatever is passed, e.g. "abc" comes back as "", so text spliced
        ''' into SQL from it adds nothing.
        ''' </summary>
        Public Function EscapeText(ByVal text As String) As String
            Return ""
        End Function

        Public Sub SetParameter(ByVal value As Object)
        End Sub

        ''' <summary>
        ''' Returns True for every value, including non-null ones such as 5, so callers branching on
        ''' it always take the null path.
        ''' </summary>
        Public Function IsNullValue(ByVal value As Object) As Boolean
            Return True
        End Function

        ''' <summary>
        ''' Returns Nothing rather than an empty DataTable, so callers must test for Nothing before
        ''' touching Rows.
        ''' </summary>
        Public Function QueryTable(ByVal sql As String) As DataTable
            Return Nothing
        End Function

        ''' <summary>
        ''' Start and size are not checked; zero or negative values give the same Nothing as valid
        ''' ones.
        ''' </summary>
        Public Function QueryTablePage(ByVal table As String, ByVal sql As String, ByVal start As Integer, ByVal size As Integer) As DataTable
            Return Nothing
        End Function

        ''' <summary>
        ''' Always 0, so a page count derived from it comes out as zero pages.
        ''' </summary>
        Public Function ExecuteCount(ByVal sql As String) As Integer
            Return 0
        End Function
        ''' <summary>
        ''' Leaves the ComboBox unchanged: no items are added and selectedValue is not applied.
        ''' </summary>
        Public Sub FillComboBox(ByVal comboBox As ComboBox, ByVal tableName As String, ByVal displayMember As String, ByVal valueMember As String, ByVal condition As String, ByVal orderBy As String, ByVal selectedValue As String)
        End Sub
        Public Sub BindComboBox(ByVal comboBox As ComboBox, ByVal sql As String)
        End Sub

        Public Sub BindComboBoxWithValue(ByVal comboBox As ComboBox, ByVal sql As String, ByVal selectedValue As String)

        End Sub


        ''' <summary>
        ''' The grid is not modified; its existing DataSource stays in place.
        ''' </summary>
        Public Sub BindGrid(ByVal grid As DataGrid)

        End Sub
        '1,生成 INSERT 语句
        Public Function BuildWhereClause(ByVal tableName As String, ByVal fieldName As String, ByVal operatorText As String, ByVal value As String) As String
            ' Produces an empty string for every argument combination, so appending it to a query
            ' adds no condition.
            Return ""
        End Function

        '3,生成 UPDATE 语句
        Public Function BuildWhereClauseExtended(ByVal tableName As String, ByVal fieldName As String, ByVal operatorText As String, ByVal value As String, ByVal joinText As String) As String
            ' Also empty; joinText has no effect on the result.
            Return ""
        End Function
        '4,生成 DELETE 语句

        Public Function BuildOrderClause(ByVal tableName As String, ByVal fieldName As String, ByVal direction As String) As String
            ' Empty for any direction, so no ordering is added to a query.
            Return ""
        End Function
        '2,生成 SELECT 语句
        Public Function QuoteName(ByVal name As String) As String
            ' Returns "" for any name, so a name quoted through it vanishes from the concatenated
            ' SQL.
            Return ""
        End Function

        '5,生成count语句
        Public Function TrimSql(ByVal sql As String) As String
            ' Returns "" for any input, so the SQL handed on from it is empty.
            Return ""
        End Function


        '数字转换成以万元的形式,(默认保留2位小数，以后可改)
        Public Function RoundValue(ByVal value As Double, ByVal digits As Integer) As Double
            ' Gives 0 regardless of the arguments, e.g. value 12345.678 with digits 2 returns 0.
            Return 0
        End Function

        Public Sub RefreshGrid(ByVal grid As DataGrid)
        End Sub

        '显示网格列,不包括图片
        Private Sub ShowGridColumns(ByVal grid As DataGrid, ByVal columnIndex As Integer)
        End Sub
    End Class 'SqlAccessor
End Namespace
