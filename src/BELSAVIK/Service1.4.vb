' Client-side SOAP proxy calls for a report web service. Each remote operation is offered in up to
' three ways: a blocking call, a Begin/End pair built on IAsyncResult, and an event-based Async
' pair that reports back through a Completed event. Every route passes the operation name and an
' object array of arguments to the SoapHttpClientProtocol base (Invoke, BeginInvoke/EndInvoke or
' InvokeAsync). The base sends them as document/literal wrapped SOAP and returns the deserialized
' reply as element 0 of an object array. On the event route, a per-operation SendOrPostCallback
' field is created on first use and passed to InvokeAsync; when the call finishes, the matching
' private handler wraps the InvokeCompletedEventArgs in operation-specific args and raises the
' event.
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
        ''' Delegate passed to InvokeAsync for makeTellerTransactionsVenuePDF. It stays Nothing
        ''' until the first Async call creates it, and every later call on this proxy instance
        ''' reuses it. The other OperationCompleted fields below follow the same lazy pattern, one
        ''' per remote operation.
        ''' </summary>
        Private makeTellerTransactionsVenuePDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private makeTellerListReportPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private makeTellerVenueReportPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private redoUTAccountDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private parseUTAccountDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private makeUTAccountDetailPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private redoUTAccountActivityOperationCompleted As System.Threading.SendOrPostCallback
        
        Private parseUTAccountActivityOperationCompleted As System.Threading.SendOrPostCallback
        
        Private makeUTAccountActivityPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for GetOuts, whose reply is a Transactions object rather than a
        ''' string.
        ''' </summary>
        Private GetOutsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for GetIEtime, an operation that takes no arguments.
        ''' </summary>
        Private GetIEtimeOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Event makeTellerTransactionsVenuePDFCompleted As makeTellerTransactionsVenuePDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeTellerListReportPDFCompleted As makeTellerListReportPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeTellerVenueReportPDFCompleted As makeTellerVenueReportPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event redoUTAccountDetailCompleted As redoUTAccountDetailCompletedEventHandler
        
        '''<remarks/>
        Public Event parseUTAccountDetailCompleted As parseUTAccountDetailCompletedEventHandler
        
        '''<remarks/>
        Public Event makeUTAccountDetailPDFCompleted As makeUTAccountDetailPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event redoUTAccountActivityCompleted As redoUTAccountActivityCompletedEventHandler
        
        '''<remarks/>
        Public Event parseUTAccountActivityCompleted As parseUTAccountActivityCompletedEventHandler
        
        '''<remarks/>
        Public Overloads Sub makeTellerTransactionsVenuePDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Convenience overload that sends Nothing as userState. The completion event then
            ' reports UserState as Nothing, so a handler cannot tell apart several concurrent
            ' calls made through this overload.
            Me.makeTellerTransactionsVenuePDFAsync(rpm, cmy, lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeTellerTransactionsVenuePDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' The delegate is built only on the first Async call. The check takes no lock, so two
            ' threads arriving together can at most each assign an equivalent delegate pointing to
            ' the same handler.
            If (Me.makeTellerTransactionsVenuePDFOperationCompleted Is Nothing) Then
                Me.makeTellerTransactionsVenuePDFOperationCompleted = AddressOf Me.OnmakeTellerTransactionsVenuePDFOperationCompleted
            End If
            ' Arguments go in the order rpm, cmy, lid, org, grp, sdt, edt, and the base class maps
            ' them by position onto the web method's parameters, so reordering this array would
            ' send values under the wrong element names. InvokeAsync returns at once; the callback
            ' later runs through the synchronization context captured here, so a call made on a UI
            ' thread raises its Completed event on that thread.
            Me.InvokeAsync("makeTellerTransactionsVenuePDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt}, Me.makeTellerTransactionsVenuePDFOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once the request started by InvokeAsync has finished, whether it succeeded, faulted
        ''' or was cancelled; arg is the InvokeCompletedEventArgs built by the base class.
        ''' </summary>
        Private Sub OnmakeTellerTransactionsVenuePDFOperationCompleted(ByVal arg As Object)
            ' makeTellerTransactionsVenuePDFCompletedEvent is the backing delegate Visual Basic
            ' generates for the event. When it is Nothing, no handler is subscribed and the
            ' outcome, including any error, is dropped unseen.
            If (Not (Me.makeTellerTransactionsVenuePDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged into the typed
                ' args. When Error is set or Cancelled is true, Results may hold no usable return
                ' value.
                RaiseEvent makeTellerTransactionsVenuePDFCompleted(Me, New makeTellerTransactionsVenuePDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportservice.example/makeTellerListReportPDF", RequestNamespace:="http://www.reportservice.example/", ResponseNamespace:="http://www.reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTellerListReportPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal dat As String) As String
            ' Blocking call: the thread waits for the reply. The name string must match this
            ' method's own name, because the base class uses that name to find the
            ' SoapDocumentMethod settings (action, namespaces, wrapped literal style). A SOAP
            ' fault from the server is thrown here as a SoapException, and a transport failure as
            ' a WebException.
            Dim results() As Object = Me.Invoke("makeTellerListReportPDF", New Object() {rpm, cmy, org, grp, ven, dat})
            ' With wrapped parameter style, the single return element of the reply is deserialized
            ' into results(0). CType to String turns a missing value into Nothing rather than an
            ' empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeTellerListReportPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal dat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking and returns its IAsyncResult. The callback,
            ' if given, is invoked when the reply arrives, and asyncState comes back as
            ' IAsyncResult.AsyncState.
            Return Me.BeginInvoke("makeTellerListReportPDF", New Object() {rpm, cmy, org, grp, ven, dat}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeTellerListReportPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' Must be given the IAsyncResult from BeginmakeTellerListReportPDF. It blocks if the
            ' reply has not yet arrived, and it rethrows any fault or transport error raised
            ' during the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeTellerListReportPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal dat As String)
            ' Forwards with a Nothing userState; see the overload below for the completion path.
            Me.makeTellerListReportPDFAsync(rpm, cmy, org, grp, ven, dat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeTellerListReportPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal dat As String, ByVal userState As Object)
            ' Same lazy setup as the other Async methods. The field belongs to the instance, so
            ' separate Service1 objects each create their own delegate.
            If (Me.makeTellerListReportPDFOperationCompleted Is Nothing) Then
                Me.makeTellerListReportPDFOperationCompleted = AddressOf Me.OnmakeTellerListReportPDFOperationCompleted
            End If
            ' Six arguments in the order rpm, cmy, org, grp, ven, dat. A call made with userState
            ' = 7 completes with UserState 7 in makeTellerListReportPDFCompletedEventArgs, which
            ' lets a handler match overlapping requests to their results.
            Me.InvokeAsync("makeTellerListReportPDF", New Object() {rpm, cmy, org, grp, ven, dat}, Me.makeTellerListReportPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeTellerListReportPDFOperationCompleted(ByVal arg As Object)
            ' Checking the event's backing field first avoids building an event-args object when
            ' nobody is listening.
            If (Not (Me.makeTellerListReportPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent makeTellerListReportPDFCompleted(Me, New makeTellerListReportPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportservice.example/makeTellerVenueReportPDF", RequestNamespace:="http://www.reportservice.example/", ResponseNamespace:="http://www.reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTellerVenueReportPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal sdt As String, ByVal edt As String) As String
            ' Sends a date range sdt..edt as plain strings together with rpm, cmy, org, grp and
            ' ven. Nothing here parses or validates them, so the caller must supply the format the
            ' server expects.
            Dim results() As Object = Me.Invoke("makeTellerVenueReportPDF", New Object() {rpm, cmy, org, grp, ven, sdt, edt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeTellerVenueReportPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array must list the same seven values in the same order as the blocking
            ' overload, so that both routes produce identical requests.
            Return Me.BeginInvoke("makeTellerVenueReportPDF", New Object() {rpm, cmy, org, grp, ven, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeTellerVenueReportPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke returns the same object array shape as Invoke, so the string result is
            ' again at index 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeTellerVenueReportPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal sdt As String, ByVal edt As String)
            ' Forwards with a Nothing userState.
            Me.makeTellerVenueReportPDFAsync(rpm, cmy, org, grp, ven, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeTellerVenueReportPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.makeTellerVenueReportPDFOperationCompleted Is Nothing) Then
                Me.makeTellerVenueReportPDFOperationCompleted = AddressOf Me.OnmakeTellerVenueReportPDFOperationCompleted
            End If
            ' Every call sends a new request. Several makeTellerVenueReportPDF calls may be
            ' outstanding at once, and each completion runs the shared delegate once with its own
            ' InvokeCompletedEventArgs.
            Me.InvokeAsync("makeTellerVenueReportPDF", New Object() {rpm, cmy, org, grp, ven, sdt, edt}, Me.makeTellerVenueReportPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeTellerVenueReportPDFOperationCompleted(ByVal arg As Object)
            ' With no subscriber at the time of completion, the reply is discarded.
            If (Not (Me.makeTellerVenueReportPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent makeTellerVenueReportPDFCompleted(Me, New makeTellerVenueReportPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportservice.example/redoUTAccountDetail", RequestNamespace:="http://www.reportservice.example/", ResponseNamespace:="http://www.reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function redoUTAccountDetail(ByVal sdt As String, ByVal edt As String) As String
            ' Only sdt and edt are sent; the service's string reply is returned unchanged.
            Dim results() As Object = Me.Invoke("redoUTAccountDetail", New Object() {sdt, edt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginredoUTAccountDetail(ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half of the redoUTAccountDetail pair. It must be followed by
            ' EndredoUTAccountDetail with the returned IAsyncResult to obtain the string or
            ' observe a failure.
            Return Me.BeginInvoke("redoUTAccountDetail", New Object() {sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndredoUTAccountDetail(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows here any exception the request hit, rather than at Begin time.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub redoUTAccountDetailAsync(ByVal sdt As String, ByVal edt As String)
            ' Forwards with a Nothing userState.
            Me.redoUTAccountDetailAsync(sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub redoUTAccountDetailAsync(ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' First call wires OnredoUTAccountDetailOperationCompleted into the field; later calls
            ' skip this step.
            If (Me.redoUTAccountDetailOperationCompleted Is Nothing) Then
                Me.redoUTAccountDetailOperationCompleted = AddressOf Me.OnredoUTAccountDetailOperationCompleted
            End If
            ' The two-element array {sdt, edt} maps to the first and second parameters. For
            ' example, sdt = "a" and edt = "b" produce a wrapper element containing an sdt child
            ' and then an edt child, in that order.
            Me.InvokeAsync("redoUTAccountDetail", New Object() {sdt, edt}, Me.redoUTAccountDetailOperationCompleted, userState)
        End Sub
        
        Private Sub OnredoUTAccountDetailOperationCompleted(ByVal arg As Object)
            ' If nothing is subscribed when the call completes, the outcome, including an Error,
            ' is never observed, so subscribe before calling redoUTAccountDetailAsync.
            If (Not (Me.redoUTAccountDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent redoUTAccountDetailCompleted(Me, New redoUTAccountDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportservice.example/parseUTAccountDetail", RequestNamespace:="http://www.reportservice.example/", ResponseNamespace:="http://www.reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function parseUTAccountDetail(ByVal dat As String) As String
            ' Single-argument operation: dat travels in a one-element array, and the reply is a
            ' single string.
            Dim results() As Object = Me.Invoke("parseUTAccountDetail", New Object() {dat})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginparseUTAccountDetail(ByVal dat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same one-element argument array as the blocking call.
            Return Me.BeginInvoke("parseUTAccountDetail", New Object() {dat}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndparseUTAccountDetail(ByVal asyncResult As System.IAsyncResult) As String
            ' Pairs with BeginparseUTAccountDetail; the string reply is at index 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub parseUTAccountDetailAsync(ByVal dat As String)
            ' Forwards with a Nothing userState.
            Me.parseUTAccountDetailAsync(dat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub parseUTAccountDetailAsync(ByVal dat As String, ByVal userState As Object)
            ' Lazy creation of the completion delegate, as in the other Async methods.
            If (Me.parseUTAccountDetailOperationCompleted Is Nothing) Then
                Me.parseUTAccountDetailOperationCompleted = AddressOf Me.OnparseUTAccountDetailOperationCompleted
            End If
            ' Completion is reported through parseUTAccountDetailCompleted. The handler runs on
            ' the synchronization context that was current when this line ran.
            Me.InvokeAsync("parseUTAccountDetail", New Object() {dat}, Me.parseUTAccountDetailOperationCompleted, userState)
        End Sub
        
        Private Sub OnparseUTAccountDetailOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached.
            If (Not (Me.parseUTAccountDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent parseUTAccountDetailCompleted(Me, New parseUTAccountDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportservice.example/makeUTAccountDetailPDF", RequestNamespace:="http://www.reportservice.example/", ResponseNamespace:="http://www.reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeUTAccountDetailPDF(ByVal rpm As Integer, ByVal sdt As String, ByVal edt As String) As String
            ' rpm is sent as an Integer element alongside the two range strings. The array length
            ' and order must match the method's three parameters.
            Dim results() As Object = Me.Invoke("makeUTAccountDetailPDF", New Object() {rpm, sdt, edt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeUTAccountDetailPDF(ByVal rpm As Integer, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the three-argument request without blocking; asyncState is returned through
            ' the IAsyncResult.
            Return Me.BeginInvoke("makeUTAccountDetailPDF", New Object() {rpm, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeUTAccountDetailPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' Blocks until the reply arrives if needed, then unwraps the string result.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeUTAccountDetailPDFAsync(ByVal rpm As Integer, ByVal sdt As String, ByVal edt As String)
            ' Forwards with a Nothing userState.
            Me.makeUTAccountDetailPDFAsync(rpm, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeUTAccountDetailPDFAsync(ByVal rpm As Integer, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' Lazy creation of the completion delegate.
            If (Me.makeUTAccountDetailPDFOperationCompleted Is Nothing) Then
                Me.makeUTAccountDetailPDFOperationCompleted = AddressOf Me.OnmakeUTAccountDetailPDFOperationCompleted
            End If
            ' The three values are boxed into a new array on each call, so later changes to the
            ' caller's variables do not affect a request already started.
            Me.InvokeAsync("makeUTAccountDetailPDF", New Object() {rpm, sdt, edt}, Me.makeUTAccountDetailPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeUTAccountDetailPDFOperationCompleted(ByVal arg As Object)
            ' Skips building event args when there is no subscriber.
            If (Not (Me.makeUTAccountDetailPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent makeUTAccountDetailPDFCompleted(Me, New makeUTAccountDetailPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportservice.example/redoUTAccountActivity", RequestNamespace:="http://www.reportservice.example/", ResponseNamespace:="http://www.reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function redoUTAccountActivity(ByVal sdt As String, ByVal edt As String) As String
            ' Same two-string shape as redoUTAccountDetail but aimed at the redoUTAccountActivity
            ' operation; the name string selects the SOAP action that is sent.
            Dim results() As Object = Me.Invoke("redoUTAccountActivity", New Object() {sdt, edt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginredoUTAccountActivity(ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of redoUTAccountActivity; pair with EndredoUTAccountActivity.
            Return Me.BeginInvoke("redoUTAccountActivity", New Object() {sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndredoUTAccountActivity(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any fault from the call, otherwise returns the string at index 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub redoUTAccountActivityAsync(ByVal sdt As String, ByVal edt As String)
            ' Forwards with a Nothing userState.
            Me.redoUTAccountActivityAsync(sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub redoUTAccountActivityAsync(ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' Lazy creation of the completion delegate.
            If (Me.redoUTAccountActivityOperationCompleted Is Nothing) Then
                Me.redoUTAccountActivityOperationCompleted = AddressOf Me.OnredoUTAccountActivityOperationCompleted
            End If
            ' Sends sdt then edt, in the same order as the blocking call.
            Me.InvokeAsync("redoUTAccountActivity", New Object() {sdt, edt}, Me.redoUTAccountActivityOperationCompleted, userState)
        End Sub
        
        Private Sub OnredoUTAccountActivityOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the result and any error are discarded.
            If (Not (Me.redoUTAccountActivityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent redoUTAccountActivityCompleted(Me, New redoUTAccountActivityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportservice.example/parseUTAccountActivity", RequestNamespace:="http://www.reportservice.example/", ResponseNamespace:="http://www.reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function parseUTAccountActivity(ByVal dat As String) As String
            ' Sends the single string dat and returns the service's string reply.
            Dim results() As Object = Me.Invoke("parseUTAccountActivity", New Object() {dat})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginparseUTAccountActivity(ByVal dat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start; asyncState is available from the returned IAsyncResult.
            Return Me.BeginInvoke("parseUTAccountActivity", New Object() {dat}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndparseUTAccountActivity(ByVal asyncResult As System.IAsyncResult) As String
            ' Must receive the IAsyncResult from BeginparseUTAccountActivity.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub parseUTAccountActivityAsync(ByVal dat As String)
            ' Forwards with a Nothing userState.
            Me.parseUTAccountActivityAsync(dat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub parseUTAccountActivityAsync(ByVal dat As String, ByVal userState As Object)
            ' Lazy creation of the completion delegate.
            If (Me.parseUTAccountActivityOperationCompleted Is Nothing) Then
                Me.parseUTAccountActivityOperationCompleted = AddressOf Me.OnparseUTAccountActivityOperationCompleted
            End If
            ' Completion arrives through parseUTAccountActivityCompleted on the captured
            ' synchronization context.
            Me.InvokeAsync("parseUTAccountActivity", New Object() {dat}, Me.parseUTAccountActivityOperationCompleted, userState)
        End Sub
        
        Private Sub OnparseUTAccountActivityOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached.
            If (Not (Me.parseUTAccountActivityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent parseUTAccountActivityCompleted(Me, New parseUTAccountActivityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportservice.example/makeUTAccountActivityPDF", RequestNamespace:="http://www.reportservice.example/", ResponseNamespace:="http://www.reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeUTAccountActivityPDF(ByVal rpm As Integer, ByVal sdt As String, ByVal edt As String) As String
            ' Same argument shape as makeUTAccountDetailPDF (rpm, sdt, edt) but a different
            ' operation name, and so a different SOAP action.
            Dim results() As Object = Me.Invoke("makeUTAccountActivityPDF", New Object() {rpm, sdt, edt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeUTAccountActivityPDF(ByVal rpm As Integer, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start; pair with EndmakeUTAccountActivityPDF.
            Return Me.BeginInvoke("makeUTAccountActivityPDF", New Object() {rpm, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeUTAccountActivityPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any fault, otherwise returns the string at index 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeUTAccountActivityPDFAsync(ByVal rpm As Integer, ByVal sdt As String, ByVal edt As String)
            ' Forwards with a Nothing userState.
            Me.makeUTAccountActivityPDFAsync(rpm, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeUTAccountActivityPDFAsync(ByVal rpm As Integer, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' Lazy creation of the completion delegate.
            If (Me.makeUTAccountActivityPDFOperationCompleted Is Nothing) Then
                Me.makeUTAccountActivityPDFOperationCompleted = AddressOf Me.OnmakeUTAccountActivityPDFOperationCompleted
            End If
            ' Arguments in the order rpm, sdt, edt.
            Me.InvokeAsync("makeUTAccountActivityPDF", New Object() {rpm, sdt, edt}, Me.makeUTAccountActivityPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeUTAccountActivityPDFOperationCompleted(ByVal arg As Object)
            ' makeUTAccountActivityPDFCompletedEvent is the compiler-generated backing field of
            ' the event and is Nothing when no handler is attached.
            If (Not (Me.makeUTAccountActivityPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent makeUTAccountActivityPDFCompleted(Me, New makeUTAccountActivityPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportservice.example/GetOuts", RequestNamespace:="http://www.reportservice.example/", ResponseNamespace:="http://www.reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOuts(ByVal cmy As String, ByVal org As String, ByVal sdt As String, ByVal edt As String) As Transactions
            ' Unlike the string-returning operations, this reply is deserialized by the XML
            ' serializer into a Transactions object instead of a string.
            Dim results() As Object = Me.Invoke("GetOuts", New Object() {cmy, org, sdt, edt})
            ' If the reply carries no return element, the cast yields Nothing, so callers should
            ' check before reading its members.
            Return CType(results(0),Transactions)
        End Function
        
        '''<remarks/>
        Public Function BeginGetOuts(ByVal cmy As String, ByVal org As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Four string arguments in the order cmy, org, sdt, edt, matching the blocking
            ' overload.
            Return Me.BeginInvoke("GetOuts", New Object() {cmy, org, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetOuts(ByVal asyncResult As System.IAsyncResult) As Transactions
            ' Same unwrapping as GetOuts, so the Transactions result is at index 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Transactions)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetOutsAsync(ByVal cmy As String, ByVal org As String, ByVal sdt As String, ByVal edt As String)
            ' Forwards with a Nothing userState.
            Me.GetOutsAsync(cmy, org, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetOutsAsync(ByVal cmy As String, ByVal org As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' Lazy creation of the completion delegate.
            If (Me.GetOutsOperationCompleted Is Nothing) Then
                Me.GetOutsOperationCompleted = AddressOf Me.OnGetOutsOperationCompleted
            End If
            ' Completion is reported through GetOutsCompleted with the captured userState.
            Me.InvokeAsync("GetOuts", New Object() {cmy, org, sdt, edt}, Me.GetOutsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetOutsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetOutsCompletedEvent) Is Nothing) Then
                ' arg comes from the base class's InvokeAsync completion and carries the
                ' Transactions reply in Results.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetOutsCompletedEventArgs carries the same four values as the string operations;
                ' its result is a Transactions instance.
                RaiseEvent GetOutsCompleted(Me, New GetOutsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportservice.example/GetIEtime", RequestNamespace:="http://www.reportservice.example/", ResponseNamespace:="http://www.reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetIEtime() As String
            ' New Object(-1) {} is a zero-length array (upper bound -1 means no elements), which
            ' matches a web method that takes no parameters.
            Dim results() As Object = Me.Invoke("GetIEtime", New Object(-1) {})
            ' The string reply is the only element returned.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginGetIEtime(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Also sends an empty argument array; only callback and asyncState are supplied.
            Return Me.BeginInvoke("GetIEtime", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetIEtime(ByVal asyncResult As System.IAsyncResult) As String
            ' Pairs with BeginGetIEtime; the string reply is at index 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetIEtimeAsync()
            ' Passing Nothing as the only argument selects the userState overload below.
            Me.GetIEtimeAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetIEtimeAsync(ByVal userState As Object)
            ' Lazy creation of the completion delegate, as for every other operation.
            If (Me.GetIEtimeOperationCompleted Is Nothing) Then
                Me.GetIEtimeOperationCompleted = AddressOf Me.OnGetIEtimeOperationCompleted
            End If
            ' Uses the same empty argument array as the blocking call.
            Me.InvokeAsync("GetIEtime", New Object(-1) {}, Me.GetIEtimeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetIEtimeOperationCompleted(ByVal arg As Object)
            ' GetIEtimeCompletedEvent is the compiler-generated backing field of the event and is
            ' Nothing when no handler is attached.
            If (Not (Me.GetIEtimeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base class's results, error, cancellation flag and user state into
                ' GetIEtimeCompletedEventArgs.
                RaiseEvent GetIEtimeCompleted(Me, New GetIEtimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
