''' <summary>String helpers.</summary>
Public Module str_lib
    Public ReadOnly rn As String = vbCrLf
    ''' <summary>The file of recent designs.</summary>
    Public Const w3m_txt As String = "w3m.txt"

    <Extension()> _
    Public Function isempty(ByVal s As String) As Boolean
        Return String.IsNullOrEmpty(s)
    End Function

    ''' <summary>The text after the last sep, e.g. "a.b.png" and "." give "png".</summary>
    Public Function strRight(ByVal s As String, ByVal sep As String) As String
        Return s.Substring(s.LastIndexOf(sep) + sep.Length)
    End Function

    ''' <summary>The Tags of the items, in order.</summary>
    Public Function makearraylist(ByVal items As ToolStripItemCollection) As ArrayList
        Dim list As New ArrayList
        For Each item As ToolStripItem In items
            list.Add(item.Tag)
        Next
        Return list
    End Function
End Module
