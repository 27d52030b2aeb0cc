' Client-side calls to a SOAP web service, built on the SoapHttpClientProtocol base class, with
' operations offered in up to three forms. The blocking form sends the request through Invoke and
' casts the first returned value. The Begin/End pair wraps BeginInvoke and EndInvoke for the
' IAsyncResult pattern. The Async overloads start InvokeAsync and report back through a private
' completion handler that raises a typed Completed event. The Async path keeps one callback
' delegate field per operation, created on first use and then reused, and every operation name
' passed as a string must match a method name on this class.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSOLVARA
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub notifyScratchedRunnerAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal runner As Integer, ByVal userState As Object)
            ' The callback delegate is created only on the first asynchronous call and then kept
            ' in the field, so later calls reuse one delegate instead of allocating a new one each
            ' time.
            If (Me.notifyScratchedRunnerOperationCompleted Is Nothing) Then
                Me.notifyScratchedRunnerOperationCompleted = AddressOf Me.OnnotifyScratchedRunnerOperationCompleted
            End If
            ' InvokeAsync returns at once and the SOAP exchange continues in the background. The
            ' values go into the array in the operation's parameter order, because the base class
            ' maps them to request elements by position, not by name. Since race and runner are
            ' both Integer, swapping them would compile and run but send each number in the
            ' other's element. userState is handed back untouched in the completion arguments and
            ' can also be given to CancelAsync to stop this call.
            Me.InvokeAsync("notifyScratchedRunner", New Object() {ToteID, programName, race, runner}, Me.notifyScratchedRunnerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the background call finishes. InvokeAsync posts it through the synchronization
        ''' context captured when the call started, so in a UI application the event below fires on
        ''' the thread that began the call.
        ''' </summary>
        Private Sub OnnotifyScratchedRunnerOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing while no handler is attached. Testing it first
            ' skips the cast and the allocation of event arguments for calls nobody listens to;
            ' RaiseEvent alone would already do nothing in that case.
            If (Not (Me.notifyScratchedRunnerCompletedEvent) Is Nothing) Then
                ' InvokeAsync delivers its outcome as an InvokeCompletedEventArgs, which carries
                ' the results array, any exception, the cancelled flag and the caller's userState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four parts are copied into the operation's own argument type, so handlers
                ' can check Error and Cancelled before they use a returned value, which a failed
                ' or cancelled call does not have.
                RaiseEvent notifyScratchedRunnerCompleted(Me, New notifyScratchedRunnerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/notifyStartBetting", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyStartBetting(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal time As String) As String
            ' Invoke blocks until the response arrives. It finds the method named by the string on
            ' this class and reads its SoapDocumentMethodAttribute for the SOAP action and
            ' namespaces, so the string must stay equal to this method's name. A SOAP fault from
            ' the service is thrown as an exception here rather than returned as a string.
            Dim results() As Object = Me.Invoke("notifyStartBetting", New Object() {ToteID, programName, race, time})
            ' With a wrapped, literal response the single return value is the first element of the
            ' results array. CType gives Nothing if the reply carried no value and throws
            ' InvalidCastException if it came back as some type other than String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginnotifyStartBetting(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal time As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking and returns the IAsyncResult that callback
            ' also receives. Each call must later be matched by one EndnotifyStartBetting with
            ' this IAsyncResult to collect the answer.
            Return Me.BeginInvoke("notifyStartBetting", New Object() {ToteID, programName, race, time}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndnotifyStartBetting(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the request has not finished yet, and it rethrows any transport
            ' error or SOAP fault from the background work, so failures surface here and not
            ' inside the callback.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub notifyStartBettingAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal time As String)
            ' With Nothing as userState, the completion event carries no caller data that could
            ' tell overlapping calls apart.
            Me.notifyStartBettingAsync(ToteID, programName, race, time, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub notifyStartBettingAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal time As String, ByVal userState As Object)
            ' This delegate field serves notifyStartBetting alone, so its completions are routed
            ' only to notifyStartBettingCompleted and not to another operation's event.
            If (Me.notifyStartBettingOperationCompleted Is Nothing) Then
                Me.notifyStartBettingOperationCompleted = AddressOf Me.OnnotifyStartBettingOperationCompleted
            End If
            ' time is sent as the string it is given; no parsing or formatting happens on this
            ' side.
            Me.InvokeAsync("notifyStartBetting", New Object() {ToteID, programName, race, time}, Me.notifyStartBettingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Follows the same cast-and-forward steps as the other completion handlers, raising
        ''' notifyStartBettingCompleted only when a handler is subscribed.
        ''' </summary>
        Private Sub OnnotifyStartBettingOperationCompleted(ByVal arg As Object)
            If (Not (Me.notifyStartBettingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent notifyStartBettingCompleted(Me, New notifyStartBettingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/notifyStopBetting", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyStopBetting(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal time As String) As String
            ' Same blocking shape as notifyStartBetting. The operation name alone selects both the
            ' method metadata and the SOAP action that goes out in the request.
            Dim results() As Object = Me.Invoke("notifyStopBetting", New Object() {ToteID, programName, race, time})
            ' A stop request yields only the string the service returns. Success or failure of the
            ' stop itself has to be read from that text or from a thrown exception.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginnotifyStopBetting(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal time As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array repeats the parameter order of notifyStopBetting; BeginInvoke
            ' relies on that order just as Invoke does.
            Return Me.BeginInvoke("notifyStopBetting", New Object() {ToteID, programName, race, time}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndnotifyStopBetting(ByVal asyncResult As System.IAsyncResult) As String
            ' Calling this on a UI thread before the request completes blocks that thread until
            ' the response arrives or the call fails.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub notifyStopBettingAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal time As String)
            ' Delegates to the overload below with no userState.
            Me.notifyStopBettingAsync(ToteID, programName, race, time, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub notifyStopBettingAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal time As String, ByVal userState As Object)
            If (Me.notifyStopBettingOperationCompleted Is Nothing) Then
                Me.notifyStopBettingOperationCompleted = AddressOf Me.OnnotifyStopBettingOperationCompleted
            End If
            ' The completion of this call is delivered later through
            ' OnnotifyStopBettingOperationCompleted via the delegate stored above.
            Me.InvokeAsync("notifyStopBetting", New Object() {ToteID, programName, race, time}, Me.notifyStopBettingOperationCompleted, userState)
        End Sub
        
        Private Sub OnnotifyStopBettingOperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when notifyStopBettingCompleted has no subscribers.
            If (Not (Me.notifyStopBettingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent notifyStopBettingCompleted(Me, New notifyStopBettingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/updateRaceTimes", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function updateRaceTimes(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal MTP As Integer, ByVal postTime As String) As String
            ' race and MTP go over as integers and postTime as a string, in that order. With the
            ' wrapped style the request elements take the parameter names, so renaming a parameter
            ' here changes the element name the service receives.
            Dim results() As Object = Me.Invoke("updateRaceTimes", New Object() {ToteID, programName, race, MTP, postTime})
            ' The reply is read back as one string, exactly as for the other notify operations.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginupdateRaceTimes(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal MTP As Integer, ByVal postTime As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The five values must stay in the same order as in updateRaceTimes, since the base
            ' class pairs them with that method's parameters by position.
            Return Me.BeginInvoke("updateRaceTimes", New Object() {ToteID, programName, race, MTP, postTime}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndupdateRaceTimes(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any error from the background request, so callers wrap this call, not
            ' BeginupdateRaceTimes, to handle failures.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub updateRaceTimesAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal MTP As Integer, ByVal postTime As String)
            ' A convenience overload that passes Nothing as userState.
            Me.updateRaceTimesAsync(ToteID, programName, race, MTP, postTime, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updateRaceTimesAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal MTP As Integer, ByVal postTime As String, ByVal userState As Object)
            ' Creates the completion delegate once per instance, on the first call of either
            ' updateRaceTimesAsync overload.
            If (Me.updateRaceTimesOperationCompleted Is Nothing) Then
                Me.updateRaceTimesOperationCompleted = AddressOf Me.OnupdateRaceTimesOperationCompleted
            End If
            ' Returns immediately; the outcome arrives only through updateRaceTimesCompleted, so a
            ' caller who never subscribes never sees the result or any error.
            Me.InvokeAsync("updateRaceTimes", New Object() {ToteID, programName, race, MTP, postTime}, Me.updateRaceTimesOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateRaceTimesOperationCompleted(ByVal arg As Object)
            ' Without subscribers the completion is dropped here with no allocation.
            If (Not (Me.updateRaceTimesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array, error, cancel flag and userState are forwarded unchanged into
                ' updateRaceTimesCompletedEventArgs.
                RaiseEvent updateRaceTimesCompleted(Me, New updateRaceTimesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/notifyRunnerStatus", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyRunnerStatus(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal runner As Integer, ByVal status As String) As String
            ' status travels as free text. Nothing on this side checks it against a set of allowed
            ' values, so the service decides what it accepts.
            Dim results() As Object = Me.Invoke("notifyRunnerStatus", New Object() {ToteID, programName, race, runner, status})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginnotifyRunnerStatus(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal runner As Integer, ByVal status As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same positional packing as notifyRunnerStatus; runner and race are both Integer, so
            ' their order in this array must be kept by hand.
            Return Me.BeginInvoke("notifyRunnerStatus", New Object() {ToteID, programName, race, runner, status}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndnotifyRunnerStatus(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for and returns the string reply of a request begun by
            ' BeginnotifyRunnerStatus.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub notifyRunnerStatusAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal runner As Integer, ByVal status As String)
            Me.notifyRunnerStatusAsync(ToteID, programName, race, runner, status, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub notifyRunnerStatusAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal runner As Integer, ByVal status As String, ByVal userState As Object)
            ' Lazy creation of the shared completion delegate for this operation.
            If (Me.notifyRunnerStatusOperationCompleted Is Nothing) Then
                Me.notifyRunnerStatusOperationCompleted = AddressOf Me.OnnotifyRunnerStatusOperationCompleted
            End If
            ' Sends the five values in the background; userState comes back in the completion
            ' arguments.
            Me.InvokeAsync("notifyRunnerStatus", New Object() {ToteID, programName, race, runner, status}, Me.notifyRunnerStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnnotifyRunnerStatusOperationCompleted(ByVal arg As Object)
            ' Raises notifyRunnerStatusCompleted only when a handler is attached.
            If (Not (Me.notifyRunnerStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent notifyRunnerStatusCompleted(Me, New notifyRunnerStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/notifyWillPays", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyWillPays(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal betType As String) As String
            ' betType is passed through as a plain string, and the reply is the single string the
            ' service returns.
            Dim results() As Object = Me.Invoke("notifyWillPays", New Object() {ToteID, programName, race, betType})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginnotifyWillPays(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal betType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts notifyWillPays without blocking; EndnotifyWillPays must be called with the
            ' returned IAsyncResult.
            Return Me.BeginInvoke("notifyWillPays", New Object() {ToteID, programName, race, betType}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndnotifyWillPays(ByVal asyncResult As System.IAsyncResult) As String
            ' Exceptions from the background request reach the caller at this point.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub notifyWillPaysAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal betType As String)
            Me.notifyWillPaysAsync(ToteID, programName, race, betType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub notifyWillPaysAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal betType As String, ByVal userState As Object)
            ' Reuses one delegate across all notifyWillPaysAsync calls on this instance.
            If (Me.notifyWillPaysOperationCompleted Is Nothing) Then
                Me.notifyWillPaysOperationCompleted = AddressOf Me.OnnotifyWillPaysOperationCompleted
            End If
            ' Returns at once; the reply string reaches callers through notifyWillPaysCompleted.
            Me.InvokeAsync("notifyWillPays", New Object() {ToteID, programName, race, betType}, Me.notifyWillPaysOperationCompleted, userState)
        End Sub
        
        Private Sub OnnotifyWillPaysOperationCompleted(ByVal arg As Object)
            ' Builds event arguments only when notifyWillPaysCompleted has subscribers.
            If (Not (Me.notifyWillPaysCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent notifyWillPaysCompleted(Me, New notifyWillPaysCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/transferLogWrite", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function transferLogWrite(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal dat As String, ByVal src As Long, ByVal deb As Double, ByVal svn As String, ByVal pbs As Double, ByVal dst As Long, ByVal crd As Double, ByVal dvn As String, ByVal pbd As Double, ByVal res As String) As String
            ' The thirteen values are packed in exactly the declared order, mixing String, Long
            ' and Double. Each keeps its own XML type on the wire, so changing a parameter's type
            ' or position changes what the service receives. For example, swapping deb and crd,
            ' both Double, would compile and send each amount in the other's element.
            Dim results() As Object = Me.Invoke("transferLogWrite", New Object() {cmy, org, grp, dat, src, deb, svn, pbs, dst, crd, dvn, pbd, res})
            ' The reply is read as one string, like the other operations.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BegintransferLogWrite(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal dat As String, ByVal src As Long, ByVal deb As Double, ByVal svn As String, ByVal pbs As Double, ByVal dst As Long, ByVal crd As Double, ByVal dvn As String, ByVal pbd As Double, ByVal res As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same thirteen values in the same order as transferLogWrite, with callback and
            ' asyncState appended for the asynchronous pattern.
            Return Me.BeginInvoke("transferLogWrite", New Object() {cmy, org, grp, dat, src, deb, svn, pbs, dst, crd, dvn, pbd, res}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndtransferLogWrite(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for the reply and rethrows any failure of the background request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub transferLogWriteAsync(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal dat As String, ByVal src As Long, ByVal deb As Double, ByVal svn As String, ByVal pbs As Double, ByVal dst As Long, ByVal crd As Double, ByVal dvn As String, ByVal pbd As Double, ByVal res As String)
            ' Forwards all thirteen values unchanged and adds Nothing as userState.
            Me.transferLogWriteAsync(cmy, org, grp, dat, src, deb, svn, pbs, dst, crd, dvn, pbd, res, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub transferLogWriteAsync(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal dat As String, ByVal src As Long, ByVal deb As Double, ByVal svn As String, ByVal pbs As Double, ByVal dst As Long, ByVal crd As Double, ByVal dvn As String, ByVal pbd As Double, ByVal res As String, ByVal userState As Object)
            ' The delegate is shared by every transferLogWriteAsync call on this instance.
            If (Me.transferLogWriteOperationCompleted Is Nothing) Then
                Me.transferLogWriteOperationCompleted = AddressOf Me.OntransferLogWriteOperationCompleted
            End If
            ' Uses the same positional packing as the blocking call; the completion reaches
            ' callers through transferLogWriteCompleted.
            Me.InvokeAsync("transferLogWrite", New Object() {cmy, org, grp, dat, src, deb, svn, pbs, dst, crd, dvn, pbd, res}, Me.transferLogWriteOperationCompleted, userState)
        End Sub
        
        Private Sub OntransferLogWriteOperationCompleted(ByVal arg As Object)
            ' The cast and the event arguments are skipped when nobody handles
            ' transferLogWriteCompleted.
            If (Not (Me.transferLogWriteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent transferLogWriteCompleted(Me, New transferLogWriteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/setJob", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function setJob(ByVal lid As Long, ByVal a As String) As String
            ' Sends lid as a Long and a as a String, in that order, and returns whatever string
            ' the service replies with.
            Dim results() As Object = Me.Invoke("setJob", New Object() {lid, a})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginsetJob(ByVal lid As Long, ByVal a As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins setJob in the background with the same two-element argument array.
            Return Me.BeginInvoke("setJob", New Object() {lid, a}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndsetJob(ByVal asyncResult As System.IAsyncResult) As String
            ' Collects the reply of a request begun by BeginsetJob, rethrowing any error it hit.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub setJobAsync(ByVal lid As Long, ByVal a As String)
            Me.setJobAsync(lid, a, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub setJobAsync(ByVal lid As Long, ByVal a As String, ByVal userState As Object)
            ' The completion delegate is created once and reused for later setJobAsync calls.
            If (Me.setJobOperationCompleted Is Nothing) Then
                Me.setJobOperationCompleted = AddressOf Me.OnsetJobOperationCompleted
            End If
            ' The outcome arrives later through setJobCompleted, on the context that started the
            ' call.
            Me.InvokeAsync("setJob", New Object() {lid, a}, Me.setJobOperationCompleted, userState)
        End Sub
        
        Private Sub OnsetJobOperationCompleted(ByVal arg As Object)
            ' Raises setJobCompleted only when a handler is subscribed.
            If (Not (Me.setJobCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent setJobCompleted(Me, New setJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/getTime", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getTime() As String
            ' Object(-1) declares an upper bound of -1, which in Visual Basic gives an array with
            ' no elements, matching an operation that takes no parameters.
            Dim results() As Object = Me.Invoke("getTime", New Object(-1) {})
            ' The time comes back as a string, not a DateTime, so any parsing is left to the
            ' caller.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BegingetTime(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Passes the same empty argument array to BeginInvoke.
            Return Me.BeginInvoke("getTime", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetTime(ByVal asyncResult As System.IAsyncResult) As String
            ' Returns the time string once the background request has finished, or rethrows its
            ' error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getTimeAsync()
            ' Starts the call with no userState to identify it in the completion event.
            Me.getTimeAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getTimeAsync(ByVal userState As Object)
            ' Lazy, one-time creation of the completion delegate for getTime.
            If (Me.getTimeOperationCompleted Is Nothing) Then
                Me.getTimeOperationCompleted = AddressOf Me.OngetTimeOperationCompleted
            End If
            ' An empty argument array again stands for the parameterless operation.
            Me.InvokeAsync("getTime", New Object(-1) {}, Me.getTimeOperationCompleted, userState)
        End Sub
        
        Private Sub OngetTimeOperationCompleted(ByVal arg As Object)
            ' Skips building getTimeCompletedEventArgs when getTimeCompleted has no handlers.
            If (Not (Me.getTimeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getTimeCompleted(Me, New getTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/ATRstreamURL", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ATRstreamURL(ByVal LargePlayer As Boolean) As String
            ' LargePlayer is sent as an XML boolean; the returned string is handed back as is.
            Dim results() As Object = Me.Invoke("ATRstreamURL", New Object() {LargePlayer})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginATRstreamURL(ByVal LargePlayer As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Wraps the single Boolean argument in an array for BeginInvoke.
            Return Me.BeginInvoke("ATRstreamURL", New Object() {LargePlayer}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndATRstreamURL(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any error from the background request and otherwise returns its string
            ' reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ATRstreamURLAsync(ByVal LargePlayer As Boolean)
            Me.ATRstreamURLAsync(LargePlayer, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ATRstreamURLAsync(ByVal LargePlayer As Boolean, ByVal userState As Object)
            ' One delegate is kept for all ATRstreamURLAsync calls on this instance.
            If (Me.ATRstreamURLOperationCompleted Is Nothing) Then
                Me.ATRstreamURLOperationCompleted = AddressOf Me.OnATRstreamURLOperationCompleted
            End If
            ' The reply reaches callers only through ATRstreamURLCompleted.
            Me.InvokeAsync("ATRstreamURL", New Object() {LargePlayer}, Me.ATRstreamURLOperationCompleted, userState)
        End Sub
        
        Private Sub OnATRstreamURLOperationCompleted(ByVal arg As Object)
            ' No event arguments are built when ATRstreamURLCompleted has no subscribers.
            If (Not (Me.ATRstreamURLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ATRstreamURLCompleted(Me, New ATRstreamURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/putJackpot", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function putJackpot(ByVal ds As System.Data.DataSet) As String
            ' A DataSet serializes itself through IXmlSerializable, writing its schema and rows
            ' into the request, so a large set makes a large request.
            Dim results() As Object = Me.Invoke("putJackpot", New Object() {ds})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginputJackpot(ByVal ds As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same DataSet in the background; the caller should not change ds before the
            ' request has been serialized.
            Return Me.BeginInvoke("putJackpot", New Object() {ds}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndputJackpot(ByVal asyncResult As System.IAsyncResult) As String
            ' Collects the string reply of putJackpot, rethrowing any failure from the background
            ' call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub putJackpotAsync(ByVal ds As System.Data.DataSet)
            Me.putJackpotAsync(ds, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub putJackpotAsync(ByVal ds As System.Data.DataSet, ByVal userState As Object)
            ' Created on the first putJackpotAsync call and reused afterwards.
            If (Me.putJackpotOperationCompleted Is Nothing) Then
                Me.putJackpotOperationCompleted = AddressOf Me.OnputJackpotOperationCompleted
            End If
            ' Returns immediately; the reply arrives later through putJackpotCompleted.
            Me.InvokeAsync("putJackpot", New Object() {ds}, Me.putJackpotOperationCompleted, userState)
        End Sub
        
        Private Sub OnputJackpotOperationCompleted(ByVal arg As Object)
            ' Raises putJackpotCompleted only when a handler is attached.
            If (Not (Me.putJackpotCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent putJackpotCompleted(Me, New putJackpotCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/getJackpot", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getJackpot() As System.Data.DataSet
            ' The reply holds a serialized DataSet, which the base class rebuilds from the schema
            ' and data it contains.
            Dim results() As Object = Me.Invoke("getJackpot", New Object(-1) {})
            ' CType gives Nothing when no set came back and throws InvalidCastException if the
            ' first result is not a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BegingetJackpot(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins getJackpot in the background with an empty argument array.
            Return Me.BeginInvoke("getJackpot", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetJackpot(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the reply and returns the rebuilt DataSet, or rethrows the request's
            ' error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getJackpotAsync()
            ' Starts the call with Nothing as userState.
            Me.getJackpotAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getJackpotAsync(ByVal userState As Object)
            ' The completion delegate is created once and kept for later getJackpotAsync calls.
            If (Me.getJackpotOperationCompleted Is Nothing) Then
                Me.getJackpotOperationCompleted = AddressOf Me.OngetJackpotOperationCompleted
            End If
            ' Starts getJackpot in the background; its DataSet reaches subscribers only through
            ' the completion delegate stored above.
            Me.InvokeAsync("getJackpot", New Object(-1) {}, Me.getJackpotOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
