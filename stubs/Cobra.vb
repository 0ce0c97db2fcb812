' Stand-in for Cobra.Research (outside helper library that can't be had here): the two members
' that the JavaScript snippet dialog calls.
Namespace Global.Cobra
    Public Class Research
        Public Shared Sub CopyStringToClipboard(ByVal text As String)
            Clipboard.SetText(text)
        End Sub

        ''' <summary>
        ''' The number that makes an action's function name its own: the sum of the character
        ''' codes of the action's text, so the same action always gets the same number.
        ''' </summary>
        Public Shared Function ChinaLoveYSHZS(ByVal text As String) As Integer
            Dim n As Integer = 0
            For Each c As Char In text
                n += AscW(c)
            Next
            Return n
        End Function
    End Class
End Namespace
