' Client proxy that calls a remote SOAP web service over HTTP, with one group of members for each
' remote operation. Each operation can be called three ways: a blocking call through Invoke, a
' Begin/End pair over BeginInvoke and EndInvoke, and an event-based Async overload pair that sends
' completion through a lazily created private callback into a public Completed event. Every path
' packs the arguments into an Object array in parameter order, and the value-returning paths cast
' element 0 of the result array to the declared return type. The endpoint is read from application
' settings at construction. The shadowed Url and UseDefaultCredentials properties share one flag,
' so default credentials turned on for a localhost endpoint are turned off again when the URL
' moves elsewhere, unless a caller set them.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsBELSAVIK
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over every member of this class instead of into
    ''' it. WebServiceBinding names the SOAP binding that the SoapDocumentMethod attributes on the
    ''' methods below belong to. DesignerCategory("code") makes the class open as code rather than
    ''' in a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service1Soap", [Namespace]:="http://www.racedata.example/")>  _
    Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds the delegate that InvokeAsync calls when a GetPotsTidAsync call finishes. It stays
        ''' Nothing until the first such call creates it, and every later call reuses it. Each
        ''' OperationCompleted field below follows the same rule for its own operation.
        ''' </summary>
        Private GetPotsTidOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for GetFilePathAsync, created on first use.
        ''' </summary>
        Private GetFilePathOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for EnLogAsync, created on first use.
        ''' </summary>
        Private EnLogOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for getTimeAsync.
        ''' </summary>
        Private getTimeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for GetDBTracksAsync.
        ''' </summary>
        Private GetDBTracksOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for getBannerAsync.
        ''' </summary>
        Private getBannerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for GetEventAsync.
        ''' </summary>
        Private GetEventOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for GetSoccerEventAsync.
        ''' </summary>
        Private GetSoccerEventOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for GetEntriesAsync.
        ''' </summary>
        Private GetEntriesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for getMapFlagAsync.
        ''' </summary>
        Private getMapFlagOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for getPoolsFlagAsync.
        ''' </summary>
        Private getPoolsFlagOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for LoadTrackMapAsync.
        ''' </summary>
        Private LoadTrackMapOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for LoadPoolsListAsync.
        ''' </summary>
        Private LoadPoolsListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for Tid2TcdAsync.
        ''' </summary>
        Private Tid2TcdOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for Tid2TrkAsync.
        ''' </summary>
        Private Tid2TrkOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for Tid2SigAsync.
        ''' </summary>
        Private Tid2SigOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for Tid2SptAsync.
        ''' </summary>
        Private Tid2SptOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for Tid2NatAsync.
        ''' </summary>
        Private Tid2NatOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for Tps2TplAsync.
        ''' </summary>
        Private Tps2TplOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once a caller has assigned UseDefaultCredentials through this class, and also when
        ''' the constructor found a non-local endpoint. The Url setter clears default credentials
        ''' only while this is False, so it tells apart credentials the constructor turned on from
        ''' credentials someone chose.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Sets the endpoint and the credentials flag together. The order of the steps matters
        ''' because the shadowed UseDefaultCredentials setter also writes the flag.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The endpoint is read from the application's settings, so it can change without a
            ' code change. Assigning through Me.Url runs the shadowed setter below rather than the
            ' base property directly.
            Me.Url = My.MySettings.Default.TermGrps_wsBELSAVIK_Service1
            ' For a localhost endpoint on port 1024 or above, the process's default credentials
            ' are sent with each request. For any other endpoint they are left at the base class
            ' default.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This assignment goes through the shadowed setter, which also sets
                ' useDefaultCredentialsSetExplicitly to True as a side effect.
                Me.UseDefaultCredentials = true
                ' Resets the flag that the previous line just set. Without this reset, a later Url
                ' change away from localhost would keep sending default credentials, because the
                ' setter would treat them as chosen by a caller.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local endpoint marks the credentials as explicitly chosen. From then on
                ' the Url setter never clears UseDefaultCredentials for this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' This uses Shadows, not Overrides, so the extra logic runs only when the property is
        ''' reached through a Service1-typed reference. Code that holds a base-class reference sets
        ''' the base URL directly and skips the credential check.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Clears default credentials only when all three conditions hold: the current URL
                ' is local, the credentials were turned on by the constructor rather than a
                ' caller, and the new URL is not local. Example: an instance built on host
                ' localhost, port 8080, is then pointed at a remote host; the three tests give
                ' True, False, False, so UseDefaultCredentials becomes False.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes to MyBase so the explicit flag stays False. Going through Me
                    ' would record the change as a caller's choice and block later clears.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The old URL has to be tested before this store, which is why the check above
                ' reads MyBase.Url first.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so that any assignment made through this class is recorded as
        ''' explicit.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Stores the value on the base class, which is what the requests actually use.
                MyBase.UseDefaultCredentials = value
                ' After this, Url changes leave UseDefaultCredentials as the caller set it, even
                ' when the endpoint moves from localhost to a remote host.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised after GetPotsTidAsync finishes, through the synchronization context that
        ''' InvokeAsync captured when the call began. In a UI application, handlers therefore run on
        ''' the thread that started the call. Each event below pairs with the Async method of the
        ''' same operation in the same way.
        ''' </summary>
        Public Event GetPotsTidCompleted As GetPotsTidCompletedEventHandler
        
        ''' <summary>
        ''' Raised when GetFilePathAsync completes; the handler's args wrap the FilePath result.
        ''' </summary>
        Public Event GetFilePathCompleted As GetFilePathCompletedEventHandler
        
        ''' <summary>
        ''' EnLog returns nothing, so handlers of this event get only Error, Cancelled and
        ''' UserState.
        ''' </summary>
        Public Event EnLogCompleted As EnLogCompletedEventHandler
        
        ''' <summary>
        ''' Raised when getTimeAsync completes.
        ''' </summary>
        Public Event getTimeCompleted As getTimeCompletedEventHandler
        
        ''' <summary>
        ''' Raised when GetDBTracksAsync completes.
        ''' </summary>
        Public Event GetDBTracksCompleted As GetDBTracksCompletedEventHandler
        
        ''' <summary>
        ''' Raised when getBannerAsync completes.
        ''' </summary>
        Public Event getBannerCompleted As getBannerCompletedEventHandler
        
        ''' <summary>
        ''' Raised when GetEventAsync completes.
        ''' </summary>
        Public Event GetEventCompleted As GetEventCompletedEventHandler
        
        ''' <summary>
        ''' Raised when GetSoccerEventAsync completes.
        ''' </summary>
        Public Event GetSoccerEventCompleted As GetSoccerEventCompletedEventHandler
        
        ''' <summary>
        ''' Raised when GetEntriesAsync completes.
        ''' </summary>
        Public Event GetEntriesCompleted As GetEntriesCompletedEventHandler
        
        ''' <summary>
        ''' Raised when getMapFlagAsync completes.
        ''' </summary>
        Public Event getMapFlagCompleted As getMapFlagCompletedEventHandler
        
        ''' <summary>
        ''' Raised when getPoolsFlagAsync completes.
        ''' </summary>
        Public Event getPoolsFlagCompleted As getPoolsFlagCompletedEventHandler
        
        ''' <summary>
        ''' Raised when LoadTrackMapAsync completes.
        ''' </summary>
        Public Event LoadTrackMapCompleted As LoadTrackMapCompletedEventHandler
        
        ''' <summary>
        ''' Raised when LoadPoolsListAsync completes.
        ''' </summary>
        Public Event LoadPoolsListCompleted As LoadPoolsListCompletedEventHandler
        
        ''' <summary>
        ''' Raised when Tid2TcdAsync completes.
        ''' </summary>
        Public Event Tid2TcdCompleted As Tid2TcdCompletedEventHandler
        
        ''' <summary>
        ''' Raised when Tid2TrkAsync completes.
        ''' </summary>
        Public Event Tid2TrkCompleted As Tid2TrkCompletedEventHandler
        
        ''' <summary>
        ''' Raised when Tid2SigAsync completes.
        ''' </summary>
        Public Event Tid2SigCompleted As Tid2SigCompletedEventHandler
        
        ''' <summary>
        ''' Raised when Tid2SptAsync completes.
        ''' </summary>
        Public Event Tid2SptCompleted As Tid2SptCompletedEventHandler
        
        ''' <summary>
        ''' Raised when Tid2NatAsync completes.
        ''' </summary>
        Public Event Tid2NatCompleted As Tid2NatCompletedEventHandler
        
        ''' <summary>
        ''' Raised when Tps2TplAsync completes.
        ''' </summary>
        Public Event Tps2TplCompleted As Tps2TplCompletedEventHandler
        
        ''' <summary>
        ''' Sets the SOAP action and namespaces for the request. With Literal use and Wrapped style,
        ''' the arguments are sent as child elements named after the parameters, inside an element
        ''' named after the operation. Renaming cmy or tid therefore changes the message the service
        ''' receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.racedata.example/GetPotsTid", RequestNamespace:="http://www.racedata.example/", ResponseNamespace:="http://www.racedata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPotsTid(ByVal cmy As String, ByVal tid As String) As String
            ' Blocks until the response arrives. The string given to Invoke must equal this
            ' method's name, because the base class finds the SOAP attributes by it. The array
            ' must list the arguments in parameter order. A SOAP fault or transport failure is
            ' thrown from here to the caller.
            Dim results() As Object = Me.Invoke("GetPotsTid", New Object() {cmy, tid})
            ' The operation's single return value is at index 0. CType leaves a Nothing result as
            ' Nothing, so callers can receive a null string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Sends the same request without blocking. The callback runs when the response arrives,
        ''' and asyncState comes back on the returned IAsyncResult. Every Begin call needs exactly
        ''' one matching EndGetPotsTid.
        ''' </summary>
        Public Function BeginGetPotsTid(ByVal cmy As String, ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetPotsTid", New Object() {cmy, tid}, callback, asyncState)
        End Function
        
        Public Function EndGetPotsTid(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the call has not finished yet. It rethrows any error from the
            ' request here, not in BeginGetPotsTid.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Shortcut that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetPotsTidAsync(ByVal cmy As String, ByVal tid As String)
            Me.GetPotsTidAsync(cmy, tid, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState goes to InvokeAsync, comes back in the event args, and is the key CancelAsync
        ''' uses to find this call. Giving each overlapping call its own object lets handlers and
        ''' cancellation tell the calls apart.
        ''' </summary>
        Public Overloads Sub GetPotsTidAsync(ByVal cmy As String, ByVal tid As String, ByVal userState As Object)
            ' Creates the callback delegate once and caches it in the field, so repeated calls do
            ' not build a new one.
            If (Me.GetPotsTidOperationCompleted Is Nothing) Then
                Me.GetPotsTidOperationCompleted = AddressOf Me.OnGetPotsTidOperationCompleted
            End If
            ' Returns at once. Errors do not throw here; they arrive in the Error property of the
            ' completion event's arguments.
            Me.InvokeAsync("GetPotsTid", New Object() {cmy, tid}, Me.GetPotsTidOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync completes. arg holds the InvokeCompletedEventArgs that the base
        ''' class supplies.
        ''' </summary>
        Private Sub OnGetPotsTidOperationCompleted(ByVal arg As Object)
            ' GetPotsTidCompletedEvent is the hidden field behind the event. With no subscribers
            ' it is Nothing, and the outcome is dropped without raising anything.
            If (Not (Me.GetPotsTidCompletedEvent) Is Nothing) Then
                ' The cast is needed because the callback signature only allows Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw Results array, not a typed value, along with Error, Cancelled and
                ' UserState. The event args class reads the string out of it.
                RaiseEvent GetPotsTidCompleted(Me, New GetPotsTidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Six arguments are sent in this order: cmy, ext, tid, dat, rac and dog. rac is sent as an
        ''' integer element and the others as strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.racedata.example/GetFilePath", RequestNamespace:="http://www.racedata.example/", ResponseNamespace:="http://www.racedata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFilePath(ByVal cmy As String, ByVal ext As String, ByVal tid As String, ByVal dat As String, ByVal rac As Integer, ByVal dog As String) As FilePath
            ' The array order must match the parameter order above, because the base class pairs
            ' the values with the serialized parameters by position.
            Dim results() As Object = Me.Invoke("GetFilePath", New Object() {cmy, ext, tid, dat, rac, dog})
            ' The response body has already been deserialized into a FilePath by the time this
            ' cast runs; CType only changes the static type.
            Return CType(results(0),FilePath)
        End Function
        
        ''' <summary>
        ''' Takes the same six arguments followed by the callback and state. The result is only
        ''' available through EndGetFilePath with the returned IAsyncResult.
        ''' </summary>
        Public Function BeginGetFilePath(ByVal cmy As String, ByVal ext As String, ByVal tid As String, ByVal dat As String, ByVal rac As Integer, ByVal dog As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetFilePath", New Object() {cmy, ext, tid, dat, rac, dog}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult returned by BeginGetFilePath on this same instance.
        ''' </summary>
        Public Function EndGetFilePath(ByVal asyncResult As System.IAsyncResult) As FilePath
            ' Any fault from the request is rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),FilePath)
        End Function
        
        ''' <summary>
        ''' Shortcut with a Nothing userState, so this call cannot be told apart from other
        ''' Nothing-state calls when cancelling.
        ''' </summary>
        Public Overloads Sub GetFilePathAsync(ByVal cmy As String, ByVal ext As String, ByVal tid As String, ByVal dat As String, ByVal rac As Integer, ByVal dog As String)
            Me.GetFilePathAsync(cmy, ext, tid, dat, rac, dog, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same argument order as the blocking GetFilePath, plus the caller's userState.
        ''' </summary>
        Public Overloads Sub GetFilePathAsync(ByVal cmy As String, ByVal ext As String, ByVal tid As String, ByVal dat As String, ByVal rac As Integer, ByVal dog As String, ByVal userState As Object)
            ' Lazily creates the shared GetFilePath completion delegate.
            If (Me.GetFilePathOperationCompleted Is Nothing) Then
                Me.GetFilePathOperationCompleted = AddressOf Me.OnGetFilePathOperationCompleted
            End If
            ' Returns as soon as the request is queued; the result comes back through
            ' GetFilePathCompleted.
            Me.InvokeAsync("GetFilePath", New Object() {cmy, ext, tid, dat, rac, dog}, Me.GetFilePathOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetFilePathAsync.
        ''' </summary>
        Private Sub OnGetFilePathOperationCompleted(ByVal arg As Object)
            ' Skips the work when no handler is attached to GetFilePathCompleted.
            If (Not (Me.GetFilePathCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the results array, error, cancel flag and userState unchanged.
                RaiseEvent GetFilePathCompleted(Me, New GetFilePathCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The service still sends a response for this operation, and the call waits for it, but
        ''' the response has no return value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.racedata.example/EnLog", RequestNamespace:="http://www.racedata.example/", ResponseNamespace:="http://www.racedata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub EnLog(ByVal cmy As String, ByVal act As String, ByVal src As String, ByVal pps As String)
            ' The result array from Invoke is discarded. Only a thrown fault tells the caller that
            ' the call failed.
            Me.Invoke("EnLog", New Object() {cmy, act, src, pps})
        End Sub
        
        ''' <summary>
        ''' The four strings are sent in the order cmy, act, src, pps.
        ''' </summary>
        Public Function BeginEnLog(ByVal cmy As String, ByVal act As String, ByVal src As String, ByVal pps As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("EnLog", New Object() {cmy, act, src, pps}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Still required even though nothing is returned: EndInvoke completes the call and
        ''' rethrows any error.
        ''' </summary>
        Public Sub EndEnLog(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        ''' <summary>
        ''' Shortcut that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub EnLogAsync(ByVal cmy As String, ByVal act As String, ByVal src As String, ByVal pps As String)
            Me.EnLogAsync(cmy, act, src, pps, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the EnLog completion delegate, then sends the four strings.
        ''' </summary>
        Public Overloads Sub EnLogAsync(ByVal cmy As String, ByVal act As String, ByVal src As String, ByVal pps As String, ByVal userState As Object)
            If (Me.EnLogOperationCompleted Is Nothing) Then
                Me.EnLogOperationCompleted = AddressOf Me.OnEnLogOperationCompleted
            End If
            ' Returns at once; failures show up only in the completion event's Error.
            Me.InvokeAsync("EnLog", New Object() {cmy, act, src, pps}, Me.EnLogOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for EnLogAsync.
        ''' </summary>
        Private Sub OnEnLogOperationCompleted(ByVal arg As Object)
            ' Nothing happens when EnLogCompleted has no handlers.
            If (Not (Me.EnLogCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Uses the plain AsyncCompletedEventArgs because there is no result to carry.
                RaiseEvent EnLogCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no arguments, so the request wrapper element is sent empty.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.racedata.example/getTime", RequestNamespace:="http://www.racedata.example/", ResponseNamespace:="http://www.racedata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getTime() As String
            ' New Object(-1) {} is a zero-length array: an upper bound of -1 means no elements,
            ' which matches the empty parameter list.
            Dim results() As Object = Me.Invoke("getTime", New Object(-1) {})
            ' The service's answer is passed back as a string exactly as received; this proxy does
            ' not parse it.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Only the callback and state are needed, since the operation has no inputs.
        ''' </summary>
        Public Function BegingetTime(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getTime", New Object(-1) {}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the string result and rethrows any request error.
        ''' </summary>
        Public Function EndgetTime(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Shortcut that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub getTimeAsync()
            Me.getTimeAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' The same empty argument array is sent as in the blocking call.
        ''' </summary>
        Public Overloads Sub getTimeAsync(ByVal userState As Object)
            ' Lazily creates the getTime completion delegate.
            If (Me.getTimeOperationCompleted Is Nothing) Then
                Me.getTimeOperationCompleted = AddressOf Me.OngetTimeOperationCompleted
            End If
            ' Returns at once; the time string arrives through getTimeCompleted.
            Me.InvokeAsync("getTime", New Object(-1) {}, Me.getTimeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for getTimeAsync.
        ''' </summary>
        Private Sub OngetTimeOperationCompleted(ByVal arg As Object)
            ' Skips the work when getTimeCompleted has no subscribers.
            If (Not (Me.getTimeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args receive the untyped Results array.
                RaiseEvent getTimeCompleted(Me, New getTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the single string cid and gets back a dbTracks object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.racedata.example/GetDBTracks", RequestNamespace:="http://www.racedata.example/", ResponseNamespace:="http://www.racedata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDBTracks(ByVal cid As String) As dbTracks
            ' One-element argument array holding cid.
            Dim results() As Object = Me.Invoke("GetDBTracks", New Object() {cid})
            ' The result has already been deserialized as dbTracks; the cast only retypes it.
            Return CType(results(0),dbTracks)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of GetDBTracks.
        ''' </summary>
        Public Function BeginGetDBTracks(ByVal cid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetDBTracks", New Object() {cid}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the dbTracks result, or throws the error from the request.
        ''' </summary>
        Public Function EndGetDBTracks(ByVal asyncResult As System.IAsyncResult) As dbTracks
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),dbTracks)
        End Function
        
        ''' <summary>
        ''' Shortcut that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetDBTracksAsync(ByVal cid As String)
            Me.GetDBTracksAsync(cid, Nothing)
        End Sub
        
        ''' <summary>
        ''' cid plus a userState that CancelAsync can use to identify this call.
        ''' </summary>
        Public Overloads Sub GetDBTracksAsync(ByVal cid As String, ByVal userState As Object)
            ' Lazily creates the GetDBTracks completion delegate.
            If (Me.GetDBTracksOperationCompleted Is Nothing) Then
                Me.GetDBTracksOperationCompleted = AddressOf Me.OnGetDBTracksOperationCompleted
            End If
            ' Returns immediately; the dbTracks result comes back through GetDBTracksCompleted.
            Me.InvokeAsync("GetDBTracks", New Object() {cid}, Me.GetDBTracksOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetDBTracksAsync.
        ''' </summary>
        Private Sub OnGetDBTracksOperationCompleted(ByVal arg As Object)
            ' With no handlers attached, the result is dropped.
            If (Not (Me.GetDBTracksCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the untyped results for handlers.
                RaiseEvent GetDBTracksCompleted(Me, New GetDBTracksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the strings cmy and nat and the integer ct, and returns a Banner.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.racedata.example/getBanner", RequestNamespace:="http://www.racedata.example/", ResponseNamespace:="http://www.racedata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getBanner(ByVal cmy As String, ByVal nat As String, ByVal ct As Integer) As Banner
            ' The argument order cmy, nat, ct must match the parameter order.
            Dim results() As Object = Me.Invoke("getBanner", New Object() {cmy, nat, ct})
            ' Retypes the deserialized Banner result.
            Return CType(results(0),Banner)
        End Function
        
        ''' <summary>
        ''' Non-blocking start; the Banner comes back only from EndgetBanner.
        ''' </summary>
        Public Function BegingetBanner(ByVal cmy As String, ByVal nat As String, ByVal ct As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getBanner", New Object() {cmy, nat, ct}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass the IAsyncResult returned by BegingetBanner.
        ''' </summary>
        Public Function EndgetBanner(ByVal asyncResult As System.IAsyncResult) As Banner
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Banner)
        End Function
        
        ''' <summary>
        ''' Shortcut that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub getBannerAsync(ByVal cmy As String, ByVal nat As String, ByVal ct As Integer)
            Me.getBannerAsync(cmy, nat, ct, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same three arguments as getBanner, plus userState.
        ''' </summary>
        Public Overloads Sub getBannerAsync(ByVal cmy As String, ByVal nat As String, ByVal ct As Integer, ByVal userState As Object)
            ' Lazily creates the getBanner completion delegate.
            If (Me.getBannerOperationCompleted Is Nothing) Then
                Me.getBannerOperationCompleted = AddressOf Me.OngetBannerOperationCompleted
            End If
            ' Returns at once; errors surface in getBannerCompleted's Error.
            Me.InvokeAsync("getBanner", New Object() {cmy, nat, ct}, Me.getBannerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for getBannerAsync.
        ''' </summary>
        Private Sub OngetBannerOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler is attached.
            If (Not (Me.getBannerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the results, error, cancel flag and userState.
                RaiseEvent getBannerCompleted(Me, New getBannerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the single string tcd and returns an EventInfo.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.racedata.example/GetEvent", RequestNamespace:="http://www.racedata.example/", ResponseNamespace:="http://www.racedata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEvent(ByVal tcd As String) As EventInfo
            ' One-element argument array holding tcd.
            Dim results() As Object = Me.Invoke("GetEvent", New Object() {tcd})
            ' Retypes the deserialized EventInfo.
            Return CType(results(0),EventInfo)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of GetEvent.
        ''' </summary>
        Public Function BeginGetEvent(ByVal tcd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetEvent", New Object() {tcd}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the EventInfo or rethrows the request's error.
        ''' </summary>
        Public Function EndGetEvent(ByVal asyncResult As System.IAsyncResult) As EventInfo
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),EventInfo)
        End Function
        
        ''' <summary>
        ''' Shortcut that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetEventAsync(ByVal tcd As String)
            Me.GetEventAsync(tcd, Nothing)
        End Sub
        
        ''' <summary>
        ''' tcd plus userState for cancellation and matching.
        ''' </summary>
        Public Overloads Sub GetEventAsync(ByVal tcd As String, ByVal userState As Object)
            ' Lazily creates the GetEvent completion delegate.
            If (Me.GetEventOperationCompleted Is Nothing) Then
                Me.GetEventOperationCompleted = AddressOf Me.OnGetEventOperationCompleted
            End If
            ' Returns at once; the EventInfo arrives through GetEventCompleted.
            Me.InvokeAsync("GetEvent", New Object() {tcd}, Me.GetEventOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetEventAsync.
        ''' </summary>
        Private Sub OnGetEventOperationCompleted(ByVal arg As Object)
            ' Does nothing when GetEventCompleted has no subscribers.
            If (Not (Me.GetEventCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the untyped results to the event args.
                RaiseEvent GetEventCompleted(Me, New GetEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same single tcd argument as GetEvent, but the result is deserialized as Soccer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.racedata.example/GetSoccerEvent", RequestNamespace:="http://www.racedata.example/", ResponseNamespace:="http://www.racedata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSoccerEvent(ByVal tcd As String) As Soccer
            ' One-element argument array holding tcd.
            Dim results() As Object = Me.Invoke("GetSoccerEvent", New Object() {tcd})
            ' Retypes the deserialized Soccer object.
            Return CType(results(0),Soccer)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of GetSoccerEvent.
        ''' </summary>
        Public Function BeginGetSoccerEvent(ByVal tcd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetSoccerEvent", New Object() {tcd}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Soccer result or rethrows the request's error.
        ''' </summary>
        Public Function EndGetSoccerEvent(ByVal asyncResult As System.IAsyncResult) As Soccer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Soccer)
        End Function
        
        ''' <summary>
        ''' Shortcut that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetSoccerEventAsync(ByVal tcd As String)
            Me.GetSoccerEventAsync(tcd, Nothing)
        End Sub
        
        ''' <summary>
        ''' tcd plus userState.
        ''' </summary>
        Public Overloads Sub GetSoccerEventAsync(ByVal tcd As String, ByVal userState As Object)
            ' Lazily creates the GetSoccerEvent completion delegate.
            If (Me.GetSoccerEventOperationCompleted Is Nothing) Then
                Me.GetSoccerEventOperationCompleted = AddressOf Me.OnGetSoccerEventOperationCompleted
            End If
            ' Returns at once; the outcome arrives through GetSoccerEventCompleted.
            Me.InvokeAsync("GetSoccerEvent", New Object() {tcd}, Me.GetSoccerEventOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetSoccerEventAsync.
        ''' </summary>
        Private Sub OnGetSoccerEventOperationCompleted(ByVal arg As Object)
            ' Skips the work when no handler is attached.
            If (Not (Me.GetSoccerEventCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion data unchanged.
                RaiseEvent GetSoccerEventCompleted(Me, New GetSoccerEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Also takes tcd, and returns an Entries object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.racedata.example/GetEntries", RequestNamespace:="http://www.racedata.example/", ResponseNamespace:="http://www.racedata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEntries(ByVal tcd As String) As Entries
            ' One-element argument array holding tcd.
            Dim results() As Object = Me.Invoke("GetEntries", New Object() {tcd})
            ' Retypes the deserialized Entries.
            Return CType(results(0),Entries)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of GetEntries.
        ''' </summary>
        Public Function BeginGetEntries(ByVal tcd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetEntries", New Object() {tcd}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Entries or rethrows the request's error.
        ''' </summary>
        Public Function EndGetEntries(ByVal asyncResult As System.IAsyncResult) As Entries
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Entries)
        End Function
        
        ''' <summary>
        ''' Shortcut that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetEntriesAsync(ByVal tcd As String)
            Me.GetEntriesAsync(tcd, Nothing)
        End Sub
        
        ''' <summary>
        ''' tcd plus userState.
        ''' </summary>
        Public Overloads Sub GetEntriesAsync(ByVal tcd As String, ByVal userState As Object)
            ' Lazily creates the GetEntries completion delegate.
            If (Me.GetEntriesOperationCompleted Is Nothing) Then
                Me.GetEntriesOperationCompleted = AddressOf Me.OnGetEntriesOperationCompleted
            End If
            ' Returns at once; the result arrives through GetEntriesCompleted.
            Me.InvokeAsync("GetEntries", New Object() {tcd}, Me.GetEntriesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetEntriesAsync.
        ''' </summary>
        Private Sub OnGetEntriesOperationCompleted(ByVal arg As Object)
            ' Does nothing without subscribers.
            If (Not (Me.GetEntriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the untyped results and status.
                RaiseEvent GetEntriesCompleted(Me, New GetEntriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no arguments and returns a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.racedata.example/getMapFlag", RequestNamespace:="http://www.racedata.example/", ResponseNamespace:="http://www.racedata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMapFlag() As Boolean
            ' Zero-length argument array for an operation with no parameters.
            Dim results() As Object = Me.Invoke("getMapFlag", New Object(-1) {})
            ' CType turns a Nothing result into False, so a missing value and a real False look
            ' the same to the caller.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of getMapFlag.
        ''' </summary>
        Public Function BegingetMapFlag(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getMapFlag", New Object(-1) {}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean; a Nothing result becomes False here as well.
        ''' </summary>
        Public Function EndgetMapFlag(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Shortcut that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub getMapFlagAsync()
            Me.getMapFlagAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Sends the empty argument list with the caller's userState.
        ''' </summary>
        Public Overloads Sub getMapFlagAsync(ByVal userState As Object)
            ' Lazily creates the getMapFlag completion delegate.
            If (Me.getMapFlagOperationCompleted Is Nothing) Then
                Me.getMapFlagOperationCompleted = AddressOf Me.OngetMapFlagOperationCompleted
            End If
            ' Returns at once; the flag arrives through getMapFlagCompleted.
            Me.InvokeAsync("getMapFlag", New Object(-1) {}, Me.getMapFlagOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for getMapFlagAsync.
        ''' </summary>
        Private Sub OngetMapFlagOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when nobody listens.
            If (Not (Me.getMapFlagCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean stays boxed inside Results until the event args read it.
                RaiseEvent getMapFlagCompleted(Me, New getMapFlagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No arguments and a Boolean result, with the same call shape as getMapFlag.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.racedata.example/getPoolsFlag", RequestNamespace:="http://www.racedata.example/", ResponseNamespace:="http://www.racedata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getPoolsFlag() As Boolean
            ' Empty argument array.
            Dim results() As Object = Me.Invoke("getPoolsFlag", New Object(-1) {})
            ' A Nothing result converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of getPoolsFlag.
        ''' </summary>
        Public Function BegingetPoolsFlag(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getPoolsFlag", New Object(-1) {}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean or rethrows the request's error.
        ''' </summary>
        Public Function EndgetPoolsFlag(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Shortcut that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub getPoolsFlagAsync()
            Me.getPoolsFlagAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Sends the empty argument list with userState.
        ''' </summary>
        Public Overloads Sub getPoolsFlagAsync(ByVal userState As Object)
            ' Lazily creates the getPoolsFlag completion delegate.
            If (Me.getPoolsFlagOperationCompleted Is Nothing) Then
                Me.getPoolsFlagOperationCompleted = AddressOf Me.OngetPoolsFlagOperationCompleted
            End If
            ' Returns at once; the result arrives through getPoolsFlagCompleted.
            Me.InvokeAsync("getPoolsFlag", New Object(-1) {}, Me.getPoolsFlagOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for getPoolsFlagAsync.
        ''' </summary>
        Private Sub OngetPoolsFlagOperationCompleted(ByVal arg As Object)
            ' Does nothing when no handler is attached.
            If (Not (Me.getPoolsFlagCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the boxed Boolean inside Results.
                RaiseEvent getPoolsFlagCompleted(Me, New getPoolsFlagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A parameterless operation that returns the service's Boolean answer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.racedata.example/LoadTrackMap", RequestNamespace:="http://www.racedata.example/", ResponseNamespace:="http://www.racedata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadTrackMap() As Boolean
            ' Empty argument array.
            Dim results() As Object = Me.Invoke("LoadTrackMap", New Object(-1) {})
            ' A Nothing result converts to False, the same as an explicit False reply.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of LoadTrackMap.
        ''' </summary>
        Public Function BeginLoadTrackMap(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoadTrackMap", New Object(-1) {}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean or rethrows the request's error.
        ''' </summary>
        Public Function EndLoadTrackMap(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Shortcut that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub LoadTrackMapAsync()
            Me.LoadTrackMapAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Sends the empty argument list with userState.
        ''' </summary>
        Public Overloads Sub LoadTrackMapAsync(ByVal userState As Object)
            ' Lazily creates the LoadTrackMap completion delegate.
            If (Me.LoadTrackMapOperationCompleted Is Nothing) Then
                Me.LoadTrackMapOperationCompleted = AddressOf Me.OnLoadTrackMapOperationCompleted
            End If
            ' Returns at once; the reply arrives through LoadTrackMapCompleted.
            Me.InvokeAsync("LoadTrackMap", New Object(-1) {}, Me.LoadTrackMapOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for LoadTrackMapAsync.
        ''' </summary>
        Private Sub OnLoadTrackMapOperationCompleted(ByVal arg As Object)
            ' Skips the work without subscribers.
            If (Not (Me.LoadTrackMapCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards results and status to handlers.
                RaiseEvent LoadTrackMapCompleted(Me, New LoadTrackMapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A parameterless operation that returns a Boolean, with the same call shape as
        ''' LoadTrackMap.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.racedata.example/LoadPoolsList", RequestNamespace:="http://www.racedata.example/", ResponseNamespace:="http://www.racedata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadPoolsList() As Boolean
            ' Empty argument array.
            Dim results() As Object = Me.Invoke("LoadPoolsList", New Object(-1) {})
            ' A Nothing result converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of LoadPoolsList.
        ''' </summary>
        Public Function BeginLoadPoolsList(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoadPoolsList", New Object(-1) {}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean or rethrows the request's error.
        ''' </summary>
        Public Function EndLoadPoolsList(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Shortcut that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub LoadPoolsListAsync()
            Me.LoadPoolsListAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Sends the empty argument list with userState.
        ''' </summary>
        Public Overloads Sub LoadPoolsListAsync(ByVal userState As Object)
            ' Lazily creates the LoadPoolsList completion delegate.
            If (Me.LoadPoolsListOperationCompleted Is Nothing) Then
                Me.LoadPoolsListOperationCompleted = AddressOf Me.OnLoadPoolsListOperationCompleted
            End If
            ' Returns at once; the reply arrives through LoadPoolsListCompleted.
            Me.InvokeAsync("LoadPoolsList", New Object(-1) {}, Me.LoadPoolsListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for LoadPoolsListAsync.
        ''' </summary>
        Private Sub OnLoadPoolsListOperationCompleted(ByVal arg As Object)
            ' Does nothing when no handler is attached.
            If (Not (Me.LoadPoolsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards results and status.
                RaiseEvent LoadPoolsListCompleted(Me, New LoadPoolsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one string, tid, and returns one string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.racedata.example/Tid2Tcd", RequestNamespace:="http://www.racedata.example/", ResponseNamespace:="http://www.racedata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tid2Tcd(ByVal tid As String) As String
            ' One-element argument array holding tid.
            Dim results() As Object = Me.Invoke("Tid2Tcd", New Object() {tid})
            ' A Nothing reply stays Nothing after the cast.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of Tid2Tcd.
        ''' </summary>
        Public Function BeginTid2Tcd(ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Tid2Tcd", New Object() {tid}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the string or rethrows the request's error.
        ''' </summary>
        Public Function EndTid2Tcd(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Shortcut that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub Tid2TcdAsync(ByVal tid As String)
            Me.Tid2TcdAsync(tid, Nothing)
        End Sub
        
        ''' <summary>
        ''' tid plus userState.
        ''' </summary>
        Public Overloads Sub Tid2TcdAsync(ByVal tid As String, ByVal userState As Object)
            ' Lazily creates the Tid2Tcd completion delegate.
            If (Me.Tid2TcdOperationCompleted Is Nothing) Then
                Me.Tid2TcdOperationCompleted = AddressOf Me.OnTid2TcdOperationCompleted
            End If
            ' Returns at once; the string arrives through Tid2TcdCompleted.
            Me.InvokeAsync("Tid2Tcd", New Object() {tid}, Me.Tid2TcdOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Tid2TcdAsync.
        ''' </summary>
        Private Sub OnTid2TcdOperationCompleted(ByVal arg As Object)
            ' Skips the work without subscribers.
            If (Not (Me.Tid2TcdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the untyped results.
                RaiseEvent Tid2TcdCompleted(Me, New Tid2TcdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as Tid2Tcd: one string tid in, one string out, under its own SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.racedata.example/Tid2Trk", RequestNamespace:="http://www.racedata.example/", ResponseNamespace:="http://www.racedata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tid2Trk(ByVal tid As String) As String
            ' One-element argument array holding tid.
            Dim results() As Object = Me.Invoke("Tid2Trk", New Object() {tid})
            ' A Nothing reply stays Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of Tid2Trk.
        ''' </summary>
        Public Function BeginTid2Trk(ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Tid2Trk", New Object() {tid}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the string or rethrows the request's error.
        ''' </summary>
        Public Function EndTid2Trk(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Shortcut that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub Tid2TrkAsync(ByVal tid As String)
            Me.Tid2TrkAsync(tid, Nothing)
        End Sub
        
        ''' <summary>
        ''' tid plus userState.
        ''' </summary>
        Public Overloads Sub Tid2TrkAsync(ByVal tid As String, ByVal userState As Object)
            ' Lazily creates the Tid2Trk completion delegate.
            If (Me.Tid2TrkOperationCompleted Is Nothing) Then
                Me.Tid2TrkOperationCompleted = AddressOf Me.OnTid2TrkOperationCompleted
            End If
            ' Returns at once; the string arrives through Tid2TrkCompleted.
            Me.InvokeAsync("Tid2Trk", New Object() {tid}, Me.Tid2TrkOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Tid2TrkAsync.
        ''' </summary>
        Private Sub OnTid2TrkOperationCompleted(ByVal arg As Object)
            ' Does nothing without subscribers.
            If (Not (Me.Tid2TrkCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion data.
                RaiseEvent Tid2TrkCompleted(Me, New Tid2TrkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' One string tid in and one string out, under the Tid2Sig action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.racedata.example/Tid2Sig", RequestNamespace:="http://www.racedata.example/", ResponseNamespace:="http://www.racedata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tid2Sig(ByVal tid As String) As String
            ' One-element argument array holding tid.
            Dim results() As Object = Me.Invoke("Tid2Sig", New Object() {tid})
            ' A Nothing reply stays Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of Tid2Sig.
        ''' </summary>
        Public Function BeginTid2Sig(ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Tid2Sig", New Object() {tid}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the string or rethrows the request's error.
        ''' </summary>
        Public Function EndTid2Sig(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Shortcut that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub Tid2SigAsync(ByVal tid As String)
            Me.Tid2SigAsync(tid, Nothing)
        End Sub
        
        ''' <summary>
        ''' tid plus userState.
        ''' </summary>
        Public Overloads Sub Tid2SigAsync(ByVal tid As String, ByVal userState As Object)
            ' Lazily creates the Tid2Sig completion delegate.
            If (Me.Tid2SigOperationCompleted Is Nothing) Then
                Me.Tid2SigOperationCompleted = AddressOf Me.OnTid2SigOperationCompleted
            End If
            ' Returns at once; the string arrives through Tid2SigCompleted.
            Me.InvokeAsync("Tid2Sig", New Object() {tid}, Me.Tid2SigOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Tid2SigAsync.
        ''' </summary>
        Private Sub OnTid2SigOperationCompleted(ByVal arg As Object)
            ' Skips the work without subscribers.
            If (Not (Me.Tid2SigCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion data.
                RaiseEvent Tid2SigCompleted(Me, New Tid2SigCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' One string tid in and one string out, under the Tid2Spt action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.racedata.example/Tid2Spt", RequestNamespace:="http://www.racedata.example/", ResponseNamespace:="http://www.racedata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tid2Spt(ByVal tid As String) As String
            ' One-element argument array holding tid.
            Dim results() As Object = Me.Invoke("Tid2Spt", New Object() {tid})
            ' A Nothing reply stays Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of Tid2Spt.
        ''' </summary>
        Public Function BeginTid2Spt(ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Tid2Spt", New Object() {tid}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the string or rethrows the request's error.
        ''' </summary>
        Public Function EndTid2Spt(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Shortcut that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub Tid2SptAsync(ByVal tid As String)
            Me.Tid2SptAsync(tid, Nothing)
        End Sub
        
        ''' <summary>
        ''' tid plus userState.
        ''' </summary>
        Public Overloads Sub Tid2SptAsync(ByVal tid As String, ByVal userState As Object)
            ' Lazily creates the Tid2Spt completion delegate.
            If (Me.Tid2SptOperationCompleted Is Nothing) Then
                Me.Tid2SptOperationCompleted = AddressOf Me.OnTid2SptOperationCompleted
            End If
            ' Returns at once; the string arrives through Tid2SptCompleted.
            Me.InvokeAsync("Tid2Spt", New Object() {tid}, Me.Tid2SptOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Tid2SptAsync.
        ''' </summary>
        Private Sub OnTid2SptOperationCompleted(ByVal arg As Object)
            ' Does nothing without subscribers.
            If (Not (Me.Tid2SptCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion data.
                RaiseEvent Tid2SptCompleted(Me, New Tid2SptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' One string tid in and one string out, under the Tid2Nat action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.racedata.example/Tid2Nat", RequestNamespace:="http://www.racedata.example/", ResponseNamespace:="http://www.racedata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tid2Nat(ByVal tid As String) As String
            ' One-element argument array holding tid.
            Dim results() As Object = Me.Invoke("Tid2Nat", New Object() {tid})
            ' A Nothing reply stays Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of Tid2Nat.
        ''' </summary>
        Public Function BeginTid2Nat(ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Tid2Nat", New Object() {tid}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the string or rethrows the request's error.
        ''' </summary>
        Public Function EndTid2Nat(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Shortcut that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub Tid2NatAsync(ByVal tid As String)
            Me.Tid2NatAsync(tid, Nothing)
        End Sub
        
        ''' <summary>
        ''' tid plus userState.
        ''' </summary>
        Public Overloads Sub Tid2NatAsync(ByVal tid As String, ByVal userState As Object)
            ' Lazily creates the Tid2Nat completion delegate.
            If (Me.Tid2NatOperationCompleted Is Nothing) Then
                Me.Tid2NatOperationCompleted = AddressOf Me.OnTid2NatOperationCompleted
            End If
            ' Returns at once; the string arrives through Tid2NatCompleted.
            Me.InvokeAsync("Tid2Nat", New Object() {tid}, Me.Tid2NatOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Tid2NatAsync.
        ''' </summary>
        Private Sub OnTid2NatOperationCompleted(ByVal arg As Object)
            ' Skips the work without subscribers.
            If (Not (Me.Tid2NatCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion data.
                RaiseEvent Tid2NatCompleted(Me, New Tid2NatCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation whose single string parameter is tps rather than tid or tcd; the
        ''' element sent on the wire is named tps.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.racedata.example/Tps2Tpl", RequestNamespace:="http://www.racedata.example/", ResponseNamespace:="http://www.racedata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tps2Tpl(ByVal tps As String) As String
            ' One-element argument array holding tps.
            Dim results() As Object = Me.Invoke("Tps2Tpl", New Object() {tps})
            ' A Nothing reply stays Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of Tps2Tpl.
        ''' </summary>
        Public Function BeginTps2Tpl(ByVal tps As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Tps2Tpl", New Object() {tps}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the string or rethrows the request's error.
        ''' </summary>
        Public Function EndTps2Tpl(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Shortcut that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub Tps2TplAsync(ByVal tps As String)
            Me.Tps2TplAsync(tps, Nothing)
        End Sub
        
        ''' <summary>
        ''' tps plus userState.
        ''' </summary>
        Public Overloads Sub Tps2TplAsync(ByVal tps As String, ByVal userState As Object)
            ' Lazily creates the Tps2Tpl completion delegate.
            If (Me.Tps2TplOperationCompleted Is Nothing) Then
                Me.Tps2TplOperationCompleted = AddressOf Me.OnTps2TplOperationCompleted
            End If
            ' Returns at once; the string arrives through Tps2TplCompleted.
            Me.InvokeAsync("Tps2Tpl", New Object() {tps}, Me.Tps2TplOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Tps2TplAsync.
        ''' </summary>
        Private Sub OnTps2TplOperationCompleted(ByVal arg As Object)
            ' Does nothing without subscribers.
            If (Not (Me.Tps2TplCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion data.
                RaiseEvent Tps2TplCompleted(Me, New Tps2TplCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending Async call that was started with this userState. That call's
        ''' Completed event is then raised with Cancelled set to True. Calls made through the
        ''' blocking or Begin/End methods are not tracked by userState, so this does not reach them.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Forwards to the base class unchanged; the shadowing only puts the method on this
            ' type's surface.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether a URL points at a service on this machine. The constructor and the Url
        ''' setter use the answer to manage default credentials.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A missing URL counts as not local and is never parsed.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A non-empty value that is not an absolute URI makes this constructor throw
            ' UriFormatException. The exception escapes through the constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Every other host, or a port below 1024, counts as not local.
            Return false
        End Function
    End Class
    
End Namespace
