''' <summary>
''' Declares the public class uc_data; this declaration adds no members of its own.
''' </summary>
Public Class uc_data

End Class
