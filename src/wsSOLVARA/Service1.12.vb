' Acts as a client proxy for a SOAP web service, offering its remote operations in up to three
' calling styles: a blocking method built on Invoke, a Begin/End pair built on BeginInvoke and
' EndInvoke, and an ...Async overload whose outcome arrives through a ...Completed event. In every
' style the arguments are packed into an Object array in parameter order, and the reply is read
' from element 0 of the returned array. That element is cast to String, except for callBetStatus,
' which casts it to Integer. The only shared state is a set of SendOrPostCallback fields, each
' created on the first call of its ...Async method and then reused. A Begin call must be finished
' by passing its IAsyncResult to the matching End call, while the event style needs a handler
' attached before the call completes or the result is dropped.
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
        ''' Cached completion delegate for the event-based SetLoginPassword call. It stays Nothing
        ''' until the first SetLoginPasswordAsync call binds it to
        ''' OnSetLoginPasswordOperationCompleted, so later calls reuse one delegate instead of
        ''' allocating a new one each time.
        ''' </summary>
        Private SetLoginPasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Each of the following callback fields follows the same lazy rule, is assigned only by
        ''' its own ...Async overload, and is paired with its own On...OperationCompleted handler;
        ''' pairing a field with the wrong handler would raise the wrong Completed event for a
        ''' reply.
        ''' </summary>
        Private initializeGameServerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private notifyProgramOpenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private notifyScanInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private notifyCycleDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private notifyRaceOfficialOperationCompleted As System.Threading.SendOrPostCallback
        
        Private callRaceResultsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private callBetStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ticketPayedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private lstBetStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private notifyRunnerChangeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Starts the call without blocking and returns an IAsyncResult at once. The optional
        ''' callback is invoked by the base class when the reply arrives, and it must call
        ''' EndSetLoginPassword with that same IAsyncResult to obtain the value or the error.
        ''' </summary>
        Public Function BeginSetLoginPassword(ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal pwd As String, ByVal lev As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name must match the name the base class uses to look up the
            ' operation's SOAP metadata. Array positions map to the operation's parameters by
            ' position, so swapping usr and pwd here would send the password in the user element
            ' without any compile error.
            Return Me.BeginInvoke("SetLoginPassword", New Object() {org, grp, usr, pwd, lev}, callback, asyncState)
        End Function
        
        Public Function EndSetLoginPassword(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the reply has not arrived yet and rethrows any fault or transport
            ' error raised during the call, so the exception surfaces here rather than in
            ' BeginSetLoginPassword.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 of the results array holds the operation's return value; with Option
            ' Strict Off the CType is checked only at run time, and a Nothing element simply
            ' yields a Nothing string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so a handler cannot tell apart
        ''' several of these calls that are in flight at the same time.
        ''' </summary>
        Public Overloads Sub SetLoginPasswordAsync(ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal pwd As String, ByVal lev As String)
            Me.SetLoginPasswordAsync(org, grp, usr, pwd, lev, Nothing)
        End Sub
        
        Public Overloads Sub SetLoginPasswordAsync(ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal pwd As String, ByVal lev As String, ByVal userState As Object)
            ' Lazy creation happens on the calling thread without a lock; the delegate always
            ' targets the same instance method, so whichever assignment wins is equivalent.
            If (Me.SetLoginPasswordOperationCompleted Is Nothing) Then
                Me.SetLoginPasswordOperationCompleted = AddressOf Me.OnSetLoginPasswordOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context, so the completion
            ' callback, and therefore the Completed event, runs there; on a UI thread, that lets
            ' handlers update controls directly.
            Me.InvokeAsync("SetLoginPassword", New Object() {org, grp, usr, pwd, lev}, Me.SetLoginPasswordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's completion data for one SetLoginPassword call and converts it
        ''' into the typed event that subscribers see.
        ''' </summary>
        Private Sub OnSetLoginPasswordOperationCompleted(ByVal arg As Object)
            ' The hidden ...Event backing field that VB creates for the event is Nothing when no
            ' handler is attached; in that case the reply, including any error, is discarded and
            ' reported nowhere.
            If (Not (Me.SetLoginPasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set when the call failed, and Cancelled is set when it was cancelled
                ' through the base class's CancelAsync with this call's userState. UserState hands
                ' the caller's token back unchanged, and the raw Results array is passed through
                ' as it is.
                RaiseEvent SetLoginPasswordCompleted(Me, New SetLoginPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first argument becomes the SOAPAction header. Literal use with Wrapped style puts
        ''' one element named after the operation in the request namespace into the body, with one
        ''' child element per parameter named exactly like the parameter, here a single ToteID
        ''' child; renaming a parameter therefore changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/initializeGameServer", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function initializeGameServer(ByVal ToteID As String) As String
            ' Invoke blocks the calling thread until the reply arrives or the base class's Timeout
            ' expires; a server fault is thrown to the caller as an exception instead of being
            ' returned as a string.
            Dim results() As Object = Me.Invoke("initializeGameServer", New Object() {ToteID})
            Return CType(results(0),String)
        End Function
        
        Public Function BegininitializeGameServer(ByVal ToteID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("initializeGameServer", New Object() {ToteID}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same End contract as EndSetLoginPassword: it must receive the IAsyncResult returned by
        ''' BegininitializeGameServer, and it rethrows that call's errors.
        ''' </summary>
        Public Function EndinitializeGameServer(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub initializeGameServerAsync(ByVal ToteID As String)
            Me.initializeGameServerAsync(ToteID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The single ToteID argument travels in a one-element array, and userState is used only to
        ''' correlate this call with its later Completed event.
        ''' </summary>
        Public Overloads Sub initializeGameServerAsync(ByVal ToteID As String, ByVal userState As Object)
            If (Me.initializeGameServerOperationCompleted Is Nothing) Then
                Me.initializeGameServerOperationCompleted = AddressOf Me.OninitializeGameServerOperationCompleted
            End If
            ' Several calls can share the one cached callback field, because each reply carries
            ' its own userState in InvokeCompletedEventArgs rather than in the delegate.
            Me.InvokeAsync("initializeGameServer", New Object() {ToteID}, Me.initializeGameServerOperationCompleted, userState)
        End Sub
        
        Private Sub OninitializeGameServerOperationCompleted(ByVal arg As Object)
            ' With no subscriber attached, a failed initializeGameServerAsync call leaves no
            ' trace, because the Error is discarded together with the result.
            If (Not (Me.initializeGameServerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent initializeGameServerCompleted(Me, New initializeGameServerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two parameters, so the wrapped request carries ToteID and programName child elements in
        ''' declaration order under a notifyProgramOpen element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/notifyProgramOpen", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyProgramOpen(ByVal ToteID As String, ByVal programName As String) As String
            ' The array order ToteID, programName must match the parameter order. Both are String,
            ' so a swap would compile and send the values under each other's element names.
            Dim results() As Object = Me.Invoke("notifyProgramOpen", New Object() {ToteID, programName})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginnotifyProgramOpen(ByVal ToteID As String, ByVal programName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("notifyProgramOpen", New Object() {ToteID, programName}, callback, asyncState)
        End Function
        
        Public Function EndnotifyProgramOpen(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub notifyProgramOpenAsync(ByVal ToteID As String, ByVal programName As String)
            Me.notifyProgramOpenAsync(ToteID, programName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy-callback and userState routing as the other ...Async overloads,
        ''' with its own field so that its replies reach only notifyProgramOpenCompleted.
        ''' </summary>
        Public Overloads Sub notifyProgramOpenAsync(ByVal ToteID As String, ByVal programName As String, ByVal userState As Object)
            If (Me.notifyProgramOpenOperationCompleted Is Nothing) Then
                Me.notifyProgramOpenOperationCompleted = AddressOf Me.OnnotifyProgramOpenOperationCompleted
            End If
            Me.InvokeAsync("notifyProgramOpen", New Object() {ToteID, programName}, Me.notifyProgramOpenOperationCompleted, userState)
        End Sub
        
        Private Sub OnnotifyProgramOpenOperationCompleted(ByVal arg As Object)
            If (Not (Me.notifyProgramOpenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent notifyProgramOpenCompleted(Me, New notifyProgramOpenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Mixes String and Integer parameters; race is serialized as an integer element, so a call
        ''' with race 3 puts a race element with content 3 after the betType element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/notifyScanInfo", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyScanInfo(ByVal ToteID As String, ByVal programName As String, ByVal betType As String, ByVal race As Integer) As String
            ' Four positions: ToteID, programName, betType, race. Because only race is an Integer,
            ' a misplaced race argument would fail to compile in the typed signature but could
            ' still sit in the wrong slot in this Object array.
            Dim results() As Object = Me.Invoke("notifyScanInfo", New Object() {ToteID, programName, betType, race})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginnotifyScanInfo(ByVal ToteID As String, ByVal programName As String, ByVal betType As String, ByVal race As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("notifyScanInfo", New Object() {ToteID, programName, betType, race}, callback, asyncState)
        End Function
        
        Public Function EndnotifyScanInfo(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub notifyScanInfoAsync(ByVal ToteID As String, ByVal programName As String, ByVal betType As String, ByVal race As Integer)
            Me.notifyScanInfoAsync(ToteID, programName, betType, race, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passes the same four values in the same order as the blocking version, so the server
        ''' sees an identical request whichever style is used.
        ''' </summary>
        Public Overloads Sub notifyScanInfoAsync(ByVal ToteID As String, ByVal programName As String, ByVal betType As String, ByVal race As Integer, ByVal userState As Object)
            If (Me.notifyScanInfoOperationCompleted Is Nothing) Then
                Me.notifyScanInfoOperationCompleted = AddressOf Me.OnnotifyScanInfoOperationCompleted
            End If
            Me.InvokeAsync("notifyScanInfo", New Object() {ToteID, programName, betType, race}, Me.notifyScanInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnnotifyScanInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.notifyScanInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent notifyScanInfoCompleted(Me, New notifyScanInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' notifyCycleData and notifyRaceOfficial have the same ToteID, programName and race shape
        ''' and differ only in the operation name and SOAPAction, so calling the wrong one raises no
        ''' type error and reaches a different remote operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/notifyCycleData", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyCycleData(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer) As String
            ' Element order follows the signature: ToteID, then programName, then race as an
            ' integer.
            Dim results() As Object = Me.Invoke("notifyCycleData", New Object() {ToteID, programName, race})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginnotifyCycleData(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("notifyCycleData", New Object() {ToteID, programName, race}, callback, asyncState)
        End Function
        
        Public Function EndnotifyCycleData(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub notifyCycleDataAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer)
            Me.notifyCycleDataAsync(ToteID, programName, race, Nothing)
        End Sub
        
        ''' <summary>
        ''' The three arguments are repeated verbatim from the two-argument overload's forwarding
        ''' call, with userState added last.
        ''' </summary>
        Public Overloads Sub notifyCycleDataAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal userState As Object)
            If (Me.notifyCycleDataOperationCompleted Is Nothing) Then
                Me.notifyCycleDataOperationCompleted = AddressOf Me.OnnotifyCycleDataOperationCompleted
            End If
            Me.InvokeAsync("notifyCycleData", New Object() {ToteID, programName, race}, Me.notifyCycleDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnnotifyCycleDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.notifyCycleDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent notifyCycleDataCompleted(Me, New notifyCycleDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped literal layout as notifyCycleData: a notifyRaceOfficial element holding
        ''' ToteID, programName and race children.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/notifyRaceOfficial", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyRaceOfficial(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer) As String
            Dim results() As Object = Me.Invoke("notifyRaceOfficial", New Object() {ToteID, programName, race})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginnotifyRaceOfficial(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("notifyRaceOfficial", New Object() {ToteID, programName, race}, callback, asyncState)
        End Function
        
        Public Function EndnotifyRaceOfficial(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub notifyRaceOfficialAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer)
            Me.notifyRaceOfficialAsync(ToteID, programName, race, Nothing)
        End Sub
        
        ''' <summary>
        ''' A second notifyRaceOfficialAsync call started before the first finishes completes
        ''' through the same handler, and each completion is told apart only by the userState given
        ''' here.
        ''' </summary>
        Public Overloads Sub notifyRaceOfficialAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal userState As Object)
            If (Me.notifyRaceOfficialOperationCompleted Is Nothing) Then
                Me.notifyRaceOfficialOperationCompleted = AddressOf Me.OnnotifyRaceOfficialOperationCompleted
            End If
            Me.InvokeAsync("notifyRaceOfficial", New Object() {ToteID, programName, race}, Me.notifyRaceOfficialOperationCompleted, userState)
        End Sub
        
        Private Sub OnnotifyRaceOfficialOperationCompleted(ByVal arg As Object)
            If (Not (Me.notifyRaceOfficialCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent notifyRaceOfficialCompleted(Me, New notifyRaceOfficialCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Its parameters are named tid and dat rather than ToteID and programName, and those names
        ''' become the XML element names. dat is a String, so any format the caller supplies is sent
        ''' unchanged and nothing here converts or validates it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/callRaceResults", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function callRaceResults(ByVal tid As String, ByVal dat As String, ByVal race As Integer) As String
            ' Values go out as tid, dat, race in that order; for example tid "A", dat "X" and race
            ' 7 produce child elements A, X and 7 under callRaceResults.
            Dim results() As Object = Me.Invoke("callRaceResults", New Object() {tid, dat, race})
            Return CType(results(0),String)
        End Function
        
        Public Function BegincallRaceResults(ByVal tid As String, ByVal dat As String, ByVal race As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("callRaceResults", New Object() {tid, dat, race}, callback, asyncState)
        End Function
        
        Public Function EndcallRaceResults(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub callRaceResultsAsync(ByVal tid As String, ByVal dat As String, ByVal race As Integer)
            Me.callRaceResultsAsync(tid, dat, race, Nothing)
        End Sub
        
        Public Overloads Sub callRaceResultsAsync(ByVal tid As String, ByVal dat As String, ByVal race As Integer, ByVal userState As Object)
            If (Me.callRaceResultsOperationCompleted Is Nothing) Then
                Me.callRaceResultsOperationCompleted = AddressOf Me.OncallRaceResultsOperationCompleted
            End If
            Me.InvokeAsync("callRaceResults", New Object() {tid, dat, race}, Me.callRaceResultsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds callRaceResultsCompletedEventArgs from the same four completion values the other
        ''' handlers use, so errors and cancellation are reported in the same way.
        ''' </summary>
        Private Sub OncallRaceResultsOperationCompleted(ByVal arg As Object)
            If (Not (Me.callRaceResultsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent callRaceResultsCompleted(Me, New callRaceResultsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation shown whose reply is an Integer, so its Begin/End pair and its
        ''' completed event args carry an Integer rather than a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/callBetStatus", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function callBetStatus(ByVal tid As String, ByVal dat As String, ByVal race As Integer) As Integer
            Dim results() As Object = Me.Invoke("callBetStatus", New Object() {tid, dat, race})
            ' CType of Nothing to Integer yields 0 in VB, so if element 0 were Nothing the caller
            ' would receive 0 and could not tell it apart from a real 0.
            Return CType(results(0),Integer)
        End Function
        
        Public Function BegincallBetStatus(ByVal tid As String, ByVal dat As String, ByVal race As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("callBetStatus", New Object() {tid, dat, race}, callback, asyncState)
        End Function
        
        Public Function EndcallBetStatus(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Applies the same Integer cast as callBetStatus, so both the blocking and the
            ' Begin/End styles return identical values for the same reply.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub callBetStatusAsync(ByVal tid As String, ByVal dat As String, ByVal race As Integer)
            Me.callBetStatusAsync(tid, dat, race, Nothing)
        End Sub
        
        Public Overloads Sub callBetStatusAsync(ByVal tid As String, ByVal dat As String, ByVal race As Integer, ByVal userState As Object)
            If (Me.callBetStatusOperationCompleted Is Nothing) Then
                Me.callBetStatusOperationCompleted = AddressOf Me.OncallBetStatusOperationCompleted
            End If
            Me.InvokeAsync("callBetStatus", New Object() {tid, dat, race}, Me.callBetStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OncallBetStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.callBetStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed callBetStatusCompletedEventArgs receives the raw Results array; the
                ' Integer cast happens in that event args type rather than here.
                RaiseEvent callBetStatusCompleted(Me, New callBetStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a single String named ser and no ToteID, so the wrapped request holds one ser
        ''' child element under ticketPayed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/ticketPayed", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ticketPayed(ByVal ser As String) As String
            ' The one-element array must still be an Object array, because Invoke always takes the
            ' argument list in this form even for a single parameter.
            Dim results() As Object = Me.Invoke("ticketPayed", New Object() {ser})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginticketPayed(ByVal ser As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ticketPayed", New Object() {ser}, callback, asyncState)
        End Function
        
        Public Function EndticketPayed(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ticketPayedAsync(ByVal ser As String)
            Me.ticketPayedAsync(ser, Nothing)
        End Sub
        
        Public Overloads Sub ticketPayedAsync(ByVal ser As String, ByVal userState As Object)
            If (Me.ticketPayedOperationCompleted Is Nothing) Then
                Me.ticketPayedOperationCompleted = AddressOf Me.OnticketPayedOperationCompleted
            End If
            Me.InvokeAsync("ticketPayed", New Object() {ser}, Me.ticketPayedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Like the other handlers, this raises ticketPayedCompleted only when at least one handler
        ''' is attached at the moment the reply arrives.
        ''' </summary>
        Private Sub OnticketPayedOperationCompleted(ByVal arg As Object)
            If (Not (Me.ticketPayedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ticketPayedCompleted(Me, New ticketPayedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same single-ser request shape as ticketPayed but with its own SOAPAction and operation
        ''' name, so the server tells the two apart only by those names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/lstBetStatus", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function lstBetStatus(ByVal ser As String) As String
            ' Returns the String reply as it arrives; any further parsing of its content is left
            ' to the caller.
            Dim results() As Object = Me.Invoke("lstBetStatus", New Object() {ser})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginlstBetStatus(ByVal ser As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("lstBetStatus", New Object() {ser}, callback, asyncState)
        End Function
        
        Public Function EndlstBetStatus(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub lstBetStatusAsync(ByVal ser As String)
            Me.lstBetStatusAsync(ser, Nothing)
        End Sub
        
        ''' <summary>
        ''' The lstBetStatusOperationCompleted field is bound here on first use and then shared by
        ''' all later lstBetStatusAsync calls on this instance.
        ''' </summary>
        Public Overloads Sub lstBetStatusAsync(ByVal ser As String, ByVal userState As Object)
            If (Me.lstBetStatusOperationCompleted Is Nothing) Then
                Me.lstBetStatusOperationCompleted = AddressOf Me.OnlstBetStatusOperationCompleted
            End If
            Me.InvokeAsync("lstBetStatus", New Object() {ser}, Me.lstBetStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnlstBetStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.lstBetStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent lstBetStatusCompleted(Me, New lstBetStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same ToteID and programName request shape as notifyProgramOpen, distinguished only by
        ''' operation name and SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/notifyRunnerChange", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyRunnerChange(ByVal ToteID As String, ByVal programName As String) As String
            ' Arguments go out as ToteID, programName; both are String, so their order is enforced
            ' only by this array.
            Dim results() As Object = Me.Invoke("notifyRunnerChange", New Object() {ToteID, programName})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginnotifyRunnerChange(ByVal ToteID As String, ByVal programName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("notifyRunnerChange", New Object() {ToteID, programName}, callback, asyncState)
        End Function
        
        Public Function EndnotifyRunnerChange(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub notifyRunnerChangeAsync(ByVal ToteID As String, ByVal programName As String)
            Me.notifyRunnerChangeAsync(ToteID, programName, Nothing)
        End Sub
        
        Public Overloads Sub notifyRunnerChangeAsync(ByVal ToteID As String, ByVal programName As String, ByVal userState As Object)
            If (Me.notifyRunnerChangeOperationCompleted Is Nothing) Then
                Me.notifyRunnerChangeOperationCompleted = AddressOf Me.OnnotifyRunnerChangeOperationCompleted
            End If
            ' As in the other ...Async overloads, userState is passed straight through to
            ' InvokeAsync and comes back in notifyRunnerChangeCompletedEventArgs.
            Me.InvokeAsync("notifyRunnerChange", New Object() {ToteID, programName}, Me.notifyRunnerChangeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the synchronization context captured by notifyRunnerChangeAsync and does nothing
        ''' if no handler is attached.
        ''' </summary>
        Private Sub OnnotifyRunnerChangeOperationCompleted(ByVal arg As Object)
            If (Not (Me.notifyRunnerChangeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent notifyRunnerChangeCompleted(Me, New notifyRunnerChangeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds a fourth, Integer runner parameter after race. Both are Integer, so a call like
        ''' notifyScratchedRunner(id, prog, 5, 2) sends race 5 and runner 2, and swapping them would
        ''' still compile.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/notifyScratchedRunner", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyScratchedRunner(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal runner As Integer) As String
            ' Order ToteID, programName, race, runner must match the parameter order, since each
            ' array position maps to one child element.
            Dim results() As Object = Me.Invoke("notifyScratchedRunner", New Object() {ToteID, programName, race, runner})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginnotifyScratchedRunner(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal runner As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin variant with the same four-value array; the caller's callback and asyncState
            ' are handed to BeginInvoke unchanged.
            Return Me.BeginInvoke("notifyScratchedRunner", New Object() {ToteID, programName, race, runner}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a BeginnotifyScratchedRunner call, rethrowing its error if there was one, and
        ''' returns element 0 as a String.
        ''' </summary>
        Public Function EndnotifyScratchedRunner(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the five-argument overload with Nothing as userState, so the Completed
        ''' handler receives Nothing as its UserState.
        ''' </summary>
        Public Overloads Sub notifyScratchedRunnerAsync(ByVal ToteID As String, ByVal programName As String, ByVal race As Integer, ByVal runner As Integer)
            Me.notifyScratchedRunnerAsync(ToteID, programName, race, runner, Nothing)
        End Sub
        
    End Class
    
End Namespace
