' Exposes ten remote SOAP operations through a client proxy that inherits SoapHttpClientProtocol,
' and offers each one three ways: a blocking call, a Begin/End pair, and an event-driven Async
' call. Every variant packs its arguments into an object array in declaration order and passes it,
' with the operation name, to the base class. The base class builds a document-literal, wrapped
' SOAP request, posts it, and returns the response values, whose first element is cast to the
' declared return type. Each Async variant keeps one lazily created completion delegate per
' operation in a private field; the base class calls it back, and a private handler then raises
' the matching Completed event if a handler is attached. A Begin call must be paired with its own
' End call on the returned IAsyncResult to obtain the value or the failure.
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
        ''' Completion delegate for tellerTillSweepAsync. It stays Nothing until the first
        ''' asynchronous call on this instance, then it is reused for every later call, so all
        ''' in-flight tellerTillSweep operations report back through one handler.
        ''' </summary>
        Private tellerTillSweepOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily filled the same way as the field above, but only by tellerTillDropAsync.
        ''' </summary>
        Private tellerTillDropOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Created on the first tellerAddAsync call and kept for the life of the proxy instance.
        ''' </summary>
        Private tellerAddOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Created on the first tellerDeleteAsync call; until then it is Nothing.
        ''' </summary>
        Private tellerDeleteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled by tellerEndShiftAsync on first use and reused afterwards.
        ''' </summary>
        Private tellerEndShiftOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled by tellerExistsAsync on first use and reused afterwards.
        ''' </summary>
        Private tellerExistsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled by tellersAvailableAsync on first use and reused afterwards.
        ''' </summary>
        Private tellersAvailableOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled by tellerStartAsync on first use and reused afterwards.
        ''' </summary>
        Private tellerStartOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled by tellerSetupVenueAsync on first use and reused afterwards.
        ''' </summary>
        Private tellerSetupVenueOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled by tellerResetFloatAsync on first use and reused afterwards.
        ''' </summary>
        Private tellerResetFloatOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/tellerTillSweep", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerTillSweep(ByVal idx As Long, ByVal mid As Integer, ByVal man As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal stm As String, ByVal sam As Double, ByVal rsn As String) As String
            ' Invoke finds this method's SoapDocumentMethod attribute by name, so the string must
            ' match the method's own name. The nine values go into the wrapped request element in
            ' array order, from idx at index 0 to rsn at index 8. Each value becomes a child
            ' element named after its parameter, so renaming a parameter changes the XML the
            ' server receives. A SOAP fault returned by the server surfaces here as a thrown
            ' exception, not as a return value.
            Dim results() As Object = Me.Invoke("tellerTillSweep", New Object() {idx, mid, man, cmy, org, grp, stm, sam, rsn})
            ' The response carries one value, so results(0) is the string return. If the response
            ' element is absent or nil, CType yields Nothing for a String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BegintellerTillSweep(ByVal idx As Long, ByVal mid As Integer, ByVal man As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal stm As String, ByVal sam As Double, ByVal rsn As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same request without blocking and returns at once. The IAsyncResult must
            ' later be handed to EndtellerTillSweep. The callback, if given, runs when the call
            ' finishes, not necessarily on the calling thread, and asyncState reaches it
            ' unchanged.
            Return Me.BeginInvoke("tellerTillSweep", New Object() {idx, mid, man, cmy, org, grp, stm, sam, rsn}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndtellerTillSweep(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits until the request started by BegintellerTillSweep has finished. It
            ' then returns the response values, or throws the failure that the call ran into.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub tellerTillSweepAsync(ByVal idx As Long, ByVal mid As Integer, ByVal man As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal stm As String, ByVal sam As Double, ByVal rsn As String)
            ' Passes Nothing as userState, so every completion from this overload reaches
            ' tellerTillSweepCompleted with an empty UserState. A handler therefore cannot match
            ' such completions to the calls that started them.
            Me.tellerTillSweepAsync(idx, mid, man, cmy, org, grp, stm, sam, rsn, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tellerTillSweepAsync(ByVal idx As Long, ByVal mid As Integer, ByVal man As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal stm As String, ByVal sam As Double, ByVal rsn As String, ByVal userState As Object)
            ' Builds the delegate only on the first asynchronous call; later calls skip this and
            ' reuse the stored instance.
            If (Me.tellerTillSweepOperationCompleted Is Nothing) Then
                Me.tellerTillSweepOperationCompleted = AddressOf Me.OntellerTillSweepOperationCompleted
            End If
            ' InvokeAsync captures the current SynchronizationContext, so
            ' OntellerTillSweepOperationCompleted later runs on that context, for example a UI
            ' thread. The argument array must keep the same order as in tellerTillSweep, since
            ' both describe the same request.
            Me.InvokeAsync("tellerTillSweep", New Object() {idx, mid, man, cmy, org, grp, stm, sam, rsn}, Me.tellerTillSweepOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's completion notice for each tellerTillSweepAsync call, whether
        ''' it succeeded, failed or was cancelled, and turns it into the typed
        ''' tellerTillSweepCompleted event.
        ''' </summary>
        Private Sub OntellerTillSweepOperationCompleted(ByVal arg As Object)
            ' tellerTillSweepCompletedEvent is the delegate field that VB keeps behind the
            ' tellerTillSweepCompleted event. It is Nothing when no handler is attached, and then
            ' the result is dropped without building event args.
            If (Not (Me.tellerTillSweepCompletedEvent) Is Nothing) Then
                ' The base class posts an InvokeCompletedEventArgs as arg, so this cast recovers
                ' it from the untyped SendOrPostCallback parameter.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes on the whole Results array, the Error, the Cancelled flag and the
                ' caller's UserState unchanged. A failure is not thrown here; it travels in Error
                ' for the handler to check.
                RaiseEvent tellerTillSweepCompleted(Me, New tellerTillSweepCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/tellerTillDrop", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerTillDrop(ByVal idx As Long, ByVal mid As Integer, ByVal man As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal dtm As String, ByVal dam As Double, ByVal rsn As String) As String
            ' Sends nine values in the order idx, mid, man, cmy, org, grp, dtm, dam, rsn. Only the
            ' seventh and eighth names differ from tellerTillSweep, and because parameter names
            ' become element names, those two elements are named dtm and dam on the wire.
            Dim results() As Object = Me.Invoke("tellerTillDrop", New Object() {idx, mid, man, cmy, org, grp, dtm, dam, rsn})
            ' Like every String-returning operation here, whatever text the server returns is
            ' passed to the caller without being checked.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BegintellerTillDrop(ByVal idx As Long, ByVal mid As Integer, ByVal man As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal dtm As String, ByVal dam As Double, ByVal rsn As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array must list the same nine values in the same order as the blocking call,
            ' because the base class serializes both through the one tellerTillDrop method
            ' description.
            Return Me.BeginInvoke("tellerTillDrop", New Object() {idx, mid, man, cmy, org, grp, dtm, dam, rsn}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndtellerTillDrop(ByVal asyncResult As System.IAsyncResult) As String
            ' Throws here, not in BegintellerTillDrop, if the request failed while it was in
            ' flight.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub tellerTillDropAsync(ByVal idx As Long, ByVal mid As Integer, ByVal man As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal dtm As String, ByVal dam As Double, ByVal rsn As String)
            ' Forwards with a Nothing userState, like the other short Async overloads.
            Me.tellerTillDropAsync(idx, mid, man, cmy, org, grp, dtm, dam, rsn, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tellerTillDropAsync(ByVal idx As Long, ByVal mid As Integer, ByVal man As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal dtm As String, ByVal dam As Double, ByVal rsn As String, ByVal userState As Object)
            ' Same one-time delegate creation as the other operations, keyed to
            ' tellerTillDropOperationCompleted.
            If (Me.tellerTillDropOperationCompleted Is Nothing) Then
                Me.tellerTillDropOperationCompleted = AddressOf Me.OntellerTillDropOperationCompleted
            End If
            ' Returns before the request is sent. The outcome arrives only through
            ' tellerTillDropCompleted.
            Me.InvokeAsync("tellerTillDrop", New Object() {idx, mid, man, cmy, org, grp, dtm, dam, rsn}, Me.tellerTillDropOperationCompleted, userState)
        End Sub
        
        Private Sub OntellerTillDropOperationCompleted(ByVal arg As Object)
            ' Skips all work when nothing listens to tellerTillDropCompleted.
            If (Not (Me.tellerTillDropCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A cancelled or failed call still raises the event; handlers should check
                ' Cancelled and Error before reading any result.
                RaiseEvent tellerTillDropCompleted(Me, New tellerTillDropCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/tellerAdd", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerAdd(ByVal nam As String, ByVal pwd As String, ByVal atm As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal mid As Integer, ByVal man As String) As String
            ' Sends eight values with nam at index 0 and pwd at index 1. Unlike the till
            ' operations, mid and man come last, at indexes 6 and 7, so a call built by analogy
            ' with tellerTillSweep would put values in the wrong elements.
            Dim results() As Object = Me.Invoke("tellerAdd", New Object() {nam, pwd, atm, cmy, org, grp, mid, man})
            ' Returns the single string element of the response.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BegintellerAdd(ByVal nam As String, ByVal pwd As String, ByVal atm As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal mid As Integer, ByVal man As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same eight-value order as tellerAdd; asyncState is handed back untouched
            ' through the IAsyncResult.
            Return Me.BeginInvoke("tellerAdd", New Object() {nam, pwd, atm, cmy, org, grp, mid, man}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndtellerAdd(ByVal asyncResult As System.IAsyncResult) As String
            ' Must receive the IAsyncResult from BegintellerAdd; EndInvoke throws here if the call
            ' failed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub tellerAddAsync(ByVal nam As String, ByVal pwd As String, ByVal atm As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal mid As Integer, ByVal man As String)
            ' Delegates to the full overload with no userState.
            Me.tellerAddAsync(nam, pwd, atm, cmy, org, grp, mid, man, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tellerAddAsync(ByVal nam As String, ByVal pwd As String, ByVal atm As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal mid As Integer, ByVal man As String, ByVal userState As Object)
            ' The first tellerAddAsync call creates the delegate; every later call reuses it.
            If (Me.tellerAddOperationCompleted Is Nothing) Then
                Me.tellerAddOperationCompleted = AddressOf Me.OntellerAddOperationCompleted
            End If
            ' pwd travels as an ordinary string element in the same SOAP body as the other values.
            Me.InvokeAsync("tellerAdd", New Object() {nam, pwd, atm, cmy, org, grp, mid, man}, Me.tellerAddOperationCompleted, userState)
        End Sub
        
        Private Sub OntellerAddOperationCompleted(ByVal arg As Object)
            ' tellerAddCompletedEvent is Nothing when no handler is attached, and then the
            ' completion is ignored.
            If (Not (Me.tellerAddCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw results for tellerAddCompleted; Error carries any fault instead of
                ' throwing.
                RaiseEvent tellerAddCompleted(Me, New tellerAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/tellerDelete", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerDelete(ByVal nam As String, ByVal dtm As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal mid As Integer, ByVal man As String) As String
            ' Sends seven values: nam, dtm, cmy, org, grp, mid, man. Like tellerAdd, it keeps mid
            ' and man at the end, at indexes 5 and 6.
            Dim results() As Object = Me.Invoke("tellerDelete", New Object() {nam, dtm, cmy, org, grp, mid, man})
            ' Returns the server's string response unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BegintellerDelete(ByVal nam As String, ByVal dtm As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal mid As Integer, ByVal man As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same array as the blocking call; the returned IAsyncResult must be passed to
            ' EndtellerDelete.
            Return Me.BeginInvoke("tellerDelete", New Object() {nam, dtm, cmy, org, grp, mid, man}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndtellerDelete(ByVal asyncResult As System.IAsyncResult) As String
            ' Blocks until the delete request finishes and throws its failure, if any.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub tellerDeleteAsync(ByVal nam As String, ByVal dtm As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal mid As Integer, ByVal man As String)
            ' Forwards with Nothing as userState.
            Me.tellerDeleteAsync(nam, dtm, cmy, org, grp, mid, man, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tellerDeleteAsync(ByVal nam As String, ByVal dtm As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal mid As Integer, ByVal man As String, ByVal userState As Object)
            ' Creates the completion delegate only once per proxy instance.
            If (Me.tellerDeleteOperationCompleted Is Nothing) Then
                Me.tellerDeleteOperationCompleted = AddressOf Me.OntellerDeleteOperationCompleted
            End If
            ' Completion is reported through OntellerDeleteOperationCompleted on the context
            ' captured here.
            Me.InvokeAsync("tellerDelete", New Object() {nam, dtm, cmy, org, grp, mid, man}, Me.tellerDeleteOperationCompleted, userState)
        End Sub
        
        Private Sub OntellerDeleteOperationCompleted(ByVal arg As Object)
            ' Raises nothing when no handler is attached.
            If (Not (Me.tellerDeleteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState straight through to
                ' tellerDeleteCompleted.
                RaiseEvent tellerDeleteCompleted(Me, New tellerDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/tellerEndShift", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerEndShift(ByVal idx As Long, ByVal mid As Integer, ByVal man As String, ByVal etm As String) As String
            ' The shortest till request, with four values: idx as a Long, mid as an Integer, then
            ' the strings man and etm.
            Dim results() As Object = Me.Invoke("tellerEndShift", New Object() {idx, mid, man, etm})
            ' Reads the single string returned by tellerEndShift.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BegintellerEndShift(ByVal idx As Long, ByVal mid As Integer, ByVal man As String, ByVal etm As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts tellerEndShift without waiting; pair it with EndtellerEndShift.
            Return Me.BeginInvoke("tellerEndShift", New Object() {idx, mid, man, etm}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndtellerEndShift(ByVal asyncResult As System.IAsyncResult) As String
            ' Collects the response values, or rethrows the failure, for the matching
            ' BegintellerEndShift call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub tellerEndShiftAsync(ByVal idx As Long, ByVal mid As Integer, ByVal man As String, ByVal etm As String)
            ' Uses no userState, so concurrent calls through this overload share an empty
            ' UserState in their events.
            Me.tellerEndShiftAsync(idx, mid, man, etm, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tellerEndShiftAsync(ByVal idx As Long, ByVal mid As Integer, ByVal man As String, ByVal etm As String, ByVal userState As Object)
            ' One-time setup of the completion delegate for tellerEndShift.
            If (Me.tellerEndShiftOperationCompleted Is Nothing) Then
                Me.tellerEndShiftOperationCompleted = AddressOf Me.OntellerEndShiftOperationCompleted
            End If
            ' Sends the same four values, in the same order, as the blocking call.
            Me.InvokeAsync("tellerEndShift", New Object() {idx, mid, man, etm}, Me.tellerEndShiftOperationCompleted, userState)
        End Sub
        
        Private Sub OntellerEndShiftOperationCompleted(ByVal arg As Object)
            ' Checks that a handler is attached before building event args.
            If (Not (Me.tellerEndShiftCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the base class's completion data unchanged to tellerEndShiftCompleted.
                RaiseEvent tellerEndShiftCompleted(Me, New tellerEndShiftCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/tellerExists", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerExists(ByVal nam As String, ByVal cmy As String, ByVal org As String, ByVal grp As String) As Boolean
            ' Sends four strings, nam, cmy, org and grp, and expects a Boolean back rather than a
            ' string.
            Dim results() As Object = Me.Invoke("tellerExists", New Object() {nam, cmy, org, grp})
            ' Unboxes the Boolean. If results(0) were Nothing, VB would convert it to False, so a
            ' missing value would read the same as a negative answer.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BegintellerExists(ByVal nam As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same four values as tellerExists; the IAsyncResult identifies this call for
            ' EndtellerExists.
            Return Me.BeginInvoke("tellerExists", New Object() {nam, cmy, org, grp}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndtellerExists(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for tellerExists to finish, then returns its values or throws its failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same Boolean conversion as in tellerExists, with the same treatment of Nothing.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub tellerExistsAsync(ByVal nam As String, ByVal cmy As String, ByVal org As String, ByVal grp As String)
            ' Forwards with Nothing as userState.
            Me.tellerExistsAsync(nam, cmy, org, grp, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tellerExistsAsync(ByVal nam As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal userState As Object)
            ' Creates the tellerExists completion delegate on first use only.
            If (Me.tellerExistsOperationCompleted Is Nothing) Then
                Me.tellerExistsOperationCompleted = AddressOf Me.OntellerExistsOperationCompleted
            End If
            ' Any exception from the remote call arrives later in the event's Error, not here.
            Me.InvokeAsync("tellerExists", New Object() {nam, cmy, org, grp}, Me.tellerExistsOperationCompleted, userState)
        End Sub
        
        Private Sub OntellerExistsOperationCompleted(ByVal arg As Object)
            ' Skips raising tellerExistsCompleted when it has no handler.
            If (Not (Me.tellerExistsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean stays boxed inside Results; reading it is left to the
                ' tellerExistsCompletedEventArgs type.
                RaiseEvent tellerExistsCompleted(Me, New tellerExistsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/tellersAvailable", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellersAvailable(ByVal org As String, ByVal grp As String) As Tellers
            ' Sends only org and grp. The serializer builds the result from the response element
            ' as the declared return type, Tellers.
            Dim results() As Object = Me.Invoke("tellersAvailable", New Object() {org, grp})
            ' The cast only converts the already-deserialized object reference to Tellers; no copy
            ' is made here.
            Return CType(results(0),Tellers)
        End Function
        
        '''<remarks/>
        Public Function BegintellersAvailable(ByVal org As String, ByVal grp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts tellersAvailable with the same two values.
            Return Me.BeginInvoke("tellersAvailable", New Object() {org, grp}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndtellersAvailable(ByVal asyncResult As System.IAsyncResult) As Tellers
            ' Returns the deserialized object, or throws if the request failed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts the first response value to Tellers, as the blocking call does.
            Return CType(results(0),Tellers)
        End Function
        
        '''<remarks/>
        Public Overloads Sub tellersAvailableAsync(ByVal org As String, ByVal grp As String)
            ' Forwards with no userState.
            Me.tellersAvailableAsync(org, grp, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tellersAvailableAsync(ByVal org As String, ByVal grp As String, ByVal userState As Object)
            ' One-time creation of the tellersAvailable completion delegate.
            If (Me.tellersAvailableOperationCompleted Is Nothing) Then
                Me.tellersAvailableOperationCompleted = AddressOf Me.OntellersAvailableOperationCompleted
            End If
            ' The two-element array matches the blocking call's order, org then grp.
            Me.InvokeAsync("tellersAvailable", New Object() {org, grp}, Me.tellersAvailableOperationCompleted, userState)
        End Sub
        
        Private Sub OntellersAvailableOperationCompleted(ByVal arg As Object)
            ' Raises nothing unless tellersAvailableCompleted has a handler.
            If (Not (Me.tellersAvailableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw Results array, which still holds the Tellers object, to the event
                ' args.
                RaiseEvent tellersAvailableCompleted(Me, New tellersAvailableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/tellerStart", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerStart(ByVal cmy As String, ByVal nam As String, ByVal pas As String, ByVal flt As Double, ByVal dat As String) As Terminal
            ' Sends five values, cmy, nam, pas, flt and dat, with cmy first, unlike the other
            ' operations. flt is a Double written as a numeric element, and the response is
            ' deserialized as Terminal.
            Dim results() As Object = Me.Invoke("tellerStart", New Object() {cmy, nam, pas, flt, dat})
            ' Converts the deserialized response to Terminal.
            Return CType(results(0),Terminal)
        End Function
        
        '''<remarks/>
        Public Function BegintellerStart(ByVal cmy As String, ByVal nam As String, ByVal pas As String, ByVal flt As Double, ByVal dat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same five-value order as tellerStart.
            Return Me.BeginInvoke("tellerStart", New Object() {cmy, nam, pas, flt, dat}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndtellerStart(ByVal asyncResult As System.IAsyncResult) As Terminal
            ' Waits for tellerStart to finish and returns its values, or throws its failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same Terminal conversion as the blocking call.
            Return CType(results(0),Terminal)
        End Function
        
        '''<remarks/>
        Public Overloads Sub tellerStartAsync(ByVal cmy As String, ByVal nam As String, ByVal pas As String, ByVal flt As Double, ByVal dat As String)
            ' Forwards with Nothing as userState.
            Me.tellerStartAsync(cmy, nam, pas, flt, dat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tellerStartAsync(ByVal cmy As String, ByVal nam As String, ByVal pas As String, ByVal flt As Double, ByVal dat As String, ByVal userState As Object)
            ' Creates the tellerStart completion delegate only once.
            If (Me.tellerStartOperationCompleted Is Nothing) Then
                Me.tellerStartOperationCompleted = AddressOf Me.OntellerStartOperationCompleted
            End If
            ' The result, or the error, reaches handlers only through tellerStartCompleted.
            Me.InvokeAsync("tellerStart", New Object() {cmy, nam, pas, flt, dat}, Me.tellerStartOperationCompleted, userState)
        End Sub
        
        Private Sub OntellerStartOperationCompleted(ByVal arg As Object)
            ' Ignores the completion if no handler is attached.
            If (Not (Me.tellerStartCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion, whose Results array holds the Terminal, to
                ' tellerStartCompleted.
                RaiseEvent tellerStartCompleted(Me, New tellerStartCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/tellerSetupVenue", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerSetupVenue(ByVal lid As Long, ByVal mid As Integer, ByVal man As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal typ As String, ByVal tlr As Integer, ByVal nam As String, ByVal flt As Double, ByVal dat As String) As String
            ' The widest request, with twelve values: lid (a Long) at index 0, tlr (an Integer) at
            ' index 8, flt (a Double) at index 10 and dat at index 11. Inserting a value in the
            ' middle shifts every later index, so the blocking, Begin and Async arrays must all
            ' change together.
            Dim results() As Object = Me.Invoke("tellerSetupVenue", New Object() {lid, mid, man, cmy, org, grp, ven, typ, tlr, nam, flt, dat})
            ' Returns the single string reply from tellerSetupVenue.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BegintellerSetupVenue(ByVal lid As Long, ByVal mid As Integer, ByVal man As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal typ As String, ByVal tlr As Integer, ByVal nam As String, ByVal flt As Double, ByVal dat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Must list the same twelve values, in the same order, as tellerSetupVenue.
            Return Me.BeginInvoke("tellerSetupVenue", New Object() {lid, mid, man, cmy, org, grp, ven, typ, tlr, nam, flt, dat}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndtellerSetupVenue(ByVal asyncResult As System.IAsyncResult) As String
            ' Completes the BegintellerSetupVenue call, rethrowing its failure, if any.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub tellerSetupVenueAsync(ByVal lid As Long, ByVal mid As Integer, ByVal man As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal typ As String, ByVal tlr As Integer, ByVal nam As String, ByVal flt As Double, ByVal dat As String)
            ' Forwards all twelve values with Nothing as userState.
            Me.tellerSetupVenueAsync(lid, mid, man, cmy, org, grp, ven, typ, tlr, nam, flt, dat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tellerSetupVenueAsync(ByVal lid As Long, ByVal mid As Integer, ByVal man As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal typ As String, ByVal tlr As Integer, ByVal nam As String, ByVal flt As Double, ByVal dat As String, ByVal userState As Object)
            ' First-use creation of the tellerSetupVenue completion delegate.
            If (Me.tellerSetupVenueOperationCompleted Is Nothing) Then
                Me.tellerSetupVenueOperationCompleted = AddressOf Me.OntellerSetupVenueOperationCompleted
            End If
            ' The same twelve-value array as the blocking call, with the cached delegate and the
            ' caller's userState.
            Me.InvokeAsync("tellerSetupVenue", New Object() {lid, mid, man, cmy, org, grp, ven, typ, tlr, nam, flt, dat}, Me.tellerSetupVenueOperationCompleted, userState)
        End Sub
        
        Private Sub OntellerSetupVenueOperationCompleted(ByVal arg As Object)
            ' No event is raised when nothing is subscribed to tellerSetupVenueCompleted.
            If (Not (Me.tellerSetupVenueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState on to tellerSetupVenueCompleted
                ' without change.
                RaiseEvent tellerSetupVenueCompleted(Me, New tellerSetupVenueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/tellerResetFloat", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerResetFloat(ByVal idx As Long, ByVal dat As String, ByVal mid As Integer, ByVal man As String, ByVal amt As Double) As String
            ' Sends five values: idx, then dat at index 1, then mid, man and amt. Here dat comes
            ' before mid and man, unlike the till operations, so the order cannot be copied from
            ' them.
            Dim results() As Object = Me.Invoke("tellerResetFloat", New Object() {idx, dat, mid, man, amt})
            ' Returns the string reply from tellerResetFloat.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BegintellerResetFloat(ByVal idx As Long, ByVal dat As String, ByVal mid As Integer, ByVal man As String, ByVal amt As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Keeps the blocking call's order, with dat at index 1.
            Return Me.BeginInvoke("tellerResetFloat", New Object() {idx, dat, mid, man, amt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndtellerResetFloat(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for tellerResetFloat to finish and returns its values, or throws its failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same string conversion as the blocking call.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub tellerResetFloatAsync(ByVal idx As Long, ByVal dat As String, ByVal mid As Integer, ByVal man As String, ByVal amt As Double)
            ' Forwards with no userState.
            Me.tellerResetFloatAsync(idx, dat, mid, man, amt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tellerResetFloatAsync(ByVal idx As Long, ByVal dat As String, ByVal mid As Integer, ByVal man As String, ByVal amt As Double, ByVal userState As Object)
            ' Creates the last of the ten completion delegates, once per instance.
            If (Me.tellerResetFloatOperationCompleted Is Nothing) Then
                Me.tellerResetFloatOperationCompleted = AddressOf Me.OntellerResetFloatOperationCompleted
            End If
            ' Completion is marshalled back to the context that was current when this call was
            ' made.
            Me.InvokeAsync("tellerResetFloat", New Object() {idx, dat, mid, man, amt}, Me.tellerResetFloatOperationCompleted, userState)
        End Sub
        
        Private Sub OntellerResetFloatOperationCompleted(ByVal arg As Object)
            ' Returns without work when tellerResetFloatCompleted has no handler.
            If (Not (Me.tellerResetFloatCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base class's completion data in tellerResetFloatCompletedEventArgs and
                ' raises the event with this proxy as sender.
                RaiseEvent tellerResetFloatCompleted(Me, New tellerResetFloatCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
