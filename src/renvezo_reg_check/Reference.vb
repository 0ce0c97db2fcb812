' Defines the types that carry data to and from a SOAP web service. MySoapHeader carries a user
' name and password in a SOAP header and keeps any extra XML attributes it does not recognise.
' Each CompletedEventArgs class wraps the results array from one asynchronous call. The
' constructor passes the error, cancel flag and caller state to AsyncCompletedEventArgs. Result
' then checks for an error or cancellation before converting element 0 of the results array to the
' call's return type.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace renvezo_reg_check
    
    ''' <summary>
    ''' XmlType and XmlRoot put the header element and its type in the service namespace, so the
    ''' name and namespace must match what the server expects. IsNullable false means no xsi:nil
    ''' marker is written for a missing root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://tempuri.org/", IsNullable:=false)>  _
    Public Class MySoapHeader
        Inherits System.Web.Services.Protocols.SoapHeader
        
        ''' <summary>
        ''' Backing store for UserName. It is sent exactly as assigned, with no trimming or checks.
        ''' </summary>
        Private userNameField As String
        
        Private passWordField As String
        
        ''' <summary>
        ''' Stays Nothing until the serializer finds attributes on an incoming header that match no
        ''' other member.
        ''' </summary>
        Private anyAttrField() As System.Xml.XmlAttribute
        
        ''' <summary>
        ''' XmlSerializer writes public read/write properties as child elements. A Nothing value is
        ''' left out of the header rather than sent empty.
        ''' </summary>
        Public Property UserName() As String
            Get
                Return Me.userNameField
            End Get
            Set
                Me.userNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored and returned unchanged, so whatever the caller assigns goes into the header as
        ''' plain text.
        ''' </summary>
        Public Property PassWord() As String
            Get
                Return Me.passWordField
            End Get
            Set
                Me.passWordField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAnyAttribute gathers every unmatched attribute into this array on read and writes
        ''' them back on write, so they survive a round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlAnyAttributeAttribute()>  _
        Public Property AnyAttr() As System.Xml.XmlAttribute()
            Get
                Return Me.anyAttrField
            End Get
            Set
                Me.anyAttrField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class check_is_can_loginCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw return values of the call. Only index 0 is ever read, so a Nothing or
        ''' empty array fails only when Result is read.
        ''' </summary>
        Private resultsField() As Object
        
        ''' <summary>
        ''' Friend limits construction to this assembly. The same array reference is kept, not
        ''' copied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.resultsField = results
        End Sub
        
        ''' <summary>
        ''' The error check must run before the cast, so a failed call surfaces its real exception
        ''' instead of a cast or index error.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws InvalidOperationException if Cancelled is set, or a
                ' TargetInvocationException wrapping Error if an error was recorded.
                Me.RaiseExceptionIfNecessary
                ' CType from Object to Boolean turns Nothing into False. For example, a results
                ' array of {Nothing} yields False, not an exception.
                Return CType(Me.resultsField(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class check_other_is_loginCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private resultsField() As Object
        
        ''' <summary>
        ''' Same pattern as the other argument classes: the base class keeps the error, cancel flag
        ''' and state, and this class keeps only the results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.resultsField = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' Reading Result on a failed or cancelled call always throws here, so handlers
                ' should check Error or Cancelled first.
                Me.RaiseExceptionIfNecessary
                ' A boxed True comes back as True. A boxed String such as "True" is also converted
                ' by Visual Basic rules rather than rejected.
                Return CType(Me.resultsField(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class downUseInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private resultsField() As Object
        
        ''' <summary>
        ''' The results array is taken as given. Its length is not checked.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.resultsField = results
        End Sub
        
        ''' <summary>
        ''' Unlike the Boolean results, this one is a 64-bit integer.
        ''' </summary>
        Public ReadOnly Property Result() As Long
            Get
                Me.RaiseExceptionIfNecessary
                ' CType to Long converts other boxed numbers using Visual Basic rounding, so a
                ' boxed Double 2.5 becomes 2. Nothing becomes 0.
                Return CType(Me.resultsField(0),Long)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class checkUserLoginCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private resultsField() As Object
        
        ''' <summary>
        ''' Wraps the completion of the string-returning login check.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.resultsField = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' CType to String leaves Nothing as Nothing, so callers must allow for a null
                ' Result even on success.
                Return CType(Me.resultsField(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class checkUserLogin1CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private resultsField() As Object
        
        ''' <summary>
        ''' Built the same way as the one above, but for a separate operation with its own
        ''' completion event.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.resultsField = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as a String. A boxed non-string value is converted by Visual
                ' Basic rules, not cast strictly.
                Return CType(Me.resultsField(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class checkUserRegCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private resultsField() As Object
        
        ''' <summary>
        ''' The userState passed here is the caller's token, used to tell apart overlapping calls of
        ''' this operation.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.resultsField = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing in element 0 gives False, so a missing value reads the same as a real
                ' False.
                Return CType(Me.resultsField(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class checkIsExpireCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private resultsField() As Object
        
        ''' <summary>
        ''' Keeps the results array for Result to read later.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.resultsField = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Error and cancel checks come first, then the conversion to Boolean as above.
                Return CType(Me.resultsField(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class addRegCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private resultsField() As Object
        
        ''' <summary>
        ''' Wraps the completion of the string-returning add operation.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.resultsField = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The string is returned unchanged. Any meaning of its content is up to the
                ' caller.
                Return CType(Me.resultsField(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class changeRegCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private resultsField() As Object
        
        ''' <summary>
        ''' Results are stored, not inspected, until Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.resultsField = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing stays Nothing. An empty array raises IndexOutOfRangeException here,
                ' after the error check has passed.
                Return CType(Me.resultsField(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class checkIsLockCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private resultsField() As Object
        
        ''' <summary>
        ''' Same constructor shape as the others, so the calling code can build every argument class
        ''' the same way.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.resultsField = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Converts to Boolean. Nothing becomes False, as in the other Boolean results.
                Return CType(Me.resultsField(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getRegTxtCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private resultsField() As Object
        
        ''' <summary>
        ''' Keeps the returned array for Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.resultsField = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Passes element 0 through as a String without changing it.
                Return CType(Me.resultsField(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class en_strCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private resultsField() As Object
        
        ''' <summary>
        ''' Wraps the completion of the string-returning en_str call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.resultsField = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The string is returned as received. No processing of its content happens here.
                Return CType(Me.resultsField(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class de_strCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private resultsField() As Object
        
        ''' <summary>
        ''' Wraps the completion of the string-returning de_str call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.resultsField = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' As in en_strCompletedEventArgs: check for error or cancellation, then cast
                ' element 0 to String.
                Return CType(Me.resultsField(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class doExtDealCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private resultsField() As Object
        
        ''' <summary>
        ''' Last of the argument classes. It follows the same store-then-cast pattern.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.resultsField = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Rethrows a recorded error or cancellation before any access to the results
                ' array.
                Me.RaiseExceptionIfNecessary
                ' Nothing becomes a null String. Other boxed types are converted by Visual Basic
                ' rules.
                Return CType(Me.resultsField(0),String)
            End Get
        End Property
    End Class
End Namespace
