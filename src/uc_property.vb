Partial Public Class uc_property
    ''' <summary>
    ''' An auto-implemented flag that stays False until it is set; no logic here reads it.
    ''' </summary>
    Public Property is_open_synchronous_preview As Boolean
End Class
