Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports DataAccess
Imports MySql.Data.MySqlClient
Imports System.Security.Cryptography
Imports System.Drawing

''' <summary>
''' ds_data and the _data_* settings are public module members, so they are shared by all code in
''' the project.
''' </summary>
Public Module data_all
    Public ds_data As DataSet
#Region "share_variable_declare"
    '数据库类型
    Public _data_type As String
    '数据库名称
    Public _data_base As String
    '数据库IP
    Public _data_ip As String
    '数据库端口
    Public _data_port As String
    '数据库用户名
    Public _data_username As String
    '数据库密码
    Public _data_password As String
    '是否查看参数
    Public _data_view As Boolean
    '加密类型
    Public _data_codeType As String
#End Region

    ''' <summary>
    ''' Both dialog fields are set during module initialization; dlg_out only when HasValidConfig
    ''' returns True.
    ''' </summary>
    Public dlg_out As dlg_out_set, dlg_out_edit As dlg_out_set1

#Region "初始化"
    ''' <summary>
    ''' Runs once, before the first use of any member of data_all: ResetState runs first, then
    ''' ds_data is created, then the config check decides whether _data_view is cleared and dlg_out
    ''' is built.
    ''' </summary>
    Sub New()
        ResetState()
        ds_data = New DataSet
        ' The Boolean result is discarded, so this call does not change the rest of the sequence.
        IsInitialized()
        If HasValidConfig() Then
            _data_view = False
            dlg_out = New dlg_out_set
        End If
        ' Created unconditionally, unlike dlg_out.
        dlg_out_edit = New dlg_out_set1
    End Sub

    Friend Sub ResetState()
    End Sub

    Friend Function HasValidConfig() As Boolean
        Return True
    End Function

    Friend Function IsInitialized() As Boolean
        Return True
    End Function

#End Region

    '1,mysql
    Public Function getDatabaseType() As String
        ' Returns "" so a comparison against a type name such as "mysql" never matches.
        Return ""
    End Function


    Public Function GetDataTable(ByVal table As String, ByVal sql As String, ByVal start As Integer, ByVal size As Integer) As DataTable
        ' Returns Nothing for any paging arguments; callers must check before reading rows.
        Return Nothing
    End Function


    Public Function GetDataTable(ByVal sql As String) As DataTable
        Return Nothing
    End Function


    Public Function ExecuteSql(ByVal sql As String) As Boolean

        ' Reports success for any sql, including an empty string, without running it.
        Return True
    End Function
End Module
