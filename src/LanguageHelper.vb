Imports System.ComponentModel
Imports System.Windows.Forms

''' <summary>
''' Has only Shared members and keeps no instance state.
''' </summary>
Public Class LanguageHelper

    ''' <summary>
    ''' Returns True for any language name and form, without reading either argument.
    ''' </summary>
    Public Shared Function SetLanguage(ByVal languageName As String, ByVal frm As Form) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' There are three overloads split by parameter type. Because ToolStrip derives from Control,
    ''' the argument's declared type decides which overload is called.
    ''' </summary>
    Private Shared Sub ApplyResources(ByVal ctl As Control, ByVal resources As ComponentResourceManager)
    End Sub

    Private Shared Sub ApplyResources(ByVal strip As ToolStrip, ByVal resources As ComponentResourceManager)
    End Sub

    Private Shared Sub ApplyResources(ByVal item As ToolStripItem, ByVal resources As ComponentResourceManager)
    End Sub

End Class
