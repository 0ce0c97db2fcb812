' Stand-in for Encryption.RijndaelDecryptor, which decodes strings that the program hides from a
' reader. It decodes nothing here and gives no plain text in their place: it returns "".
Namespace Global.Encryption
    Public Class RijndaelDecryptor
        Public Shared Function DecryptString(ByVal id As Integer) As String
            Return ""
        End Function
    End Class
End Namespace
