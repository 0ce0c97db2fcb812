''' <summary>
''' Declares pic_mem as a class with no members of its own.
''' </summary>
Public Class pic_mem
End Class
