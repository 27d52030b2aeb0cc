' Client-side SOAP proxy for five report operations. Each operation sends its parameters as a
' document/literal web service request and gets back one String. Each operation can be called in
' three ways that send the same message. The first is a blocking call through Invoke. The second
' is a Begin/End pair through BeginInvoke and EndInvoke. The third is an event-based call through
' InvokeAsync, whose completion goes to a private handler that raises a typed Completed event. The
' operation name string and the order of values in each object array must match the attributed
' synchronous method, because the base protocol finds that method's SOAP metadata by name and
' serializes the array by position against its parameters.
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
        
        '''<remarks/>
        Public Event makeUTAccountActivityPDFCompleted As makeUTAccountActivityPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event GetOutsCompleted As GetOutsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetIEtimeCompleted As GetIEtimeCompletedEventHandler
        
        '''<remarks/>
        Public Event GetIEreservesCompleted As GetIEreservesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetIEeventCompleted As GetIEeventCompletedEventHandler
        
        '''<remarks/>
        Public Event suspendTerminalsCompleted As suspendTerminalsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPotsTidCompleted As GetPotsTidCompletedEventHandler
        
        '''<remarks/>
        Public Event GetFilePathCompleted As GetFilePathCompletedEventHandler
        
        '''<remarks/>
        Public Event EnLogCompleted As EnLogCompletedEventHandler
        
        '''<remarks/>
        Public Event getTimeCompleted As getTimeCompletedEventHandler
        
        '''<remarks/>
        Public Event GetDBTracksCompleted As GetDBTracksCompletedEventHandler
        
        '''<remarks/>
        Public Event getBannerCompleted As getBannerCompletedEventHandler
        
        '''<remarks/>
        Public Event GetEventCompleted As GetEventCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSoccerEventCompleted As GetSoccerEventCompletedEventHandler
        
        '''<remarks/>
        Public Event GetEntriesCompleted As GetEntriesCompletedEventHandler
        
        '''<remarks/>
        Public Event getMapFlagCompleted As getMapFlagCompletedEventHandler
        
        '''<remarks/>
        Public Event getPoolsFlagCompleted As getPoolsFlagCompletedEventHandler
        
        '''<remarks/>
        Public Event LoadTrackMapCompleted As LoadTrackMapCompletedEventHandler
        
        '''<remarks/>
        Public Event LoadPoolsListCompleted As LoadPoolsListCompletedEventHandler
        
        '''<remarks/>
        Public Event Tid2TcdCompleted As Tid2TcdCompletedEventHandler
        
        '''<remarks/>
        Public Event Tid2TrkCompleted As Tid2TrkCompletedEventHandler
        
        '''<remarks/>
        Public Event Tid2SigCompleted As Tid2SigCompletedEventHandler
        
        '''<remarks/>
        Public Event Tid2SptCompleted As Tid2SptCompletedEventHandler
        
        '''<remarks/>
        Public Event Tid2NatCompleted As Tid2NatCompletedEventHandler
        
        '''<remarks/>
        Public Event Tps2TplCompleted As Tps2TplCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTellerVenuesCompleted As GetTellerVenuesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetVenTotalsCompleted As GetVenTotalsCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-services.example/makeBetViewPDF", RequestNamespace:="http://www.tote-services.example/", ResponseNamespace:="http://www.tote-services.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeBetViewPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Invoke reads the SoapDocumentMethodAttribute of the method with this name and writes
            ' the eight values as child elements of one wrapper element (Wrapped style). It then
            ' blocks until the response arrives, and throws on a SOAP fault or a transport error.
            ' The array order rpm, sec, cmy, lid, org, grp, sdt, edt must stay aligned with this
            ' method's parameter list, or values go to the wrong elements.
            Dim results() As Object = Me.Invoke("makeBetViewPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt})
            ' The unwrapped response is an object array whose first element holds the operation's
            ' return value; a Nothing element converts to a Nothing string rather than failing the
            ' cast.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeBetViewPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same eight-value request without blocking; callback, if given, runs when
            ' the response arrives, and asyncState is available on the returned IAsyncResult.
            Return Me.BeginInvoke("makeBetViewPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeBetViewPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the call is still running and rethrows any fault or transport
            ' error from the matching Begin call, so failures surface here rather than in
            ' BeginmakeBetViewPDF.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same unwrapping as the synchronous form: element 0 of the response array is the
            ' String result.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeBetViewPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Passing Nothing as userState means the Completed event args carry no value that
            ' tells this call apart from others started the same way.
            Me.makeBetViewPDFAsync(rpm, sec, cmy, lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeBetViewPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' The completion delegate is created on first use and kept in the field, so later
            ' calls reuse one delegate instead of building a new one each time.
            If (Me.makeBetViewPDFOperationCompleted Is Nothing) Then
                Me.makeBetViewPDFOperationCompleted = AddressOf Me.OnmakeBetViewPDFOperationCompleted
            End If
            ' InvokeAsync returns at once. When the call ends, the base class calls the cached
            ' delegate through an AsyncOperation, so the handler runs on the synchronization
            ' context captured here (for example a UI thread) where one exists. userState comes
            ' back unchanged in the event args.
            Me.InvokeAsync("makeBetViewPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt}, Me.makeBetViewPDFOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the untyped completion callback to the public event; arg carries the raw
        ''' response array together with error, cancel and user-state details.
        ''' </summary>
        Private Sub OnmakeBetViewPDFOperationCompleted(ByVal arg As Object)
            ' The hidden backing field that VB creates for the event is Nothing while no handler
            ' is attached, so the event args are only built when someone is listening.
            If (Not (Me.makeBetViewPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on as they are, so a failed
                ' or cancelled call is reported through this event rather than thrown from the
                ' handler.
                RaiseEvent makeBetViewPDFCompleted(Me, New makeBetViewPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-services.example/makeCashSummaryPDF", RequestNamespace:="http://www.tote-services.example/", ResponseNamespace:="http://www.tote-services.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeCashSummaryPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Same pattern as makeBetViewPDF, but this message has seven values and no sec flag;
            ' the service receives them in the order rpm, cmy, lid, org, grp, sdt, edt.
            Dim results() As Object = Me.Invoke("makeCashSummaryPDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeCashSummaryPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form of the seven-value request; the IAsyncResult it returns is what
            ' EndmakeCashSummaryPDF needs to collect the response.
            Return Me.BeginInvoke("makeCashSummaryPDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeCashSummaryPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' Any fault from the request surfaces here as an exception, and element 0 of the array
            ' is the String result.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeCashSummaryPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Delegates to the full overload with no userState, so callers who do not need to tell
            ' concurrent calls apart can omit it.
            Me.makeCashSummaryPDFAsync(rpm, cmy, lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeCashSummaryPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' Each operation keeps its own cached delegate, so completions of makeCashSummaryPDF
            ' reach only OnmakeCashSummaryPDFOperationCompleted and never another operation's
            ' handler.
            If (Me.makeCashSummaryPDFOperationCompleted Is Nothing) Then
                Me.makeCashSummaryPDFOperationCompleted = AddressOf Me.OnmakeCashSummaryPDFOperationCompleted
            End If
            ' The object array here must match the synchronous makeCashSummaryPDF exactly, since
            ' both are serialized against that method's attribute and parameters.
            Me.InvokeAsync("makeCashSummaryPDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt}, Me.makeCashSummaryPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeCashSummaryPDFOperationCompleted(ByVal arg As Object)
            ' Skips the work when nothing is subscribed to makeCashSummaryPDFCompleted; the
            ' response is then discarded.
            If (Not (Me.makeCashSummaryPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the raw results, so subscribers read the outcome, error and
                ' userState from one object.
                RaiseEvent makeCashSummaryPDFCompleted(Me, New makeCashSummaryPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-services.example/makeCashReportPDF", RequestNamespace:="http://www.tote-services.example/", ResponseNamespace:="http://www.tote-services.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeCashReportPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' makeCashReportPDF takes the same eight values in the same order as makeBetViewPDF,
            ' sec included; only the operation name differs on the wire.
            Dim results() As Object = Me.Invoke("makeCashReportPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeCashReportPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the eight-value request; callback and asyncState behave as for the
            ' other Begin methods.
            Return Me.BeginInvoke("makeCashReportPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeCashReportPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' Blocks until the matching Begin call finishes if it has not already, then rethrows
            ' its error or returns its result.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeCashReportPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Shorthand overload that leaves userState as Nothing.
            Me.makeCashReportPDFAsync(rpm, sec, cmy, lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeCashReportPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' Built once per proxy instance and reused for every later makeCashReportPDFAsync
            ' call.
            If (Me.makeCashReportPDFOperationCompleted Is Nothing) Then
                Me.makeCashReportPDFOperationCompleted = AddressOf Me.OnmakeCashReportPDFOperationCompleted
            End If
            ' Operation name and parameter order must match the attributed makeCashReportPDF
            ' method, or the base class cannot serialize the call.
            Me.InvokeAsync("makeCashReportPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt}, Me.makeCashReportPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeCashReportPDFOperationCompleted(ByVal arg As Object)
            ' A Nothing backing field means no subscribers, so the completion is dropped without
            ' creating event args.
            If (Not (Me.makeCashReportPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled and Error travel with the result, so handlers should check them before
                ' using the returned string.
                RaiseEvent makeCashReportPDFCompleted(Me, New makeCashReportPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-services.example/makeTracksReportPDF", RequestNamespace:="http://www.tote-services.example/", ResponseNamespace:="http://www.tote-services.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTracksReportPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' makeTracksReportPDF shares the seven-value shape of makeCashSummaryPDF, without sec.
            Dim results() As Object = Me.Invoke("makeTracksReportPDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeTracksReportPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The IAsyncResult returned here must be passed to EndmakeTracksReportPDF to finish
            ' the call and release its resources.
            Return Me.BeginInvoke("makeTracksReportPDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeTracksReportPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' Element 0 of the response array is the String result; errors from the request are
            ' thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeTracksReportPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Calls the full overload with Nothing as userState.
            Me.makeTracksReportPDFAsync(rpm, cmy, lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeTracksReportPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' The delegate is created lazily and cached, as in the other async methods, so each
            ' proxy instance allocates it once.
            If (Me.makeTracksReportPDFOperationCompleted Is Nothing) Then
                Me.makeTracksReportPDFOperationCompleted = AddressOf Me.OnmakeTracksReportPDFOperationCompleted
            End If
            ' Returns immediately; the outcome arrives later through
            ' OnmakeTracksReportPDFOperationCompleted.
            Me.InvokeAsync("makeTracksReportPDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt}, Me.makeTracksReportPDFOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base class's completion callback into the typed makeTracksReportPDFCompleted
        ''' event.
        ''' </summary>
        Private Sub OnmakeTracksReportPDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.makeTracksReportPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args keep the raw Results array together with Error, Cancelled and UserState
                ' for the subscriber.
                RaiseEvent makeTracksReportPDFCompleted(Me, New makeTracksReportPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-services.example/makeTransactionsPDF", RequestNamespace:="http://www.tote-services.example/", ResponseNamespace:="http://www.tote-services.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTransactionsPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' makeTransactionsPDF uses the eight-value shape, with sec in second position as in
            ' makeBetViewPDF and makeCashReportPDF.
            Dim results() As Object = Me.Invoke("makeTransactionsPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt})
            ' The first element of the unwrapped response is the returned String; a missing value
            ' gives Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeTransactionsPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts makeTransactionsPDF without blocking; EndInvoke needs the IAsyncResult
            ' returned here to collect the response and rethrow any error.
            Return Me.BeginInvoke("makeTransactionsPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
