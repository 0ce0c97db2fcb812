Namespace html
''' <summary>
''' Public position, size, point and TableData fields; TableData starts as Nothing until a caller
''' assigns a list.
''' </summary>
Public Class Column
    Inherits Object
    Public width As Integer
    Public height As Integer
    Public x As Integer
    Public y As Integer
    Public p1 As Point
    Public p2 As Point
    Public p3 As Point
    Public p4 As Point
    Public TableData As ArrayList
    Public Sub init()
    End Sub

    Public Sub draw(ByVal g As Graphics)
    End Sub

End Class
End Namespace
