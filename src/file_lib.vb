''' <summary>File helpers: text files by lines, and folders made when missing.</summary>
Public Module file_lib
    Public Function ReadAllLines(ByVal path As String) As String()
        Return IO.File.ReadAllLines(path)
    End Function

    Public Sub WriteAllLines(ByVal path As String, ByVal lines() As String)
        IO.File.WriteAllLines(path, lines)
    End Sub

    Public Sub check_is_exists(ByVal path As String)
        If Not IO.Directory.Exists(path) Then IO.Directory.CreateDirectory(path)
    End Sub
End Module
