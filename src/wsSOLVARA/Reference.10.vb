' Wraps the outcome of an asynchronous putTax call (reply values, error, cancellation flag and
' caller state) so handlers of the matching delegate can read the reply as a string.
Option Strict On
Option Explicit On


Namespace wsSOLVARA
    
    <System.ComponentModel.DesignerCategory("code"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")> _
    Public Class putTaxCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw reply values; only element 0 is read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws instead of returning when the call failed or was cancelled, so Result
                ' never yields a value from an unfinished call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")> _
    Public Delegate Sub putTaxCompletedEventHandler(ByVal sender As Object, ByVal e As putTaxCompletedEventArgs)
End Namespace
