Imports System.Data

Public Module names
    Public ds_names As DataSet
    Public dt_name As DataTable

    Public type As String
    Public name As String
    Public value As String

    Public XmlFile As String
    ''' <summary>
    ''' This runs once, on first use of any member of the module; if it throws, the error is
    ''' swallowed and the fields stay Nothing.
    ''' </summary>
    Sub New()
        Try
            ' For example, a startup path of C:\tool gives C:\tool\xml\text\text.xml.
            XmlFile = Application.StartupPath & "\xml\text\text.xml"

            ds_names = New DataSet
        Catch ex As Exception

        End Try


    End Sub

    Public Sub fill_array()
    End Sub

    Public Sub save_array()

    End Sub


    Public Sub CreateFields(ByVal dt As DataTable)
     

    End Sub
    Public Sub add(ByVal type As String,ByVal name As String,ByVal value As String)
      
    End Sub


End Module
