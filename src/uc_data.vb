''' <summary>
''' Controls are declared Public in the designer part, so callers read choices directly.
''' </summary>
Public Class uc_data

End Class
