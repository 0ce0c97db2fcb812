Namespace html
''' <summary>
''' A table found in a picture: the top and height of each row and the left and width of each
''' column, in image pixels.
''' </summary>
Public Class Table
    Public rowy() As Integer
    Public rowh() As Integer
    Public colx() As Integer
    Public colw() As Integer
End Class
End Namespace
