''' <summary>Messages to the user.</summary>
Public Module ms
    Public Sub err(ByVal message As String)
        MessageBox.Show(message, "错误", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
End Module
