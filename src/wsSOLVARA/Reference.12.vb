' Declares a set of status flags returned by a web service and the completion argument types for
' its asynchronous operations. WaspFlags is a property bag of seven Boolean flags and one string,
' filled by XmlSerializer from the response. GetFlagsCompletedEventArgs hands back a WaspFlags,
' while the other six completion classes each hand back a String. Every one of them stores the raw
' result array at construction. When Result is read, the base class raises any stored error or
' cancellation before element 0 is cast.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSOLVARA
    
    ''' <summary>
    ''' XmlType fixes the XML type name and namespace, and each property name must match a response
    ''' element for its value to be read. Elements with no matching property are skipped, which
    ''' leaves the corresponding field at its default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.racing.example/")>  _
    Public Class WaspFlags
        
        ''' <summary>
        ''' Every Boolean field defaults to False, so a response that omits one of these elements
        ''' reads as False rather than as unknown.
        ''' </summary>
        Private trkMapLoadedField As Boolean
        
        Private poolsLoadedField As Boolean
        
        Private gWSsetupField As Boolean
        
        Private exrLoadedField As Boolean
        
        Private skipCycleDataField As Boolean
        
        Private haveTerminalsField As Boolean
        
        Private inedaBypassField As Boolean
        
        ''' <summary>
        ''' Stays Nothing when the element is absent from the XML, so string operations on
        ''' CurrentURL need a Nothing check.
        ''' </summary>
        Private currentURLField As String
        
        Public Property TrkMapLoaded() As Boolean
            Get
                Return Me.trkMapLoadedField
            End Get
            Set
                Me.trkMapLoadedField = value
            End Set
        End Property
        
        Public Property PoolsLoaded() As Boolean
            Get
                Return Me.poolsLoadedField
            End Get
            Set
                Me.poolsLoadedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer uses the property name GWSsetup for the element, not the differently
        ''' cased backing field name.
        ''' </summary>
        Public Property GWSsetup() As Boolean
            Get
                Return Me.gWSsetupField
            End Get
            Set
                Me.gWSsetupField = value
            End Set
        End Property
        
        Public Property ExrLoaded() As Boolean
            Get
                Return Me.exrLoadedField
            End Get
            Set
                Me.exrLoadedField = value
            End Set
        End Property
        
        Public Property SkipCycleData() As Boolean
            Get
                Return Me.skipCycleDataField
            End Get
            Set
                Me.skipCycleDataField = value
            End Set
        End Property
        
        Public Property HaveTerminals() As Boolean
            Get
                Return Me.haveTerminalsField
            End Get
            Set
                Me.haveTerminalsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other flags, this property only stores and returns the value and does not react
        ''' to changes in the other flags.
        ''' </summary>
        Public Property InedaBypass() As Boolean
            Get
                Return Me.inedaBypassField
            End Get
            Set
                Me.inedaBypassField = value
            End Set
        End Property
        
        Public Property CurrentURL() As String
            Get
                Return Me.currentURLField
            End Get
            Set
                Me.currentURLField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Its Result is a whole WaspFlags object, unlike the String results of the other completion
    ''' classes in this namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetFlagsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' userState is handed unchanged to the base class, so a handler can read it back through
        ''' UserState to tell concurrent calls apart.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws before casting if the call failed or was cancelled. For example, with Cancelled
        ''' True and Error Nothing, reading Result throws InvalidOperationException even when
        ''' results holds a value.
        ''' </summary>
        Public ReadOnly Property Result() As WaspFlags
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),WaspFlags)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as the other completion classes, but the first result is returned as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetSkipCycleDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each read repeats both the check and the cast, and nothing is cached, so reading Result
        ''' twice on a failed call throws twice.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' With Option Strict Off, this CType goes through the Visual Basic runtime
                ' conversion, so a boxed non-string value such as the Integer 5 comes back as "5"
                ' instead of throwing, and Nothing stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoadTrackMapCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only index 0 is ever read; any further elements in the array are ignored.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' If the stored array is empty, this getter throws IndexOutOfRangeException once the error
        ''' check passes.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoadExrCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The exception and cancellation arguments determine whether Result throws, and results is
        ''' consulted only when neither is set.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' When Error is set, the TargetInvocationException raised here carries the
                ' original exception as its InnerException, so handlers that catch it should
                ' inspect that inner exception.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoadPoolsListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array reference is shared with whoever built it, so changing its contents before
        ''' Result is read changes what Result returns.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Converts element 0 to String in the same way as the other String-result classes:
                ' an empty string passes through unchanged, and Nothing comes back as Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoadTerminalsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the returned values, and only the first is exposed, as a String.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A handler reading Result from inside a Try block receives the wrapped error as a
        ''' TargetInvocationException, not as the original exception type.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ByPassInedaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stored unchanged from the constructor argument; nothing else in this class writes to it.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Follows the same check-then-cast order as the classes above, so Error and Cancelled take
        ''' precedence over whatever results(0) contains.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
