Imports System.Data

Public Module names
    Public ds_names As DataSet
    Public dt_name As DataTable

    Public type As String
    Public name As String
    Public value As String

    Public XmlFile As String
    ''' <summary>
    ''' Runs once before the module is first used. It sets the xml path under the startup folder and
    ''' creates a new DataSet, and any exception is swallowed.
    ''' </summary>
    Sub New()
        Try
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
    ''' <summary>
    ''' The parameters shadow the module fields type, name and value, so inside this sub those names
    ''' mean the arguments.
    ''' </summary>
    Public Sub add(ByVal type As String,ByVal name As String,ByVal value As String)
      
    End Sub


End Module
