''' <summary>
''' The look whose save folder the settings panels write to: save &amp; LooKs under the program's folder.
''' </summary>
Public Module DivCssTool3
    Public LooKs As String = ""
End Module
