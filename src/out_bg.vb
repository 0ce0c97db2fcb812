''' <summary>
''' Pairs a file name with an Image held in memory.
''' </summary>
Public Class out_bg
    Public filename As String
    Public pic As Image

End Class
