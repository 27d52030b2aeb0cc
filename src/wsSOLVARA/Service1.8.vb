' Wraps a remote SOAP web service in a client proxy that sends requests over HTTP and turns the
' XML replies into typed report objects. Most operations come in three forms: a blocking call
' through Invoke, a Begin/End pair built on IAsyncResult, and an event-based Async overload that
' ends in a Completed event. Every form packs its arguments into an Object array, and the
' operation's parameter order is fixed, so the array must keep it. The blocking and Begin/End
' forms read the return value from element 0 of the result array and cast it to the declared type.
' The Async form keeps one cached SendOrPostCallback per operation and passes it to InvokeAsync,
' which calls back into a private On...OperationCompleted method that raises the matching event.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSOLVARA
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each SendOrPostCallback field holds the completion delegate for one operation. The
        ''' matching Async method creates it on its first call and reuses it for every later call.
        ''' InvokeAsync then calls it with an InvokeCompletedEventArgs when that call finishes,
        ''' fails or is cancelled.
        ''' </summary>
        Private chrimsTransactionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetVBetsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTransactionsDatBtmOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTransactionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTransactionsAuditOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCIDTransactionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetVoucherReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCashFlowOperationCompleted As System.Threading.SendOrPostCallback
        
        Private BalanceGalvatecOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCashReportVenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCashReportOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Raised by the balance operation's completion callback further down. Handlers receive the
        ''' deserialized Transactions result together with the error, the cancellation flag and the
        ''' caller's userState.
        ''' </summary>
        Public Event BalanceGalvatecCompleted As BalanceGalvatecCompletedEventHandler
        
        ''' <summary>
        ''' Starts the chrimsTransactions operation without blocking and returns at once. userState
        ''' comes back unchanged in the completion event args. It is also the key that CancelAsync
        ''' uses to stop one pending call, so give each outstanding call its own userState.
        ''' </summary>
        Public Overloads Sub chrimsTransactionsAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' The delegate is built only on the first call. Every later call passes the same
            ' instance, so no delegate is allocated per request.
            If (Me.chrimsTransactionsOperationCompleted Is Nothing) Then
                Me.chrimsTransactionsOperationCompleted = AddressOf Me.OnchrimsTransactionsOperationCompleted
            End If
            ' The array order lid, org, grp, sdt, edt must match the operation's parameter order.
            ' The proxy maps values to the wrapped XML elements by position, and the compiler
            ' cannot check an Object array.
            Me.InvokeAsync("chrimsTransactions", New Object() {lid, org, grp, sdt, edt}, Me.chrimsTransactionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync reports completion. If no handler is attached, the result is
        ''' dropped, and so is any error, because nothing is thrown from here.
        ''' </summary>
        Private Sub OnchrimsTransactionsOperationCompleted(ByVal arg As Object)
            ' chrimsTransactionsCompletedEvent is the backing delegate field that Visual Basic
            ' creates for the chrimsTransactionsCompleted event. Testing it skips the cast and the
            ' args allocation when nobody is listening.
            If (Not (Me.chrimsTransactionsCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes its completion data as a plain Object, so the callback must
                ' cast it back to InvokeCompletedEventArgs before reading the fields.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' If the call failed, Error is set and Results holds no usable value; Cancelled is
                ' set if CancelAsync stopped it. All four values are copied into the
                ' operation-specific args so that handlers get one typed object.
                RaiseEvent chrimsTransactionsCompleted(Me, New chrimsTransactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute fixes the SOAPAction header, the request and response namespaces and the
        ''' document/literal wrapped shape. Under that shape the body is one element named after the
        ''' operation, with one child per parameter, named after the parameter. Renaming a parameter
        ''' or changing a namespace changes the XML that is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetVBets", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVBets(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As VBets
            ' Invoke blocks the calling thread until the reply arrives. A SOAP fault comes back as
            ' a SoapException and an HTTP failure as a WebException, so the caller must handle
            ' both. results holds the return value first, followed by any ByRef values, and this
            ' operation has none.
            Dim results() As Object = Me.Invoke("GetVBets", New Object() {lid, org, grp, sdt, edt})
            ' The serializer builds the result from this function's declared return type, so
            ' element 0 is already a VBets and CType only narrows the Object reference.
            Return CType(results(0),VBets)
        End Function
        
        ''' <summary>
        ''' Returns as soon as the request is sent. callback runs when the reply is ready, on
        ''' whatever thread completes it rather than the caller's context. It must pass the returned
        ''' IAsyncResult to EndGetVBets.
        ''' </summary>
        Public Function BeginGetVBets(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetVBets", New Object() {lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke waits if the call is still running and rethrows any fault or transport error
        ''' here, not in BeginGetVBets.
        ''' </summary>
        Public Function EndGetVBets(ByVal asyncResult As System.IAsyncResult) As VBets
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),VBets)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so the completion event carries Nothing. Handlers then
        ''' cannot tell overlapping calls apart by their state.
        ''' </summary>
        Public Overloads Sub GetVBetsAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            Me.GetVBetsAsync(lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        ''' <summary>
        ''' Use this overload when several GetVBets calls may be in flight together. The userState
        ''' given here comes back in GetVBetsCompletedEventArgs.UserState.
        ''' </summary>
        Public Overloads Sub GetVBetsAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.GetVBetsOperationCompleted Is Nothing) Then
                Me.GetVBetsOperationCompleted = AddressOf Me.OnGetVBetsOperationCompleted
            End If
            Me.InvokeAsync("GetVBets", New Object() {lid, org, grp, sdt, edt}, Me.GetVBetsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetVBetsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVBetsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetVBetsCompleted(Me, New GetVBetsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same five inputs in the same order as GetVBets, but the reply is deserialized
        ''' as Transactions instead of VBets.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetTransactionsDatBtm", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransactionsDatBtm(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As Transactions
            ' The string names the proxy method whose attribute and signature describe the
            ' message. It must be this method's own name, or the request is built from another
            ' operation's metadata.
            Dim results() As Object = Me.Invoke("GetTransactionsDatBtm", New Object() {lid, org, grp, sdt, edt})
            Return CType(results(0),Transactions)
        End Function
        
        Public Function BeginGetTransactionsDatBtm(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTransactionsDatBtm", New Object() {lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        Public Function EndGetTransactionsDatBtm(ByVal asyncResult As System.IAsyncResult) As Transactions
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Transactions)
        End Function
        
        Public Overloads Sub GetTransactionsDatBtmAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            Me.GetTransactionsDatBtmAsync(lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        Public Overloads Sub GetTransactionsDatBtmAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.GetTransactionsDatBtmOperationCompleted Is Nothing) Then
                Me.GetTransactionsDatBtmOperationCompleted = AddressOf Me.OnGetTransactionsDatBtmOperationCompleted
            End If
            Me.InvokeAsync("GetTransactionsDatBtm", New Object() {lid, org, grp, sdt, edt}, Me.GetTransactionsDatBtmOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTransactionsDatBtmOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTransactionsDatBtmCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTransactionsDatBtmCompleted(Me, New GetTransactionsDatBtmCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameter list and result type as GetTransactionsDatBtm; only the action and the
        ''' operation name differ. Copying a method body between the two and leaving the old name
        ''' string would still compile and quietly call the other operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetTransactions", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransactions(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As Transactions
            ' sdt and edt are sent as plain strings. The client does no parsing or range check on
            ' them, so any date format or order passes through unchanged.
            Dim results() As Object = Me.Invoke("GetTransactions", New Object() {lid, org, grp, sdt, edt})
            Return CType(results(0),Transactions)
        End Function
        
        Public Function BeginGetTransactions(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTransactions", New Object() {lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        Public Function EndGetTransactions(ByVal asyncResult As System.IAsyncResult) As Transactions
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Transactions)
        End Function
        
        Public Overloads Sub GetTransactionsAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            Me.GetTransactionsAsync(lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        Public Overloads Sub GetTransactionsAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.GetTransactionsOperationCompleted Is Nothing) Then
                Me.GetTransactionsOperationCompleted = AddressOf Me.OnGetTransactionsOperationCompleted
            End If
            Me.InvokeAsync("GetTransactions", New Object() {lid, org, grp, sdt, edt}, Me.GetTransactionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTransactionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTransactionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTransactionsCompleted(Me, New GetTransactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same five lid-first inputs as the other transaction queries. The reply is deserialized
        ''' into the separate TransactionsAudit type, so its fields do not carry over to
        ''' Transactions.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetTransactionsAudit", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransactionsAudit(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As TransactionsAudit
            Dim results() As Object = Me.Invoke("GetTransactionsAudit", New Object() {lid, org, grp, sdt, edt})
            Return CType(results(0),TransactionsAudit)
        End Function
        
        ''' <summary>
        ''' asyncState is not sent to the server. It comes back on the IAsyncResult so that the
        ''' callback can recover its own context.
        ''' </summary>
        Public Function BeginGetTransactionsAudit(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTransactionsAudit", New Object() {lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        Public Function EndGetTransactionsAudit(ByVal asyncResult As System.IAsyncResult) As TransactionsAudit
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),TransactionsAudit)
        End Function
        
        Public Overloads Sub GetTransactionsAuditAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            Me.GetTransactionsAuditAsync(lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        Public Overloads Sub GetTransactionsAuditAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.GetTransactionsAuditOperationCompleted Is Nothing) Then
                Me.GetTransactionsAuditOperationCompleted = AddressOf Me.OnGetTransactionsAuditOperationCompleted
            End If
            Me.InvokeAsync("GetTransactionsAudit", New Object() {lid, org, grp, sdt, edt}, Me.GetTransactionsAuditOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTransactionsAuditOperationCompleted(ByVal arg As Object)
            ' As in the other completion callbacks, the audit result is lost if no
            ' GetTransactionsAuditCompleted handler is attached when the call finishes.
            If (Not (Me.GetTransactionsAuditCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTransactionsAuditCompleted(Me, New GetTransactionsAuditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only cid and the two date strings; there is no lid, org or grp. The wrapped body
        ''' therefore has three child elements, with cid first.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetCIDTransactions", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCIDTransactions(ByVal cid As Long, ByVal sdt As String, ByVal edt As String) As Transactions
            ' With three items in the array, reusing the five-item array from the lid-first
            ' operations would not match this method's metadata.
            Dim results() As Object = Me.Invoke("GetCIDTransactions", New Object() {cid, sdt, edt})
            Return CType(results(0),Transactions)
        End Function
        
        Public Function BeginGetCIDTransactions(ByVal cid As Long, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCIDTransactions", New Object() {cid, sdt, edt}, callback, asyncState)
        End Function
        
        Public Function EndGetCIDTransactions(ByVal asyncResult As System.IAsyncResult) As Transactions
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Transactions)
        End Function
        
        Public Overloads Sub GetCIDTransactionsAsync(ByVal cid As Long, ByVal sdt As String, ByVal edt As String)
            ' Forwards with Nothing as userState, like the other short Async overloads.
            Me.GetCIDTransactionsAsync(cid, sdt, edt, Nothing)
        End Sub
        
        Public Overloads Sub GetCIDTransactionsAsync(ByVal cid As Long, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.GetCIDTransactionsOperationCompleted Is Nothing) Then
                Me.GetCIDTransactionsOperationCompleted = AddressOf Me.OnGetCIDTransactionsOperationCompleted
            End If
            Me.InvokeAsync("GetCIDTransactions", New Object() {cid, sdt, edt}, Me.GetCIDTransactionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCIDTransactionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCIDTransactionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCIDTransactionsCompleted(Me, New GetCIDTransactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The order changes here: org and grp come before lid. GetCashFlow, the balance operation
        ''' and GetCashReport below use the same org, grp, number, sdt, edt order, while the earlier
        ''' queries start with lid.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetVoucherReport", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVoucherReport(ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String) As Vouchers
            ' The array follows this method's org, grp, lid order. Copying the lid-first array
            ' from an earlier operation would still compile, because every element is Object, but
            ' it would put the values in the wrong parameter slots.
            Dim results() As Object = Me.Invoke("GetVoucherReport", New Object() {org, grp, lid, sdt, edt})
            Return CType(results(0),Vouchers)
        End Function
        
        Public Function BeginGetVoucherReport(ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetVoucherReport", New Object() {org, grp, lid, sdt, edt}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The reply is a Vouchers object, not Transactions, so the cast and the EndInvoke result
        ''' type differ from most other operations.
        ''' </summary>
        Public Function EndGetVoucherReport(ByVal asyncResult As System.IAsyncResult) As Vouchers
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Vouchers)
        End Function
        
        Public Overloads Sub GetVoucherReportAsync(ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String)
            Me.GetVoucherReportAsync(org, grp, lid, sdt, edt, Nothing)
        End Sub
        
        Public Overloads Sub GetVoucherReportAsync(ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.GetVoucherReportOperationCompleted Is Nothing) Then
                Me.GetVoucherReportOperationCompleted = AddressOf Me.OnGetVoucherReportOperationCompleted
            End If
            Me.InvokeAsync("GetVoucherReport", New Object() {org, grp, lid, sdt, edt}, Me.GetVoucherReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetVoucherReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVoucherReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetVoucherReportCompleted(Me, New GetVoucherReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The third parameter is named ldd, not lid, and in the wrapped style that name becomes
        ''' the XML element name. Renaming it to match the other operations would change the request
        ''' the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetCashFlow", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCashFlow(ByVal org As String, ByVal grp As String, ByVal ldd As Long, ByVal sdt As String, ByVal edt As String) As CashFlow
            ' The array keeps the parameter order org, grp, ldd, sdt, edt, and the element names
            ' come from the parameter names in the signature above.
            Dim results() As Object = Me.Invoke("GetCashFlow", New Object() {org, grp, ldd, sdt, edt})
            Return CType(results(0),CashFlow)
        End Function
        
        Public Function BeginGetCashFlow(ByVal org As String, ByVal grp As String, ByVal ldd As Long, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCashFlow", New Object() {org, grp, ldd, sdt, edt}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The reply is deserialized as CashFlow, which no other operation here returns.
        ''' </summary>
        Public Function EndGetCashFlow(ByVal asyncResult As System.IAsyncResult) As CashFlow
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),CashFlow)
        End Function
        
        Public Overloads Sub GetCashFlowAsync(ByVal org As String, ByVal grp As String, ByVal ldd As Long, ByVal sdt As String, ByVal edt As String)
            Me.GetCashFlowAsync(org, grp, ldd, sdt, edt, Nothing)
        End Sub
        
        Public Overloads Sub GetCashFlowAsync(ByVal org As String, ByVal grp As String, ByVal ldd As Long, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.GetCashFlowOperationCompleted Is Nothing) Then
                Me.GetCashFlowOperationCompleted = AddressOf Me.OnGetCashFlowOperationCompleted
            End If
            Me.InvokeAsync("GetCashFlow", New Object() {org, grp, ldd, sdt, edt}, Me.GetCashFlowOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCashFlowOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCashFlowCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCashFlowCompleted(Me, New GetCashFlowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same argument order as GetVoucherReport, but the reply is read as Transactions.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/BalanceGalvatec", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BalanceGalvatec(ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String) As Transactions
            ' Argument positions are org, grp, lid, sdt, edt. The Async and Begin forms below
            ' build the same array, and all three must stay in step.
            Dim results() As Object = Me.Invoke("BalanceGalvatec", New Object() {org, grp, lid, sdt, edt})
            Return CType(results(0),Transactions)
        End Function
        
        Public Function BeginBalanceGalvatec(ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("BalanceGalvatec", New Object() {org, grp, lid, sdt, edt}, callback, asyncState)
        End Function
        
        Public Function EndBalanceGalvatec(ByVal asyncResult As System.IAsyncResult) As Transactions
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Transactions)
        End Function
        
        Public Overloads Sub BalanceGalvatecAsync(ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String)
            Me.BalanceGalvatecAsync(org, grp, lid, sdt, edt, Nothing)
        End Sub
        
        Public Overloads Sub BalanceGalvatecAsync(ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.BalanceGalvatecOperationCompleted Is Nothing) Then
                Me.BalanceGalvatecOperationCompleted = AddressOf Me.OnBalanceGalvatecOperationCompleted
            End If
            ' Completion goes through OnBalanceGalvatecOperationCompleted, which raises the event
            ' declared near the top of the class.
            Me.InvokeAsync("BalanceGalvatec", New Object() {org, grp, lid, sdt, edt}, Me.BalanceGalvatecOperationCompleted, userState)
        End Sub
        
        Private Sub OnBalanceGalvatecOperationCompleted(ByVal arg As Object)
            If (Not (Me.BalanceGalvatecCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BalanceGalvatecCompleted(Me, New BalanceGalvatecCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds a ven string between grp and lid, giving six arguments, the most of any operation
        ''' here. Every form of this call must place ven third.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetCashReportVen", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCashReportVen(ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String) As Transactions
            ' ven is a String sent as its own element. Dropping it, or moving it after lid, would
            ' shift every later value into the wrong slot.
            Dim results() As Object = Me.Invoke("GetCashReportVen", New Object() {org, grp, ven, lid, sdt, edt})
            Return CType(results(0),Transactions)
        End Function
        
        Public Function BeginGetCashReportVen(ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCashReportVen", New Object() {org, grp, ven, lid, sdt, edt}, callback, asyncState)
        End Function
        
        Public Function EndGetCashReportVen(ByVal asyncResult As System.IAsyncResult) As Transactions
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Transactions)
        End Function
        
        ''' <summary>
        ''' The short overload still needs all six values and only leaves out userState.
        ''' </summary>
        Public Overloads Sub GetCashReportVenAsync(ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String)
            Me.GetCashReportVenAsync(org, grp, ven, lid, sdt, edt, Nothing)
        End Sub
        
        Public Overloads Sub GetCashReportVenAsync(ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.GetCashReportVenOperationCompleted Is Nothing) Then
                Me.GetCashReportVenOperationCompleted = AddressOf Me.OnGetCashReportVenOperationCompleted
            End If
            Me.InvokeAsync("GetCashReportVen", New Object() {org, grp, ven, lid, sdt, edt}, Me.GetCashReportVenOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCashReportVenOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCashReportVenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCashReportVenCompleted(Me, New GetCashReportVenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same argument order as GetVoucherReport and BalanceGalvatec, but a different action URI
        ''' and result handling on the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetCashReport", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCashReport(ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String) As Transactions
            ' The array matches the signature order org, grp, lid, sdt, edt, the same as
            ' GetVoucherReport, but it is sent under the GetCashReport name.
            Dim results() As Object = Me.Invoke("GetCashReport", New Object() {org, grp, lid, sdt, edt})
            Return CType(results(0),Transactions)
        End Function
        
        Public Function BeginGetCashReport(ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCashReport", New Object() {org, grp, lid, sdt, edt}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The result is cast to Transactions, the same type that GetCashReportVen returns.
        ''' </summary>
        Public Function EndGetCashReport(ByVal asyncResult As System.IAsyncResult) As Transactions
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Transactions)
        End Function
        
        Public Overloads Sub GetCashReportAsync(ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String)
            Me.GetCashReportAsync(org, grp, lid, sdt, edt, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy delegate caching as every other Async method. The cached delegate
        ''' leads to OnGetCashReportOperationCompleted and so to GetCashReportCompleted.
        ''' </summary>
        Public Overloads Sub GetCashReportAsync(ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.GetCashReportOperationCompleted Is Nothing) Then
                Me.GetCashReportOperationCompleted = AddressOf Me.OnGetCashReportOperationCompleted
            End If
            Me.InvokeAsync("GetCashReport", New Object() {org, grp, lid, sdt, edt}, Me.GetCashReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCashReportOperationCompleted(ByVal arg As Object)
            ' If no GetCashReportCompleted handler is attached, the result and any error are
            ' dropped without notice.
            If (Not (Me.GetCashReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCashReportCompleted(Me, New GetCashReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
