' Defines the XML-serializable result type of a web service call, plus the event-argument class
' that carries that result when an asynchronous call finishes. ComTotals holds strings,
' single-precision numbers, an integer, a flag and an array of orginfo entries, and XmlSerializer
' reads and writes it through its public properties. GetComTotalsCompletedEventArgs stores the raw
' results array it is given and exposes the first element as a ComTotals. The delegate that
' follows gives the signature for handlers of that completion event.
Option Strict On
Option Explicit On

Imports System.Xml.Serialization

Namespace BELSAVIK

    ''' <summary>
    ''' XmlSerializer maps each public read-write property to an element named after the property,
    ''' in the namespace given here, so renaming a property or changing this namespace changes the
    ''' expected XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.vendor.example/")> _
    Public Class ComTotals

        Private exmField As String

        Private cmyField As String

        Private orgField As String

        Private grpField As String

        Private venField As String

        ''' <summary>
        ''' Single holds 32-bit floats, so values with more significant digits than it keeps are
        ''' rounded when read in; an absent element leaves the field at 0.
        ''' </summary>
        Private exzField As Single

        Private exrField As Single

        Private exyField As Single

        Private norField As Integer

        ''' <summary>
        ''' Stays False unless the incoming XML sets it.
        ''' </summary>
        Private curMisMatchField As Boolean

        ''' <summary>
        ''' Nothing until assigned. The getter returns this same array reference, so callers
        ''' changing its elements change this object.
        ''' </summary>
        Private organizationField() As orginfo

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
        Public Property cmy() As String
            Get
                Return Me.cmyField
            End Get
            Set(ByVal value As String)
                Me.cmyField = value
            End Set
        End Property

        '''<remarks/>
        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set(ByVal value As String)
                Me.orgField = value
            End Set
        End Property

        '''<remarks/>
        Public Property grp() As String
            Get
                Return Me.grpField
            End Get
            Set(ByVal value As String)
                Me.grpField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ven() As String
            Get
                Return Me.venField
            End Get
            Set(ByVal value As String)
                Me.venField = value
            End Set
        End Property

        '''<remarks/>
        Public Property exz() As Single
            Get
                Return Me.exzField
            End Get
            Set(ByVal value As Single)
                Me.exzField = value
            End Set
        End Property

        '''<remarks/>
        Public Property exr() As Single
            Get
                Return Me.exrField
            End Get
            Set(ByVal value As Single)
                Me.exrField = value
            End Set
        End Property

        '''<remarks/>
        Public Property exy() As Single
            Get
                Return Me.exyField
            End Get
            Set(ByVal value As Single)
                Me.exyField = value
            End Set
        End Property

        '''<remarks/>
        Public Property nor() As Integer
            Get
                Return Me.norField
            End Get
            Set(ByVal value As Integer)
                Me.norField = value
            End Set
        End Property

        '''<remarks/>
        Public Property curMisMatch() As Boolean
            Get
                Return Me.curMisMatchField
            End Get
            Set(ByVal value As Boolean)
                Me.curMisMatchField = value
            End Set
        End Property

        '''<remarks/>
        Public Property organization() As orginfo()
            Get
                Return Me.organizationField
            End Get
            Set(ByVal value As orginfo())
                Me.organizationField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class GetComTotalsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        ''' <summary>
        ''' Holds what the completing call passed in, unchecked; only element 0 is read.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend, so only code in this assembly can construct it. Error, cancellation and user
        ''' state go to the base class, which Result checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As ComTotals
            Get
                ' Throws when the base class recorded an error or cancellation, so a failed call
                ' never yields a stale or empty result.
                Me.RaiseExceptionIfNecessary()
                ' CType throws InvalidCastException if element 0 is not a ComTotals, returns
                ' Nothing if that element is Nothing, and an empty array throws
                ' IndexOutOfRangeException.
                Return CType(Me.results(0), ComTotals)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")> _
    Public Delegate Sub GetComTotalsCompletedEventHandler(sender As Object, e As GetComTotalsCompletedEventArgs)

End Namespace
