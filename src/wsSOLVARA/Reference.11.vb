' Defines the XML-serializable types that carry a track-map reply from a web service, plus the
' event plumbing for asynchronous calls to that service. A TrkMap holds one string, one integer
' and an array of trkmapinfo records; each record holds six string values and nine integer values
' behind plain get/set properties. Two AsyncCompletedEventArgs subclasses take a results array
' when a call completes. When Result is read, each rethrows any stored error or cancellation and
' then casts the first slot to TrkMap or String. The two delegates fix the handler signatures that
' receive those args.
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
    ''' The properties carry no logic, and the class has an implicit parameterless constructor,
    ''' which XmlSerializer needs so it can create the object and set each public property. When
    ''' XmlSerializer finds no matching element, it leaves strings as Nothing and integers as 0, so
    ''' a 0 cannot be told apart from an absent value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class trkmapinfo
        
        ''' <summary>
        ''' Each private field backs the public property of the same name minus the Field suffix;
        ''' only the properties are mapped to XML.
        ''' </summary>
        Private tidField As String
        
        Private tcdField As String
        
        Private natField As String
        
        Private trkField As String
        
        Private sigField As String
        
        Private sptField As String
        
        Private iomField As Integer
        
        Private gtlField As Integer
        
        Private pleField As Integer
        
        Private codField As Integer
        
        Private shlField As Integer
        
        Private ewsField As Integer
        
        Private pydField As Integer
        
        Private eotField As Integer
        
        Private rtdField As Integer
        
        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set
                Me.tidField = value
            End Set
        End Property
        
        Public Property tcd() As String
            Get
                Return Me.tcdField
            End Get
            Set
                Me.tcdField = value
            End Set
        End Property
        
        Public Property nat() As String
            Get
                Return Me.natField
            End Get
            Set
                Me.natField = value
            End Set
        End Property
        
        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set
                Me.trkField = value
            End Set
        End Property
        
        Public Property sig() As String
            Get
                Return Me.sigField
            End Get
            Set
                Me.sigField = value
            End Set
        End Property
        
        Public Property spt() As String
            Get
                Return Me.sptField
            End Get
            Set
                Me.sptField = value
            End Set
        End Property
        
        Public Property iom() As Integer
            Get
                Return Me.iomField
            End Get
            Set
                Me.iomField = value
            End Set
        End Property
        
        Public Property gtl() As Integer
            Get
                Return Me.gtlField
            End Get
            Set
                Me.gtlField = value
            End Set
        End Property
        
        Public Property ple() As Integer
            Get
                Return Me.pleField
            End Get
            Set
                Me.pleField = value
            End Set
        End Property
        
        Public Property cod() As Integer
            Get
                Return Me.codField
            End Get
            Set
                Me.codField = value
            End Set
        End Property
        
        Public Property shl() As Integer
            Get
                Return Me.shlField
            End Get
            Set
                Me.shlField = value
            End Set
        End Property
        
        Public Property ews() As Integer
            Get
                Return Me.ewsField
            End Get
            Set
                Me.ewsField = value
            End Set
        End Property
        
        Public Property pyd() As Integer
            Get
                Return Me.pydField
            End Get
            Set
                Me.pydField = value
            End Set
        End Property
        
        Public Property eot() As Integer
            Get
                Return Me.eotField
            End Get
            Set
                Me.eotField = value
            End Set
        End Property
        
        Public Property rtd() As Integer
            Get
                Return Me.rtdField
            End Get
            Set
                Me.rtdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Shares the XML namespace of trkmapinfo, so the records nested under trk are read and written
    ''' in that same namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class TrkMap
        
        Private exmField As String
        
        ''' <summary>
        ''' No code here ties nts to the length of trk, so callers should not assume the two agree.
        ''' </summary>
        Private ntsField As Integer
        
        ''' <summary>
        ''' The array stays Nothing until it is set, so check for Nothing before indexing or looping
        ''' over it.
        ''' </summary>
        Private trkField() As trkmapinfo
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        Public Property nts() As Integer
            Get
                Return Me.ntsField
            End Get
            Set
                Me.ntsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Get returns the stored array itself rather than a copy, so changing its elements changes
        ''' this object.
        ''' </summary>
        Public Property trk() As trkmapinfo()
            Get
                Return Me.trkField
            End Get
            Set
                Me.trkField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of an asynchronous track-map call; the first results slot is expected to
    ''' hold a TrkMap.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetTrackMapCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend restricts construction to this assembly. The base class keeps the exception, the
        ''' cancelled flag and the caller's userState, and this class keeps the raw results array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As TrkMap
            Get
                ' If an error was stored, this throws a TargetInvocationException wrapping it; if
                ' the call was cancelled, it throws an InvalidOperationException. A failed call
                ' therefore never hands back a partial result.
                Me.RaiseExceptionIfNecessary
                ' CType passes Nothing through unchanged, but any object in slot 0 that is not a
                ' TrkMap raises an InvalidCastException here.
                Return CType(Me.results(0),TrkMap)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern as the track-map args, except that the first results slot is read as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SetCashBalanceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each read repeats the error and cancellation check before casting, so reading Result
        ''' twice on a failed call throws both times.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handlers for track-map completion get the sender and a typed args object, so they need no
    ''' cast to reach Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetTrackMapCompletedEventHandler(ByVal sender As Object, ByVal e As GetTrackMapCompletedEventArgs)
    
    ''' <summary>
    ''' Signature for handlers of cash-balance completion; read e.Error or e.Cancelled first to
    ''' avoid the exception that Result raises.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub SetCashBalanceCompletedEventHandler(ByVal sender As Object, ByVal e As SetCashBalanceCompletedEventArgs)
    
End Namespace
