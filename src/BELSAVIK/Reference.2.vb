' Carries the outcome of two asynchronous web service calls to their completion handlers. Each
' class keeps the raw results array given to its constructor and exposes its first element, cast
' to a typed value, only after checking the call for an error or cancellation.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BELSAVIK
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTellerVenuesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw reply objects. Only index 0 is ever read, so a Nothing or empty array
        ''' makes Result throw.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As TellerVenuesClass
            Get
                ' Throws if the call was cancelled or failed, wrapping any error, so the cast
                ' below runs only for a completed call.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element comes back as Nothing; an element of another type throws
                ' InvalidCastException.
                Return CType(Me.results(0),TellerVenuesClass)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetVenTotalsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As VenTotals
            Get
                ' Same guard as in the teller venues result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),VenTotals)
            End Get
        End Property
    End Class
    
End Namespace
