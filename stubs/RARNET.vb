' Stand-in for RARNET.Decompressor (outside RAR library that can't be had here): the two types
' that power's unpacking handlers take. Nothing unpacks RAR files here.
Namespace Global.RARNET.Decompressor
    Public Class RAREntry
    End Class
    Public Enum RarDisposition
        [Continue]
        Cancel
    End Enum
End Namespace
