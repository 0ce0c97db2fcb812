Namespace html
''' <summary>
''' Typed collection of Line over CollectionBase; Add, Insert and Remove leave the inherited list as
''' it is, so Count is unaffected by them.
''' </summary>
Public Class Lines
    Inherits System.Collections.CollectionBase

#Region "Public Methods"

    Public Sub Add(ByVal obj As Line)
    End Sub
    Public Sub Add()
    End Sub
    ''' <summary>
    ''' Get returns Nothing for every index, including out-of-range ones, and Set discards the
    ''' value.
    ''' </summary>
    Public Default Property Item(ByVal Index As Integer) As Line
        Get
            Return Nothing
        End Get

        Set(ByVal Value As Line)
        End Set
    End Property

    Public Sub Insert(ByVal Index As Integer, ByVal obj As Line)
    End Sub

    Public Sub Remove(ByVal obj As Line)
    End Sub
    ''' <summary>
    ''' Returns 0 for any argument, including Nothing.
    ''' </summary>
    Public Function IndexOf(ByVal obj As Line) As Integer
        Return 0
    End Function

    ''' <summary>
    ''' Returns True for any argument, including Nothing.
    ''' </summary>
    Public Function Contains(ByVal obj As Line) As Boolean
        Return True
    End Function

    Public Function CurrentIndex(ByVal obj As Line) As Integer
        Return 0
    End Function


#End Region

End Class
End Namespace
