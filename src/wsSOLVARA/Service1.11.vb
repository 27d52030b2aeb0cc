' Acts as a SOAP client proxy for one remote service. Each remote operation has up to three
' calling styles: a blocking method built on Invoke, a Begin/End pair built on BeginInvoke and
' EndInvoke, and an event-based Async method built on InvokeAsync. SetLoginPassword is exposed
' only as a blocking call. Every style packs the arguments into an Object array in declared order
' and lets the base class serialize it as wrapped document/literal SOAP. The first element of the
' returned array is then cast to the operation's result type. Each Async method lazily caches its
' own SendOrPostCallback field on this instance, and that callback turns the framework's
' completion data into the operation's Completed event.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSOLVARA
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Cached delegate pointing at OntellerResetOperationCompleted. It stays Nothing until
        ''' tellerResetAsync first runs, and after that every asynchronous tellerReset call on this
        ''' proxy instance reuses it.
        ''' </summary>
        Private tellerResetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Same lazy cache as the field above, used only by tellerSyncTotalsAsync. Each operation
        ''' needs its own field because each field points at a different completion handler.
        ''' </summary>
        Private tellerSyncTotalsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for tellerGetTotalsAsync, created on first use and kept for the life
        ''' of the proxy instance.
        ''' </summary>
        Private tellerGetTotalsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for newLoginPasswordAsync. It is Nothing until that method is first
        ''' called.
        ''' </summary>
        Private newLoginPasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for ticketDetailAsync, assigned once and then reused.
        ''' </summary>
        Private ticketDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for GetLidVenAsync, assigned once and then reused.
        ''' </summary>
        Private GetLidVenOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for GetTicketsAsync, assigned once and then reused.
        ''' </summary>
        Private GetTicketsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for GetUserStatusAsync, assigned once and then reused.
        ''' </summary>
        Private GetUserStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for GetLoginPasswordAsync, assigned once and then reused.
        ''' </summary>
        Private GetLoginPasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for DeleteUserAsync, assigned once and then reused.
        ''' </summary>
        Private DeleteUserOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for AddLoginPasswordAsync, assigned once and then reused.
        ''' </summary>
        Private AddLoginPasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The action string is sent as the SOAPAction header. Wrapped plus Literal means the
        ''' arguments become child elements of a tellerReset wrapper in the request namespace, and
        ''' the reply is read from a matching response wrapper. Renaming a parameter or changing
        ''' these strings changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.wagering.example/tellerReset", RequestNamespace:="http://gws.wagering.example/", ResponseNamespace:="http://gws.wagering.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerReset(ByVal idx As Long, ByVal tlr As Integer, ByVal dat As String, ByVal mid As Integer, ByVal man As String) As String
            ' Invoke finds this method's metadata by the name passed and serializes the array by
            ' position against the parameter list. It then blocks until the reply arrives and
            ' throws a SoapException if the server returns a fault. The array order idx, tlr, dat,
            ' mid, man must therefore match the signature exactly.
            Dim results() As Object = Me.Invoke("tellerReset", New Object() {idx, tlr, dat, mid, man})
            ' The return value sits at index 0 of results. An absent or nil result element comes
            ' back as Nothing, so callers must handle Nothing as well as text.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. callback fires when the reply or an error
        ''' arrives, and asyncState rides along on the returned IAsyncResult. Each call must later
        ''' be paired with EndtellerReset on that IAsyncResult to obtain the string.
        ''' </summary>
        Public Function BegintellerReset(ByVal idx As Long, ByVal tlr As Integer, ByVal dat As String, ByVal mid As Integer, ByVal man As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("tellerReset", New Object() {idx, tlr, dat, mid, man}, callback, asyncState)
        End Function
        
        Public Function EndtellerReset(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the request is still running. Any transport error or SOAP fault
            ' from the call is thrown here, not in BegintellerReset.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so this call cannot be singled out later through
        ''' CancelAsync or told apart from others in the Completed handler.
        ''' </summary>
        Public Overloads Sub tellerResetAsync(ByVal idx As Long, ByVal tlr As Integer, ByVal dat As String, ByVal mid As Integer, ByVal man As String)
            Me.tellerResetAsync(idx, tlr, dat, mid, man, Nothing)
        End Sub
        
        Public Overloads Sub tellerResetAsync(ByVal idx As Long, ByVal tlr As Integer, ByVal dat As String, ByVal mid As Integer, ByVal man As String, ByVal userState As Object)
            ' Builds the delegate only once. Later calls reuse the same instance instead of
            ' allocating a new one each time.
            If (Me.tellerResetOperationCompleted Is Nothing) Then
                Me.tellerResetOperationCompleted = AddressOf Me.OntellerResetOperationCompleted
            End If
            ' InvokeAsync returns at once. The completion callback is posted through the
            ' synchronization context captured when the call starts, so in a UI application
            ' OntellerResetOperationCompleted runs back on the starting thread. userState is also
            ' the token CancelAsync uses to cancel this particular call.
            Me.InvokeAsync("tellerReset", New Object() {idx, tlr, dat, mid, man}, Me.tellerResetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the framework's completion data as a plain Object and turns it into the typed
        ''' tellerResetCompleted event.
        ''' </summary>
        Private Sub OntellerResetOperationCompleted(ByVal arg As Object)
            ' tellerResetCompletedEvent is the backing delegate Visual Basic generates for the
            ' tellerResetCompleted event. When no handler is attached, the outcome is dropped
            ' without building event args, and any error it carried goes unseen.
            If (Not (Me.tellerResetCompletedEvent) Is Nothing) Then
                ' The framework hands this callback an InvokeCompletedEventArgs. Its Results array
                ' still holds the raw reply with the string at index 0.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied across unchanged, so handlers must
                ' test Error and Cancelled before trusting any result.
                RaiseEvent tellerResetCompleted(Me, New tellerResetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped literal binding as tellerReset, with its own action and no request
        ''' arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.wagering.example/tellerSyncTotals", RequestNamespace:="http://gws.wagering.example/", ResponseNamespace:="http://gws.wagering.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerSyncTotals() As TellerTotals
            ' New Object(-1) {} has upper bound -1 and therefore zero elements, so the request
            ' wrapper carries no child elements at all.
            Dim results() As Object = Me.Invoke("tellerSyncTotals", New Object(-1) {})
            ' The reply element is deserialized into a TellerTotals object. It is Nothing if the
            ' response has no result element.
            Return CType(results(0),TellerTotals)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of tellerSyncTotals. Only the callback and asyncState are supplied,
        ''' because the operation takes no arguments.
        ''' </summary>
        Public Function BegintellerSyncTotals(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("tellerSyncTotals", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndtellerSyncTotals(ByVal asyncResult As System.IAsyncResult) As TellerTotals
            ' Blocks until the started call finishes and rethrows any failure that occurred while
            ' it ran.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),TellerTotals)
        End Function
        
        Public Overloads Sub tellerSyncTotalsAsync()
            ' Passes Nothing as the userState.
            Me.tellerSyncTotalsAsync(Nothing)
        End Sub
        
        Public Overloads Sub tellerSyncTotalsAsync(ByVal userState As Object)
            ' Creates the completion delegate on the first asynchronous call and caches it for
            ' later ones.
            If (Me.tellerSyncTotalsOperationCompleted Is Nothing) Then
                Me.tellerSyncTotalsOperationCompleted = AddressOf Me.OntellerSyncTotalsOperationCompleted
            End If
            ' The empty array here must stay consistent with the empty arrays used by the blocking
            ' and Begin forms.
            Me.InvokeAsync("tellerSyncTotals", New Object(-1) {}, Me.tellerSyncTotalsOperationCompleted, userState)
        End Sub
        
        Private Sub OntellerSyncTotalsOperationCompleted(ByVal arg As Object)
            ' Skips raising tellerSyncTotalsCompleted when nobody has subscribed to it.
            If (Not (Me.tellerSyncTotalsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array goes into tellerSyncTotalsCompletedEventArgs, which
                ' carries the TellerTotals reply together with the error and cancel information.
                RaiseEvent tellerSyncTotalsCompleted(Me, New tellerSyncTotalsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for tellerGetTotals. It differs from tellerSyncTotals by taking one Long
        ''' argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.wagering.example/tellerGetTotals", RequestNamespace:="http://gws.wagering.example/", ResponseNamespace:="http://gws.wagering.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerGetTotals(ByVal idx As Long) As TellerTotals
            ' With a single argument the array is {idx}. For idx = 42 the request wrapper gets one
            ' idx child element whose text is 42.
            Dim results() As Object = Me.Invoke("tellerGetTotals", New Object() {idx})
            ' Same result type as tellerSyncTotals, cast from index 0 of the reply.
            Return CType(results(0),TellerTotals)
        End Function
        
        Public Function BegintellerGetTotals(ByVal idx As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start. Only idx is serialized, while callback and asyncState stay on
            ' the client side.
            Return Me.BeginInvoke("tellerGetTotals", New Object() {idx}, callback, asyncState)
        End Function
        
        Public Function EndtellerGetTotals(ByVal asyncResult As System.IAsyncResult) As TellerTotals
            ' Collects the result of BegintellerGetTotals and surfaces any fault raised during the
            ' call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),TellerTotals)
        End Function
        
        Public Overloads Sub tellerGetTotalsAsync(ByVal idx As Long)
            ' Passes Nothing as userState.
            Me.tellerGetTotalsAsync(idx, Nothing)
        End Sub
        
        Public Overloads Sub tellerGetTotalsAsync(ByVal idx As Long, ByVal userState As Object)
            ' Assigns the completion delegate once and reuses it afterwards.
            If (Me.tellerGetTotalsOperationCompleted Is Nothing) Then
                Me.tellerGetTotalsOperationCompleted = AddressOf Me.OntellerGetTotalsOperationCompleted
            End If
            ' Returns immediately. tellerGetTotalsCompleted fires later with the TellerTotals
            ' result or an error.
            Me.InvokeAsync("tellerGetTotals", New Object() {idx}, Me.tellerGetTotalsOperationCompleted, userState)
        End Sub
        
        Private Sub OntellerGetTotalsOperationCompleted(ByVal arg As Object)
            ' When no handler is attached to tellerGetTotalsCompleted, nothing further is done.
            If (Not (Me.tellerGetTotalsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data for tellerGetTotals subscribers without changing it.
                RaiseEvent tellerGetTotalsCompleted(Me, New tellerGetTotalsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for newLoginPassword. The three String arguments become org, grp and usr child
        ''' elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.wagering.example/newLoginPassword", RequestNamespace:="http://gws.wagering.example/", ResponseNamespace:="http://gws.wagering.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function newLoginPassword(ByVal org As String, ByVal grp As String, ByVal usr As String) As String
            ' All three arguments are strings, so swapping org, grp or usr still compiles but
            ' sends the values under the wrong element names.
            Dim results() As Object = Me.Invoke("newLoginPassword", New Object() {org, grp, usr})
            ' The server's reply text, or Nothing if the result element is absent.
            Return CType(results(0),String)
        End Function
        
        Public Function BeginnewLoginPassword(ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form. Pair it with EndnewLoginPassword on the returned IAsyncResult.
            Return Me.BeginInvoke("newLoginPassword", New Object() {org, grp, usr}, callback, asyncState)
        End Function
        
        Public Function EndnewLoginPassword(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for completion and throws any error raised during the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub newLoginPasswordAsync(ByVal org As String, ByVal grp As String, ByVal usr As String)
            ' Passes Nothing as userState.
            Me.newLoginPasswordAsync(org, grp, usr, Nothing)
        End Sub
        
        Public Overloads Sub newLoginPasswordAsync(ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal userState As Object)
            ' Builds the delegate on first use.
            If (Me.newLoginPasswordOperationCompleted Is Nothing) Then
                Me.newLoginPasswordOperationCompleted = AddressOf Me.OnnewLoginPasswordOperationCompleted
            End If
            ' The argument order matches the blocking form, so both forms send identical request
            ' bodies.
            Me.InvokeAsync("newLoginPassword", New Object() {org, grp, usr}, Me.newLoginPasswordOperationCompleted, userState)
        End Sub
        
        Private Sub OnnewLoginPasswordOperationCompleted(ByVal arg As Object)
            ' Raises the event only when at least one handler is subscribed.
            If (Not (Me.newLoginPasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the raw results and completion status to newLoginPasswordCompleted
                ' subscribers.
                RaiseEvent newLoginPasswordCompleted(Me, New newLoginPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for ticketDetail. It takes ser, mid and man and expects a Ticket back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.wagering.example/ticketDetail", RequestNamespace:="http://gws.wagering.example/", ResponseNamespace:="http://gws.wagering.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ticketDetail(ByVal ser As String, ByVal mid As Integer, ByVal man As String) As Ticket
            ' ticketDetail and GetLidVen send the same three arguments in the same order, and both
            ' return a Ticket. Only the operation name string tells them apart, so changing it
            ' here would silently call the other operation.
            Dim results() As Object = Me.Invoke("ticketDetail", New Object() {ser, mid, man})
            ' The reply is deserialized into a Ticket, which is Nothing when the response has no
            ' result element.
            Return CType(results(0),Ticket)
        End Function
        
        Public Function BeginticketDetail(ByVal ser As String, ByVal mid As Integer, ByVal man As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of ticketDetail.
            Return Me.BeginInvoke("ticketDetail", New Object() {ser, mid, man}, callback, asyncState)
        End Function
        
        Public Function EndticketDetail(ByVal asyncResult As System.IAsyncResult) As Ticket
            ' Retrieves the Ticket from a call begun with BeginticketDetail.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Ticket)
        End Function
        
        Public Overloads Sub ticketDetailAsync(ByVal ser As String, ByVal mid As Integer, ByVal man As String)
            ' Passes Nothing as userState.
            Me.ticketDetailAsync(ser, mid, man, Nothing)
        End Sub
        
        Public Overloads Sub ticketDetailAsync(ByVal ser As String, ByVal mid As Integer, ByVal man As String, ByVal userState As Object)
            ' Caches the ticketDetail completion delegate on first use.
            If (Me.ticketDetailOperationCompleted Is Nothing) Then
                Me.ticketDetailOperationCompleted = AddressOf Me.OnticketDetailOperationCompleted
            End If
            ' Completion is delivered later through OnticketDetailOperationCompleted.
            Me.InvokeAsync("ticketDetail", New Object() {ser, mid, man}, Me.ticketDetailOperationCompleted, userState)
        End Sub
        
        Private Sub OnticketDetailOperationCompleted(ByVal arg As Object)
            ' Does nothing further when ticketDetailCompleted has no subscribers.
            If (Not (Me.ticketDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome in ticketDetailCompletedEventArgs for subscribers.
                RaiseEvent ticketDetailCompleted(Me, New ticketDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for GetLidVen. Its parameter list matches ticketDetail's.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.wagering.example/GetLidVen", RequestNamespace:="http://gws.wagering.example/", ResponseNamespace:="http://gws.wagering.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLidVen(ByVal ser As String, ByVal mid As Integer, ByVal man As String) As Ticket
            ' Same positional order as ticketDetail: ser, then mid, then man.
            Dim results() As Object = Me.Invoke("GetLidVen", New Object() {ser, mid, man})
            ' Cast to Ticket just as in ticketDetail.
            Return CType(results(0),Ticket)
        End Function
        
        Public Function BeginGetLidVen(ByVal ser As String, ByVal mid As Integer, ByVal man As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of GetLidVen.
            Return Me.BeginInvoke("GetLidVen", New Object() {ser, mid, man}, callback, asyncState)
        End Function
        
        Public Function EndGetLidVen(ByVal asyncResult As System.IAsyncResult) As Ticket
            ' Blocks until the GetLidVen call completes and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Ticket)
        End Function
        
        Public Overloads Sub GetLidVenAsync(ByVal ser As String, ByVal mid As Integer, ByVal man As String)
            ' Passes Nothing as userState.
            Me.GetLidVenAsync(ser, mid, man, Nothing)
        End Sub
        
        Public Overloads Sub GetLidVenAsync(ByVal ser As String, ByVal mid As Integer, ByVal man As String, ByVal userState As Object)
            ' Creates the GetLidVen completion delegate once.
            If (Me.GetLidVenOperationCompleted Is Nothing) Then
                Me.GetLidVenOperationCompleted = AddressOf Me.OnGetLidVenOperationCompleted
            End If
            ' Returns at once, and GetLidVenCompleted reports the outcome later.
            Me.InvokeAsync("GetLidVen", New Object() {ser, mid, man}, Me.GetLidVenOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLidVenOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers before building event args.
            If (Not (Me.GetLidVenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the results and status to GetLidVenCompleted handlers.
                RaiseEvent GetLidVenCompleted(Me, New GetLidVenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for GetTickets, the operation with the longest argument list in this proxy.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.wagering.example/GetTickets", RequestNamespace:="http://gws.wagering.example/", ResponseNamespace:="http://gws.wagering.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTickets(ByVal tlr As Integer, ByVal lid As Long, ByVal mid As Integer, ByVal man As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As Object()
            ' Eight arguments are sent in this exact order. tlr and mid are both Integer and man,
            ' org, grp, sdt and edt are all String, so transposing two arguments of the same type
            ' compiles but sends wrong values.
            Dim results() As Object = Me.Invoke("GetTickets", New Object() {tlr, lid, mid, man, org, grp, sdt, edt})
            ' The result is an untyped Object array. Callers should check it for Nothing before
            ' iterating and must cast each element themselves.
            Return CType(results(0),Object())
        End Function
        
        Public Function BeginGetTickets(ByVal tlr As Integer, ByVal lid As Long, ByVal mid As Integer, ByVal man As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start. The same eight arguments go first, then callback and asyncState.
            Return Me.BeginInvoke("GetTickets", New Object() {tlr, lid, mid, man, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        Public Function EndGetTickets(ByVal asyncResult As System.IAsyncResult) As Object()
            ' Waits for GetTickets to finish and rethrows any error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Object())
        End Function
        
        Public Overloads Sub GetTicketsAsync(ByVal tlr As Integer, ByVal lid As Long, ByVal mid As Integer, ByVal man As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Passes Nothing as userState.
            Me.GetTicketsAsync(tlr, lid, mid, man, org, grp, sdt, edt, Nothing)
        End Sub
        
        Public Overloads Sub GetTicketsAsync(ByVal tlr As Integer, ByVal lid As Long, ByVal mid As Integer, ByVal man As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' Caches the GetTickets completion delegate on first use.
            If (Me.GetTicketsOperationCompleted Is Nothing) Then
                Me.GetTicketsOperationCompleted = AddressOf Me.OnGetTicketsOperationCompleted
            End If
            ' Keeps the same eight-argument order as the blocking form.
            Me.InvokeAsync("GetTickets", New Object() {tlr, lid, mid, man, org, grp, sdt, edt}, Me.GetTicketsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTicketsOperationCompleted(ByVal arg As Object)
            ' Skips the event when nothing is subscribed to GetTicketsCompleted.
            If (Not (Me.GetTicketsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion data to GetTicketsCompleted subscribers unchanged.
                RaiseEvent GetTicketsCompleted(Me, New GetTicketsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for GetUserStatus. usr and pwd become child elements of the request wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.wagering.example/GetUserStatus", RequestNamespace:="http://gws.wagering.example/", ResponseNamespace:="http://gws.wagering.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserStatus(ByVal usr As String, ByVal pwd As String) As UserInfo
            ' The two arguments are serialized positionally, usr first and then pwd.
            Dim results() As Object = Me.Invoke("GetUserStatus", New Object() {usr, pwd})
            ' The reply is deserialized into UserInfo, which is Nothing if the result element is
            ' missing.
            Return CType(results(0),UserInfo)
        End Function
        
        Public Function BeginGetUserStatus(ByVal usr As String, ByVal pwd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of GetUserStatus.
            Return Me.BeginInvoke("GetUserStatus", New Object() {usr, pwd}, callback, asyncState)
        End Function
        
        Public Function EndGetUserStatus(ByVal asyncResult As System.IAsyncResult) As UserInfo
            ' Completes a BeginGetUserStatus call and surfaces any fault it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),UserInfo)
        End Function
        
        Public Overloads Sub GetUserStatusAsync(ByVal usr As String, ByVal pwd As String)
            ' Passes Nothing as userState.
            Me.GetUserStatusAsync(usr, pwd, Nothing)
        End Sub
        
        Public Overloads Sub GetUserStatusAsync(ByVal usr As String, ByVal pwd As String, ByVal userState As Object)
            ' Creates the GetUserStatus completion delegate once.
            If (Me.GetUserStatusOperationCompleted Is Nothing) Then
                Me.GetUserStatusOperationCompleted = AddressOf Me.OnGetUserStatusOperationCompleted
            End If
            ' Returns at once, and GetUserStatusCompleted fires later.
            Me.InvokeAsync("GetUserStatus", New Object() {usr, pwd}, Me.GetUserStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUserStatusOperationCompleted(ByVal arg As Object)
            ' Raises the event only when it has subscribers.
            If (Not (Me.GetUserStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the outcome to GetUserStatusCompleted handlers.
                RaiseEvent GetUserStatusCompleted(Me, New GetUserStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for GetLoginPassword. It takes four String arguments: cmy, org, grp and usr.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.wagering.example/GetLoginPassword", RequestNamespace:="http://gws.wagering.example/", ResponseNamespace:="http://gws.wagering.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLoginPassword(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal usr As String) As String
            ' cmy comes first, ahead of the org, grp, usr order that newLoginPassword and
            ' DeleteUser use.
            Dim results() As Object = Me.Invoke("GetLoginPassword", New Object() {cmy, org, grp, usr})
            ' Returns the reply text, or Nothing when the result element is absent.
            Return CType(results(0),String)
        End Function
        
        Public Function BeginGetLoginPassword(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of GetLoginPassword.
            Return Me.BeginInvoke("GetLoginPassword", New Object() {cmy, org, grp, usr}, callback, asyncState)
        End Function
        
        Public Function EndGetLoginPassword(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for the call and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetLoginPasswordAsync(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal usr As String)
            ' Passes Nothing as userState.
            Me.GetLoginPasswordAsync(cmy, org, grp, usr, Nothing)
        End Sub
        
        Public Overloads Sub GetLoginPasswordAsync(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal userState As Object)
            ' Caches the GetLoginPassword completion delegate.
            If (Me.GetLoginPasswordOperationCompleted Is Nothing) Then
                Me.GetLoginPasswordOperationCompleted = AddressOf Me.OnGetLoginPasswordOperationCompleted
            End If
            ' Keeps the same four-argument order as the blocking form.
            Me.InvokeAsync("GetLoginPassword", New Object() {cmy, org, grp, usr}, Me.GetLoginPasswordOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLoginPasswordOperationCompleted(ByVal arg As Object)
            ' Does nothing further when GetLoginPasswordCompleted has no handlers.
            If (Not (Me.GetLoginPasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the results for GetLoginPasswordCompleted subscribers.
                RaiseEvent GetLoginPasswordCompleted(Me, New GetLoginPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for DeleteUser. It has the same argument shape as newLoginPassword.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.wagering.example/DeleteUser", RequestNamespace:="http://gws.wagering.example/", ResponseNamespace:="http://gws.wagering.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteUser(ByVal org As String, ByVal grp As String, ByVal usr As String) As String
            ' Sends org, grp and usr in that order.
            Dim results() As Object = Me.Invoke("DeleteUser", New Object() {org, grp, usr})
            ' The reply text from the server, or Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Function BeginDeleteUser(ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of DeleteUser.
            Return Me.BeginInvoke("DeleteUser", New Object() {org, grp, usr}, callback, asyncState)
        End Function
        
        Public Function EndDeleteUser(ByVal asyncResult As System.IAsyncResult) As String
            ' Completes the DeleteUser call and surfaces any error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub DeleteUserAsync(ByVal org As String, ByVal grp As String, ByVal usr As String)
            ' Passes Nothing as userState.
            Me.DeleteUserAsync(org, grp, usr, Nothing)
        End Sub
        
        Public Overloads Sub DeleteUserAsync(ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal userState As Object)
            ' Creates the DeleteUser completion delegate on first use.
            If (Me.DeleteUserOperationCompleted Is Nothing) Then
                Me.DeleteUserOperationCompleted = AddressOf Me.OnDeleteUserOperationCompleted
            End If
            ' Returns immediately, and DeleteUserCompleted reports the outcome later.
            Me.InvokeAsync("DeleteUser", New Object() {org, grp, usr}, Me.DeleteUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteUserOperationCompleted(ByVal arg As Object)
            ' Raises the event only when subscribers exist.
            If (Not (Me.DeleteUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion data to DeleteUserCompleted handlers.
                RaiseEvent DeleteUserCompleted(Me, New DeleteUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for AddLoginPassword, which takes seven arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.wagering.example/AddLoginPassword", RequestNamespace:="http://gws.wagering.example/", ResponseNamespace:="http://gws.wagering.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddLoginPassword(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal pwd As String, ByVal eml As String, ByVal lev As Integer) As String
            ' Seven arguments are sent in order. lev is the only non-String among them and goes
            ' out as an Integer, so a caller holding a text level must convert it before calling.
            Dim results() As Object = Me.Invoke("AddLoginPassword", New Object() {cmy, org, grp, usr, pwd, eml, lev})
            ' The reply text, or Nothing if the result element is absent.
            Return CType(results(0),String)
        End Function
        
        Public Function BeginAddLoginPassword(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal pwd As String, ByVal eml As String, ByVal lev As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start. The seven arguments go first, then callback and asyncState.
            Return Me.BeginInvoke("AddLoginPassword", New Object() {cmy, org, grp, usr, pwd, eml, lev}, callback, asyncState)
        End Function
        
        Public Function EndAddLoginPassword(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for AddLoginPassword to finish and rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AddLoginPasswordAsync(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal pwd As String, ByVal eml As String, ByVal lev As Integer)
            ' Passes Nothing as userState.
            Me.AddLoginPasswordAsync(cmy, org, grp, usr, pwd, eml, lev, Nothing)
        End Sub
        
        Public Overloads Sub AddLoginPasswordAsync(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal pwd As String, ByVal eml As String, ByVal lev As Integer, ByVal userState As Object)
            ' Caches the AddLoginPassword completion delegate.
            If (Me.AddLoginPasswordOperationCompleted Is Nothing) Then
                Me.AddLoginPasswordOperationCompleted = AddressOf Me.OnAddLoginPasswordOperationCompleted
            End If
            ' Same seven-argument order as the blocking form.
            Me.InvokeAsync("AddLoginPassword", New Object() {cmy, org, grp, usr, pwd, eml, lev}, Me.AddLoginPasswordOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddLoginPasswordOperationCompleted(ByVal arg As Object)
            ' Skips the event when AddLoginPasswordCompleted has no handlers.
            If (Not (Me.AddLoginPasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the outcome to AddLoginPasswordCompleted subscribers.
                RaiseEvent AddLoginPasswordCompleted(Me, New AddLoginPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for SetLoginPassword. Unlike AddLoginPassword, it has no cmy argument and its
        ''' lev parameter is a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.wagering.example/SetLoginPassword", RequestNamespace:="http://gws.wagering.example/", ResponseNamespace:="http://gws.wagering.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetLoginPassword(ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal pwd As String, ByVal lev As String) As String
            ' Only a blocking form exists for this operation. Calling it on a UI thread stalls
            ' that thread until the server replies or the proxy's Timeout elapses.
            Dim results() As Object = Me.Invoke("SetLoginPassword", New Object() {org, grp, usr, pwd, lev})
            ' Returns the reply text, or Nothing when the result element is absent.
            Return CType(results(0),String)
        End Function
        
    End Class
    
End Namespace
