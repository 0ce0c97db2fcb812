Public Class line
    Public x1 As Integer
    Public y1 As Integer
    Public x2 As Integer
    Public y2 As Integer
    ''' <summary>
    ''' len is set on its own; nothing here keeps it equal to the distance between the end points.
    ''' </summary>
    Public len As Integer '长度

    '方向
    Public direct As String

    Public color As String
End Class
