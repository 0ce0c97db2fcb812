' Stand-in for CSUST.Data.MultiColumnComboBoxEx (outside code that can't be had here): a plain
' ComboBox with the members that the layouts set.
Namespace Global.CSUST.Data
    Public Class MultiColumnComboBoxEx
        Inherits System.Windows.Forms.ComboBox

        ' Column widths as "50;80": the plain list shows the display column only.
        Public Property ColWidth As String
        Public Property DisplayColumn As Integer
        Public Property ValueColumn As String

        Public Property Style As System.Windows.Forms.ComboBoxStyle
            Get
                Return Me.DropDownStyle
            End Get
            Set(ByVal value As System.Windows.Forms.ComboBoxStyle)
                Me.DropDownStyle = value
            End Set
        End Property
    End Class
End Namespace
