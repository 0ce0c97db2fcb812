Imports System
''' <summary>
''' Settings panel for the slideshow; its controls are declared in the designer partial.
''' </summary>
Public Class bcastr3
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
    End Sub

End Class
