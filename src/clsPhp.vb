''' <summary>
''' Exposes string-returning generator members and a colouring routine for a RichTextBox, beside
''' public fields for a DataTable and a database type name. Every function returns an empty string
''' whatever its arguments, and colorCode leaves the box unchanged, so no call order matters. No
''' member reads the fields.
''' </summary>
Public Class clsPhp
    ''' <summary>
    ''' Starts as Nothing until a caller assigns a table.
    ''' </summary>
    Public Results As DataTable
    Public databaseType As String

    Public Function createCheckExist() As String
        Return ""
    End Function

    Public Function getSeekby() As String
        Return ""
    End Function

    Public Function getOrderby() As String
        Return ""
    End Function

    ''' <summary>
    ''' The flag has no effect, so True and False both give an empty string.
    ''' </summary>
    Public Function createDefineVar(ByVal flag As Boolean) As String
        Return ""
    End Function

    Public Function varInit() As String
        Return ""
    End Function

    Public Function createRightArraw() As String
        Return ""
    End Function

    Public Function getValueFromTable() As String
        Return ""
    End Function

    Public Function createRequst() As String
        Return ""
    End Function

    Public Function CreateJS() As String
        Return ""
    End Function

    ''' <summary>
    ''' The result is an empty string whether modFlag is True or False.
    ''' </summary>
    Public Function createForm(ByVal modFlag As Boolean) As String
        Return ""
    End Function

    Public Function createSelect() As String
        Return ""
    End Function

    Public Function createInsert() As String
        Return ""
    End Function

    Public Function createUpdate() As String
        Return ""
    End Function

    Public Function createLanguage() As String
        Return ""
    End Function

    Public Function createAddCode() As String
        Return ""
    End Function

    Public Function createEditCode() As String
        Return ""
    End Function

    Public Function createAddEditCode() As String
        Return ""
    End Function

    Public Function createDel() As String
        Return ""
    End Function

    Public Function createDelOne() As String
        Return ""
    End Function

    ''' <summary>
    ''' Both file names are ignored, even when they are Nothing.
    ''' </summary>
    Public Function createDataListGL(ByVal phpfile As String, ByVal phpModifyFile As String) As String
        Return ""
    End Function

    Public Function createDataList() As String
        Return ""
    End Function

    Public Function createDataListNoPages() As String
        Return ""
    End Function
    ''' <summary>
    ''' Neither the text nor the formatting of code is changed.
    ''' </summary>
    Public Sub colorCode(ByVal code As RichTextBox)
    End Sub
End Class
