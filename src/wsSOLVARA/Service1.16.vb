' Client proxy methods for a SOAP web service, where each remote operation can be called three
' ways: a blocking call through Invoke, a Begin/End pair through BeginInvoke and EndInvoke, and an
' event-based Async overload through InvokeAsync. All three ways send the same operation name and
' the same positional argument array, so the request has the same layout whichever way is used.
' The event way stores a completion delegate in a per-operation field on first use. When the
' request ends, a private handler unpacks the InvokeCompletedEventArgs and raises that operation's
' Completed event. Each reply's first result slot holds the operation's return value, which is
' cast to String or FeeReport.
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
        
        '''<remarks/>
        Public Overloads Sub SETInedaAsync(ByVal isw As Boolean, ByVal userState As Object)
            ' The completion delegate is created once per proxy instance and kept in this field,
            ' so later calls reuse the same callback object. InvokeAsync calls it when the request
            ' ends, whether it succeeded, failed or was cancelled.
            If (Me.SETInedaOperationCompleted Is Nothing) Then
                Me.SETInedaOperationCompleted = AddressOf Me.OnSETInedaOperationCompleted
            End If
            ' isw is boxed into a one-element argument array and sent as the single parameter.
            ' userState travels with the request and comes back unchanged in the completed event,
            ' so callers can tell overlapping calls apart. The operation name string selects the
            ' SOAP metadata the base class uses to serialize the array.
            Me.InvokeAsync("SETIneda", New Object() {isw}, Me.SETInedaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a SETIneda request started by SETInedaAsync finishes. arg carries the outcome
        ''' that the base class packed into an InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnSETInedaOperationCompleted(ByVal arg As Object)
            ' Checking the backing event field first avoids building event arguments when no
            ' handler is attached. As a result, a finished call with no subscriber is dropped
            ' without notice, and so is any error it carries.
            If (Not (Me.SETInedaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on as they are. When Error is
                ' set or the call was cancelled, Results may hold no usable value, so handlers
                ' should check those two first.
                RaiseEvent SETInedaCompleted(Me, New SETInedaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GETIneda", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GETIneda() As String
            ' New Object(-1) {} is a zero-length array, because GETIneda takes no parameters and
            ' the request body is only the empty wrapper element. Invoke blocks until the reply
            ' arrives and throws a SoapException when the server returns a fault, so the next line
            ' runs only on success.
            Dim results() As Object = Me.Invoke("GETIneda", New Object(-1) {})
            ' Index 0 of the results holds the return value. If the reply has a nil return
            ' element, this is Nothing, and CType passes Nothing through rather than producing an
            ' empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginGETIneda(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking and returns an IAsyncResult at once.
            ' callback fires when the reply is in, and asyncState is handed back through
            ' IAsyncResult.AsyncState.
            Return Me.BeginInvoke("GETIneda", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGETIneda(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the call started by BeginGETIneda is still running. Any failure
            ' from that call is thrown here, not from BeginGETIneda. The IAsyncResult must be the
            ' one that BeginGETIneda returned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GETInedaAsync()
            ' Passes a Nothing user state, so GETInedaCompleted handlers cannot use UserState to
            ' tell apart several calls made through this overload.
            Me.GETInedaAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GETInedaAsync(ByVal userState As Object)
            ' Same lazy setup as the other Async overloads: the delegate pointing at
            ' OnGETInedaOperationCompleted is stored on the first call and reused afterwards.
            If (Me.GETInedaOperationCompleted Is Nothing) Then
                Me.GETInedaOperationCompleted = AddressOf Me.OnGETInedaOperationCompleted
            End If
            ' Sends the same empty argument array as the blocking call. The string reply reaches
            ' the caller only through the GETInedaCompleted event, never as a return value.
            Me.InvokeAsync("GETIneda", New Object(-1) {}, Me.GETInedaOperationCompleted, userState)
        End Sub
        
        Private Sub OnGETInedaOperationCompleted(ByVal arg As Object)
            ' No handler means no event arguments are built. The reply and any error from that
            ' call are then discarded.
            If (Not (Me.GETInedaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments receive the raw Results array. Its element 0 is the
                ' same string that the blocking GETIneda would have returned.
                RaiseEvent GETInedaCompleted(Me, New GETInedaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetSewFeeReport", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSewFeeReport(ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String) As FeeReport
            ' The array order org, grp, lid, sdt, edt must match this method's parameter order,
            ' because values are paired with parameters by position. With the wrapped parameter
            ' style, each parameter name becomes an element name in the request, so renaming a
            ' parameter changes what the server receives.
            Dim results() As Object = Me.Invoke("GetSewFeeReport", New Object() {org, grp, lid, sdt, edt})
            ' The XML serializer has already turned the reply into a FeeReport before this line,
            ' so the cast only narrows the Object reference. A nil reply gives Nothing, and
            ' callers must handle that.
            Return CType(results(0),FeeReport)
        End Function
        
        '''<remarks/>
        Public Function BeginGetSewFeeReport(ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' lid is boxed as a Long and written as a 64-bit integer. sdt and edt go out as
            ' strings exactly as given, with no date parsing or range check in the client.
            Return Me.BeginInvoke("GetSewFeeReport", New Object() {org, grp, lid, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetSewFeeReport(ByVal asyncResult As System.IAsyncResult) As FeeReport
            ' Takes the deserialized FeeReport from slot 0 once the call started by
            ' BeginGetSewFeeReport is done. A fault or transport error from that request is thrown
            ' at this point.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),FeeReport)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSewFeeReportAsync(ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String)
            ' Convenience overload that supplies Nothing as the user state and keeps all five
            ' report arguments unchanged.
            Me.GetSewFeeReportAsync(org, grp, lid, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSewFeeReportAsync(ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' Stores the completion delegate on first use. Later report requests on this proxy
            ' share it, and the user state keeps their completions apart.
            If (Me.GetSewFeeReportOperationCompleted Is Nothing) Then
                Me.GetSewFeeReportOperationCompleted = AddressOf Me.OnGetSewFeeReportOperationCompleted
            End If
            ' Sends the same five values in the same order as the blocking call. The FeeReport
            ' arrives only through GetSewFeeReportCompleted.
            Me.InvokeAsync("GetSewFeeReport", New Object() {org, grp, lid, sdt, edt}, Me.GetSewFeeReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSewFeeReportOperationCompleted(ByVal arg As Object)
            ' The report is delivered only when a handler is attached to GetSewFeeReportCompleted.
            ' Otherwise the finished call is ignored.
            If (Not (Me.GetSewFeeReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The FeeReport sits in Results(0) when the call succeeded. Error carries the
                ' exception when it did not.
                RaiseEvent GetSewFeeReportCompleted(Me, New GetSewFeeReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetExtSymbol", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetExtSymbol(ByVal org As String, ByVal ext As String) As String
            ' org and ext are sent as two string elements. The String that comes back, or a thrown
            ' fault, is the only result the client sees.
            Dim results() As Object = Me.Invoke("SetExtSymbol", New Object() {org, ext})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSetExtSymbol(ByVal org As String, ByVal ext As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same two arguments as SetExtSymbol, sent without blocking. Collect the reply with
            ' EndSetExtSymbol using the returned IAsyncResult.
            Return Me.BeginInvoke("SetExtSymbol", New Object() {org, ext}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSetExtSymbol(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the first result to String. An error from the request is raised by EndInvoke
            ' on the line before, so this cast never runs after a failed call.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetExtSymbolAsync(ByVal org As String, ByVal ext As String)
            ' Passes a Nothing user state, so UserState cannot tell overlapping SetExtSymbol calls
            ' apart.
            Me.SetExtSymbolAsync(org, ext, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetExtSymbolAsync(ByVal org As String, ByVal ext As String, ByVal userState As Object)
            If (Me.SetExtSymbolOperationCompleted Is Nothing) Then
                Me.SetExtSymbolOperationCompleted = AddressOf Me.OnSetExtSymbolOperationCompleted
            End If
            ' The argument order org, ext must stay the same as in SetExtSymbol so that both calls
            ' produce the same request.
            Me.InvokeAsync("SetExtSymbol", New Object() {org, ext}, Me.SetExtSymbolOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetExtSymbolOperationCompleted(ByVal arg As Object)
            ' Without a SetExtSymbolCompleted subscriber, the outcome of the call, including any
            ' error, is not reported anywhere.
            If (Not (Me.SetExtSymbolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetExtSymbolCompleted(Me, New SetExtSymbolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetExcSymbol", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetExcSymbol(ByVal org As String, ByVal exc As String) As String
            ' Same shape as SetExtSymbol, with exc as the second string parameter. Its element
            ' name in the request comes from the parameter name exc.
            Dim results() As Object = Me.Invoke("SetExcSymbol", New Object() {org, exc})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSetExcSymbol(ByVal org As String, ByVal exc As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the SetExcSymbol request and returns right away. The reply and any error are
            ' read by passing the IAsyncResult to EndSetExcSymbol.
            Return Me.BeginInvoke("SetExcSymbol", New Object() {org, exc}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSetExcSymbol(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The first result is the server's string reply, cast without any further check.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetExcSymbolAsync(ByVal org As String, ByVal exc As String)
            Me.SetExcSymbolAsync(org, exc, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetExcSymbolAsync(ByVal org As String, ByVal exc As String, ByVal userState As Object)
            ' Delegate caching works as in the other operations: one
            ' OnSetExcSymbolOperationCompleted delegate per proxy instance.
            If (Me.SetExcSymbolOperationCompleted Is Nothing) Then
                Me.SetExcSymbolOperationCompleted = AddressOf Me.OnSetExcSymbolOperationCompleted
            End If
            ' Sends org and exc positionally. The reply comes back through the
            ' SetExcSymbolCompleted event.
            Me.InvokeAsync("SetExcSymbol", New Object() {org, exc}, Me.SetExcSymbolOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetExcSymbolOperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when nothing is listening.
            If (Not (Me.SetExcSymbolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetExcSymbolCompleted(Me, New SetExcSymbolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetLocalRate", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetLocalRate(ByVal org As String, ByVal exz As Double) As String
            ' exz is a Double. The XML serializer writes it in culture-independent schema form, so
            ' the caller's locale, for example a decimal comma, does not change what is sent. NaN
            ' and infinities go out in their schema spellings.
            Dim results() As Object = Me.Invoke("SetLocalRate", New Object() {org, exz})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSetLocalRate(ByVal org As String, ByVal exz As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same org and exz pair as SetLocalRate, started without blocking.
            Return Me.BeginInvoke("SetLocalRate", New Object() {org, exz}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSetLocalRate(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke returns the reply array once the call is done, or throws that call's
            ' error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetLocalRateAsync(ByVal org As String, ByVal exz As Double)
            ' Passes a Nothing user state to the full SetLocalRateAsync overload.
            Me.SetLocalRateAsync(org, exz, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetLocalRateAsync(ByVal org As String, ByVal exz As Double, ByVal userState As Object)
            If (Me.SetLocalRateOperationCompleted Is Nothing) Then
                Me.SetLocalRateOperationCompleted = AddressOf Me.OnSetLocalRateOperationCompleted
            End If
            ' Queues the request. The stored delegate reports its outcome through
            ' SetLocalRateCompleted.
            Me.InvokeAsync("SetLocalRate", New Object() {org, exz}, Me.SetLocalRateOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetLocalRateOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached.
            If (Not (Me.SetLocalRateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetLocalRateCompleted(Me, New SetLocalRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetBaseRate", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetBaseRate(ByVal org As String, ByVal exr As Double) As String
            ' exr is serialized like the other Double rates, as a single element named after the
            ' parameter. The String reply is returned unchanged.
            Dim results() As Object = Me.Invoke("SetBaseRate", New Object() {org, exr})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSetBaseRate(ByVal org As String, ByVal exr As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins SetBaseRate. Pair the IAsyncResult with EndSetBaseRate to get the reply.
            Return Me.BeginInvoke("SetBaseRate", New Object() {org, exr}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSetBaseRate(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 holds the string reply from the server.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetBaseRateAsync(ByVal org As String, ByVal exr As Double)
            Me.SetBaseRateAsync(org, exr, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetBaseRateAsync(ByVal org As String, ByVal exr As Double, ByVal userState As Object)
            If (Me.SetBaseRateOperationCompleted Is Nothing) Then
                ' The delegate is created only the first time SetBaseRateAsync runs on this
                ' instance.
                Me.SetBaseRateOperationCompleted = AddressOf Me.OnSetBaseRateOperationCompleted
            End If
            ' Same two positional arguments as the blocking SetBaseRate.
            Me.InvokeAsync("SetBaseRate", New Object() {org, exr}, Me.SetBaseRateOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetBaseRateOperationCompleted(ByVal arg As Object)
            ' A finished call with no handler is discarded, including its error.
            If (Not (Me.SetBaseRateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetBaseRateCompleted(Me, New SetBaseRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetPotsRate", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetPotsRate(ByVal org As String, ByVal exo As Double) As String
            ' The parameter is named exo, and it also appears as exo in SetUKPotsRate. Each
            ' operation still has its own wrapper element, so the shared name does not mix the two
            ' requests.
            Dim results() As Object = Me.Invoke("SetPotsRate", New Object() {org, exo})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSetPotsRate(ByVal org As String, ByVal exo As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts SetPotsRate without waiting for the reply.
            Return Me.BeginInvoke("SetPotsRate", New Object() {org, exo}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSetPotsRate(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the server's string once the request has finished, or throws the error that
            ' ended it.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetPotsRateAsync(ByVal org As String, ByVal exo As Double)
            Me.SetPotsRateAsync(org, exo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetPotsRateAsync(ByVal org As String, ByVal exo As Double, ByVal userState As Object)
            If (Me.SetPotsRateOperationCompleted Is Nothing) Then
                ' Lazily stores the completion delegate for the SetPotsRate event path.
                Me.SetPotsRateOperationCompleted = AddressOf Me.OnSetPotsRateOperationCompleted
            End If
            ' The org and exo values go out in the same order as in the blocking call.
            Me.InvokeAsync("SetPotsRate", New Object() {org, exo}, Me.SetPotsRateOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetPotsRateOperationCompleted(ByVal arg As Object)
            ' Raises SetPotsRateCompleted only when it has subscribers.
            If (Not (Me.SetPotsRateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetPotsRateCompleted(Me, New SetPotsRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetUKPotsRate", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetUKPotsRate(ByVal org As String, ByVal exo As Double) As String
            ' Takes org and exo like SetPotsRate but sends the operation name SetUKPotsRate, which
            ' selects a different SOAP action and wrapper element.
            Dim results() As Object = Me.Invoke("SetUKPotsRate", New Object() {org, exo})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSetUKPotsRate(ByVal org As String, ByVal exo As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins SetUKPotsRate. The result is read through EndSetUKPotsRate.
            Return Me.BeginInvoke("SetUKPotsRate", New Object() {org, exo}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSetUKPotsRate(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The string reply comes from results(0). No reply element gives Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetUKPotsRateAsync(ByVal org As String, ByVal exo As Double)
            Me.SetUKPotsRateAsync(org, exo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetUKPotsRateAsync(ByVal org As String, ByVal exo As Double, ByVal userState As Object)
            ' The delegate for SetUKPotsRate completions is created on first use and kept
            ' afterwards.
            If (Me.SetUKPotsRateOperationCompleted Is Nothing) Then
                Me.SetUKPotsRateOperationCompleted = AddressOf Me.OnSetUKPotsRateOperationCompleted
            End If
            ' Sends the request without blocking. SetUKPotsRateCompleted reports the outcome.
            Me.InvokeAsync("SetUKPotsRate", New Object() {org, exo}, Me.SetUKPotsRateOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetUKPotsRateOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetUKPotsRateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetUKPotsRateCompleted(Me, New SetUKPotsRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetIEPotsRate", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetIEPotsRate(ByVal org As String, ByVal exv As Double) As String
            ' exv is the single Double value for SetIEPotsRate. Its element name in the request
            ' comes from the parameter name.
            Dim results() As Object = Me.Invoke("SetIEPotsRate", New Object() {org, exv})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSetIEPotsRate(ByVal org As String, ByVal exv As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts SetIEPotsRate. The returned IAsyncResult must be passed to EndSetIEPotsRate.
            Return Me.BeginInvoke("SetIEPotsRate", New Object() {org, exv}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSetIEPotsRate(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the first result to the returned String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetIEPotsRateAsync(ByVal org As String, ByVal exv As Double)
            Me.SetIEPotsRateAsync(org, exv, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetIEPotsRateAsync(ByVal org As String, ByVal exv As Double, ByVal userState As Object)
            ' One cached delegate serves all SetIEPotsRateAsync calls on this proxy.
            If (Me.SetIEPotsRateOperationCompleted Is Nothing) Then
                Me.SetIEPotsRateOperationCompleted = AddressOf Me.OnSetIEPotsRateOperationCompleted
            End If
            Me.InvokeAsync("SetIEPotsRate", New Object() {org, exv}, Me.SetIEPotsRateOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetIEPotsRateOperationCompleted(ByVal arg As Object)
            ' Unhandled completions of SetIEPotsRate are dropped without notice.
            If (Not (Me.SetIEPotsRateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetIEPotsRateCompleted(Me, New SetIEPotsRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetSEPotsRate", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetSEPotsRate(ByVal org As String, ByVal exu As Double) As String
            ' exu is sent as a Double element next to org. The server's string reply is returned.
            Dim results() As Object = Me.Invoke("SetSEPotsRate", New Object() {org, exu})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSetSEPotsRate(ByVal org As String, ByVal exu As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts SetSEPotsRate without blocking. Finish it with EndSetSEPotsRate.
            Return Me.BeginInvoke("SetSEPotsRate", New Object() {org, exu}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSetSEPotsRate(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetSEPotsRateAsync(ByVal org As String, ByVal exu As Double)
            Me.SetSEPotsRateAsync(org, exu, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetSEPotsRateAsync(ByVal org As String, ByVal exu As Double, ByVal userState As Object)
            ' Creates the completion delegate for SetSEPotsRate once and then reuses it.
            If (Me.SetSEPotsRateOperationCompleted Is Nothing) Then
                Me.SetSEPotsRateOperationCompleted = AddressOf Me.OnSetSEPotsRateOperationCompleted
            End If
            Me.InvokeAsync("SetSEPotsRate", New Object() {org, exu}, Me.SetSEPotsRateOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetSEPotsRateOperationCompleted(ByVal arg As Object)
            ' The event arguments are built only if SetSEPotsRateCompleted has a handler.
            If (Not (Me.SetSEPotsRateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetSEPotsRateCompleted(Me, New SetSEPotsRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetOrgRate", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetOrgRate(ByVal org As String, ByVal exy As Double) As String
            ' exy is sent as the Double value for the org given. The string reply is whatever the
            ' server returns for SetOrgRate.
            Dim results() As Object = Me.Invoke("SetOrgRate", New Object() {org, exy})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSetOrgRate(ByVal org As String, ByVal exy As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins SetOrgRate. The result comes back through EndSetOrgRate.
            Return Me.BeginInvoke("SetOrgRate", New Object() {org, exy}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSetOrgRate(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetOrgRateAsync(ByVal org As String, ByVal exy As Double)
            Me.SetOrgRateAsync(org, exy, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetOrgRateAsync(ByVal org As String, ByVal exy As Double, ByVal userState As Object)
            ' Lazily stores the delegate that turns SetOrgRate completions into the
            ' SetOrgRateCompleted event.
            If (Me.SetOrgRateOperationCompleted Is Nothing) Then
                Me.SetOrgRateOperationCompleted = AddressOf Me.OnSetOrgRateOperationCompleted
            End If
            Me.InvokeAsync("SetOrgRate", New Object() {org, exy}, Me.SetOrgRateOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetOrgRateOperationCompleted(ByVal arg As Object)
            ' No subscriber means the reply and any error are not surfaced.
            If (Not (Me.SetOrgRateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetOrgRateCompleted(Me, New SetOrgRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetTaxRate", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetTaxRate(ByVal org As String, ByVal grp As String, ByVal exx As Double) As String
            ' The only rate setter shown with three arguments: org, grp and the Double exx, in
            ' that order. Adding or reordering parameters also changes the request layout.
            Dim results() As Object = Me.Invoke("SetTaxRate", New Object() {org, grp, exx})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSetTaxRate(ByVal org As String, ByVal grp As String, ByVal exx As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts SetTaxRate without blocking and returns its IAsyncResult. That handle must go
            ' to EndInvoke to obtain the String reply and any error the call produced.
            Return Me.BeginInvoke("SetTaxRate", New Object() {org, grp, exx}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
