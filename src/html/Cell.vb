Namespace html
''' <summary>
''' Plain data holder whose public fields callers read and write directly; the class sets no field
''' itself, so numeric fields start at zero and Text at Nothing.
''' </summary>
Public Class Cell
    Inherits System.Object

    Public width As Integer
    Public height As Integer
    Public x As Integer
    Public y As Integer
    Public Corner1 As Point
    Public Corner2 As Point
    Public Corner3 As Point
    Public Corner4 As Point
    Public Text As String
    Public HorizontalSpan As Integer
    Public VerticalSpan As Integer

    Public Sub init()
    End Sub

    Public Sub draw(ByVal g As Graphics)
    End Sub

End Class
End Namespace
