Imports System.IO
Imports System.Data
Imports ICSharpCode.TextEditor
Imports System.Drawing

Public Class AspCodeGenerator
    Public dt As DataTable
    Public databaseType As String
    Public goUrl As Boolean
    Public path As String
    ''' <summary>
    ''' The trailing As String applies to all four names on this line, so each template field is a
    ''' String that holds Nothing until a caller assigns it.
    ''' </summary>
    Public template_admin_list, template_list, template_view, template_add As String
    ''' <summary>
    ''' As a Boolean field, this starts as False unless a caller sets it before calling the
    ''' generator methods.
    ''' </summary>
    Public template_type As Boolean

#Region "asp.net webform排序及查找"

    Public Function getSeekby() As String
    End Function

    Public Function getOrderby() As String
    End Function

#End Region

    Public Function CreateJS() As String

    End Function

#Region "生成表单"

    Public Function createForm(ByVal modFlag As Boolean) As String
    End Function


#End Region

#Region "删除"

    Private Function createFindByID() As String
    End Function

    Private Function createFindByIDs() As String
    End Function

    Public Function createDel() As String
    End Function

#End Region

#Region "增加"

#Region "判断是否存在"

    Public Function createCheckExist() As String

    End Function

#End Region

    Public Function createInsert() As String

    End Function

#End Region

#Region "修改"


    Public Function createUpdate() As String

    End Function

#End Region

#Region "生成添加、编辑代码"
    Public Function createAddCode() As String

    End Function
    Public Function createEditCode() As String
    End Function
    ''' <summary>
    ''' 生成添加编辑代码
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function createAddEditCode() As String
    End Function
#End Region


#Region "集合方法"

#Region "生成DataGrid的列"
    Public Function createDatagridNoPages() As String
    End Function

    Public Function createDatagrid(ByVal file As String) As String
    End Function
#End Region


#Region "生成数据列表"

    Public Function createDataList(ByVal aspfile As String, ByVal aspModifyFile As String) As String


    End Function

#End Region

#End Region

#Region "生成浏览数据代码"
    Public Function createViewRecord() As String
    End Function
#End Region

#Region "生成常用代码"
    Public Function createOftenUseCode() As String
    End Function

#End Region
    ''' <summary>
    ''' ByVal copies only the reference, so the DataSet passed in and any DataSet this method
    ''' returns can be the same object the caller holds.
    ''' </summary>
    Public Function dsInit(ByVal ds As DataSet) As DataSet

    End Function
    '美化代码的方法(行距为12)
    Public Sub colorCode(ByVal code As System.Windows.Forms.RichTextBox)

    End Sub
End Class
