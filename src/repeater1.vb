''' <summary>
''' Shares one RepeaterTable, created empty when the module is first used and seen by every caller;
''' go_next returns True whatever arguments it gets.
''' </summary>
Public Module repeater1

    Public RepeaterTable As New DataTable

    Public Sub init_dt_rp()

    End Sub

    Public Sub go_pre(ByVal cata As String)

    End Sub

    Public Function go_next(ByVal Ctl_cut1 As CutControl, ByVal cata As String) As Boolean

        Return True
    End Function


    Public Sub put_operation(ByVal cata As String, ByVal id As String, ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, ByVal h As Integer)

    End Sub

End Module
