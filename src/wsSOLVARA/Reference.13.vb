' Defines the data shapes sent to and from a SOAP web service, plus the event-argument types that
' deliver results of asynchronous calls. hubinfo and Hub are plain property bags that
' XmlSerializer reads and writes through their public properties, under the XML namespace named in
' XmlTypeAttribute. Hub nests an array of hubinfo. Each CompletedEventArgs class keeps the raw
' result array handed to its Friend constructor and exposes its first element, typed, through
' Result. It does this only after the base class has checked for an error or a cancellation.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSOLVARA

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.wagering.example/")>  _
    Public Class hubinfo

        ''' <summary>
        ''' Backing store for cmy; XmlSerializer works through the public property, so the field
        ''' name never appears in the XML.
        ''' </summary>
        Private cmyField As String

        '''<remarks/>
        Public Property cmy() As String
            Get
                Return Me.cmyField
            End Get
            Set(ByVal value As String)
                Me.cmyField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.wagering.example/")>  _
    Public Class Hub

        Private exmField As String

        Private sysField As String

        Private pwdField As String

        ''' <summary>
        ''' As an Integer, ncm reads as 0 when its element is absent from incoming XML, so 0 cannot
        ''' be told apart from a missing value.
        ''' </summary>
        Private ncmField As Integer

        ''' <summary>
        ''' Holds hubinfo items whose XmlTypeAttribute shares Hub's namespace. The array is stored
        ''' and returned by reference, so changes a caller makes after the set show through cm.
        ''' </summary>
        Private cmField() As hubinfo

        '''<remarks/>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(ByVal value As String)
                Me.exmField = value
            End Set
        End Property

        '''<remarks/>
        Public Property sys() As String
            Get
                Return Me.sysField
            End Get
            Set(ByVal value As String)
                Me.sysField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pwd() As String
            Get
                Return Me.pwdField
            End Get
            Set(ByVal value As String)
                Me.pwdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ncm() As Integer
            Get
                Return Me.ncmField
            End Get
            Set(ByVal value As Integer)
                Me.ncmField = value
            End Set
        End Property

        '''<remarks/>
        Public Property cm() As hubinfo()
            Get
                Return Me.cmField
            End Get
            Set(ByVal value As hubinfo())
                Me.cmField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetLocaleRateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Raw response values for the call, kept as the same array reference that was passed in.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' AsyncCompletedEventArgs stores exception, cancelled and userState and exposes them
            ' as Error, Cancelled and UserState, which RaiseExceptionIfNecessary later checks.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws InvalidOperationException if the call was cancelled, or
                ' TargetInvocationException wrapping Error if it failed, so a failed call never
                ' yields a value.
                Me.RaiseExceptionIfNecessary()
                ' Only index 0 is read. An empty array throws IndexOutOfRangeException, and a
                ' Nothing element comes back as Nothing. CType applies VB string conversion rather
                ' than a strict cast.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetBelsavikBelsavikCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Friend, so only code in this assembly can build these arguments; results must hold at
        ''' least one element for Result to succeed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' Same unwrapping as SetLocaleRateCompletedEventArgs: check for error or
                ' cancellation first, then convert the first element to String.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBelsavikBelsavikCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' The result array is expected to carry a BelsavikCtl object at index 0.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As TermGrps.wsBELSAVIK.BelsavikCtl
            Get
                Me.RaiseExceptionIfNecessary()
                ' For a class type, CType is a reference cast, so an element of any other type
                ' throws InvalidCastException instead of being converted.
                Return CType(Me.results(0), TermGrps.wsBELSAVIK.BelsavikCtl)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetHubCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Stores the array unchanged; nothing is validated until Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As TermGrps.wsSOLVARA.Hub
            Get
                Me.RaiseExceptionIfNecessary()
                ' Returns the deserialized Hub at index 0 after the error and cancellation checks;
                ' a mismatched element type throws InvalidCastException.
                Return CType(Me.results(0), TermGrps.wsSOLVARA.Hub)
            End Get
        End Property
    End Class

End Namespace
