' Carries the outcome of an asynchronous makeGrpSummaryPDF web service call to its completion
' handler. The event args keep the raw results array beside the error, cancellation flag and
' caller state. Result throws on failure or cancellation, otherwise returns the first element as a
' string; the delegate fixes the handler signature.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BELSAVIK
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class makeGrpSummaryPDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw values array as passed in; Result reads only index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the error, cancellation flag and user state that
            ' RaiseExceptionIfNecessary checks.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Runs before indexing, so a failed or cancelled call raises an exception instead
                ' of yielding a value.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub makeGrpSummaryPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeGrpSummaryPDFCompletedEventArgs)
    
End Namespace
