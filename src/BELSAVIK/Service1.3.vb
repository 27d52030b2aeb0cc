' Acts as a client for a SOAP report service: each report operation can be called in up to three
' ways. The first is a blocking call through Invoke. The second is a Begin/End pair built on
' BeginInvoke and EndInvoke. The third is an ...Async method whose completion is raised as a
' ...Completed event. Every path packs the caller's arguments into an object array in a fixed
' order, the base SoapHttpClientProtocol serializes that array by position into a wrapped, literal
' document message for the named operation, and the blocking and End methods cast element 0 of the
' returned array to String. For the event path, each operation keeps one SendOrPostCallback field,
' filled on first use, which the base class calls when the exchange ends; that callback converts
' the raw InvokeCompletedEventArgs into the operation's own event arguments and raises the event
' only when a handler is attached.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BELSAVIK
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these fields holds the completion delegate that InvokeAsync calls for one
        ''' operation. It stays Nothing until the first ...Async call for that operation, which
        ''' binds it to the matching On...OperationCompleted method, and that one delegate is then
        ''' reused for every later call instead of being rebuilt each time.
        ''' </summary>
        Private makeComTotalsPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private makeOrgTotalsPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private makeGrpTotalsPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private makeVenTotalsPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The transfers, till-drop, teller cash, cash summary and teller transactions operations
        ''' use these delegates the same way, but their argument arrays carry an extra Long and, for
        ''' two of them, a Boolean, so each array order must be kept in step with its own method
        ''' signature.
        ''' </summary>
        Private makeTransfersReportPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private makeTillDropSweepPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private makeTellerCashReportPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private makeTellerCashSummaryPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private makeTellerTransactionsPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Overloads Sub makeComTotalsPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' The completion delegate is created lazily here, so an instance that never uses the
            ' event path never allocates one. Once set, the If is skipped on every later call for
            ' this operation.
            If (Me.makeComTotalsPDFOperationCompleted Is Nothing) Then
                Me.makeComTotalsPDFOperationCompleted = AddressOf Me.OnmakeComTotalsPDFOperationCompleted
            End If
            ' The operation name string has to match a method of this class that carries the SOAP
            ' method attribute, because the base class reads that attribute to build the message.
            ' The six arguments go in signature order; for example, rpm = 3 becomes element 0 and
            ' edt becomes element 5. userState travels with the call and comes back unchanged in
            ' the completion arguments, which lets one handler tell several concurrent requests
            ' apart.
            Me.InvokeAsync("makeComTotalsPDF", New Object() {rpm, cmy, org, grp, sdt, edt}, Me.makeComTotalsPDFOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base class finishes an InvokeAsync call started by makeComTotalsPDFAsync.
        ''' The base class posts it through the SynchronizationContext captured when the call began,
        ''' so in a UI application it runs on the thread that started the call.
        ''' </summary>
        Private Sub OnmakeComTotalsPDFOperationCompleted(ByVal arg As Object)
            ' makeComTotalsPDFCompletedEvent is the hidden delegate field that Visual Basic
            ' creates for the Public Event. Testing it first means that when no handler is
            ' attached, the cast and the new event-arguments object are skipped entirely.
            If (Not (Me.makeComTotalsPDFCompletedEvent) Is Nothing) Then
                ' The base class always passes an InvokeCompletedEventArgs as Object, so this
                ' narrowing CType is the only step that recovers the Results, Error, Cancelled and
                ' UserState values.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array, any Error, the Cancelled flag and the caller's userState
                ' are passed on unchanged. A failed call still raises the event, carrying its
                ' exception in Error instead of throwing on this thread.
                RaiseEvent makeComTotalsPDFCompleted(Me, New makeComTotalsPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportservice.example/makeOrgTotalsPDF", RequestNamespace:="http://www.reportservice.example/", ResponseNamespace:="http://www.reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeOrgTotalsPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Invoke blocks until the response arrives and throws on a SOAP fault or transport
            ' failure. On success it returns the response values as an array with the return value
            ' first; here that is six request values sent and one String value back.
            Dim results() As Object = Me.Invoke("makeOrgTotalsPDF", New Object() {rpm, cmy, org, grp, sdt, edt})
            ' The element is cast directly, so if the service returns an empty or nil result
            ' element, CType turns Nothing into a Nothing String rather than failing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeOrgTotalsPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This starts the same request without blocking. callback is called when it ends, and
            ' the returned IAsyncResult must later be passed to EndmakeOrgTotalsPDF to collect the
            ' result.
            Return Me.BeginInvoke("makeOrgTotalsPDF", New Object() {rpm, cmy, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeOrgTotalsPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the call is still running, and it rethrows here any fault or
            ' transport error from the request that BeginmakeOrgTotalsPDF started.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The conversion matches the synchronous makeOrgTotalsPDF, so both paths give callers
            ' the same String for the same response.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeOrgTotalsPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Passes Nothing as userState, so a handler receiving this call's completion gets no
            ' caller token to match it against.
            Me.makeOrgTotalsPDFAsync(rpm, cmy, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeOrgTotalsPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' Same lazy binding as the other operations. Because the field is checked on each
            ' call, only the first call to this method pays for creating the delegate.
            If (Me.makeOrgTotalsPDFOperationCompleted Is Nothing) Then
                Me.makeOrgTotalsPDFOperationCompleted = AddressOf Me.OnmakeOrgTotalsPDFOperationCompleted
            End If
            ' The array order here must stay identical to the one in makeOrgTotalsPDF and
            ' BeginmakeOrgTotalsPDF, since all three send the same message and positions map
            ' straight onto the service's parameters.
            Me.InvokeAsync("makeOrgTotalsPDF", New Object() {rpm, cmy, org, grp, sdt, edt}, Me.makeOrgTotalsPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeOrgTotalsPDFOperationCompleted(ByVal arg As Object)
            ' When no handler is subscribed to makeOrgTotalsPDFCompleted, the finished call is
            ' simply dropped and its result is not examined.
            If (Not (Me.makeOrgTotalsPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments are built from the raw results; the caller reads the
                ' report result from them once the event fires.
                RaiseEvent makeOrgTotalsPDFCompleted(Me, New makeOrgTotalsPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportservice.example/makeGrpTotalsPDF", RequestNamespace:="http://www.reportservice.example/", ResponseNamespace:="http://www.reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeGrpTotalsPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Sends rpm, cmy, org, grp, sdt and edt as positions 0 to 5 of the wrapped request.
            ' For example, calling makeGrpTotalsPDF(2, "a", "b", "c", "d", "e") serializes exactly
            ' those six values in that order.
            Dim results() As Object = Me.Invoke("makeGrpTotalsPDF", New Object() {rpm, cmy, org, grp, sdt, edt})
            ' Element 0 of the response array is the operation's return value; no other elements
            ' are read.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeGrpTotalsPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback and asyncState are handed straight to the base class. asyncState comes
            ' back through IAsyncResult.AsyncState, so the callback can identify which request
            ' finished.
            Return Me.BeginInvoke("makeGrpTotalsPDF", New Object() {rpm, cmy, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeGrpTotalsPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' This method must be called once with the IAsyncResult from BeginmakeGrpTotalsPDF.
            ' Passing a result from a different operation's Begin call produces an exception
            ' instead of a report.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeGrpTotalsPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' A convenience overload for callers that start one request at a time and do not need
            ' to match completions to calls.
            Me.makeGrpTotalsPDFAsync(rpm, cmy, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeGrpTotalsPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' The field is shared by every call on this instance, so all pending group-totals
            ' requests complete through the same OnmakeGrpTotalsPDFOperationCompleted method.
            If (Me.makeGrpTotalsPDFOperationCompleted Is Nothing) Then
                Me.makeGrpTotalsPDFOperationCompleted = AddressOf Me.OnmakeGrpTotalsPDFOperationCompleted
            End If
            ' The base class queues the request and returns at once. The delegate passed here is
            ' what ties the finished request back to OnmakeGrpTotalsPDFOperationCompleted.
            Me.InvokeAsync("makeGrpTotalsPDF", New Object() {rpm, cmy, org, grp, sdt, edt}, Me.makeGrpTotalsPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeGrpTotalsPDFOperationCompleted(ByVal arg As Object)
            ' RaiseEvent would already do nothing without handlers. This test also avoids the cast
            ' and the new event-arguments object in that case.
            If (Not (Me.makeGrpTotalsPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base completion data in the operation-specific event-arguments type
                ' that the makeGrpTotalsPDFCompleted handler signature expects.
                RaiseEvent makeGrpTotalsPDFCompleted(Me, New makeGrpTotalsPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportservice.example/makeVenTotalsPDF", RequestNamespace:="http://www.reportservice.example/", ResponseNamespace:="http://www.reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeVenTotalsPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Uses the same six-value argument layout as the company, organisation and group
            ' totals operations; only the operation name differs.
            Dim results() As Object = Me.Invoke("makeVenTotalsPDF", New Object() {rpm, cmy, org, grp, sdt, edt})
            ' Returns whatever String the service placed in its result element, unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeVenTotalsPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Start of the asynchronous pair for this operation; nothing here waits for the
            ' network.
            Return Me.BeginInvoke("makeVenTotalsPDF", New Object() {rpm, cmy, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeVenTotalsPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' Completes the request started by BeginmakeVenTotalsPDF, blocking if the response has
            ' not yet arrived.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeVenTotalsPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Delegates to the overload below with a Nothing userState, so both overloads share
            ' one code path.
            Me.makeVenTotalsPDFAsync(rpm, cmy, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeVenTotalsPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' The field is Nothing only before the first call on this instance.
            If (Me.makeVenTotalsPDFOperationCompleted Is Nothing) Then
                Me.makeVenTotalsPDFOperationCompleted = AddressOf Me.OnmakeVenTotalsPDFOperationCompleted
            End If
            ' The arguments are boxed into a new array on every call, so a caller may change its
            ' own variables right after this returns without affecting the request.
            Me.InvokeAsync("makeVenTotalsPDF", New Object() {rpm, cmy, org, grp, sdt, edt}, Me.makeVenTotalsPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeVenTotalsPDFOperationCompleted(ByVal arg As Object)
            ' Checks the hidden event field to see whether any handler is attached before doing
            ' any work.
            If (Not (Me.makeVenTotalsPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled and Error are passed through as the base class reports them; the event
                ' arguments only package them.
                RaiseEvent makeVenTotalsPDFCompleted(Me, New makeVenTotalsPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportservice.example/makeTransfersReportPDF", RequestNamespace:="http://www.reportservice.example/", ResponseNamespace:="http://www.reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTransfersReportPDF(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' This operation sends seven values: the Long lid goes in position 1, between rpm and
            ' cmy. For example, rpm = 1 and lid = 42 travel as elements 0 and 1, and edt is
            ' element 6.
            Dim results() As Object = Me.Invoke("makeTransfersReportPDF", New Object() {rpm, lid, cmy, org, grp, sdt, edt})
            ' Only element 0 of the response is used, as with the six-argument operations.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeTransfersReportPDF(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The seven-value array must match the one in makeTransfersReportPDF position for
            ' position, because both produce the same request message.
            Return Me.BeginInvoke("makeTransfersReportPDF", New Object() {rpm, lid, cmy, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeTransfersReportPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' Any exception raised while the transfers request ran is thrown here, not when
            ' BeginmakeTransfersReportPDF was called.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeTransfersReportPDFAsync(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Forwards all seven arguments with a Nothing userState.
            Me.makeTransfersReportPDFAsync(rpm, lid, cmy, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeTransfersReportPDFAsync(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.makeTransfersReportPDFOperationCompleted Is Nothing) Then
                Me.makeTransfersReportPDFOperationCompleted = AddressOf Me.OnmakeTransfersReportPDFOperationCompleted
            End If
            ' The same seven-position layout is used, with lid second. Swapping lid and cmy here
            ' would send values to the wrong parameters, because serialization goes purely by
            ' position.
            Me.InvokeAsync("makeTransfersReportPDF", New Object() {rpm, lid, cmy, org, grp, sdt, edt}, Me.makeTransfersReportPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeTransfersReportPDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.makeTransfersReportPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the caller's userState back, so calls started with
                ' different state objects can be told apart.
                RaiseEvent makeTransfersReportPDFCompleted(Me, New makeTransfersReportPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportservice.example/makeTillDropSweepPDF", RequestNamespace:="http://www.reportservice.example/", ResponseNamespace:="http://www.reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTillDropSweepPDF(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Uses the same parameter list and order as makeTransfersReportPDF: rpm, lid, cmy,
            ' org, grp, sdt, edt.
            Dim results() As Object = Me.Invoke("makeTillDropSweepPDF", New Object() {rpm, lid, cmy, org, grp, sdt, edt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeTillDropSweepPDF(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns immediately with an IAsyncResult; the request runs while the caller
            ' continues.
            Return Me.BeginInvoke("makeTillDropSweepPDF", New Object() {rpm, lid, cmy, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeTillDropSweepPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' Must be paired with BeginmakeTillDropSweepPDF. The cast mirrors the synchronous
            ' method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeTillDropSweepPDFAsync(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Short overload that calls the full overload with Nothing as its final argument.
            Me.makeTillDropSweepPDFAsync(rpm, lid, cmy, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeTillDropSweepPDFAsync(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.makeTillDropSweepPDFOperationCompleted Is Nothing) Then
                Me.makeTillDropSweepPDFOperationCompleted = AddressOf Me.OnmakeTillDropSweepPDFOperationCompleted
            End If
            ' Lazily bound completion delegate plus the seven-value array, in the same order as
            ' the blocking call.
            Me.InvokeAsync("makeTillDropSweepPDF", New Object() {rpm, lid, cmy, org, grp, sdt, edt}, Me.makeTillDropSweepPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeTillDropSweepPDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.makeTillDropSweepPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised through the context captured when makeTillDropSweepPDFAsync was called,
                ' carrying the raw results for the typed arguments to expose.
                RaiseEvent makeTillDropSweepPDFCompleted(Me, New makeTillDropSweepPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportservice.example/makeTellerCashReportPDF", RequestNamespace:="http://www.reportservice.example/", ResponseNamespace:="http://www.reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTellerCashReportPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Eight values are sent, in a different order from the transfers operations: the
            ' Boolean sec is position 1, cmy position 2 and lid position 3. For example, (5, True,
            ' "c", 7, ...) puts 7 at element 3.
            Dim results() As Object = Me.Invoke("makeTellerCashReportPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt})
            ' The report String is the first element of the response array.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeTellerCashReportPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Keeps the eight-value order of makeTellerCashReportPDF, with sec second and lid
            ' fourth.
            Return Me.BeginInvoke("makeTellerCashReportPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeTellerCashReportPDF(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Rethrows any failure of the request started by BeginmakeTellerCashReportPDF before
            ' the cast is reached.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeTellerCashReportPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Passes all eight values straight through and adds a Nothing userState.
            Me.makeTellerCashReportPDFAsync(rpm, sec, cmy, lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeTellerCashReportPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.makeTellerCashReportPDFOperationCompleted Is Nothing) Then
                Me.makeTellerCashReportPDFOperationCompleted = AddressOf Me.OnmakeTellerCashReportPDFOperationCompleted
            End If
            ' The array has eight elements; the base class maps them one-to-one onto the wrapped
            ' request's child elements in the order given.
            Me.InvokeAsync("makeTellerCashReportPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt}, Me.makeTellerCashReportPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeTellerCashReportPDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.makeTellerCashReportPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed arguments only after the handler check, so the cast runs only
                ' when someone is listening.
                RaiseEvent makeTellerCashReportPDFCompleted(Me, New makeTellerCashReportPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportservice.example/makeTellerCashSummaryPDF", RequestNamespace:="http://www.reportservice.example/", ResponseNamespace:="http://www.reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTellerCashSummaryPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Seven values with no Boolean: cmy is position 1 and lid position 2, which differs
            ' from both the transfers layout and the teller cash report layout.
            Dim results() As Object = Me.Invoke("makeTellerCashSummaryPDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeTellerCashSummaryPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same seven-value order as makeTellerCashSummaryPDF; callback and asyncState
            ' are not sent to the service.
            Return Me.BeginInvoke("makeTellerCashSummaryPDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeTellerCashSummaryPDF(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Waits for and unpacks the result of BeginmakeTellerCashSummaryPDF.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeTellerCashSummaryPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            Me.makeTellerCashSummaryPDFAsync(rpm, cmy, lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeTellerCashSummaryPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.makeTellerCashSummaryPDFOperationCompleted Is Nothing) Then
                Me.makeTellerCashSummaryPDFOperationCompleted = AddressOf Me.OnmakeTellerCashSummaryPDFOperationCompleted
            End If
            ' A new argument array is built for every call; the only state shared between calls is
            ' the completion delegate field.
            Me.InvokeAsync("makeTellerCashSummaryPDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt}, Me.makeTellerCashSummaryPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeTellerCashSummaryPDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.makeTellerCashSummaryPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion data on unchanged inside the operation-specific arguments.
                RaiseEvent makeTellerCashSummaryPDFCompleted(Me, New makeTellerCashSummaryPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportservice.example/makeTellerTransactionsPDF", RequestNamespace:="http://www.reportservice.example/", ResponseNamespace:="http://www.reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTellerTransactionsPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Same eight-value layout as makeTellerCashReportPDF: rpm, sec, cmy, lid, org, grp,
            ' sdt, edt.
            Dim results() As Object = Me.Invoke("makeTellerTransactionsPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeTellerTransactionsPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' asyncState is kept locally and returned through the IAsyncResult; it never goes into
            ' the request.
            Return Me.BeginInvoke("makeTellerTransactionsPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeTellerTransactionsPDF(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Rethrows any fault from the request started by BeginmakeTellerTransactionsPDF, then
            ' casts element 0 as the other End methods do.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeTellerTransactionsPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Completes without a userState, like the other short overloads.
            Me.makeTellerTransactionsPDFAsync(rpm, sec, cmy, lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeTellerTransactionsPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.makeTellerTransactionsPDFOperationCompleted Is Nothing) Then
                Me.makeTellerTransactionsPDFOperationCompleted = AddressOf Me.OnmakeTellerTransactionsPDFOperationCompleted
            End If
            ' Sends the eight-value array through InvokeAsync, with the completion delegate bound
            ' on first use.
            Me.InvokeAsync("makeTellerTransactionsPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt}, Me.makeTellerTransactionsPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeTellerTransactionsPDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.makeTellerTransactionsPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises makeTellerTransactionsPDFCompleted with the typed arguments once the
                ' handler check passes.
                RaiseEvent makeTellerTransactionsPDFCompleted(Me, New makeTellerTransactionsPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportservice.example/makeTellerTransactionsVenuePDF", RequestNamespace:="http://www.reportservice.example/", ResponseNamespace:="http://www.reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTellerTransactionsVenuePDF(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Sends seven values in the teller cash summary order, cmy before lid, but under the
            ' operation name makeTellerTransactionsVenuePDF.
            Dim results() As Object = Me.Invoke("makeTellerTransactionsVenuePDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeTellerTransactionsVenuePDF(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the venue request without blocking; it must be finished with
            ' EndmakeTellerTransactionsVenuePDF.
            Return Me.BeginInvoke("makeTellerTransactionsVenuePDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeTellerTransactionsVenuePDF(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for the venue request and rethrows any fault, then returns element 0 as a
            ' String, as the synchronous method does.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Event makeComTotalsPDFCompleted As makeComTotalsPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeOrgTotalsPDFCompleted As makeOrgTotalsPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeGrpTotalsPDFCompleted As makeGrpTotalsPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeVenTotalsPDFCompleted As makeVenTotalsPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeTransfersReportPDFCompleted As makeTransfersReportPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeTillDropSweepPDFCompleted As makeTillDropSweepPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeTellerCashReportPDFCompleted As makeTellerCashReportPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeTellerCashSummaryPDFCompleted As makeTellerCashSummaryPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeTellerTransactionsPDFCompleted As makeTellerTransactionsPDFCompletedEventHandler
        
    End Class
    
End Namespace
