' Client-side calls to a SOAP web service: each remote operation has a blocking method, a
' Begin/End pair and an event-based Async pair, and all of them hand the operation name plus an
' argument array to the inherited SoapHttpClientProtocol machinery. The blocking and End methods
' unwrap element 0 of the returned object array as the typed result. The Async methods reuse one
' cached callback delegate per operation, and that callback turns the library's
' InvokeCompletedEventArgs into the operation's own Completed event. The operation-name strings
' and the order of each argument array must match the attributed synchronous methods, because the
' library looks up SOAP metadata by that name.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSOLVARA
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts GetTracks without blocking and reports through the GetTracksCompleted event. The
        ''' library tracks pending calls by userState, so a second call with the same state object
        ''' while the first is still outstanding is rejected. That includes two calls that both pass
        ''' Nothing.
        ''' </summary>
        Public Overloads Sub GetTracksAsync(ByVal lid As Long, ByVal userState As Object)
            If (Me.GetTracksOperationCompleted Is Nothing) Then
                ' The delegate is created on the first call only and then reused. Every later
                ' GetTracksAsync call hands the same callback instance to InvokeAsync.
                Me.GetTracksOperationCompleted = AddressOf Me.OnGetTracksOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context, so the callback, and with
            ' it the event, runs on that context. In a UI application that is the UI thread that
            ' made the call. The argument array {lid} is mapped by position onto the parameters of
            ' the method named "GetTracks".
            Me.InvokeAsync("GetTracks", New Object() {lid}, Me.GetTracksOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives an InvokeCompletedEventArgs passed in as Object. The cast below depends on
        ''' InvokeAsync being the only caller of this delegate.
        ''' </summary>
        Private Sub OnGetTracksOperationCompleted(ByVal arg As Object)
            ' GetTracksCompletedEvent is the backing delegate field for the event. When nothing is
            ' subscribed, the cast and the argument object are skipped entirely, and the response
            ' is silently dropped.
            If (Not (Me.GetTracksCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failure or cancellation does not throw here. It travels in the Error and
                ' Cancelled values, so handlers must check these before they use the results.
                RaiseEvent GetTracksCompleted(Me, New GetTracksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sets the SOAPAction header to the first string. Literal, Wrapped style puts a
        ''' GetRacesPools element in the request namespace around one child element per parameter.
        ''' The child is named after the VB parameter, so renaming tid changes the XML that is sent.
        ''' The response is unwrapped the same way.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetRacesPools", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRacesPools(ByVal tid As String) As RacesPools
            ' Blocks the calling thread until the response arrives or the Timeout inherited from
            ' the base class expires. A SOAP fault surfaces as a SoapException, and transport
            ' problems surface as a WebException.
            Dim results() As Object = Me.Invoke("GetRacesPools", New Object() {tid})
            ' The library returns the return value first, so element 0 holds the deserialized
            ' RacesPools. An empty or nil response element gives Nothing rather than an exception.
            Return CType(results(0),RacesPools)
        End Function
        
        ''' <summary>
        ''' Asynchronous-pattern start: the callback runs on a worker thread, not on the caller's
        ''' context. asyncState comes back as IAsyncResult.AsyncState.
        ''' </summary>
        Public Function BeginGetRacesPools(ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetRacesPools", New Object() {tid}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by BeginGetRacesPools. If the call has not
        ''' finished yet, EndInvoke blocks, and any fault or transport error raised during the call
        ''' is thrown here.
        ''' </summary>
        Public Function EndGetRacesPools(ByVal asyncResult As System.IAsyncResult) As RacesPools
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),RacesPools)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as the state. Only one such stateless
        ''' GetRacesPools call can be pending at a time.
        ''' </summary>
        Public Overloads Sub GetRacesPoolsAsync(ByVal tid As String)
            Me.GetRacesPoolsAsync(tid, Nothing)
        End Sub
        
        Public Overloads Sub GetRacesPoolsAsync(ByVal tid As String, ByVal userState As Object)
            If (Me.GetRacesPoolsOperationCompleted Is Nothing) Then
                Me.GetRacesPoolsOperationCompleted = AddressOf Me.OnGetRacesPoolsOperationCompleted
            End If
            ' The string "GetRacesPools" selects both the SOAP metadata and the wire operation. A
            ' typo would fail at run time, not at compile time.
            Me.InvokeAsync("GetRacesPools", New Object() {tid}, Me.GetRacesPoolsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetRacesPoolsOperationCompleted(ByVal arg As Object)
            ' Same guard as the other completion callbacks: with no subscriber the result is
            ' discarded.
            If (Not (Me.GetRacesPoolsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results still holds the raw object array. The typed
                ' GetRacesPoolsCompletedEventArgs receives it together with the error,
                ' cancellation flag and caller state unchanged.
                RaiseEvent GetRacesPoolsCompleted(Me, New GetRacesPoolsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shares the request and response namespace with every other operation here; only the
        ''' action and the wrapper element name differ. GetRaces takes the same single tid argument
        ''' as GetRacesPools but returns a Races object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetRaces", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRaces(ByVal tid As String) As Races
            ' Example: GetRaces("X") sends a GetRaces element containing a tid element with text
            ' X, then waits for the reply.
            Dim results() As Object = Me.Invoke("GetRaces", New Object() {tid})
            ' The CType fails with an InvalidCastException only if the deserializer produced some
            ' type other than Races, which the method metadata does not allow.
            Return CType(results(0),Races)
        End Function
        
        ''' <summary>
        ''' Neither this method nor EndGetRaces keeps any state of its own. All bookkeeping lives in
        ''' the IAsyncResult the base class returns.
        ''' </summary>
        Public Function BeginGetRaces(ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetRaces", New Object() {tid}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call this exactly once per BeginGetRaces; the results are read from the completed
        ''' request held by asyncResult.
        ''' </summary>
        Public Function EndGetRaces(ByVal asyncResult As System.IAsyncResult) As Races
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Races)
        End Function
        
        ''' <summary>
        ''' Forwards to the four-argument overload with a Nothing state, so both overloads share one
        ''' completion path.
        ''' </summary>
        Public Overloads Sub GetRacesAsync(ByVal tid As String)
            Me.GetRacesAsync(tid, Nothing)
        End Sub
        
        Public Overloads Sub GetRacesAsync(ByVal tid As String, ByVal userState As Object)
            ' The check-then-assign is not locked. If two threads race here, the worst result is
            ' that both build an equivalent delegate, and one of them is kept.
            If (Me.GetRacesOperationCompleted Is Nothing) Then
                Me.GetRacesOperationCompleted = AddressOf Me.OnGetRacesOperationCompleted
            End If
            Me.InvokeAsync("GetRaces", New Object() {tid}, Me.GetRacesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the context captured when GetRacesAsync was called, so handlers can touch
        ''' objects owned by that thread.
        ''' </summary>
        Private Sub OnGetRacesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetRacesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetRacesCompleted(Me, New GetRacesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three parameters are sent as elements dat, tid and rac, in that order. Integer maps to
        ''' an XML int, so rac must fit in 32 bits.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetRunners", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRunners(ByVal dat As String, ByVal tid As String, ByVal rac As Integer) As Runners
            ' The array order {dat, tid, rac} must match the parameter list of this method.
            ' Swapping dat and tid in the array would send each value under the other's element
            ' without any compile error, since both are strings.
            Dim results() As Object = Me.Invoke("GetRunners", New Object() {dat, tid, rac})
            Return CType(results(0),Runners)
        End Function
        
        ''' <summary>
        ''' The arguments are packed exactly as in GetRunners, with callback and asyncState appended
        ''' only for the base class.
        ''' </summary>
        Public Function BeginGetRunners(ByVal dat As String, ByVal tid As String, ByVal rac As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetRunners", New Object() {dat, tid, rac}, callback, asyncState)
        End Function
        
        Public Function EndGetRunners(ByVal asyncResult As System.IAsyncResult) As Runners
            ' Exceptions from the remote call surface here rather than in BeginGetRunners.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Runners)
        End Function
        
        ''' <summary>
        ''' Example: GetRunnersAsync(d, t, 3) calls GetRunnersAsync(d, t, 3, Nothing), which in turn
        ''' calls InvokeAsync("GetRunners", {d, t, 3}, callback, Nothing).
        ''' </summary>
        Public Overloads Sub GetRunnersAsync(ByVal dat As String, ByVal tid As String, ByVal rac As Integer)
            Me.GetRunnersAsync(dat, tid, rac, Nothing)
        End Sub
        
        Public Overloads Sub GetRunnersAsync(ByVal dat As String, ByVal tid As String, ByVal rac As Integer, ByVal userState As Object)
            If (Me.GetRunnersOperationCompleted Is Nothing) Then
                Me.GetRunnersOperationCompleted = AddressOf Me.OnGetRunnersOperationCompleted
            End If
            ' Same packing order as the blocking GetRunners; the three methods must stay in step
            ' if the parameter list changes.
            Me.InvokeAsync("GetRunners", New Object() {dat, tid, rac}, Me.GetRunnersOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetRunnersOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetRunnersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event fires once per completed GetRunnersAsync call, and only if the
                ' GetRunnersCompleted event has a subscriber at that moment.
                RaiseEvent GetRunnersCompleted(Me, New GetRunnersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the same Races type as GetRaces, but takes tid before dat. That is the reverse
        ''' of the order GetRunners uses, so the argument orders are not interchangeable between
        ''' operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetScratches", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetScratches(ByVal tid As String, ByVal dat As String, ByVal r1 As Integer, ByVal r2 As Integer) As Races
            ' Example: GetScratches(t, d, 1, 5) sends the elements tid=t, dat=d, r1=1, r2=5 and
            ' casts element 0 of the reply to Races.
            Dim results() As Object = Me.Invoke("GetScratches", New Object() {tid, dat, r1, r2})
            Return CType(results(0),Races)
        End Function
        
        Public Function BeginGetScratches(ByVal tid As String, ByVal dat As String, ByVal r1 As Integer, ByVal r2 As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The four values keep the same positions as in the blocking call, because the base
            ' class maps them by position onto the GetScratches parameters.
            Return Me.BeginInvoke("GetScratches", New Object() {tid, dat, r1, r2}, callback, asyncState)
        End Function
        
        Public Function EndGetScratches(ByVal asyncResult As System.IAsyncResult) As Races
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Races)
        End Function
        
        ''' <summary>
        ''' Delegates to the five-argument overload with a Nothing state.
        ''' </summary>
        Public Overloads Sub GetScratchesAsync(ByVal tid As String, ByVal dat As String, ByVal r1 As Integer, ByVal r2 As Integer)
            Me.GetScratchesAsync(tid, dat, r1, r2, Nothing)
        End Sub
        
        Public Overloads Sub GetScratchesAsync(ByVal tid As String, ByVal dat As String, ByVal r1 As Integer, ByVal r2 As Integer, ByVal userState As Object)
            If (Me.GetScratchesOperationCompleted Is Nothing) Then
                Me.GetScratchesOperationCompleted = AddressOf Me.OnGetScratchesOperationCompleted
            End If
            ' A cancellation requested through the base class for this userState arrives in the
            ' completion callback as Cancelled set to True.
            Me.InvokeAsync("GetScratches", New Object() {tid, dat, r1, r2}, Me.GetScratchesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetScratchesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetScratchesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetScratchesCompletedEventArgs is built even when Error is set, so the failure
                ' reaches the handler instead of being lost.
                RaiseEvent GetScratchesCompleted(Me, New GetScratchesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike most operations here, this one returns a plain string, which is deserialized as
        ''' an XML string element. The parameters tid, rac and pst become the child elements of the
        ''' request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetRunner", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRunner(ByVal tid As String, ByVal rac As Integer, ByVal pst As Integer) As String
            Dim results() As Object = Me.Invoke("GetRunner", New Object() {tid, rac, pst})
            ' A nil or missing return element yields Nothing, not an empty string, so callers must
            ' handle both.
            Return CType(results(0),String)
        End Function
        
        Public Function BeginGetRunner(ByVal tid As String, ByVal rac As Integer, ByVal pst As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetRunner", New Object() {tid, rac, pst}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the string result once the call begun by BeginGetRunner has finished, blocking
        ''' until it does.
        ''' </summary>
        Public Function EndGetRunner(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetRunnerAsync(ByVal tid As String, ByVal rac As Integer, ByVal pst As Integer)
            Me.GetRunnerAsync(tid, rac, pst, Nothing)
        End Sub
        
        ''' <summary>
        ''' rac and pst are boxed into the Object array as Integers, and that boxed type decides how
        ''' they are serialized.
        ''' </summary>
        Public Overloads Sub GetRunnerAsync(ByVal tid As String, ByVal rac As Integer, ByVal pst As Integer, ByVal userState As Object)
            If (Me.GetRunnerOperationCompleted Is Nothing) Then
                Me.GetRunnerOperationCompleted = AddressOf Me.OnGetRunnerOperationCompleted
            End If
            Me.InvokeAsync("GetRunner", New Object() {tid, rac, pst}, Me.GetRunnerOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetRunnerOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetRunnerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is handed over unchanged; the string is still at index 0.
                RaiseEvent GetRunnerCompleted(Me, New GetRunnerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-argument operation returning an EventInfo object built by the XML deserializer
        ''' from the response element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetEvent", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEvent(ByVal tid As String) As EventInfo
            Dim results() As Object = Me.Invoke("GetEvent", New Object() {tid})
            ' Element 0 is cast to EventInfo, the only return value the metadata declares.
            Return CType(results(0),EventInfo)
        End Function
        
        Public Function BeginGetEvent(ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetEvent", New Object() {tid}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' As with the other End methods, the result must be collected through the IAsyncResult
        ''' from the matching Begin call, never from another operation's result.
        ''' </summary>
        Public Function EndGetEvent(ByVal asyncResult As System.IAsyncResult) As EventInfo
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),EventInfo)
        End Function
        
        Public Overloads Sub GetEventAsync(ByVal tid As String)
            Me.GetEventAsync(tid, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState is returned untouched in GetEventCompleted, so callers can use it to tell
        ''' concurrent GetEvent requests apart.
        ''' </summary>
        Public Overloads Sub GetEventAsync(ByVal tid As String, ByVal userState As Object)
            If (Me.GetEventOperationCompleted Is Nothing) Then
                Me.GetEventOperationCompleted = AddressOf Me.OnGetEventOperationCompleted
            End If
            Me.InvokeAsync("GetEvent", New Object() {tid}, Me.GetEventOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEventOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetEventCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers run in subscription order on the captured context, and an exception
                ' thrown by a handler propagates from this callback.
                RaiseEvent GetEventCompleted(Me, New GetEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a long lid and a string a, and returns the service's string reply. The parameter
        ''' name a is itself the XML element name on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/ClearJobRecord", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClearJobRecord(ByVal lid As Long, ByVal a As String) As String
            ' Blocking call; nothing on the client side records or caches the outcome, so every
            ' call produces a new request.
            Dim results() As Object = Me.Invoke("ClearJobRecord", New Object() {lid, a})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginClearJobRecord(ByVal lid As Long, ByVal a As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ClearJobRecord", New Object() {lid, a}, callback, asyncState)
        End Function
        
        Public Function EndClearJobRecord(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ClearJobRecordAsync(ByVal lid As Long, ByVal a As String)
            Me.ClearJobRecordAsync(lid, a, Nothing)
        End Sub
        
        ''' <summary>
        ''' Two ClearJobRecordAsync calls can be outstanding together only when they carry different
        ''' userState objects.
        ''' </summary>
        Public Overloads Sub ClearJobRecordAsync(ByVal lid As Long, ByVal a As String, ByVal userState As Object)
            If (Me.ClearJobRecordOperationCompleted Is Nothing) Then
                Me.ClearJobRecordOperationCompleted = AddressOf Me.OnClearJobRecordOperationCompleted
            End If
            Me.InvokeAsync("ClearJobRecord", New Object() {lid, a}, Me.ClearJobRecordOperationCompleted, userState)
        End Sub
        
        Private Sub OnClearJobRecordOperationCompleted(ByVal arg As Object)
            If (Not (Me.ClearJobRecordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards to ClearJobRecordCompleted, with the string reply still wrapped in the
                ' Results array.
                RaiseEvent ClearJobRecordCompleted(Me, New ClearJobRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three string arguments tid, dat and val are sent in that order, and the reply is
        ''' deserialized as a Tote object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetTote", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTote(ByVal tid As String, ByVal dat As String, ByVal val As String) As Tote
            ' Because all three arguments are strings, the array order is the only thing keeping
            ' each value under its intended element.
            Dim results() As Object = Me.Invoke("GetTote", New Object() {tid, dat, val})
            Return CType(results(0),Tote)
        End Function
        
        Public Function BeginGetTote(ByVal tid As String, ByVal dat As String, ByVal val As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTote", New Object() {tid, dat, val}, callback, asyncState)
        End Function
        
        Public Function EndGetTote(ByVal asyncResult As System.IAsyncResult) As Tote
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Tote)
        End Function
        
        ''' <summary>
        ''' Stateless shortcut that shares the single null-state slot described for the other Async
        ''' overloads.
        ''' </summary>
        Public Overloads Sub GetToteAsync(ByVal tid As String, ByVal dat As String, ByVal val As String)
            Me.GetToteAsync(tid, dat, val, Nothing)
        End Sub
        
        Public Overloads Sub GetToteAsync(ByVal tid As String, ByVal dat As String, ByVal val As String, ByVal userState As Object)
            If (Me.GetToteOperationCompleted Is Nothing) Then
                Me.GetToteOperationCompleted = AddressOf Me.OnGetToteOperationCompleted
            End If
            Me.InvokeAsync("GetTote", New Object() {tid, dat, val}, Me.GetToteOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetToteOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetToteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The error and cancellation information comes from the library, not from this
                ' code; a cancelled call still raises the event if anyone is subscribed.
                RaiseEvent GetToteCompleted(Me, New GetToteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes one string, pwd, and returns a Group. The value is written as a plain XML element
        ''' in the request body; this method applies no transformation to it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetGroup", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetGroup(ByVal pwd As String) As Group
            ' Any transport settings, such as URL, credentials or timeout, come from properties on
            ' this client instance, not from the arguments.
            Dim results() As Object = Me.Invoke("GetGroup", New Object() {pwd})
            Return CType(results(0),Group)
        End Function
        
        Public Function BeginGetGroup(ByVal pwd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetGroup", New Object() {pwd}, callback, asyncState)
        End Function
        
        Public Function EndGetGroup(ByVal asyncResult As System.IAsyncResult) As Group
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Group)
        End Function
        
        Public Overloads Sub GetGroupAsync(ByVal pwd As String)
            Me.GetGroupAsync(pwd, Nothing)
        End Sub
        
        ''' <summary>
        ''' As in the other Async methods, the cached delegate field belongs to the instance, so
        ''' separate Service1 instances do not share callbacks.
        ''' </summary>
        Public Overloads Sub GetGroupAsync(ByVal pwd As String, ByVal userState As Object)
            If (Me.GetGroupOperationCompleted Is Nothing) Then
                Me.GetGroupOperationCompleted = AddressOf Me.OnGetGroupOperationCompleted
            End If
            Me.InvokeAsync("GetGroup", New Object() {pwd}, Me.GetGroupOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetGroupOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetGroupCompleted(Me, New GetGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up a Terminal by a long lid. It returns the same type as GetTerminalLid, which
        ''' finds a Terminal from org, acc and pin instead.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetTerminalRecord", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTerminalRecord(ByVal lid As Long) As Terminal
            ' lid is boxed as a Long, so it goes out as a 64-bit XML long.
            Dim results() As Object = Me.Invoke("GetTerminalRecord", New Object() {lid})
            Return CType(results(0),Terminal)
        End Function
        
        Public Function BeginGetTerminalRecord(ByVal lid As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTerminalRecord", New Object() {lid}, callback, asyncState)
        End Function
        
        Public Function EndGetTerminalRecord(ByVal asyncResult As System.IAsyncResult) As Terminal
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Terminal)
        End Function
        
        ''' <summary>
        ''' Delegates to the two-argument overload with Nothing as the state.
        ''' </summary>
        Public Overloads Sub GetTerminalRecordAsync(ByVal lid As Long)
            Me.GetTerminalRecordAsync(lid, Nothing)
        End Sub
        
        Public Overloads Sub GetTerminalRecordAsync(ByVal lid As Long, ByVal userState As Object)
            If (Me.GetTerminalRecordOperationCompleted Is Nothing) Then
                Me.GetTerminalRecordOperationCompleted = AddressOf Me.OnGetTerminalRecordOperationCompleted
            End If
            Me.InvokeAsync("GetTerminalRecord", New Object() {lid}, Me.GetTerminalRecordOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTerminalRecordOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTerminalRecordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetTerminalRecordCompletedEventArgs receives the Terminal still unconverted
                ' inside Results.
                RaiseEvent GetTerminalRecordCompleted(Me, New GetTerminalRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Combines the long lid with two strings, org and grp, and returns a Terminals object
        ''' rather than a single Terminal.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetTerminals", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTerminals(ByVal lid As Long, ByVal org As String, ByVal grp As String) As Terminals
            ' The array order {lid, org, grp} follows the declared parameters; org and grp are
            ' both strings, so swapping them would go unnoticed at compile time.
            Dim results() As Object = Me.Invoke("GetTerminals", New Object() {lid, org, grp})
            Return CType(results(0),Terminals)
        End Function
        
        Public Function BeginGetTerminals(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTerminals", New Object() {lid, org, grp}, callback, asyncState)
        End Function
        
        Public Function EndGetTerminals(ByVal asyncResult As System.IAsyncResult) As Terminals
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Terminals)
        End Function
        
        Public Overloads Sub GetTerminalsAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String)
            Me.GetTerminalsAsync(lid, org, grp, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same argument order is repeated here and in BeginGetTerminals, so a change to the
        ''' operation needs all three updated together.
        ''' </summary>
        Public Overloads Sub GetTerminalsAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal userState As Object)
            If (Me.GetTerminalsOperationCompleted Is Nothing) Then
                Me.GetTerminalsOperationCompleted = AddressOf Me.OnGetTerminalsOperationCompleted
            End If
            Me.InvokeAsync("GetTerminals", New Object() {lid, org, grp}, Me.GetTerminalsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTerminalsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTerminalsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTerminalsCompleted(Me, New GetTerminalsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends org, acc and pin as three string elements and expects one Terminal back. A caller
        ''' that needs only the lid reads it from that object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetTerminalLid", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTerminalLid(ByVal org As String, ByVal acc As String, ByVal pin As String) As Terminal
            ' Blocks until the service answers; a fault from the service becomes a SoapException
            ' raised on this thread.
            Dim results() As Object = Me.Invoke("GetTerminalLid", New Object() {org, acc, pin})
            Return CType(results(0),Terminal)
        End Function
        
        Public Function BeginGetTerminalLid(ByVal org As String, ByVal acc As String, ByVal pin As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTerminalLid", New Object() {org, acc, pin}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Casts element 0 of the finished call to Terminal; the cast fails only if the
        ''' deserialized object has some other type.
        ''' </summary>
        Public Function EndGetTerminalLid(ByVal asyncResult As System.IAsyncResult) As Terminal
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Terminal)
        End Function
        
        Public Overloads Sub GetTerminalLidAsync(ByVal org As String, ByVal acc As String, ByVal pin As String)
            Me.GetTerminalLidAsync(org, acc, pin, Nothing)
        End Sub
        
        ''' <summary>
        ''' The credential-like strings org, acc and pin are placed in the argument array exactly as
        ''' passed in.
        ''' </summary>
        Public Overloads Sub GetTerminalLidAsync(ByVal org As String, ByVal acc As String, ByVal pin As String, ByVal userState As Object)
            If (Me.GetTerminalLidOperationCompleted Is Nothing) Then
                Me.GetTerminalLidOperationCompleted = AddressOf Me.OnGetTerminalLidOperationCompleted
            End If
            Me.InvokeAsync("GetTerminalLid", New Object() {org, acc, pin}, Me.GetTerminalLidOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTerminalLidOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTerminalLidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This is the last step of the Async path: InvokeAsync, then the library's
                ' completion, this callback, and finally the GetTerminalLidCompleted handlers.
                RaiseEvent GetTerminalLidCompleted(Me, New GetTerminalLidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
