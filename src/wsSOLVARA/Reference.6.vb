Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSOLVARA
    
    ''' <summary>
    ''' Carries the outcome of an asynchronous newVenueID call to its completion handler: the base
    ''' class holds the error, the cancellation flag and the caller's state, and this class adds the
    ''' returned values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class newVenueIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw values returned by the service call, kept as Object until Result casts index 0 to
        ''' String.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps these so RaiseExceptionIfNecessary can later rethrow the
            ' failure or report the cancellation.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws when the call failed or was cancelled, so results(0) is only read after a
                ' successful call.
                Me.RaiseExceptionIfNecessary
                ' The service's single return value sits at index 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handlers receive e, which exposes Result together with the inherited Error, Cancelled and
    ''' UserState.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub newVenueIDCompletedEventHandler(ByVal sender As Object, ByVal e As newVenueIDCompletedEventArgs)
    
End Namespace
