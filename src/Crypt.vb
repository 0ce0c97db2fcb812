''' <summary>
''' Encrypt and Decrypt both take a text and a key, and each returns an empty string.
''' </summary>
Public Class Crypt


    Public Function Encrypt(ByVal PlainStr As String , ByVal key as string) As String
        Return ""
    End Function

    Function Decrypt(ByVal PlainStr As String,ByVal key as string) As String
        Return ""
    End Function

End Class
