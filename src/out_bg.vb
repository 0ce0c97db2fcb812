Public Class out_bg
    ''' <summary>
    ''' filename and pic are independent; nothing here loads pic from filename.
    ''' </summary>
    Public filename As String
    Public pic As Image

End Class
