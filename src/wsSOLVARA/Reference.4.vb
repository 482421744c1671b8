' Holds the data shapes and completion plumbing for calls to a SOAP web service: one
' XML-serializable record with scalar values and an array of Lineinfo items, plus six
' event-argument classes with matching handler delegates for asynchronous calls that return a
' string. XmlSerializer fills Runnerinfo by setting its public properties when reading a response,
' and reads them back when writing; the class itself does no checks. Each completed-event args
' object receives the call's return values as an object array and exposes the first one through
' Result. Result throws when the call failed or was cancelled, so a handler must check Error and
' Cancelled before reading it.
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
    ''' XmlType places this type in the given XML namespace, so incoming elements must be qualified
    ''' by that same namespace or XmlSerializer skips them and leaves the defaults. Serializable
    ''' also lets runtime formatters copy the private fields directly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Public Class Runnerinfo
        
        ''' <summary>
        ''' Integer is a value type, so when the element is missing from the XML this stays 0, and a
        ''' missing value cannot be told apart from a real zero.
        ''' </summary>
        Private stlField As Integer
        
        ''' <summary>
        ''' One of only three Integer fields in the record, with stlField and nlnField; everything
        ''' else is a string or the Lineinfo array.
        ''' </summary>
        Private pstField As Integer
        
        ''' <summary>
        ''' String fields start as Nothing. XmlSerializer leaves them Nothing when the element is
        ''' absent and omits the element when writing a Nothing value.
        ''' </summary>
        Private namField As String
        
        Private tagField As String
        
        Private mlnField As String
        
        Private dlrField As String
        
        Private jkyField As String
        
        Private wgtField As String
        
        Private alwField As String
        
        Private kenField As String
        
        Private trnField As String
        
        Private tstField As String
        
        Private btmField As String
        
        Private hgdField As String
        
        Private lgdField As String
        
        ''' <summary>
        ''' pps is followed by pp1, pp2 and pp3 as a numbered run, but the class keeps all four as
        ''' separate strings with no link or ordering check between them.
        ''' </summary>
        Private ppsField As String
        
        Private pp1Field As String
        
        Private pp2Field As String
        
        Private pp3Field As String
        
        ''' <summary>
        ''' gds and gd1 to gd3 form the same pattern as the pp group and are equally independent.
        ''' </summary>
        Private gdsField As String
        
        Private gd1Field As String
        
        Private gd2Field As String
        
        Private gd3Field As String
        
        ''' <summary>
        ''' ctk with cyr, cyw, cyp, cys and cye mirrors ptk with pyr, pyw, pyp, pys and pye letter
        ''' for letter. Nothing here copies or compares values between the two groups.
        ''' </summary>
        Private ctkField As String
        
        Private cyrField As String
        
        Private cywField As String
        
        Private cypField As String
        
        Private cysField As String
        
        Private cyeField As String
        
        Private ptkField As String
        
        Private pyrField As String
        
        Private pywField As String
        
        Private pypField As String
        
        Private pysField As String
        
        Private pyeField As String
        
        Private ageField As String
        
        Private colField As String
        
        Private genField As String
        
        Private wlpField As String
        
        Private sirField As String
        
        Private damField As String
        
        Private dbyField As String
        
        Private ownField As String
        
        Private rcoField As String
        
        Private slkField As String
        
        ''' <summary>
        ''' Nothing in this class keeps nlnField equal to the length of linField; each is set on its
        ''' own, so code that walks lin should use the array's own length.
        ''' </summary>
        Private nlnField As Integer
        
        ''' <summary>
        ''' Stays Nothing until it is assigned or deserialized. Without serialization attributes,
        ''' XmlSerializer reads and writes it as a wrapper element named after the lin property,
        ''' with one child per item.
        ''' </summary>
        Private linField() As Lineinfo
        
        '''<remarks/>
        Public Property stl() As Integer
            Get
                ' Each property is a bare pass-through to its backing field with no validation or
                ' change notification. XmlSerializer needs both accessors public in order to
                ' round-trip the member.
                Return Me.stlField
            End Get
            Set
                ' Any Integer is accepted as given, including negatives and zero.
                Me.stlField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pst() As Integer
            Get
                Return Me.pstField
            End Get
            Set
                Me.pstField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nam() As String
            Get
                ' Returns Nothing if the value was never set or the element was absent from the
                ' response.
                Return Me.namField
            End Get
            Set
                ' An empty string and Nothing are both stored as given, but they serialize
                ' differently: "" writes an empty element, while Nothing writes no element at all.
                Me.namField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tag() As String
            Get
                Return Me.tagField
            End Get
            Set
                Me.tagField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property mln() As String
            Get
                Return Me.mlnField
            End Get
            Set
                Me.mlnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dlr() As String
            Get
                Return Me.dlrField
            End Get
            Set
                Me.dlrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property jky() As String
            Get
                Return Me.jkyField
            End Get
            Set
                Me.jkyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property wgt() As String
            Get
                Return Me.wgtField
            End Get
            Set
                Me.wgtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property alw() As String
            Get
                Return Me.alwField
            End Get
            Set
                Me.alwField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ken() As String
            Get
                Return Me.kenField
            End Get
            Set
                Me.kenField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property trn() As String
            Get
                Return Me.trnField
            End Get
            Set
                Me.trnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tst() As String
            Get
                Return Me.tstField
            End Get
            Set
                Me.tstField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property btm() As String
            Get
                Return Me.btmField
            End Get
            Set
                Me.btmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property hgd() As String
            Get
                Return Me.hgdField
            End Get
            Set
                Me.hgdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lgd() As String
            Get
                Return Me.lgdField
            End Get
            Set
                Me.lgdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pps() As String
            Get
                Return Me.ppsField
            End Get
            Set
                Me.ppsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pp1() As String
            Get
                Return Me.pp1Field
            End Get
            Set
                Me.pp1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pp2() As String
            Get
                Return Me.pp2Field
            End Get
            Set
                Me.pp2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pp3() As String
            Get
                Return Me.pp3Field
            End Get
            Set
                Me.pp3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gds() As String
            Get
                Return Me.gdsField
            End Get
            Set
                Me.gdsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gd1() As String
            Get
                Return Me.gd1Field
            End Get
            Set
                Me.gd1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gd2() As String
            Get
                Return Me.gd2Field
            End Get
            Set
                Me.gd2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gd3() As String
            Get
                Return Me.gd3Field
            End Get
            Set
                Me.gd3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ctk() As String
            Get
                Return Me.ctkField
            End Get
            Set
                Me.ctkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cyr() As String
            Get
                ' Like every string property in this class, this accepts any text; format and
                ' length are never checked here.
                Return Me.cyrField
            End Get
            Set
                Me.cyrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cyw() As String
            Get
                Return Me.cywField
            End Get
            Set
                Me.cywField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cyp() As String
            Get
                Return Me.cypField
            End Get
            Set
                Me.cypField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cys() As String
            Get
                Return Me.cysField
            End Get
            Set
                Me.cysField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cye() As String
            Get
                Return Me.cyeField
            End Get
            Set
                Me.cyeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ptk() As String
            Get
                Return Me.ptkField
            End Get
            Set
                Me.ptkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pyr() As String
            Get
                Return Me.pyrField
            End Get
            Set
                Me.pyrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pyw() As String
            Get
                Return Me.pywField
            End Get
            Set
                Me.pywField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pyp() As String
            Get
                Return Me.pypField
            End Get
            Set
                Me.pypField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pys() As String
            Get
                Return Me.pysField
            End Get
            Set
                Me.pysField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pye() As String
            Get
                Return Me.pyeField
            End Get
            Set
                Me.pyeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property age() As String
            Get
                Return Me.ageField
            End Get
            Set
                Me.ageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property col() As String
            Get
                Return Me.colField
            End Get
            Set
                Me.colField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gen() As String
            Get
                Return Me.genField
            End Get
            Set
                Me.genField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property wlp() As String
            Get
                Return Me.wlpField
            End Get
            Set
                Me.wlpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sir() As String
            Get
                Return Me.sirField
            End Get
            Set
                Me.sirField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dam() As String
            Get
                Return Me.damField
            End Get
            Set
                Me.damField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dby() As String
            Get
                Return Me.dbyField
            End Get
            Set
                Me.dbyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property own() As String
            Get
                Return Me.ownField
            End Get
            Set
                Me.ownField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rco() As String
            Get
                Return Me.rcoField
            End Get
            Set
                Me.rcoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property slk() As String
            Get
                Return Me.slkField
            End Get
            Set
                Me.slkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nln() As Integer
            Get
                ' Reported independently of lin; for example, nln may read 3 while lin holds two
                ' items or is Nothing.
                Return Me.nlnField
            End Get
            Set
                Me.nlnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lin() As Lineinfo()
            Get
                ' Returns the stored array reference itself, so changing an item through the
                ' returned array changes this object's contents.
                Return Me.linField
            End Get
            Set
                ' Keeps the caller's array reference rather than a copy, so later edits to that
                ' array show through here; Nothing is accepted.
                Me.linField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class newOrganizationPasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The service call's return values in order; index 0 holds the string result this class
        ''' exposes.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend limits construction to code in this assembly. The base class keeps exception,
        ''' cancelled and userState and exposes them as Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array reference as passed; it is never copied or resized afterwards.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' AsyncCompletedEventArgs throws a TargetInvocationException wrapping Error when
                ' one is set, or an InvalidOperationException when Cancelled is True. The index
                ' below is therefore reached only for a call that completed without error.
                Me.RaiseExceptionIfNecessary
                ' Example: with results = {"abc"} this returns "abc". A Nothing first item returns
                ' Nothing, and an empty array throws IndexOutOfRangeException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class newGroupPasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as the class above; a separate type exists so this completion event gets its
        ''' own strongly typed handler.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState comes back unchanged through UserState, which lets a caller with several calls
        ''' in flight tell which one finished.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Assigned after MyBase.New, so the base state is already set when the results are
            ' stored.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The check runs on every read, not once, so each access to Result on a failed
                ' call throws again.
                Me.RaiseExceptionIfNecessary
                ' Under Option Strict Off, CType to String also converts non-string values; for
                ' example, results = {42} would give "42".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetGroupLoginPasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Filled by whoever constructs the object; this class never writes to it after
        ''' construction.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passing a non-Nothing exception marks the call as failed, and Result will then throw
        ''' instead of reading results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Because results is only read inside Result after the check, a failed call may pass
            ' an array without a usable first item.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' When cancelled is True and exception is Nothing, this throws
                ' InvalidOperationException rather than returning a value.
                Me.RaiseExceptionIfNecessary
                ' Only the first element is read; any further items in the array are ignored.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetGroupLoginPasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the response values for this event type; its structure matches the other
        ''' completed-event classes in this namespace.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' All four arguments are taken positionally; swapping exception and userState would still
        ''' compile because both accept Object-compatible values.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No defensive copy is made, so the caller must not reuse the array for another
            ' result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A handler that reads Result without first checking Error sees the failure as a
                ' TargetInvocationException whose InnerException is the original error.
                Me.RaiseExceptionIfNecessary
                ' A result of "" comes back as "", not Nothing, so callers should test for both if
                ' either can mean no value.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetOrganizationLoginPasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Index 0 is the only slot this class ever reads.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base constructor runs first and fixes Error, Cancelled and UserState for the
        ''' object's lifetime.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' results is never exposed directly; it can only be read through Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Reading Error and Cancelled directly never throws, so a handler should test
                ' those properties and touch Result only when both show success.
                Me.RaiseExceptionIfNecessary
                ' Result is read-only and recomputed from results on every access; nothing is
                ' cached.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetOrganizationLoginPasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The last of the six completed-event classes, with the same single-string result shape as
        ''' the rest.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructed with the outcome of the call; once set, none of the four values can change.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' With results left as Nothing and no error or cancellation, reading Result would
            ' throw NullReferenceException at the index.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Error takes precedence: if both an exception and cancelled=True are supplied,
                ' the wrapped error is what gets thrown.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {Nothing, "x"} returns Nothing, since only index 0 is
                ' converted.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub newOrganizationPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As newOrganizationPasswordCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub newGroupPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As newGroupPasswordCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub GetGroupLoginPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As GetGroupLoginPasswordCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SetGroupLoginPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As SetGroupLoginPasswordCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub GetOrganizationLoginPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As GetOrganizationLoginPasswordCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SetOrganizationLoginPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As SetOrganizationLoginPasswordCompletedEventArgs)
    
End Namespace
