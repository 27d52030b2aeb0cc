' A SOAP client proxy that sends report requests to a remote web service and returns each report
' as a string. Every operation is offered in up to three styles: a blocking call through Invoke, a
' Begin/End pair built on IAsyncResult, and an event-based Async call that raises a matching
' Completed event. In every style the caller's arguments are packed into an Object array, the base
' protocol class serializes them, and the string reply is read from element zero of the results
' array. The only shared state is the set of cached completion callbacks, one per operation, which
' the Async methods create on first use.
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
        ''' Holds the callback that InvokeAsync runs when a makeTransactionsPDF call finishes. It
        ''' stays Nothing until the first Async call for that operation, then that one delegate is
        ''' reused for every later call.
        ''' </summary>
        Private makeTransactionsPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for makeCIDTransactionsPDFAsync. It is filled lazily, so it is
        ''' Nothing on a fresh proxy until that Async method runs once.
        ''' </summary>
        Private makeCIDTransactionsPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for the makeTransactionsDatePDF event-based call. Its only
        ''' writer is makeTransactionsDatePDFAsync.
        ''' </summary>
        Private makeTransactionsDatePDFOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for makeTransactionsVenuePDFAsync. It has the same lifecycle
        ''' as the other callback fields: created on first use, then kept for the life of the proxy.
        ''' </summary>
        Private makeTransactionsVenuePDFOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for makeEntriesPDFAsync. It points at
        ''' OnmakeEntriesPDFOperationCompleted once set.
        ''' </summary>
        Private makeEntriesPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for makeOutsPDFAsync. It is created on the first Async
        ''' request for that operation.
        ''' </summary>
        Private makeOutsPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for makeDayReportPDFAsync. It is set on first use and never
        ''' cleared.
        ''' </summary>
        Private makeDayReportPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for makeVenueListPDFAsync. It is built once and then reused.
        ''' </summary>
        Private makeVenueListPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for makeTaxesPDFAsync. It is the last of the lazily created
        ''' delegates in this class.
        ''' </summary>
        Private makeTaxesPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Event makeTransactionsPDFCompleted As makeTransactionsPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeCIDTransactionsPDFCompleted As makeCIDTransactionsPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeTransactionsDatePDFCompleted As makeTransactionsDatePDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeTransactionsVenuePDFCompleted As makeTransactionsVenuePDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeEntriesPDFCompleted As makeEntriesPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeOutsPDFCompleted As makeOutsPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeDayReportPDFCompleted As makeDayReportPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeVenueListPDFCompleted As makeVenueListPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeTaxesPDFCompleted As makeTaxesPDFCompletedEventHandler
        
        '''<remarks/>
        Public Function EndmakeTransactionsPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke blocks until the call started by the matching Begin call has finished. A
            ' SOAP fault or transport error is raised here as an exception, not earlier. The
            ' asyncResult must be the one that Begin returned on this same proxy.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element zero of the results array holds the operation's return value, and any later
            ' elements would hold out parameters. If the service returns no value, the cast gives
            ' Nothing instead of throwing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeTransactionsPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Forwards to the overload that takes userState, passing Nothing. The completed event
            ' then reports a Nothing UserState, so callers who start several of these calls cannot
            ' tell them apart.
            Me.makeTransactionsPDFAsync(rpm, sec, cmy, lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeTransactionsPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' The delegate is built on the first Async call only. This avoids creating a new
            ' delegate per request, and every request then shares one completion handler.
            If (Me.makeTransactionsPDFOperationCompleted Is Nothing) Then
                Me.makeTransactionsPDFOperationCompleted = AddressOf Me.OnmakeTransactionsPDFOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply arrives, the callback is posted through
            ' the synchronization context captured at this call, for example the UI thread. Errors
            ' and cancellation arrive in the event arguments instead of being thrown. The
            ' userState passed here can later be given to CancelAsync to stop this request.
            Me.InvokeAsync("makeTransactionsPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt}, Me.makeTransactionsPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeTransactionsPDFOperationCompleted(ByVal arg As Object)
            ' The check reads the compiler-generated backing field of the event, which is Nothing
            ' when no handler is attached. In that case the reply is simply dropped and no
            ' event-args object is built.
            If (Not (Me.makeTransactionsPDFCompletedEvent) Is Nothing) Then
                ' The base class always hands this callback an InvokeCompletedEventArgs, so the
                ' cast from Object is expected to succeed.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the whole Results array with the Error, Cancelled and UserState values. A
                ' handler must check Error and Cancelled before using the result, because Results
                ' is not meaningful after a failure.
                RaiseEvent makeTransactionsPDFCompleted(Me, New makeTransactionsPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportservice.example/makeCIDTransactionsPDF", RequestNamespace:="http://www.reportservice.example/", ResponseNamespace:="http://www.reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeCIDTransactionsPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal cid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Invoke blocks the calling thread until the service replies, and it raises an
            ' exception on a SOAP fault. The operation name must match the one in this method's
            ' SoapDocumentMethodAttribute. The array is serialized by position against this
            ' method's parameters, so here cid sits in the fourth slot where the other transaction
            ' calls put lid.
            Dim results() As Object = Me.Invoke("makeCIDTransactionsPDF", New Object() {rpm, sec, cmy, cid, org, grp, sdt, edt})
            ' The reply string is read the same way as in every other operation: take element zero
            ' and cast it to String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeCIDTransactionsPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal cid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking and returns the IAsyncResult that
            ' EndmakeCIDTransactionsPDF needs. Unlike the Async form, the callback runs on the
            ' thread that completes the request, not through a captured context.
            Return Me.BeginInvoke("makeCIDTransactionsPDF", New Object() {rpm, sec, cmy, cid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeCIDTransactionsPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' The caller must pass the IAsyncResult from BeginmakeCIDTransactionsPDF. Calling End
            ' on a call that is still running makes the caller wait until it completes.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This yields the same value a blocking makeCIDTransactionsPDF call would have
            ' returned.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeCIDTransactionsPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal cid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' This convenience overload supplies a Nothing userState, so CancelAsync cannot single
            ' out this request by its state object.
            Me.makeCIDTransactionsPDFAsync(rpm, sec, cmy, cid, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeCIDTransactionsPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal cid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' Lazily binds the shared completion handler for the CID operation. Removing this step
            ' would pass Nothing to InvokeAsync, and the Completed event would never fire.
            If (Me.makeCIDTransactionsPDFOperationCompleted Is Nothing) Then
                Me.makeCIDTransactionsPDFOperationCompleted = AddressOf Me.OnmakeCIDTransactionsPDFOperationCompleted
            End If
            ' The argument array must keep the same order as the synchronous method: rpm, sec,
            ' cmy, cid, org, grp, sdt, edt. For example, a call with rpm 1 and cid 42 sends 1 in
            ' slot zero and 42 in slot three.
            Me.InvokeAsync("makeCIDTransactionsPDF", New Object() {rpm, sec, cmy, cid, org, grp, sdt, edt}, Me.makeCIDTransactionsPDFOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs through the captured synchronization context after an Async CID request ends,
        ''' whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnmakeCIDTransactionsPDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.makeCIDTransactionsPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed event arguments for the CID operation, so handlers attached to
                ' makeCIDTransactionsPDFCompleted receive the outcome.
                RaiseEvent makeCIDTransactionsPDFCompleted(Me, New makeCIDTransactionsPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportservice.example/makeTransactionsDatePDF", RequestNamespace:="http://www.reportservice.example/", ResponseNamespace:="http://www.reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTransactionsDatePDF(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' This operation takes no sec flag, so its array has seven elements: rpm, cmy, lid,
            ' org, grp, sdt, edt. Copying the eight-element array from makeTransactionsPDF would
            ' shift every value after rpm by one slot.
            Dim results() As Object = Me.Invoke("makeTransactionsDatePDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt})
            ' The cast returns Nothing if the service sent an empty result element.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeTransactionsDatePDF(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin uses the same seven-element layout as the synchronous call. The name string
            ' selects the attributed operation, so the name and the array must change together.
            Return Me.BeginInvoke("makeTransactionsDatePDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeTransactionsDatePDF(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for and finishes the request started by BeginmakeTransactionsDatePDF. Any
            ' server fault surfaces here as an exception.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeTransactionsDatePDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Delegates to the userState overload with Nothing.
            Me.makeTransactionsDatePDFAsync(rpm, cmy, lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeTransactionsDatePDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' The first Async date request creates the delegate, and later ones reuse it.
            If (Me.makeTransactionsDatePDFOperationCompleted Is Nothing) Then
                Me.makeTransactionsDatePDFOperationCompleted = AddressOf Me.OnmakeTransactionsDatePDFOperationCompleted
            End If
            ' The array order here must match makeTransactionsDatePDF exactly, because the service
            ' reads the values by position.
            Me.InvokeAsync("makeTransactionsDatePDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt}, Me.makeTransactionsDatePDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeTransactionsDatePDFOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the finished call is ignored without error.
            If (Not (Me.makeTransactionsDatePDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome in makeTransactionsDatePDFCompletedEventArgs for subscribers.
                RaiseEvent makeTransactionsDatePDFCompleted(Me, New makeTransactionsDatePDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportservice.example/makeTransactionsVenuePDF", RequestNamespace:="http://www.reportservice.example/", ResponseNamespace:="http://www.reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTransactionsVenuePDF(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' It has the same seven-parameter shape as the date variant, but a different operation
            ' name. The two differ only in the name string sent, so mixing up the strings would
            ' silently run the other report.
            Dim results() As Object = Me.Invoke("makeTransactionsVenuePDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt})
            ' The string reply is returned to the caller without further checks.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeTransactionsVenuePDF(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the venue request in the background. The caller must keep the returned
            ' IAsyncResult to call EndmakeTransactionsVenuePDF.
            Return Me.BeginInvoke("makeTransactionsVenuePDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeTransactionsVenuePDF(ByVal asyncResult As System.IAsyncResult) As String
            ' Ends the venue request and rethrows any failure recorded while it ran.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeTransactionsVenuePDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Forwards to the full overload with Nothing as userState.
            Me.makeTransactionsVenuePDFAsync(rpm, cmy, lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeTransactionsVenuePDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' Binds OnmakeTransactionsVenuePDFOperationCompleted once, on the first Async venue
            ' call.
            If (Me.makeTransactionsVenuePDFOperationCompleted Is Nothing) Then
                Me.makeTransactionsVenuePDFOperationCompleted = AddressOf Me.OnmakeTransactionsVenuePDFOperationCompleted
            End If
            ' The packed values follow the synchronous signature: rpm, cmy, lid, org, grp, sdt,
            ' edt.
            Me.InvokeAsync("makeTransactionsVenuePDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt}, Me.makeTransactionsVenuePDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeTransactionsVenuePDFOperationCompleted(ByVal arg As Object)
            ' The event backing field is Nothing when there are no subscribers, so the completion
            ' is discarded.
            If (Not (Me.makeTransactionsVenuePDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises makeTransactionsVenuePDFCompleted on the context captured when the
                ' request was started.
                RaiseEvent makeTransactionsVenuePDFCompleted(Me, New makeTransactionsVenuePDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportservice.example/makeEntriesPDF", RequestNamespace:="http://www.reportservice.example/", ResponseNamespace:="http://www.reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeEntriesPDF(ByVal cmy As String, ByVal tid As String, ByVal dat As String) As String
            ' This is the smallest request in the class: three strings cmy, tid and dat in that
            ' order. For example, calling makeEntriesPDF("a", "b", "c") sends the array {"a", "b",
            ' "c"}.
            Dim results() As Object = Me.Invoke("makeEntriesPDF", New Object() {cmy, tid, dat})
            ' Element zero carries the generated report string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeEntriesPDF(ByVal cmy As String, ByVal tid As String, ByVal dat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the entries request. The AsyncCallback, if given, fires once the reply or an
            ' error is ready.
            Return Me.BeginInvoke("makeEntriesPDF", New Object() {cmy, tid, dat}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeEntriesPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' Finishes the entries request begun by BeginmakeEntriesPDF.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeEntriesPDFAsync(ByVal cmy As String, ByVal tid As String, ByVal dat As String)
            ' Supplies Nothing for userState.
            Me.makeEntriesPDFAsync(cmy, tid, dat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeEntriesPDFAsync(ByVal cmy As String, ByVal tid As String, ByVal dat As String, ByVal userState As Object)
            ' The delegate is created lazily, the same way as for the other operations.
            If (Me.makeEntriesPDFOperationCompleted Is Nothing) Then
                Me.makeEntriesPDFOperationCompleted = AddressOf Me.OnmakeEntriesPDFOperationCompleted
            End If
            ' The three values must stay in the order cmy, tid, dat to match the synchronous
            ' method.
            Me.InvokeAsync("makeEntriesPDF", New Object() {cmy, tid, dat}, Me.makeEntriesPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeEntriesPDFOperationCompleted(ByVal arg As Object)
            ' No event-args object is built unless a handler is listening.
            If (Not (Me.makeEntriesPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the entries outcome, including any Error, to subscribers.
                RaiseEvent makeEntriesPDFCompleted(Me, New makeEntriesPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportservice.example/makeOutsPDF", RequestNamespace:="http://www.reportservice.example/", ResponseNamespace:="http://www.reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeOutsPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal org As String, ByVal sdt As String, ByVal edt As String) As String
            ' The six values are rpm, sec, cmy, org, sdt, edt. There is no lid or grp, so this
            ' array is shorter than the transactions arrays.
            Dim results() As Object = Me.Invoke("makeOutsPDF", New Object() {rpm, sec, cmy, org, sdt, edt})
            ' The reply is cast to String. A non-string reply would make this cast throw.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeOutsPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal org As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form packs the same six values in the same order as makeOutsPDF.
            Return Me.BeginInvoke("makeOutsPDF", New Object() {rpm, sec, cmy, org, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeOutsPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' Ends an outs request. This must be called once for each Begin call, so that errors
            ' are observed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeOutsPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal org As String, ByVal sdt As String, ByVal edt As String)
            ' Forwards to the userState overload with Nothing.
            Me.makeOutsPDFAsync(rpm, sec, cmy, org, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeOutsPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal org As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' The delegate is created on the first outs Async call only.
            If (Me.makeOutsPDFOperationCompleted Is Nothing) Then
                Me.makeOutsPDFOperationCompleted = AddressOf Me.OnmakeOutsPDFOperationCompleted
            End If
            ' The order here matches makeOutsPDF; changing one without the other would send
            ' mismatched values.
            Me.InvokeAsync("makeOutsPDF", New Object() {rpm, sec, cmy, org, sdt, edt}, Me.makeOutsPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeOutsPDFOperationCompleted(ByVal arg As Object)
            ' The completion is skipped when makeOutsPDFCompleted has no handlers.
            If (Not (Me.makeOutsPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the outs completion event with the full invoke outcome.
                RaiseEvent makeOutsPDFCompleted(Me, New makeOutsPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportservice.example/makeDayReportPDF", RequestNamespace:="http://www.reportservice.example/", ResponseNamespace:="http://www.reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeDayReportPDF(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Here lid comes second, before cmy, unlike the transactions and tax calls, which put
            ' cmy before lid. For example, rpm 2 and lid 5 produce the array {2, 5, cmy, ...}, so
            ' reusing another operation's array layout would swap these two values.
            Dim results() As Object = Me.Invoke("makeDayReportPDF", New Object() {rpm, lid, cmy, org, grp, sdt, edt})
            ' The day report comes back as the string in element zero.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeDayReportPDF(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form keeps the day-report order: rpm, lid, cmy, org, grp, sdt, edt.
            Return Me.BeginInvoke("makeDayReportPDF", New Object() {rpm, lid, cmy, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeDayReportPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' Ends the day-report request. A fault recorded during the call is thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeDayReportPDFAsync(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Forwards with a Nothing userState.
            Me.makeDayReportPDFAsync(rpm, lid, cmy, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeDayReportPDFAsync(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' Lazily binds the day-report completion handler.
            If (Me.makeDayReportPDFOperationCompleted Is Nothing) Then
                Me.makeDayReportPDFOperationCompleted = AddressOf Me.OnmakeDayReportPDFOperationCompleted
            End If
            ' The lid-before-cmy order must be kept here as well.
            Me.InvokeAsync("makeDayReportPDF", New Object() {rpm, lid, cmy, org, grp, sdt, edt}, Me.makeDayReportPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeDayReportPDFOperationCompleted(ByVal arg As Object)
            ' Nothing happens if no handler is attached to makeDayReportPDFCompleted.
            If (Not (Me.makeDayReportPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the day-report completion event with the Results, Error, Cancelled and
                ' UserState values.
                RaiseEvent makeDayReportPDFCompleted(Me, New makeDayReportPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportservice.example/makeVenueListPDF", RequestNamespace:="http://www.reportservice.example/", ResponseNamespace:="http://www.reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeVenueListPDF(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal printAccPin As Boolean) As String
            ' This operation has no date range. The sixth slot is the Boolean printAccPin rather
            ' than a date string, and lid again precedes cmy.
            Dim results() As Object = Me.Invoke("makeVenueListPDF", New Object() {rpm, lid, cmy, org, grp, printAccPin})
            ' Returns the venue list result string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeVenueListPDF(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal printAccPin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin sends the same six values as makeVenueListPDF, with printAccPin last.
            Return Me.BeginInvoke("makeVenueListPDF", New Object() {rpm, lid, cmy, org, grp, printAccPin}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeVenueListPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' Completes the venue-list request started by BeginmakeVenueListPDF.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeVenueListPDFAsync(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal printAccPin As Boolean)
            ' Passes Nothing for userState, keeping printAccPin in its place.
            Me.makeVenueListPDFAsync(rpm, lid, cmy, org, grp, printAccPin, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeVenueListPDFAsync(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal printAccPin As Boolean, ByVal userState As Object)
            ' Builds the venue-list completion delegate on first use.
            If (Me.makeVenueListPDFOperationCompleted Is Nothing) Then
                Me.makeVenueListPDFOperationCompleted = AddressOf Me.OnmakeVenueListPDFOperationCompleted
            End If
            ' The array order must stay rpm, lid, cmy, org, grp, printAccPin.
            Me.InvokeAsync("makeVenueListPDF", New Object() {rpm, lid, cmy, org, grp, printAccPin}, Me.makeVenueListPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeVenueListPDFOperationCompleted(ByVal arg As Object)
            ' The reply is dropped when nothing is subscribed.
            If (Not (Me.makeVenueListPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Delivers the venue-list outcome to makeVenueListPDFCompleted handlers.
                RaiseEvent makeVenueListPDFCompleted(Me, New makeVenueListPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportservice.example/makeTaxesPDF", RequestNamespace:="http://www.reportservice.example/", ResponseNamespace:="http://www.reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTaxesPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' The tax report takes the same eight values, in the same order, as the transaction
            ' calls that include sec: rpm, sec, cmy, lid, org, grp, sdt, edt.
            Dim results() As Object = Me.Invoke("makeTaxesPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt})
            ' The tax report string is read from element zero.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeTaxesPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin packs the eight tax values in the synchronous order.
            Return Me.BeginInvoke("makeTaxesPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeTaxesPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' Ends the tax request. The caller gets the string or the exception from the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeTaxesPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Forwards with a Nothing userState.
            Me.makeTaxesPDFAsync(rpm, sec, cmy, lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeTaxesPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' Creates the tax completion delegate only once.
            If (Me.makeTaxesPDFOperationCompleted Is Nothing) Then
                Me.makeTaxesPDFOperationCompleted = AddressOf Me.OnmakeTaxesPDFOperationCompleted
            End If
            ' The eight values must keep the same positions as in makeTaxesPDF.
            Me.InvokeAsync("makeTaxesPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt}, Me.makeTaxesPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeTaxesPDFOperationCompleted(ByVal arg As Object)
            ' The completion is skipped when makeTaxesPDFCompleted has no subscribers.
            If (Not (Me.makeTaxesPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the tax completion event with the outcome of the invocation.
                RaiseEvent makeTaxesPDFCompleted(Me, New makeTaxesPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportservice.example/makeComTotalsPDF", RequestNamespace:="http://www.reportservice.example/", ResponseNamespace:="http://www.reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeComTotalsPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' The totals request sends six values: rpm, cmy, org, grp, sdt, edt. It has neither
            ' sec nor lid, so the date strings sit in slots four and five.
            Dim results() As Object = Me.Invoke("makeComTotalsPDF", New Object() {rpm, cmy, org, grp, sdt, edt})
            ' Returns the totals report string from element zero.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeComTotalsPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin uses the same six-value order as makeComTotalsPDF.
            Return Me.BeginInvoke("makeComTotalsPDF", New Object() {rpm, cmy, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeComTotalsPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' Finishes the totals request begun by BeginmakeComTotalsPDF, and throws if it failed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This is the same value the blocking totals call returns.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeComTotalsPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Forwards the six totals arguments with Nothing as userState to the overload that
            ' takes a state object.
            Me.makeComTotalsPDFAsync(rpm, cmy, org, grp, sdt, edt, Nothing)
        End Sub
        
    End Class
    
End Namespace
