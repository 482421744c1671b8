' Declares the handler delegate types for the completions of a web service's asynchronous
' operations, one type per operation name. Each delegate takes the sender as Object and an
' argument object named after its operation. A caller binds a method of matching shape to a
' completion event and reads the outcome from the second parameter. Only EnLog's handler takes the
' base AsyncCompletedEventArgs, so it gets no result value. Option Strict Off permits implicit
' narrowing and late binding in this file, while Option Explicit On still requires every variable
' to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BELSAVIK
    
    ''' <summary>
    ''' The argument is the base AsyncCompletedEventArgs, so a handler learns only three things:
    ''' whether the call failed (Error), whether it was cancelled (Cancelled) and which request it
    ''' answers (UserState). There is no value to read back, so success is simply Error being
    ''' Nothing and Cancelled being False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub EnLogCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Each delegate is a distinct type even where the signatures look alike, so an instance of
    ''' this one cannot be assigned to a variable or event typed as another handler; bind a method
    ''' to it through AddressOf or Handles instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub GetChartsMSCompletedEventHandler(ByVal sender As Object, ByVal e As GetChartsMSCompletedEventArgs)
    
    ''' <summary>
    ''' The sender is typed Object, so a handler shared between several sources must cast it before
    ''' it can use any member of the object that raised the completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub GetDBTracksCompletedEventHandler(ByVal sender As Object, ByVal e As GetDBTracksCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub GetEntriesCompletedEventHandler(ByVal sender As Object, ByVal e As GetEntriesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub GetEventCompletedEventHandler(ByVal sender As Object, ByVal e As GetEventCompletedEventArgs)
    
    ''' <summary>
    ''' A delegate declared as Sub returns nothing, so when several handlers are combined on one
    ''' event, each of them runs and none can pass a value back to the raiser.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub GetFilePathCompletedEventHandler(ByVal sender As Object, ByVal e As GetFilePathCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub GetIEeventCompletedEventHandler(ByVal sender As Object, ByVal e As GetIEeventCompletedEventArgs)
    
    ''' <summary>
    ''' VB's relaxed delegate conversion lets a Sub with no parameters at all bind to this or any
    ''' delegate here. That suits a handler that only needs to know a completion happened, but such
    ''' a handler has no access to the outcome.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub GetIEreservesCompletedEventHandler(ByVal sender As Object, ByVal e As GetIEreservesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub GetIEtimeCompletedEventHandler(ByVal sender As Object, ByVal e As GetIEtimeCompletedEventArgs)
    
    ''' <summary>
    ''' TermGrps.wsSOLVARA also declares a GetOutsCompletedEventArgs. A source file that imports
    ''' both namespaces must qualify this name, or it will not resolve.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub GetOutsCompletedEventHandler(ByVal sender As Object, ByVal e As GetOutsCompletedEventArgs) 
    
    ''' <summary>
    ''' Handlers are invoked with exactly two arguments, sender first and event data second. A
    ''' method whose second parameter is Object still binds through relaxed conversion, but one
    ''' whose second parameter has an unrelated type is rejected at compile time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub GetPotsTidCompletedEventHandler(ByVal sender As Object, ByVal e As GetPotsTidCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub GetSoccerEventCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoccerEventCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub GetTellerVenuesCompletedEventHandler(ByVal sender As Object, ByVal e As GetTellerVenuesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub GetVenTotalsCompletedEventHandler(ByVal sender As Object, ByVal e As GetVenTotalsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub GetVirtualEventCompletedEventHandler(ByVal sender As Object, ByVal e As GetVirtualEventCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub LoadPoolsListCompletedEventHandler(ByVal sender As Object, ByVal e As LoadPoolsListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub LoadTrackMapCompletedEventHandler(ByVal sender As Object, ByVal e As LoadTrackMapCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub SetIETodaysReservesUsedCompletedEventHandler(ByVal sender As Object, ByVal e As SetIETodaysReservesUsedCompletedEventArgs)
    
    ''' <summary>
    ''' The five Tid2 handlers below share a prefix but not an argument type. Code that reacts to
    ''' several of them needs one method per delegate, or a single method whose second parameter is
    ''' Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub Tid2NatCompletedEventHandler(ByVal sender As Object, ByVal e As Tid2NatCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub Tid2SigCompletedEventHandler(ByVal sender As Object, ByVal e As Tid2SigCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub Tid2SptCompletedEventHandler(ByVal sender As Object, ByVal e As Tid2SptCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub Tid2TcdCompletedEventHandler(ByVal sender As Object, ByVal e As Tid2TcdCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub Tid2TrkCompletedEventHandler(ByVal sender As Object, ByVal e As Tid2TrkCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
    Public Delegate Sub Tps2TplCompletedEventHandler(ByVal sender As Object, ByVal e As Tps2TplCompletedEventArgs)

    ''' <summary>
    ''' From here on the attribute stands on its own line with no trailing underscore; VB's implicit
    ''' line continuation after an attribute makes this identical to the underscore form above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>
    Public Delegate Sub getBannerCompletedEventHandler(ByVal sender As Object, ByVal e As getBannerCompletedEventArgs)

    ''' <summary>
    ''' VB identifiers are case-insensitive, so a getErrorCode handler and a GetErrorCode one could
    ''' not both be declared in this namespace; the lower-case first letter is only spelling.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>
    Public Delegate Sub getErrorCodeCompletedEventHandler(ByVal sender As Object, ByVal e As getErrorCodeCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>
    Public Delegate Sub getMapFlagCompletedEventHandler(ByVal sender As Object, ByVal e As getMapFlagCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>
    Public Delegate Sub getPoolsFlagCompletedEventHandler(ByVal sender As Object, ByVal e As getPoolsFlagCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>
    Public Delegate Sub getTimeCompletedEventHandler(ByVal sender As Object, ByVal e As getTimeCompletedEventArgs)

    ''' <summary>
    ''' Each make…PDF handler has its own argument type, so one method serving all of them needs an
    ''' Object-typed second parameter or no parameters at all.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>
    Public Delegate Sub makeBetViewPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeBetViewPDFCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>
    Public Delegate Sub makeCIDTransactionsPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeCIDTransactionsPDFCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>
    Public Delegate Sub makeCashReportPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeCashReportPDFCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>
    Public Delegate Sub makeCashSummaryPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeCashSummaryPDFCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>
    Public Delegate Sub makeChartsPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeChartsPDFCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>
    Public Delegate Sub makeComTotalsPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeComTotalsPDFCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>
    Public Delegate Sub makeDayReportPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeDayReportPDFCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>
    Public Delegate Sub makeEntriesPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeEntriesPDFCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>
    Public Delegate Sub makeGrpTotalsPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeGrpTotalsPDFCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>
    Public Delegate Sub makeOrgTotalsPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeOrgTotalsPDFCompletedEventArgs)

    ''' <summary>
    ''' This file raises no events; its delegate types only fix the shape that a completion handler
    ''' must have.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>
    Public Delegate Sub makeOutsPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeOutsPDFCompletedEventArgs)
    
End Namespace
