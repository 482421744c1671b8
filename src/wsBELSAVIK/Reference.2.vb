' Declares the data shapes sent to and from a web service, plus the argument types handed to
' completion handlers of its asynchronous calls. BelsavikCtl and Hub are plain property bags that
' XmlSerializer reads and writes through their public properties, and Hub carries an array of
' hubinfo entries. Each completed-event class keeps the raw object array passed to its Friend
' constructor. When Result is read, the base class first rethrows any stored failure or
' cancellation, and only then is the first array element cast to the typed result.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsBELSAVIK
    
    ''' <summary>
    ''' XmlType gives this class its XML type name and namespace, and each public property maps to
    ''' an element of the same name. Renaming the class or a property therefore changes the XML the
    ''' serializer writes and expects. Serializable also allows runtime serialization of the private
    ''' fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.hubservice.example/")>  _
    Public Class BelsavikCtl
        
        ''' <summary>
        ''' String backing fields start as Nothing, and XmlSerializer leaves out an element whose
        ''' value is Nothing, so an unset property produces no element at all.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' Date is a value type, so an unset edt holds Date.MinValue rather than Nothing and is
        ''' still written out when the object is serialized.
        ''' </summary>
        Private edtField As Date
        
        Private datField As String
        
        Private repField As String
        
        Private tvcField As String
        
        Private hlpField As String
        
        Private totField As String
        
        Private pdfField As String
        
        Private sptField As String
        
        ''' <summary>
        ''' Every getter and setter in this class passes the backing field straight through, with no
        ''' validation or trimming, so Nothing and empty strings round-trip unchanged.
        ''' </summary>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        Public Property edt() As Date
            Get
                Return Me.edtField
            End Get
            Set
                Me.edtField = value
            End Set
        End Property
        
        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
            End Set
        End Property
        
        Public Property rep() As String
            Get
                Return Me.repField
            End Get
            Set
                Me.repField = value
            End Set
        End Property
        
        Public Property tvc() As String
            Get
                Return Me.tvcField
            End Get
            Set
                Me.tvcField = value
            End Set
        End Property
        
        Public Property hlp() As String
            Get
                Return Me.hlpField
            End Get
            Set
                Me.hlpField = value
            End Set
        End Property
        
        Public Property tot() As String
            Get
                Return Me.totField
            End Get
            Set
                Me.totField = value
            End Set
        End Property
        
        Public Property pdf() As String
            Get
                Return Me.pdfField
            End Get
            Set
                Me.pdfField = value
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
    End Class
    
    ''' <summary>
    ''' Within this code, hubinfo appears only as the element type of Hub.cm, and each instance is
    ''' serialized as one item of that array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.hubservice.example/")>  _
    Public Class hubinfo
        
        Private cmyField As String
        
        Private sysField As String
        
        Public Property cmy() As String
            Get
                Return Me.cmyField
            End Get
            Set
                Me.cmyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets only escape the identifier; the property is still named sys, and so is its
        ''' XML element.
        ''' </summary>
        Public Property [sys]() As String
            Get
                Return Me.sysField
            End Get
            Set
                Me.sysField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' XmlSerializer fills Hub from two strings, an integer and a nested array, and each of those
    ''' members is set independently of the others.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.hubservice.example/")>  _
    Public Class Hub
        
        Private exmField As String
        
        Private pwdField As String
        
        ''' <summary>
        ''' Defaults to 0. Nothing in this class ties ncm to the length of cm, so any agreement
        ''' between the two depends on whoever sets them.
        ''' </summary>
        Private ncmField As Integer
        
        ''' <summary>
        ''' The setter stores the array reference without copying it, so later changes to the
        ''' array's elements show through cm, and Nothing is accepted. When serialized, two entries
        ''' become a cm element holding two hubinfo child elements.
        ''' </summary>
        Private cmField() As hubinfo
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        Public Property pwd() As String
            Get
                Return Me.pwdField
            End Get
            Set
                Me.pwdField = value
            End Set
        End Property
        
        Public Property ncm() As Integer
            Get
                Return Me.ncmField
            End Get
            Set
                Me.ncmField = value
            End Set
        End Property
        
        Public Property cm() As hubinfo()
            Get
                Return Me.cmField
            End Get
            Set
                Me.cmField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of the asynchronous GetBelsavikBelsavik call. The constructor is Friend, so only
    ''' code in this assembly creates instances.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBelsavikBelsavikCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw return values exactly as passed in; Result reads only index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' On a failed or cancelled call, reading Result throws instead of returning.
        ''' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when one is
        ''' set, or InvalidOperationException when Cancelled is True. Only after that is results(0)
        ''' cast: a Nothing element yields Nothing, an element of another type throws
        ''' InvalidCastException, and an empty array throws IndexOutOfRangeException.
        ''' </summary>
        Public ReadOnly Property Result() As BelsavikCtl
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BelsavikCtl)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Follows the same pattern as the BelsavikCtl completion arguments, except that the first
    ''' result is cast to Hub, so a handler should check Error or Cancelled before touching Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetHubCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' MyBase.New records the exception, the cancellation flag and the user state so the base
        ''' class's Error, Cancelled and UserState properties report them, and the array is kept as
        ''' given rather than copied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Hub
            Get
                Me.RaiseExceptionIfNecessary
                ' If element 0 holds a type other than Hub, this cast throws InvalidCastException.
                ' If it holds Nothing, Result returns Nothing.
                Return CType(Me.results(0),Hub)
            End Get
        End Property
    End Class
End Namespace
