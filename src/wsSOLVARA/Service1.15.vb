' Client-side proxy for a SOAP web service that offers each remote operation in up to four forms:
' a blocking call, a Begin/End pair for the IAsyncResult pattern, and an event-based Async method
' whose completion comes back through a private On...OperationCompleted handler. Every form passes
' its arguments to the base protocol class as an object array in the method's parameter order. The
' base class serializes them as document/literal wrapped XML, posts the request, and deserializes
' the reply into an object array whose first slot is the return value. The per-operation
' SendOrPostCallback fields are the only state kept here; each is built on the first Async call
' for its operation and then reused. A Begin call must be paired with its own End, and an Async
' call's outcome, including any failure, is reported only through the matching Completed event.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSOLVARA
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion delegate handed to InvokeAsync for requestGTtickets. It stays Nothing until
        ''' the first requestGTticketsAsync call creates it, and from then on it points at
        ''' OnrequestGTticketsOperationCompleted for the life of the proxy.
        ''' </summary>
        Private requestGTticketsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created completion delegate for the singular requestGTticket operation, kept
        ''' apart from the plural one so each operation's replies reach its own handler and event.
        ''' </summary>
        Private requestGTticketOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for XPlaceBetXAsync, created on first use.
        ''' </summary>
        Private XPlaceBetXOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for PlaceBetXAsync; it is separate from the XPlaceBetX one even
        ''' though both operations share a signature.
        ''' </summary>
        Private PlaceBetXOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for SyncFileAsync, created on first use.
        ''' </summary>
        Private SyncFileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for CashFileAsync, created on first use.
        ''' </summary>
        Private CashFileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for GetOutsAsync, created on first use.
        ''' </summary>
        Private GetOutsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for GetBetStatusAsync, created on first use.
        ''' </summary>
        Private GetBetStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for DebitCreditAsync, created on first use.
        ''' </summary>
        Private DebitCreditOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for AdjustAccountAsync, created on first use.
        ''' </summary>
        Private AdjustAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for SetupGWSAsync, created on first use.
        ''' </summary>
        Private SetupGWSOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/requestGTtickets", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function requestGTtickets(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal tot As String) As Transactions
            ' Invoke finds the method named by the string on this class and uses its SOAP
            ' attribute and parameter list to serialize the array, so the array must hold the
            ' arguments in declared order. Here lid, org, grp, sdt, edt and tot become child
            ' elements of a requestGTtickets wrapper in exactly that order. The call blocks until
            ' the reply arrives, and a SOAP fault or transport failure surfaces as an exception
            ' from this line.
            Dim results() As Object = Me.Invoke("requestGTtickets", New Object() {lid, org, grp, sdt, edt, tot})
            ' results(0) holds the deserialized return element. If the reply carries no such
            ' element it is Nothing, and CType hands Nothing back to the caller instead of
            ' throwing.
            Return CType(results(0),Transactions)
        End Function
        
        '''<remarks/>
        Public Function BeginrequestGTtickets(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal tot As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking and returns at once. The callback, if
            ' given, runs on whatever thread completes the request, not on the caller's context,
            ' and asyncState comes back through IAsyncResult.AsyncState.
            Return Me.BeginInvoke("requestGTtickets", New Object() {lid, org, grp, sdt, edt, tot}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndrequestGTtickets(ByVal asyncResult As System.IAsyncResult) As Transactions
            ' EndInvoke waits if the request is still running and rethrows any failure from it. It
            ' must receive the IAsyncResult returned by BeginrequestGTtickets, not one from
            ' another operation or another proxy.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Transactions)
        End Function
        
        '''<remarks/>
        Public Overloads Sub requestGTticketsAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal tot As String)
            ' Passing Nothing as userState leaves the call untagged, so the completion event's
            ' UserState is Nothing and the call cannot be told apart from other untagged calls.
            Me.requestGTticketsAsync(lid, org, grp, sdt, edt, tot, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub requestGTticketsAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal tot As String, ByVal userState As Object)
            ' The delegate is built once and reused for every later call. If two threads reach
            ' this check together, each builds an equal delegate bound to the same handler, so the
            ' field ends up the same either way.
            If (Me.requestGTticketsOperationCompleted Is Nothing) Then
                Me.requestGTticketsOperationCompleted = AddressOf Me.OnrequestGTticketsOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context, so a call made on a UI
            ' thread gets its completion handler, and therefore its event, back on that thread.
            ' Failures are not thrown here but delivered to the handler. userState must differ
            ' between calls pending at the same time, because the base class uses it to track and
            ' cancel them.
            Me.InvokeAsync("requestGTtickets", New Object() {lid, org, grp, sdt, edt, tot}, Me.requestGTticketsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's InvokeCompletedEventArgs and turns it into the
        ''' operation-specific requestGTticketsCompleted event.
        ''' </summary>
        Private Sub OnrequestGTticketsOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the reply is dropped without building event args or doing the
            ' cast below.
            If (Not (Me.requestGTticketsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The full results array, the error, the cancelled flag and the caller's userState
                ' are forwarded unchanged. A subscriber should check Error and Cancelled before
                ' treating the results as a reply.
                RaiseEvent requestGTticketsCompleted(Me, New requestGTticketsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/requestGTticket", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function requestGTticket(ByVal ser As String) As String
            ' ser is sent as the only child of the requestGTticket wrapper, and the string found
            ' in results(0) is returned as is; a missing return element gives Nothing.
            Dim results() As Object = Me.Invoke("requestGTticket", New Object() {ser})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginrequestGTticket(ByVal ser As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form of requestGTticket. The singular name selects a different
            ' operation and result type than requestGTtickets, so mixing up the two strings
            ' changes what the server runs.
            Return Me.BeginInvoke("requestGTticket", New Object() {ser}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndrequestGTticket(ByVal asyncResult As System.IAsyncResult) As String
            ' A request failure is rethrown here rather than at Begin, and this call blocks if the
            ' request has not yet finished.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub requestGTticketAsync(ByVal ser As String)
            ' Forwards to the two-argument overload so both share one path for setting up the
            ' callback.
            Me.requestGTticketAsync(ser, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub requestGTticketAsync(ByVal ser As String, ByVal userState As Object)
            ' Binds the cached delegate to OnrequestGTticketOperationCompleted, not to the plural
            ' handler, so replies are raised as requestGTticketCompleted.
            If (Me.requestGTticketOperationCompleted Is Nothing) Then
                Me.requestGTticketOperationCompleted = AddressOf Me.OnrequestGTticketOperationCompleted
            End If
            ' Returns immediately; the string reply arrives later through
            ' requestGTticketCompleted, together with the userState given here.
            Me.InvokeAsync("requestGTticket", New Object() {ser}, Me.requestGTticketOperationCompleted, userState)
        End Sub
        
        Private Sub OnrequestGTticketOperationCompleted(ByVal arg As Object)
            ' If nobody has subscribed, a completed requestGTticketAsync call leaves no trace,
            ' including any error it ended with.
            If (Not (Me.requestGTticketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent requestGTticketCompleted(Me, New requestGTticketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/XPlaceBetX", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function XPlaceBetX(ByVal lid As Long, ByVal r As BetReply, ByVal exr As Double) As BetReply
            ' lid, the BetReply r and exr are serialized in that order, with r written out as XML.
            ' The BetReply returned is a new object read from the response, so r itself is not
            ' updated by the call.
            Dim results() As Object = Me.Invoke("XPlaceBetX", New Object() {lid, r, exr})
            ' A reply without a return element gives Nothing here, so callers reading fields of
            ' the result should allow for that.
            Return CType(results(0),BetReply)
        End Function
        
        '''<remarks/>
        Public Function BeginXPlaceBetX(ByVal lid As Long, ByVal r As BetReply, ByVal exr As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' XPlaceBetX and PlaceBetX take the same parameters and return the same type. Only the
            ' operation name and SOAP action differ, so swapping one string for the other silently
            ' calls the other operation.
            Return Me.BeginInvoke("XPlaceBetX", New Object() {lid, r, exr}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndXPlaceBetX(ByVal asyncResult As System.IAsyncResult) As BetReply
            ' Rethrows any failure from the XPlaceBetX request and waits for it if it has not
            ' finished yet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),BetReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub XPlaceBetXAsync(ByVal lid As Long, ByVal r As BetReply, ByVal exr As Double)
            ' Untagged form: the XPlaceBetXCompleted event will report Nothing as UserState.
            Me.XPlaceBetXAsync(lid, r, exr, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub XPlaceBetXAsync(ByVal lid As Long, ByVal r As BetReply, ByVal exr As Double, ByVal userState As Object)
            ' First XPlaceBetXAsync call creates the delegate; later calls reuse it.
            If (Me.XPlaceBetXOperationCompleted Is Nothing) Then
                Me.XPlaceBetXOperationCompleted = AddressOf Me.OnXPlaceBetXOperationCompleted
            End If
            ' Errors from sending or from the service are not thrown here; they arrive as Error in
            ' XPlaceBetXCompleted.
            Me.InvokeAsync("XPlaceBetX", New Object() {lid, r, exr}, Me.XPlaceBetXOperationCompleted, userState)
        End Sub
        
        Private Sub OnXPlaceBetXOperationCompleted(ByVal arg As Object)
            ' No subscriber means the BetReply produced by the service is discarded.
            If (Not (Me.XPlaceBetXCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed whole; the BetReply is the first slot when the call succeeded.
                RaiseEvent XPlaceBetXCompleted(Me, New XPlaceBetXCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/PlaceBetX", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PlaceBetX(ByVal lid As Long, ByVal r As BetReply, ByVal exr As Double) As BetReply
            ' Same three-slot array as XPlaceBetX, but named PlaceBetX, so the server receives the
            ' PlaceBetX action with the same lid, r and exr values.
            Dim results() As Object = Me.Invoke("PlaceBetX", New Object() {lid, r, exr})
            Return CType(results(0),BetReply)
        End Function
        
        '''<remarks/>
        Public Function BeginPlaceBetX(ByVal lid As Long, ByVal r As BetReply, ByVal exr As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback runs when the PlaceBetX reply is in; EndPlaceBetX must then be called
            ' with this IAsyncResult to get the BetReply or the failure.
            Return Me.BeginInvoke("PlaceBetX", New Object() {lid, r, exr}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndPlaceBetX(ByVal asyncResult As System.IAsyncResult) As BetReply
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The returned BetReply is a separate deserialized object, not the r passed to
            ' BeginPlaceBetX.
            Return CType(results(0),BetReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PlaceBetXAsync(ByVal lid As Long, ByVal r As BetReply, ByVal exr As Double)
            ' Untagged form of PlaceBetXAsync; the completion event's UserState is Nothing.
            Me.PlaceBetXAsync(lid, r, exr, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PlaceBetXAsync(ByVal lid As Long, ByVal r As BetReply, ByVal exr As Double, ByVal userState As Object)
            ' Lazy creation of the PlaceBetX completion delegate, reused on later calls.
            If (Me.PlaceBetXOperationCompleted Is Nothing) Then
                Me.PlaceBetXOperationCompleted = AddressOf Me.OnPlaceBetXOperationCompleted
            End If
            ' The reply or error is delivered through PlaceBetXCompleted on the context captured
            ' at this call.
            Me.InvokeAsync("PlaceBetX", New Object() {lid, r, exr}, Me.PlaceBetXOperationCompleted, userState)
        End Sub
        
        Private Sub OnPlaceBetXOperationCompleted(ByVal arg As Object)
            ' Without subscribers the PlaceBetX result is dropped here.
            If (Not (Me.PlaceBetXCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PlaceBetXCompleted(Me, New PlaceBetXCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/SyncFile", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SyncFile(ByVal cmy As String, ByVal lid As Long, ByVal dat As String, ByVal q As String) As String
            ' cmy, lid, dat and q are sent exactly as given. dat and q are plain strings, so any
            ' format they need is whatever the caller builds; nothing is checked or converted on
            ' this side.
            Dim results() As Object = Me.Invoke("SyncFile", New Object() {cmy, lid, dat, q})
            ' The service's string reply comes back unchanged, or Nothing if the reply holds no
            ' return element.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSyncFile(ByVal cmy As String, ByVal lid As Long, ByVal dat As String, ByVal q As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking SyncFile; the four-slot array order must match the blocking method's
            ' parameters.
            Return Me.BeginInvoke("SyncFile", New Object() {cmy, lid, dat, q}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSyncFile(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Waits for SyncFile to finish if needed and rethrows any failure from it.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SyncFileAsync(ByVal cmy As String, ByVal lid As Long, ByVal dat As String, ByVal q As String)
            ' Untagged form of SyncFileAsync.
            Me.SyncFileAsync(cmy, lid, dat, q, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SyncFileAsync(ByVal cmy As String, ByVal lid As Long, ByVal dat As String, ByVal q As String, ByVal userState As Object)
            ' First SyncFileAsync call creates the delegate bound to OnSyncFileOperationCompleted.
            If (Me.SyncFileOperationCompleted Is Nothing) Then
                Me.SyncFileOperationCompleted = AddressOf Me.OnSyncFileOperationCompleted
            End If
            ' Failures are reported through SyncFileCompleted, not thrown from this call.
            Me.InvokeAsync("SyncFile", New Object() {cmy, lid, dat, q}, Me.SyncFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnSyncFileOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the SyncFile reply string is discarded.
            If (Not (Me.SyncFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SyncFileCompleted(Me, New SyncFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/CashFile", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CashFile(ByVal cmy As String, ByVal dat As String, ByVal q As String) As String
            ' Like SyncFile but without lid, so the array has three slots in the order cmy, dat,
            ' q.
            Dim results() As Object = Me.Invoke("CashFile", New Object() {cmy, dat, q})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginCashFile(ByVal cmy As String, ByVal dat As String, ByVal q As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts CashFile without blocking; the result must be collected with EndCashFile.
            Return Me.BeginInvoke("CashFile", New Object() {cmy, dat, q}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndCashFile(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Waits for CashFile if it is still running and rethrows any failure; otherwise
            ' returns the reply string or Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CashFileAsync(ByVal cmy As String, ByVal dat As String, ByVal q As String)
            ' Untagged form of CashFileAsync.
            Me.CashFileAsync(cmy, dat, q, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CashFileAsync(ByVal cmy As String, ByVal dat As String, ByVal q As String, ByVal userState As Object)
            ' Lazy creation of the CashFile completion delegate.
            If (Me.CashFileOperationCompleted Is Nothing) Then
                Me.CashFileOperationCompleted = AddressOf Me.OnCashFileOperationCompleted
            End If
            ' The CashFile reply arrives later through CashFileCompleted.
            Me.InvokeAsync("CashFile", New Object() {cmy, dat, q}, Me.CashFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnCashFileOperationCompleted(ByVal arg As Object)
            ' No subscriber means the CashFile outcome, including an error, goes unseen.
            If (Not (Me.CashFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CashFileCompleted(Me, New CashFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/GetOuts", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOuts(ByVal org As String, ByVal sdt As String, ByVal edt As String) As Transactions
            ' Returns the same Transactions type as requestGTtickets but sends only org, sdt and
            ' edt. sdt and edt travel as plain strings, so their format is left to the caller and
            ' the service.
            Dim results() As Object = Me.Invoke("GetOuts", New Object() {org, sdt, edt})
            Return CType(results(0),Transactions)
        End Function
        
        '''<remarks/>
        Public Function BeginGetOuts(ByVal org As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking GetOuts; pair it with EndGetOuts on the returned IAsyncResult.
            Return Me.BeginInvoke("GetOuts", New Object() {org, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetOuts(ByVal asyncResult As System.IAsyncResult) As Transactions
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The Transactions result is Nothing if the reply has no return element.
            Return CType(results(0),Transactions)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetOutsAsync(ByVal org As String, ByVal sdt As String, ByVal edt As String)
            ' Untagged form of GetOutsAsync.
            Me.GetOutsAsync(org, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetOutsAsync(ByVal org As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' First GetOutsAsync call creates the delegate; later calls reuse it.
            If (Me.GetOutsOperationCompleted Is Nothing) Then
                Me.GetOutsOperationCompleted = AddressOf Me.OnGetOutsOperationCompleted
            End If
            ' The result arrives through GetOutsCompleted on the context captured here.
            Me.InvokeAsync("GetOuts", New Object() {org, sdt, edt}, Me.GetOutsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetOutsOperationCompleted(ByVal arg As Object)
            ' Without subscribers the Transactions reply is dropped.
            If (Not (Me.GetOutsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetOutsCompleted(Me, New GetOutsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/GetBetStatus", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBetStatus(ByVal ldx As Long, ByVal tlr As Integer, ByVal vns As String, ByVal dat As String, ByVal ser As String, ByVal iCancel As Boolean) As transactioninfo
            ' Mixes types: ldx is sent as an XML long, tlr as an int and iCancel as a boolean,
            ' with vns, dat and ser as strings. The six-slot order ldx, tlr, vns, dat, ser,
            ' iCancel must match the signature, since Invoke maps slots to parameters by position.
            Dim results() As Object = Me.Invoke("GetBetStatus", New Object() {ldx, tlr, vns, dat, ser, iCancel})
            ' The reply is deserialized into transactioninfo; a missing return element gives
            ' Nothing.
            Return CType(results(0),transactioninfo)
        End Function
        
        '''<remarks/>
        Public Function BeginGetBetStatus(ByVal ldx As Long, ByVal tlr As Integer, ByVal vns As String, ByVal dat As String, ByVal ser As String, ByVal iCancel As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking GetBetStatus with the same six arguments in the same order.
            Return Me.BeginInvoke("GetBetStatus", New Object() {ldx, tlr, vns, dat, ser, iCancel}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetBetStatus(ByVal asyncResult As System.IAsyncResult) As transactioninfo
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Waits for GetBetStatus if needed and rethrows any failure before the cast.
            Return CType(results(0),transactioninfo)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetBetStatusAsync(ByVal ldx As Long, ByVal tlr As Integer, ByVal vns As String, ByVal dat As String, ByVal ser As String, ByVal iCancel As Boolean)
            ' Untagged form of GetBetStatusAsync.
            Me.GetBetStatusAsync(ldx, tlr, vns, dat, ser, iCancel, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBetStatusAsync(ByVal ldx As Long, ByVal tlr As Integer, ByVal vns As String, ByVal dat As String, ByVal ser As String, ByVal iCancel As Boolean, ByVal userState As Object)
            ' Lazy creation of the GetBetStatus completion delegate.
            If (Me.GetBetStatusOperationCompleted Is Nothing) Then
                Me.GetBetStatusOperationCompleted = AddressOf Me.OnGetBetStatusOperationCompleted
            End If
            ' Any failure of the GetBetStatus request is delivered as Error in
            ' GetBetStatusCompleted.
            Me.InvokeAsync("GetBetStatus", New Object() {ldx, tlr, vns, dat, ser, iCancel}, Me.GetBetStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBetStatusOperationCompleted(ByVal arg As Object)
            ' No subscriber means the transactioninfo reply is discarded.
            If (Not (Me.GetBetStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetBetStatusCompleted(Me, New GetBetStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/DebitCredit", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DebitCredit(ByVal lida As Long, ByVal lidb As Long, ByVal amt As Double, ByVal whi As String) As balance
            ' lida and lidb are sent as XML longs and amt as an XML double, in that order with whi
            ' last. The balance returned is read from the reply, not computed on this side.
            Dim results() As Object = Me.Invoke("DebitCredit", New Object() {lida, lidb, amt, whi})
            Return CType(results(0),balance)
        End Function
        
        '''<remarks/>
        Public Function BeginDebitCredit(ByVal lida As Long, ByVal lidb As Long, ByVal amt As Double, ByVal whi As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking DebitCredit; the callback only signals completion, and EndDebitCredit
            ' yields the balance or the failure.
            Return Me.BeginInvoke("DebitCredit", New Object() {lida, lidb, amt, whi}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDebitCredit(ByVal asyncResult As System.IAsyncResult) As balance
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Rethrows a DebitCredit failure here, so the caller sees it only once End is called.
            Return CType(results(0),balance)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DebitCreditAsync(ByVal lida As Long, ByVal lidb As Long, ByVal amt As Double, ByVal whi As String)
            ' Untagged form of DebitCreditAsync.
            Me.DebitCreditAsync(lida, lidb, amt, whi, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DebitCreditAsync(ByVal lida As Long, ByVal lidb As Long, ByVal amt As Double, ByVal whi As String, ByVal userState As Object)
            ' Lazy creation of the DebitCredit completion delegate.
            If (Me.DebitCreditOperationCompleted Is Nothing) Then
                Me.DebitCreditOperationCompleted = AddressOf Me.OnDebitCreditOperationCompleted
            End If
            ' Failures are not thrown here; check Error in DebitCreditCompleted before trusting a
            ' balance.
            Me.InvokeAsync("DebitCredit", New Object() {lida, lidb, amt, whi}, Me.DebitCreditOperationCompleted, userState)
        End Sub
        
        Private Sub OnDebitCreditOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the balance reply is dropped.
            If (Not (Me.DebitCreditCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DebitCreditCompleted(Me, New DebitCreditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/AdjustAccount", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AdjustAccount(ByVal lid As Long, ByVal amt As Double, ByVal whi As String) As balance
            ' Single-account variant with three slots in the order lid, amt, whi; amt goes out as
            ' an XML double and a balance comes back.
            Dim results() As Object = Me.Invoke("AdjustAccount", New Object() {lid, amt, whi})
            Return CType(results(0),balance)
        End Function
        
        '''<remarks/>
        Public Function BeginAdjustAccount(ByVal lid As Long, ByVal amt As Double, ByVal whi As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking AdjustAccount; pair it with EndAdjustAccount.
            Return Me.BeginInvoke("AdjustAccount", New Object() {lid, amt, whi}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAdjustAccount(ByVal asyncResult As System.IAsyncResult) As balance
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The balance is Nothing if the reply holds no return element.
            Return CType(results(0),balance)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AdjustAccountAsync(ByVal lid As Long, ByVal amt As Double, ByVal whi As String)
            ' Untagged form of AdjustAccountAsync.
            Me.AdjustAccountAsync(lid, amt, whi, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AdjustAccountAsync(ByVal lid As Long, ByVal amt As Double, ByVal whi As String, ByVal userState As Object)
            ' Lazy creation of the AdjustAccount completion delegate.
            If (Me.AdjustAccountOperationCompleted Is Nothing) Then
                Me.AdjustAccountOperationCompleted = AddressOf Me.OnAdjustAccountOperationCompleted
            End If
            ' The outcome arrives through AdjustAccountCompleted on the captured context.
            Me.InvokeAsync("AdjustAccount", New Object() {lid, amt, whi}, Me.AdjustAccountOperationCompleted, userState)
        End Sub
        
        Private Sub OnAdjustAccountOperationCompleted(ByVal arg As Object)
            ' No subscriber means the balance and any error are discarded.
            If (Not (Me.AdjustAccountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AdjustAccountCompleted(Me, New AdjustAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/SetupGWS", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetupGWS(ByVal cm As String) As String
            ' Sends cm as the only argument and returns the service's string reply, or Nothing if
            ' none is present.
            Dim results() As Object = Me.Invoke("SetupGWS", New Object() {cm})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSetupGWS(ByVal cm As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking SetupGWS; collect the result with EndSetupGWS.
            Return Me.BeginInvoke("SetupGWS", New Object() {cm}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSetupGWS(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Waits for SetupGWS if still running and rethrows any failure.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetupGWSAsync(ByVal cm As String)
            ' Untagged form of SetupGWSAsync.
            Me.SetupGWSAsync(cm, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetupGWSAsync(ByVal cm As String, ByVal userState As Object)
            ' Lazy creation of the SetupGWS completion delegate.
            If (Me.SetupGWSOperationCompleted Is Nothing) Then
                Me.SetupGWSOperationCompleted = AddressOf Me.OnSetupGWSOperationCompleted
            End If
            ' The reply string arrives later through SetupGWSCompleted.
            Me.InvokeAsync("SetupGWS", New Object() {cm}, Me.SetupGWSOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetupGWSOperationCompleted(ByVal arg As Object)
            ' Without subscribers the SetupGWS reply is dropped.
            If (Not (Me.SetupGWSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetupGWSCompleted(Me, New SetupGWSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/SETIneda", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SETIneda(ByVal isw As Boolean) As String
            ' isw is sent as an XML boolean, true or false, and the string reply is returned
            ' unchanged.
            Dim results() As Object = Me.Invoke("SETIneda", New Object() {isw})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSETIneda(ByVal isw As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking SETIneda; the IAsyncResult must be given to EndSETIneda.
            Return Me.BeginInvoke("SETIneda", New Object() {isw}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSETIneda(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Rethrows any SETIneda failure and otherwise returns the reply string, or Nothing if
            ' the reply has none.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SETInedaAsync(ByVal isw As Boolean)
            ' Passes Nothing as userState, so the completion cannot be matched to a caller token.
            Me.SETInedaAsync(isw, Nothing)
        End Sub
        
    End Class
    
End Namespace
