' Client-side SOAP proxy for eleven web-service operations. Each operation is offered in three
' calling styles that share one wire format: a blocking call through Invoke, a Begin/End pair
' through BeginInvoke and EndInvoke, and an event-based XxxAsync call that ends in an XxxCompleted
' event. All styles of one operation pass the same operation-name string and the same positional
' argument array, so the base class serializes every style from the SOAP attributes on the
' synchronous method. The only per-instance state is one completion delegate per operation,
' created on the first Async call. Operations that return nothing report completion with plain
' AsyncCompletedEventArgs, while the rest wrap the result array in an operation-specific args
' type.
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
        ''' Cached completion delegate for GetDayReportAsync. It stays Nothing until the first async
        ''' call, so an instance used only synchronously never creates it, and every later async
        ''' call reuses the same delegate.
        ''' </summary>
        Private GetDayReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPoolsReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBetsPaidReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBetsReportOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the chrimsBetStatus operation, which returns no value. Its
        ''' handler raises plain AsyncCompletedEventArgs rather than a result-carrying type.
        ''' </summary>
        Private chrimsBetStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private chrimsAppendPoolsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private singleRaceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProgramDefinitionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetRaceProgramOperationCompleted As System.Threading.SendOrPostCallback
        
        Private tellerLogOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for tellerLockAsync, filled on the first call like the other ten
        ''' fields. Each operation has its own field, so completions of different operations never
        ''' share a handler.
        ''' </summary>
        Private tellerLockOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetDayReport", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDayReport(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean) As DayReport
            ' Invoke finds the SOAP metadata of the method in this class named by the string, so
            ' the text must stay exactly "GetDayReport" if the method is renamed. The array is
            ' matched to the parameters by position, so the order lid, org, grp, sdt, edt,
            ' InLocale must follow the signature. A SOAP fault from the service is thrown here as
            ' an exception, not returned.
            Dim results() As Object = Me.Invoke("GetDayReport", New Object() {lid, org, grp, sdt, edt, InLocale})
            ' results(0) holds the deserialized response value. If the service sends it as nil,
            ' results(0) is Nothing and the cast returns Nothing rather than failing, so callers
            ' must handle a Nothing report.
            Return CType(results(0),DayReport)
        End Function
        
        '''<remarks/>
        Public Function BeginGetDayReport(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking the caller. The returned IAsyncResult must
            ' later be given to EndGetDayReport, and callback, when not Nothing, runs once the
            ' request has finished.
            Return Me.BeginInvoke("GetDayReport", New Object() {lid, org, grp, sdt, edt, InLocale}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetDayReport(ByVal asyncResult As System.IAsyncResult) As DayReport
            ' EndInvoke waits for the request begun by BeginGetDayReport and rethrows any failure
            ' from it. Errors of the Begin/End style therefore surface here, not in the Begin
            ' call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DayReport)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetDayReportAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean)
            ' Passes Nothing as userState, so handlers see Nothing as UserState. Overlapping calls
            ' made through this overload cannot be told apart by their state.
            Me.GetDayReportAsync(lid, org, grp, sdt, edt, InLocale, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetDayReportAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean, ByVal userState As Object)
            ' Created once per instance on first use. Every later GetDayReportAsync call hands the
            ' same delegate to InvokeAsync.
            If (Me.GetDayReportOperationCompleted Is Nothing) Then
                Me.GetDayReportOperationCompleted = AddressOf Me.OnGetDayReportOperationCompleted
            End If
            ' InvokeAsync returns at once. When the request ends, the base class posts the
            ' delegate back through the synchronization context captured at this call, so
            ' OnGetDayReportOperationCompleted runs on the caller's context, such as a UI thread.
            ' Errors arrive inside the event args instead of being thrown, and userState is
            ' carried through unchanged.
            Me.InvokeAsync("GetDayReport", New Object() {lid, org, grp, sdt, edt, InLocale}, Me.GetDayReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's InvokeCompletedEventArgs typed as Object and re-raises it as
        ''' the strongly typed GetDayReportCompleted event.
        ''' </summary>
        Private Sub OnGetDayReportOperationCompleted(ByVal arg As Object)
            ' GetDayReportCompletedEvent is the backing delegate of the GetDayReportCompleted
            ' event and is Nothing while no handler is attached. In that case the finished result
            ' is dropped without notice.
            If (Not (Me.GetDayReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is forwarded even when Error is set or Cancelled is True. Handlers
                ' should check those two before reading the report.
                RaiseEvent GetDayReportCompleted(Me, New GetDayReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetPoolsReport", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPoolsReport(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean) As PoolsReport
            ' Same request shape as GetDayReport, with the same six arguments in the same order;
            ' only the operation name and result type differ. A change to this argument list must
            ' be repeated in the Begin and Async variants below, or the styles would send
            ' different requests.
            Dim results() As Object = Me.Invoke("GetPoolsReport", New Object() {lid, org, grp, sdt, edt, InLocale})
            ' The cast to PoolsReport is the only type check on the returned value. A nil response
            ' gives Nothing.
            Return CType(results(0),PoolsReport)
        End Function
        
        '''<remarks/>
        Public Function BeginGetPoolsReport(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Shares the operation name and argument order with GetPoolsReport. A Begin call
            ' without a matching EndGetPoolsReport leaves any failure unobserved.
            Return Me.BeginInvoke("GetPoolsReport", New Object() {lid, org, grp, sdt, edt, InLocale}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetPoolsReport(ByVal asyncResult As System.IAsyncResult) As PoolsReport
            ' Waits for completion and rethrows any fault of the pools request started by
            ' BeginGetPoolsReport.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),PoolsReport)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPoolsReportAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean)
            Me.GetPoolsReportAsync(lid, org, grp, sdt, edt, InLocale, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPoolsReportAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean, ByVal userState As Object)
            ' Lazily assigned like the other completion delegates. After the first call, this
            ' check is always false for the life of the instance.
            If (Me.GetPoolsReportOperationCompleted Is Nothing) Then
                Me.GetPoolsReportOperationCompleted = AddressOf Me.OnGetPoolsReportOperationCompleted
            End If
            ' Uses its own delegate field, so a pools completion never reaches the day-report
            ' handler, even when both requests are in flight on one instance.
            Me.InvokeAsync("GetPoolsReport", New Object() {lid, org, grp, sdt, edt, InLocale}, Me.GetPoolsReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPoolsReportOperationCompleted(ByVal arg As Object)
            ' No handler attached means the pools result, including any error, is discarded.
            If (Not (Me.GetPoolsReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wraps the raw result array. UserState lets a handler match the
                ' event to the call that started it.
                RaiseEvent GetPoolsReportCompleted(Me, New GetPoolsReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetBetsPaidReport", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBetsPaidReport(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean) As BetsPaidReport
            ' Sends the same six positional values as the other report operations under the name
            ' "GetBetsPaidReport". The string must match this method's name for the SOAP
            ' attributes above to apply.
            Dim results() As Object = Me.Invoke("GetBetsPaidReport", New Object() {lid, org, grp, sdt, edt, InLocale})
            ' Returns Nothing when the service sends a nil result. Otherwise it returns the
            ' deserialized BetsPaidReport.
            Return CType(results(0),BetsPaidReport)
        End Function
        
        '''<remarks/>
        Public Function BeginGetBetsPaidReport(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half of the bets-paid request. Its IAsyncResult belongs only to
            ' EndGetBetsPaidReport.
            Return Me.BeginInvoke("GetBetsPaidReport", New Object() {lid, org, grp, sdt, edt, InLocale}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetBetsPaidReport(ByVal asyncResult As System.IAsyncResult) As BetsPaidReport
            ' Any exception from the bets-paid request is raised here rather than in
            ' BeginGetBetsPaidReport.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),BetsPaidReport)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetBetsPaidReportAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean)
            ' Forwards to the full overload with Nothing as userState.
            Me.GetBetsPaidReportAsync(lid, org, grp, sdt, edt, InLocale, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBetsPaidReportAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean, ByVal userState As Object)
            If (Me.GetBetsPaidReportOperationCompleted Is Nothing) Then
                Me.GetBetsPaidReportOperationCompleted = AddressOf Me.OnGetBetsPaidReportOperationCompleted
            End If
            ' Posts completion to OnGetBetsPaidReportOperationCompleted on the context captured at
            ' this call.
            Me.InvokeAsync("GetBetsPaidReport", New Object() {lid, org, grp, sdt, edt, InLocale}, Me.GetBetsPaidReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBetsPaidReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBetsPaidReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results together with Error and Cancelled. A failed call still raises the
                ' event, with Error set.
                RaiseEvent GetBetsPaidReportCompleted(Me, New GetBetsPaidReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetBetsReport", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBetsReport(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean) As BetsReport
            ' The fourth report operation with the identical six-argument list; only the name
            ' string and the result type separate it from the others.
            Dim results() As Object = Me.Invoke("GetBetsReport", New Object() {lid, org, grp, sdt, edt, InLocale})
            ' Cast to BetsReport, giving Nothing for a nil response.
            Return CType(results(0),BetsReport)
        End Function
        
        '''<remarks/>
        Public Function BeginGetBetsReport(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetBetsReport", New Object() {lid, org, grp, sdt, edt, InLocale}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetBetsReport(ByVal asyncResult As System.IAsyncResult) As BetsReport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),BetsReport)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetBetsReportAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean)
            Me.GetBetsReportAsync(lid, org, grp, sdt, edt, InLocale, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBetsReportAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean, ByVal userState As Object)
            ' One delegate per instance for every GetBetsReportAsync call.
            If (Me.GetBetsReportOperationCompleted Is Nothing) Then
                Me.GetBetsReportOperationCompleted = AddressOf Me.OnGetBetsReportOperationCompleted
            End If
            ' userState travels with the request and comes back unchanged in the completed event.
            Me.InvokeAsync("GetBetsReport", New Object() {lid, org, grp, sdt, edt, InLocale}, Me.GetBetsReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBetsReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBetsReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is attached, like the other completion events.
                RaiseEvent GetBetsReportCompleted(Me, New GetBetsReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/chrimsBetStatus", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub chrimsBetStatus(ByVal a As String, ByVal d As Date)
            ' Operation that returns no value: the array Invoke returns is discarded. A normal
            ' return means only that no fault came back. d is written by the XML serializer as a
            ' dateTime, and its Kind decides whether an offset is written with it.
            Me.Invoke("chrimsBetStatus", New Object() {a, d})
        End Sub
        
        '''<remarks/>
        Public Function BeginchrimsBetStatus(ByVal a As String, ByVal d As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half of a call with no result. The End call is still needed to observe
            ' failures.
            Return Me.BeginInvoke("chrimsBetStatus", New Object() {a, d}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndchrimsBetStatus(ByVal asyncResult As System.IAsyncResult)
            ' Returns nothing, but it must still be called after BeginchrimsBetStatus, because
            ' this is where a failed call's exception is raised.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub chrimsBetStatusAsync(ByVal a As String, ByVal d As Date)
            ' Forwards with Nothing as userState.
            Me.chrimsBetStatusAsync(a, d, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub chrimsBetStatusAsync(ByVal a As String, ByVal d As Date, ByVal userState As Object)
            If (Me.chrimsBetStatusOperationCompleted Is Nothing) Then
                Me.chrimsBetStatusOperationCompleted = AddressOf Me.OnchrimsBetStatusOperationCompleted
            End If
            ' The argument array holds a and d in signature order, the same as the synchronous and
            ' Begin variants.
            Me.InvokeAsync("chrimsBetStatus", New Object() {a, d}, Me.chrimsBetStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnchrimsBetStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.chrimsBetStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No Results argument here. With no return value, handlers learn only Error,
                ' Cancelled and UserState.
                RaiseEvent chrimsBetStatusCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/chrimsAppendPools", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub chrimsAppendPools()
            ' New Object(-1) {} is a zero-length array, which matches an operation that takes no
            ' parameters. The request body is only the wrapper element named after the operation.
            Me.Invoke("chrimsAppendPools", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Function BeginchrimsAppendPools(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Also sends the zero-length argument array, so this call is the same request as
            ' chrimsAppendPools.
            Return Me.BeginInvoke("chrimsAppendPools", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndchrimsAppendPools(ByVal asyncResult As System.IAsyncResult)
            ' The only place a fault from BeginchrimsAppendPools becomes visible.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub chrimsAppendPoolsAsync()
            Me.chrimsAppendPoolsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub chrimsAppendPoolsAsync(ByVal userState As Object)
            ' Same lazy one-time delegate creation as the other operations.
            If (Me.chrimsAppendPoolsOperationCompleted Is Nothing) Then
                Me.chrimsAppendPoolsOperationCompleted = AddressOf Me.OnchrimsAppendPoolsOperationCompleted
            End If
            ' Fires without arguments. Only userState separates overlapping calls to this
            ' operation.
            Me.InvokeAsync("chrimsAppendPools", New Object(-1) {}, Me.chrimsAppendPoolsOperationCompleted, userState)
        End Sub
        
        Private Sub OnchrimsAppendPoolsOperationCompleted(ByVal arg As Object)
            If (Not (Me.chrimsAppendPoolsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs, because this operation has no return value to
                ' pass on.
                RaiseEvent chrimsAppendPoolsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/singleRace", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function singleRace(ByVal tid As String, ByVal rac As Integer) As Race
            ' Sends tid and rac in that order and returns one Race. The Integer rac is written as
            ' an XML int by the serializer.
            Dim results() As Object = Me.Invoke("singleRace", New Object() {tid, rac})
            ' Nothing when the service returns a nil race.
            Return CType(results(0),Race)
        End Function
        
        '''<remarks/>
        Public Function BeginsingleRace(ByVal tid As String, ByVal rac As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half of singleRace. Pair it with EndsingleRace on the same IAsyncResult.
            Return Me.BeginInvoke("singleRace", New Object() {tid, rac}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndsingleRace(ByVal asyncResult As System.IAsyncResult) As Race
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Rethrows any failure of the request, then casts the first result to Race.
            Return CType(results(0),Race)
        End Function
        
        '''<remarks/>
        Public Overloads Sub singleRaceAsync(ByVal tid As String, ByVal rac As Integer)
            Me.singleRaceAsync(tid, rac, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub singleRaceAsync(ByVal tid As String, ByVal rac As Integer, ByVal userState As Object)
            ' Created on the first singleRaceAsync call and kept for the instance's lifetime.
            If (Me.singleRaceOperationCompleted Is Nothing) Then
                Me.singleRaceOperationCompleted = AddressOf Me.OnsingleRaceOperationCompleted
            End If
            ' Same two positional values as the synchronous form. Completion is posted back to the
            ' calling context.
            Me.InvokeAsync("singleRace", New Object() {tid, rac}, Me.singleRaceOperationCompleted, userState)
        End Sub
        
        Private Sub OnsingleRaceOperationCompleted(ByVal arg As Object)
            If (Not (Me.singleRaceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the raw result array. The typed args gives handlers access to the Race.
                RaiseEvent singleRaceCompleted(Me, New singleRaceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetProgramDefinition", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProgramDefinition(ByVal t As Tmap) As String
            ' t is serialized whole as one complex element. The answer comes back as a String, and
            ' nothing here parses or checks its content.
            Dim results() As Object = Me.Invoke("GetProgramDefinition", New Object() {t})
            ' A nil response yields Nothing rather than an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginGetProgramDefinition(ByVal t As Tmap, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half of GetProgramDefinition. It carries the single Tmap argument.
            Return Me.BeginInvoke("GetProgramDefinition", New Object() {t}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetProgramDefinition(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the string result once the request has finished, or rethrows its failure.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetProgramDefinitionAsync(ByVal t As Tmap)
            Me.GetProgramDefinitionAsync(t, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetProgramDefinitionAsync(ByVal t As Tmap, ByVal userState As Object)
            ' Lazy one-time setup of the completion delegate, as for every operation in this
            ' class.
            If (Me.GetProgramDefinitionOperationCompleted Is Nothing) Then
                Me.GetProgramDefinitionOperationCompleted = AddressOf Me.OnGetProgramDefinitionOperationCompleted
            End If
            ' The array holds just t. userState is the only way to match an event to its call.
            Me.InvokeAsync("GetProgramDefinition", New Object() {t}, Me.GetProgramDefinitionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProgramDefinitionOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProgramDefinitionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the returned string, which the typed args exposes to handlers.
                RaiseEvent GetProgramDefinitionCompleted(Me, New GetProgramDefinitionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetRaceProgram", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRaceProgram(ByVal tid As String, ByVal rac As Integer) As RaceProgram
            ' Takes the same tid and rac pair as singleRace, but calls a separate operation that
            ' returns a RaceProgram. The name string is what decides which operation is sent.
            Dim results() As Object = Me.Invoke("GetRaceProgram", New Object() {tid, rac})
            ' Nothing when the service returns nil.
            Return CType(results(0),RaceProgram)
        End Function
        
        '''<remarks/>
        Public Function BeginGetRaceProgram(ByVal tid As String, ByVal rac As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form of GetRaceProgram with the same argument order.
            Return Me.BeginInvoke("GetRaceProgram", New Object() {tid, rac}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetRaceProgram(ByVal asyncResult As System.IAsyncResult) As RaceProgram
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Cast of the first result once EndInvoke has confirmed the call did not fail.
            Return CType(results(0),RaceProgram)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetRaceProgramAsync(ByVal tid As String, ByVal rac As Integer)
            Me.GetRaceProgramAsync(tid, rac, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetRaceProgramAsync(ByVal tid As String, ByVal rac As Integer, ByVal userState As Object)
            ' Delegate assigned once, then reused.
            If (Me.GetRaceProgramOperationCompleted Is Nothing) Then
                Me.GetRaceProgramOperationCompleted = AddressOf Me.OnGetRaceProgramOperationCompleted
            End If
            ' Posts completion to OnGetRaceProgramOperationCompleted on the captured context.
            Me.InvokeAsync("GetRaceProgram", New Object() {tid, rac}, Me.GetRaceProgramOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetRaceProgramOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetRaceProgramCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wraps the RaceProgram result array, and UserState is passed
                ' through.
                RaiseEvent GetRaceProgramCompleted(Me, New GetRaceProgramCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/tellerLog", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub tellerLog(ByVal tlr As Integer, ByVal idx As Long, ByVal dat As String, ByVal mid As Integer, ByVal man As String, ByVal a As String, ByVal log As String)
            ' Sends seven values in this exact order, and the mixed types matter: tlr and mid are
            ' Integer, idx is Long, and the rest are String. dat travels as text, so its format is
            ' whatever the caller builds. No result is returned.
            Me.Invoke("tellerLog", New Object() {tlr, idx, dat, mid, man, a, log})
        End Sub
        
        '''<remarks/>
        Public Function BegintellerLog(ByVal tlr As Integer, ByVal idx As Long, ByVal dat As String, ByVal mid As Integer, ByVal man As String, ByVal a As String, ByVal log As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form must list the seven values in the same order as tellerLog, or the
            ' service receives them misaligned.
            Return Me.BeginInvoke("tellerLog", New Object() {tlr, idx, dat, mid, man, a, log}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndtellerLog(ByVal asyncResult As System.IAsyncResult)
            ' Required to observe a fault of BegintellerLog, even though nothing is returned.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tellerLogAsync(ByVal tlr As Integer, ByVal idx As Long, ByVal dat As String, ByVal mid As Integer, ByVal man As String, ByVal a As String, ByVal log As String)
            ' Forwards the seven values and Nothing as userState.
            Me.tellerLogAsync(tlr, idx, dat, mid, man, a, log, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tellerLogAsync(ByVal tlr As Integer, ByVal idx As Long, ByVal dat As String, ByVal mid As Integer, ByVal man As String, ByVal a As String, ByVal log As String, ByVal userState As Object)
            ' Lazily created delegate shared by every tellerLogAsync call on this instance.
            If (Me.tellerLogOperationCompleted Is Nothing) Then
                Me.tellerLogOperationCompleted = AddressOf Me.OntellerLogOperationCompleted
            End If
            ' Same seven-value array as the synchronous call.
            Me.InvokeAsync("tellerLog", New Object() {tlr, idx, dat, mid, man, a, log}, Me.tellerLogOperationCompleted, userState)
        End Sub
        
        Private Sub OntellerLogOperationCompleted(ByVal arg As Object)
            If (Not (Me.tellerLogCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No return value, so only Error, Cancelled and UserState reach handlers.
                RaiseEvent tellerLogCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/tellerLock", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerLock(ByVal lid As String, ByVal idx As String, ByVal tlr As String, ByVal dat As String, ByVal nam As String, ByVal mid As Integer, ByVal man As String, ByVal org As String, ByVal grp As String) As String
            ' Nine values in signature order. Every identifier is a String except mid, which is an
            ' Integer, unlike tellerLog where tlr and idx are numbers. The service's reply comes
            ' back as a String for the caller to interpret.
            Dim results() As Object = Me.Invoke("tellerLock", New Object() {lid, idx, tlr, dat, nam, mid, man, org, grp})
            ' A nil reply gives Nothing, so callers must not assume a non-empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BegintellerLock(ByVal lid As String, ByVal idx As String, ByVal tlr As String, ByVal dat As String, ByVal nam As String, ByVal mid As Integer, ByVal man As String, ByVal org As String, ByVal grp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the same nine values in the same order.
            Return Me.BeginInvoke("tellerLock", New Object() {lid, idx, tlr, dat, nam, mid, man, org, grp}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndtellerLock(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Cast of the string reply, reached only after EndInvoke has rethrown any failure.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub tellerLockAsync(ByVal lid As String, ByVal idx As String, ByVal tlr As String, ByVal dat As String, ByVal nam As String, ByVal mid As Integer, ByVal man As String, ByVal org As String, ByVal grp As String)
            Me.tellerLockAsync(lid, idx, tlr, dat, nam, mid, man, org, grp, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tellerLockAsync(ByVal lid As String, ByVal idx As String, ByVal tlr As String, ByVal dat As String, ByVal nam As String, ByVal mid As Integer, ByVal man As String, ByVal org As String, ByVal grp As String, ByVal userState As Object)
            ' Same one-time lazy setup as the other ten operations.
            If (Me.tellerLockOperationCompleted Is Nothing) Then
                Me.tellerLockOperationCompleted = AddressOf Me.OntellerLockOperationCompleted
            End If
            ' The nine positional values and userState go to the base class, which calls back
            ' through tellerLockOperationCompleted.
            Me.InvokeAsync("tellerLock", New Object() {lid, idx, tlr, dat, nam, mid, man, org, grp}, Me.tellerLockOperationCompleted, userState)
        End Sub
        
        Private Sub OntellerLockOperationCompleted(ByVal arg As Object)
            If (Not (Me.tellerLockCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the string reply in Results. Handlers should check Error and Cancelled
                ' before reading it.
                RaiseEvent tellerLockCompleted(Me, New tellerLockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
