' Provides a typed client for a SOAP web service, with thirteen operations; each is sent as a
' document/literal wrapped request through the SoapHttpClientProtocol base class. Each operation
' comes in up to three calling styles that share one set of serialization metadata. The
' synchronous method blocks on Invoke. The Begin/End pair follows the IAsyncResult pattern. The
' Async overloads start InvokeAsync and report back through a private completion handler that
' raises a typed event. The per-operation SendOrPostCallback fields are created on the first Async
' call and reused afterwards. The operation name string passed to the base class must match the
' attributed synchronous method's name, because that method's signature drives how the request is
' built.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BELSAVIK
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds the completion delegate for GetIEreservesAsync. It stays Nothing until the first
        ''' Async call assigns it, and later calls reuse the same delegate instead of allocating a
        ''' new one each time.
        ''' </summary>
        Private GetIEreservesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the cached completion delegate for GetIEeventAsync, assigned on its first use in
        ''' the same lazy way as the other fields.
        ''' </summary>
        Private GetIEeventOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the completion delegate for suspendTerminalsAsync; its handler reports only error,
        ''' cancellation and user state, because the operation returns nothing.
        ''' </summary>
        Private suspendTerminalsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPotsTidOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFilePathOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the completion delegate for EnLogAsync, which, like suspendTerminals, has no
        ''' result to hand back.
        ''' </summary>
        Private EnLogOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getTimeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDBTracksOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getBannerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetEventOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSoccerEventOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetEntriesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the completion delegate for getMapFlagAsync, assigned on first use by that method.
        ''' </summary>
        Private getMapFlagOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The first attribute argument becomes the SOAPAction header. Wrapped style puts the
        ''' parameters inside one element named after the method in the request namespace. Literal
        ''' use serializes them by XML schema rather than SOAP encoding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.wagering-service.example/GetIEreserves", RequestNamespace:="http://www.wagering-service.example/", ResponseNamespace:="http://www.wagering-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetIEreserves(ByVal tcd As String, ByVal dat As String) As EventReserves
            ' Invoke finds this method's metadata by the name "GetIEreserves", serializes tcd and
            ' dat in array order, and blocks until the reply arrives; a SOAP fault from the server
            ' is thrown here as an exception.
            Dim results() As Object = Me.Invoke("GetIEreserves", New Object() {tcd, dat})
            ' The first element of the results array carries the deserialized return value. If the
            ' reply holds no value, CType of Nothing to a class type gives Nothing rather than
            ' throwing.
            Return CType(results(0),EventReserves)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking; the IAsyncResult returned here must later be
        ''' passed to EndGetIEreserves to obtain the value.
        ''' </summary>
        Public Function BeginGetIEreserves(ByVal tcd As String, ByVal dat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetIEreserves", New Object() {tcd, dat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke waits for the request begun by BeginGetIEreserves if it has not yet finished,
        ''' and rethrows any transport or fault exception from it.
        ''' </summary>
        Public Function EndGetIEreserves(ByVal asyncResult As System.IAsyncResult) As EventReserves
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),EventReserves)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state, so the call cannot be singled out later through that
        ''' state object.
        ''' </summary>
        Public Overloads Sub GetIEreservesAsync(ByVal tcd As String, ByVal dat As String)
            Me.GetIEreservesAsync(tcd, dat, Nothing)
        End Sub
        
        ''' <summary>
        ''' A non-Nothing userState tags this call so the base class can track it; the base class
        ''' rejects a second outstanding call that uses the same state object.
        ''' </summary>
        Public Overloads Sub GetIEreservesAsync(ByVal tcd As String, ByVal dat As String, ByVal userState As Object)
            ' Assigns the delegate only once, so repeated Async calls share one callback bound to
            ' this instance.
            If (Me.GetIEreservesOperationCompleted Is Nothing) Then
                Me.GetIEreservesOperationCompleted = AddressOf Me.OnGetIEreservesOperationCompleted
            End If
            ' InvokeAsync returns at once; when the reply or an error arrives, the cached callback
            ' is posted through the synchronization context captured at this call, such as a UI
            ' thread.
            Me.InvokeAsync("GetIEreserves", New Object() {tcd, dat}, Me.GetIEreservesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's InvokeCompletedEventArgs as a plain Object, which is why it is
        ''' cast before use.
        ''' </summary>
        Private Sub OnGetIEreservesOperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when no handler is subscribed, so an unobserved
            ' completion does no further work.
            If (Not (Me.GetIEreservesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the raw results array, error, cancel flag and user state so subscribers
                ' can read the typed result or see the failure.
                RaiseEvent GetIEreservesCompleted(Me, New GetIEreservesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shares the same action namespace as GetIEreserves and takes the same tcd and dat pair,
        ''' but the reply is deserialized as EventInfo.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.wagering-service.example/GetIEevent", RequestNamespace:="http://www.wagering-service.example/", ResponseNamespace:="http://www.wagering-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetIEevent(ByVal tcd As String, ByVal dat As String) As EventInfo
            ' The argument order tcd, dat must match this method's parameter order, since Invoke
            ' serializes the array against that signature.
            Dim results() As Object = Me.Invoke("GetIEevent", New Object() {tcd, dat})
            Return CType(results(0),EventInfo)
        End Function
        
        Public Function BeginGetIEevent(ByVal tcd As String, ByVal dat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Builds the same two-element argument array as the synchronous call, so both styles
            ' send identical requests.
            Return Me.BeginInvoke("GetIEevent", New Object() {tcd, dat}, callback, asyncState)
        End Function
        
        Public Function EndGetIEevent(ByVal asyncResult As System.IAsyncResult) As EventInfo
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast to EventInfo matches the synchronous return type; a mismatch here would
            ' throw InvalidCastException only after the call had succeeded.
            Return CType(results(0),EventInfo)
        End Function
        
        Public Overloads Sub GetIEeventAsync(ByVal tcd As String, ByVal dat As String)
            Me.GetIEeventAsync(tcd, dat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same lazy delegate and user-state rules as GetIEreservesAsync, with its own
        ''' cached field.
        ''' </summary>
        Public Overloads Sub GetIEeventAsync(ByVal tcd As String, ByVal dat As String, ByVal userState As Object)
            If (Me.GetIEeventOperationCompleted Is Nothing) Then
                Me.GetIEeventOperationCompleted = AddressOf Me.OnGetIEeventOperationCompleted
            End If
            Me.InvokeAsync("GetIEevent", New Object() {tcd, dat}, Me.GetIEeventOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetIEeventOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetIEeventCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion in GetIEeventCompletedEventArgs, which receives the results
                ' array whose first element is the EventInfo.
                RaiseEvent GetIEeventCompleted(Me, New GetIEeventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Declared as a Sub, so the response element carries no return value and nothing is read
        ''' from the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.wagering-service.example/suspendTerminals", RequestNamespace:="http://www.wagering-service.example/", ResponseNamespace:="http://www.wagering-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub suspendTerminals()
            ' New Object(-1) {} has an upper bound of -1, which makes an empty argument array; the
            ' request element therefore has no child parameters.
            Me.Invoke("suspendTerminals", New Object(-1) {})
        End Sub
        
        ''' <summary>
        ''' Begins the parameterless call; only the callback and state are supplied, and the
        ''' argument array is again empty.
        ''' </summary>
        Public Function BeginsuspendTerminals(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("suspendTerminals", New Object(-1) {}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns nothing, but still has to be called so that a fault raised by the server is
        ''' observed instead of being lost.
        ''' </summary>
        Public Sub EndsuspendTerminals(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        Public Overloads Sub suspendTerminalsAsync()
            Me.suspendTerminalsAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the completion delegate on first use and then starts the empty-argument request.
        ''' </summary>
        Public Overloads Sub suspendTerminalsAsync(ByVal userState As Object)
            If (Me.suspendTerminalsOperationCompleted Is Nothing) Then
                Me.suspendTerminalsOperationCompleted = AddressOf Me.OnsuspendTerminalsOperationCompleted
            End If
            Me.InvokeAsync("suspendTerminals", New Object(-1) {}, Me.suspendTerminalsOperationCompleted, userState)
        End Sub
        
        Private Sub OnsuspendTerminalsOperationCompleted(ByVal arg As Object)
            If (Not (Me.suspendTerminalsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Uses the plain AsyncCompletedEventArgs because there is no Results array to
                ' expose; subscribers only learn about an error, a cancellation or their user
                ' state.
                RaiseEvent suspendTerminalsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.wagering-service.example/GetPotsTid", RequestNamespace:="http://www.wagering-service.example/", ResponseNamespace:="http://www.wagering-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPotsTid(ByVal cmy As String, ByVal tid As String) As String
            ' Sends cmy before tid; swapping the two local values would still compile, because
            ' both are String, but would fill the wrong request elements.
            Dim results() As Object = Me.Invoke("GetPotsTid", New Object() {cmy, tid})
            ' A missing value in the reply gives Nothing, since CType of Nothing to String is
            ' Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Function BeginGetPotsTid(ByVal cmy As String, ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetPotsTid", New Object() {cmy, tid}, callback, asyncState)
        End Function
        
        Public Function EndGetPotsTid(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetPotsTidAsync(ByVal cmy As String, ByVal tid As String)
            Me.GetPotsTidAsync(cmy, tid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the shared Async pattern for GetPotsTid, with the two strings passed in the same
        ''' order as the synchronous call.
        ''' </summary>
        Public Overloads Sub GetPotsTidAsync(ByVal cmy As String, ByVal tid As String, ByVal userState As Object)
            If (Me.GetPotsTidOperationCompleted Is Nothing) Then
                Me.GetPotsTidOperationCompleted = AddressOf Me.OnGetPotsTidOperationCompleted
            End If
            Me.InvokeAsync("GetPotsTid", New Object() {cmy, tid}, Me.GetPotsTidOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPotsTidOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPotsTidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args hold the results array; the string result is the first element.
                RaiseEvent GetPotsTidCompleted(Me, New GetPotsTidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes six parameters, one of them the Integer rac; every Async and Begin variant below
        ''' must keep this exact order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.wagering-service.example/GetFilePath", RequestNamespace:="http://www.wagering-service.example/", ResponseNamespace:="http://www.wagering-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFilePath(ByVal cmy As String, ByVal ext As String, ByVal tid As String, ByVal dat As String, ByVal rac As Integer, ByVal dog As String) As FilePath
            ' rac is boxed into the Object array as an Integer, so it is serialized with the
            ' integer schema type taken from this method's signature, not as text.
            Dim results() As Object = Me.Invoke("GetFilePath", New Object() {cmy, ext, tid, dat, rac, dog})
            Return CType(results(0),FilePath)
        End Function
        
        Public Function BeginGetFilePath(ByVal cmy As String, ByVal ext As String, ByVal tid As String, ByVal dat As String, ByVal rac As Integer, ByVal dog As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Repeats the six arguments in the same order, followed by callback and state, which
            ' are not sent to the server.
            Return Me.BeginInvoke("GetFilePath", New Object() {cmy, ext, tid, dat, rac, dog}, callback, asyncState)
        End Function
        
        Public Function EndGetFilePath(ByVal asyncResult As System.IAsyncResult) As FilePath
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply's first element is cast to FilePath; the other result array positions are
            ' not used.
            Return CType(results(0),FilePath)
        End Function
        
        Public Overloads Sub GetFilePathAsync(ByVal cmy As String, ByVal ext As String, ByVal tid As String, ByVal dat As String, ByVal rac As Integer, ByVal dog As String)
            Me.GetFilePathAsync(cmy, ext, tid, dat, rac, dog, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback once, then starts the six-argument request tagged with userState.
        ''' </summary>
        Public Overloads Sub GetFilePathAsync(ByVal cmy As String, ByVal ext As String, ByVal tid As String, ByVal dat As String, ByVal rac As Integer, ByVal dog As String, ByVal userState As Object)
            If (Me.GetFilePathOperationCompleted Is Nothing) Then
                Me.GetFilePathOperationCompleted = AddressOf Me.OnGetFilePathOperationCompleted
            End If
            Me.InvokeAsync("GetFilePath", New Object() {cmy, ext, tid, dat, rac, dog}, Me.GetFilePathOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFilePathOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFilePathCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the full results array so GetFilePathCompletedEventArgs can supply the
                ' FilePath value to subscribers.
                RaiseEvent GetFilePathCompleted(Me, New GetFilePathCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A Sub operation taking four strings; the caller gets no data back, only success or an
        ''' exception.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.wagering-service.example/EnLog", RequestNamespace:="http://www.wagering-service.example/", ResponseNamespace:="http://www.wagering-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub EnLog(ByVal cmy As String, ByVal act As String, ByVal src As String, ByVal pps As String)
            ' Even with no return value, Invoke blocks until the response arrives and throws if
            ' the server replies with a fault.
            Me.Invoke("EnLog", New Object() {cmy, act, src, pps})
        End Sub
        
        Public Function BeginEnLog(ByVal cmy As String, ByVal act As String, ByVal src As String, ByVal pps As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the four-argument request without blocking; EndEnLog must be called to
            ' observe its outcome.
            Return Me.BeginInvoke("EnLog", New Object() {cmy, act, src, pps}, callback, asyncState)
        End Function
        
        Public Sub EndEnLog(ByVal asyncResult As System.IAsyncResult)
            ' The results array from EndInvoke is discarded, because the operation declares no
            ' return value.
            Me.EndInvoke(asyncResult)
        End Sub
        
        Public Overloads Sub EnLogAsync(ByVal cmy As String, ByVal act As String, ByVal src As String, ByVal pps As String)
            Me.EnLogAsync(cmy, act, src, pps, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts EnLog asynchronously; completion is reported through EnLogCompleted with no
        ''' result payload.
        ''' </summary>
        Public Overloads Sub EnLogAsync(ByVal cmy As String, ByVal act As String, ByVal src As String, ByVal pps As String, ByVal userState As Object)
            If (Me.EnLogOperationCompleted Is Nothing) Then
                Me.EnLogOperationCompleted = AddressOf Me.OnEnLogOperationCompleted
            End If
            Me.InvokeAsync("EnLog", New Object() {cmy, act, src, pps}, Me.EnLogOperationCompleted, userState)
        End Sub
        
        Private Sub OnEnLogOperationCompleted(ByVal arg As Object)
            If (Not (Me.EnLogCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Like suspendTerminals, builds AsyncCompletedEventArgs directly because there is
                ' no results array to wrap.
                RaiseEvent EnLogCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A parameterless operation whose reply is read as a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.wagering-service.example/getTime", RequestNamespace:="http://www.wagering-service.example/", ResponseNamespace:="http://www.wagering-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getTime() As String
            ' The empty argument array keeps the request element empty; the string is returned
            ' exactly as deserialized, with no parsing into a date or time type here.
            Dim results() As Object = Me.Invoke("getTime", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Function BegingetTime(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the parameterless call with only callback and state.
            Return Me.BeginInvoke("getTime", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndgetTime(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getTimeAsync()
            Me.getTimeAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds OngetTimeOperationCompleted, then issues the request with the given user
        ''' state.
        ''' </summary>
        Public Overloads Sub getTimeAsync(ByVal userState As Object)
            If (Me.getTimeOperationCompleted Is Nothing) Then
                Me.getTimeOperationCompleted = AddressOf Me.OngetTimeOperationCompleted
            End If
            Me.InvokeAsync("getTime", New Object(-1) {}, Me.getTimeOperationCompleted, userState)
        End Sub
        
        Private Sub OngetTimeOperationCompleted(ByVal arg As Object)
            If (Not (Me.getTimeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' getTimeCompletedEventArgs gets the results array, whose first element is the
                ' returned string.
                RaiseEvent getTimeCompleted(Me, New getTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a single string cid and returns a dbTracks object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.wagering-service.example/GetDBTracks", RequestNamespace:="http://www.wagering-service.example/", ResponseNamespace:="http://www.wagering-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDBTracks(ByVal cid As String) As dbTracks
            ' A one-element array carries cid; a Nothing cid is still placed in the array and
            ' handled by the serializer.
            Dim results() As Object = Me.Invoke("GetDBTracks", New Object() {cid})
            Return CType(results(0),dbTracks)
        End Function
        
        Public Function BeginGetDBTracks(ByVal cid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same single-element argument array as the synchronous call.
            Return Me.BeginInvoke("GetDBTracks", New Object() {cid}, callback, asyncState)
        End Function
        
        Public Function EndGetDBTracks(ByVal asyncResult As System.IAsyncResult) As dbTracks
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),dbTracks)
        End Function
        
        Public Overloads Sub GetDBTracksAsync(ByVal cid As String)
            Me.GetDBTracksAsync(cid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegate and starts the one-argument request.
        ''' </summary>
        Public Overloads Sub GetDBTracksAsync(ByVal cid As String, ByVal userState As Object)
            If (Me.GetDBTracksOperationCompleted Is Nothing) Then
                Me.GetDBTracksOperationCompleted = AddressOf Me.OnGetDBTracksOperationCompleted
            End If
            Me.InvokeAsync("GetDBTracks", New Object() {cid}, Me.GetDBTracksOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDBTracksOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDBTracksCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetDBTracksCompletedEventArgs receives the results for subscribers to read the
                ' dbTracks value.
                RaiseEvent GetDBTracksCompleted(Me, New GetDBTracksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes two strings and the Integer ct, and the reply is deserialized as Banner.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.wagering-service.example/getBanner", RequestNamespace:="http://www.wagering-service.example/", ResponseNamespace:="http://www.wagering-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getBanner(ByVal cmy As String, ByVal nat As String, ByVal ct As Integer) As Banner
            ' The argument order cmy, nat, ct must match the signature; ct is boxed as an Integer.
            Dim results() As Object = Me.Invoke("getBanner", New Object() {cmy, nat, ct})
            Return CType(results(0),Banner)
        End Function
        
        Public Function BegingetBanner(ByVal cmy As String, ByVal nat As String, ByVal ct As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Keeps the same three-argument order for the Begin call.
            Return Me.BeginInvoke("getBanner", New Object() {cmy, nat, ct}, callback, asyncState)
        End Function
        
        Public Function EndgetBanner(ByVal asyncResult As System.IAsyncResult) As Banner
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Banner)
        End Function
        
        Public Overloads Sub getBannerAsync(ByVal cmy As String, ByVal nat As String, ByVal ct As Integer)
            Me.getBannerAsync(cmy, nat, ct, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback once, then starts the three-argument request.
        ''' </summary>
        Public Overloads Sub getBannerAsync(ByVal cmy As String, ByVal nat As String, ByVal ct As Integer, ByVal userState As Object)
            If (Me.getBannerOperationCompleted Is Nothing) Then
                Me.getBannerOperationCompleted = AddressOf Me.OngetBannerOperationCompleted
            End If
            Me.InvokeAsync("getBanner", New Object() {cmy, nat, ct}, Me.getBannerOperationCompleted, userState)
        End Sub
        
        Private Sub OngetBannerOperationCompleted(ByVal arg As Object)
            If (Not (Me.getBannerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion in getBannerCompletedEventArgs with the Banner held in the
                ' results array.
                RaiseEvent getBannerCompleted(Me, New getBannerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A single-argument variant that also returns EventInfo, taking tcd without the dat used
        ''' by GetIEevent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.wagering-service.example/GetEvent", RequestNamespace:="http://www.wagering-service.example/", ResponseNamespace:="http://www.wagering-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEvent(ByVal tcd As String) As EventInfo
            ' One-element argument array containing tcd.
            Dim results() As Object = Me.Invoke("GetEvent", New Object() {tcd})
            Return CType(results(0),EventInfo)
        End Function
        
        Public Function BeginGetEvent(ByVal tcd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetEvent", New Object() {tcd}, callback, asyncState)
        End Function
        
        Public Function EndGetEvent(ByVal asyncResult As System.IAsyncResult) As EventInfo
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),EventInfo)
        End Function
        
        Public Overloads Sub GetEventAsync(ByVal tcd As String)
            Me.GetEventAsync(tcd, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the shared lazy-callback pattern with its own field, so it does not interfere with
        ''' GetIEeventAsync even though both yield EventInfo.
        ''' </summary>
        Public Overloads Sub GetEventAsync(ByVal tcd As String, ByVal userState As Object)
            If (Me.GetEventOperationCompleted Is Nothing) Then
                Me.GetEventOperationCompleted = AddressOf Me.OnGetEventOperationCompleted
            End If
            Me.InvokeAsync("GetEvent", New Object() {tcd}, Me.GetEventOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEventOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetEventCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetEventCompletedEventArgs carries the results array for the EventInfo value.
                RaiseEvent GetEventCompleted(Me, New GetEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes tcd and returns a Soccer object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.wagering-service.example/GetSoccerEvent", RequestNamespace:="http://www.wagering-service.example/", ResponseNamespace:="http://www.wagering-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSoccerEvent(ByVal tcd As String) As Soccer
            ' Sends tcd alone and blocks for the reply.
            Dim results() As Object = Me.Invoke("GetSoccerEvent", New Object() {tcd})
            Return CType(results(0),Soccer)
        End Function
        
        Public Function BeginGetSoccerEvent(ByVal tcd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetSoccerEvent", New Object() {tcd}, callback, asyncState)
        End Function
        
        Public Function EndGetSoccerEvent(ByVal asyncResult As System.IAsyncResult) As Soccer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Soccer)
        End Function
        
        Public Overloads Sub GetSoccerEventAsync(ByVal tcd As String)
            Me.GetSoccerEventAsync(tcd, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches its own completion delegate and issues the one-argument request.
        ''' </summary>
        Public Overloads Sub GetSoccerEventAsync(ByVal tcd As String, ByVal userState As Object)
            If (Me.GetSoccerEventOperationCompleted Is Nothing) Then
                Me.GetSoccerEventOperationCompleted = AddressOf Me.OnGetSoccerEventOperationCompleted
            End If
            Me.InvokeAsync("GetSoccerEvent", New Object() {tcd}, Me.GetSoccerEventOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSoccerEventOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSoccerEventCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetSoccerEventCompleted with args holding the Soccer result.
                RaiseEvent GetSoccerEventCompleted(Me, New GetSoccerEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes tcd and returns an Entries object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.wagering-service.example/GetEntries", RequestNamespace:="http://www.wagering-service.example/", ResponseNamespace:="http://www.wagering-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEntries(ByVal tcd As String) As Entries
            ' The single-element array carries tcd, just as in GetEvent and GetSoccerEvent.
            Dim results() As Object = Me.Invoke("GetEntries", New Object() {tcd})
            Return CType(results(0),Entries)
        End Function
        
        Public Function BeginGetEntries(ByVal tcd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetEntries", New Object() {tcd}, callback, asyncState)
        End Function
        
        Public Function EndGetEntries(ByVal asyncResult As System.IAsyncResult) As Entries
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Entries)
        End Function
        
        Public Overloads Sub GetEntriesAsync(ByVal tcd As String)
            Me.GetEntriesAsync(tcd, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds the completion handler, then starts the request.
        ''' </summary>
        Public Overloads Sub GetEntriesAsync(ByVal tcd As String, ByVal userState As Object)
            If (Me.GetEntriesOperationCompleted Is Nothing) Then
                Me.GetEntriesOperationCompleted = AddressOf Me.OnGetEntriesOperationCompleted
            End If
            Me.InvokeAsync("GetEntries", New Object() {tcd}, Me.GetEntriesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEntriesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetEntriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetEntriesCompletedEventArgs receives the results whose first element is the
                ' Entries object.
                RaiseEvent GetEntriesCompleted(Me, New GetEntriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A parameterless operation whose reply is a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.wagering-service.example/getMapFlag", RequestNamespace:="http://www.wagering-service.example/", ResponseNamespace:="http://www.wagering-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMapFlag() As Boolean
            Dim results() As Object = Me.Invoke("getMapFlag", New Object(-1) {})
            ' Boolean is a value type, so if results(0) were Nothing, CType would give False
            ' rather than throw; a missing value and a real False look the same to the caller.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function BegingetMapFlag(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the parameterless request; EndgetMapFlag must be called to obtain the flag.
            Return Me.BeginInvoke("getMapFlag", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndgetMapFlag(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Applies the same cast as the synchronous call, so a Nothing result again reads as
            ' False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub getMapFlagAsync()
            Me.getMapFlagAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds OngetMapFlagOperationCompleted on first use and reuses it on later calls.
        ''' </summary>
        Public Overloads Sub getMapFlagAsync(ByVal userState As Object)
            If (Me.getMapFlagOperationCompleted Is Nothing) Then
                Me.getMapFlagOperationCompleted = AddressOf Me.OngetMapFlagOperationCompleted
            End If
            ' Issues the empty-argument request; the completion is posted back through the
            ' captured synchronization context.
            Me.InvokeAsync("getMapFlag", New Object(-1) {}, Me.getMapFlagOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
