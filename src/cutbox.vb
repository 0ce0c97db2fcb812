''' <summary>The selected slice of the canvas: reads and marks its row of the slice table.</summary>
Public Class cutbox
    Private ReadOnly row As DataRow

    Public Sub New(ByVal row As DataRow)
        Me.row = row
    End Sub

    Public Function Read(ByVal field As String) As String
        Return row(field).ToString
    End Function

    Public ReadOnly Property column_rule_color As Color
        Get
            Return Color.FromArgb(row("column_rule_color"))
        End Get
    End Property

    Public Property is_Export As Integer
        Get
            Return row("is_Export")
        End Get
        Set(ByVal value As Integer)
            row("is_Export") = value
        End Set
    End Property
End Class
