''' <summary>
''' Holds a segment's two endpoints, its length, a direction text and a color text.
''' </summary>
Public Class line
    Public x1 As Integer
    Public y1 As Integer
    Public x2 As Integer
    Public y2 As Integer
    Public len As Integer '长度

    '方向
    Public direct As String

    Public color As String
End Class
