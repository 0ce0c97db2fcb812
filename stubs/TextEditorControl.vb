' Stand-in for ICSharpCode.TextEditor.TextEditorControl (outside code that can't be had here): a
' multi-line text box with the members that the layouts set.
Namespace Global.ICSharpCode.TextEditor
    Public Class TextEditorControl
        Inherits System.Windows.Forms.TextBox

        Public Sub New()
            Me.Multiline = True
            Me.ScrollBars = System.Windows.Forms.ScrollBars.Both
            Me.AcceptsTab = True
        End Sub

        Public Property IsReadOnly As Boolean
            Get
                Return Me.ReadOnly
            End Get
            Set(ByVal value As Boolean)
                Me.ReadOnly = value
            End Set
        End Property

        ' Display options of the real editor; a text box has no margins or markers to show.
        Public Property IsIconBarVisible As Boolean
        Public Property ShowEOLMarkers As Boolean
        Public Property ShowSpaces As Boolean
        Public Property ShowTabs As Boolean
        Public Property ShowVRuler As Boolean
    End Class
End Namespace
