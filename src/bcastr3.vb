Imports System
''' <summary>
''' Windows Forms user control; its constructor adds no setup beyond UserControl's.
''' </summary>
Public Class bcastr3
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
    End Sub

End Class
