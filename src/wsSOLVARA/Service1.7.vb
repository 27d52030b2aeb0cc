' Client proxy that calls a remote SOAP service over HTTP, offering each operation in three styles
' that all funnel into the SoapHttpClientProtocol base class. The plain method blocks on Invoke
' and casts the first returned object to the result type; the Begin/End pair wraps BeginInvoke and
' EndInvoke; the Async overloads call InvokeAsync with a cached callback whose
' On...OperationCompleted handler raises a typed Completed event. Each style names the operation
' by string, and the base class looks that name up on the synchronous method to find its SOAP
' attribute and parameter list, so name, argument order and signature must stay in step.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSOLVARA
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One delegate field per asynchronous operation, each left Nothing until the first Async
        ''' call for that operation on this instance and reused for every later call. The base class
        ''' hands completion to whatever delegate is passed in, so each field must point at its own
        ''' On...OperationCompleted handler or results would surface through the wrong event.
        ''' </summary>
        Private UpdateTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' These fields are private and per instance, so two proxy instances each build their own
        ''' delegates; if two threads race on the first call, both assign a delegate to the same
        ''' handler, which leaves the field equivalent either way.
        ''' </summary>
        Private resolveW2gTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private findW2gTransactionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetEditTransactionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetVenueStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDateSummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetVenueSummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTransferlogOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTaxesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private chrimsQueueStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion handler for GetRaceResult: takes the InvokeCompletedEventArgs the base class
        ''' hands to the callback and re-raises it as GetRaceResultCompleted with typed event args,
        ''' passing Results, Error, Cancelled and UserState through unchanged.
        ''' </summary>
        Private Sub OnGetRaceResultOperationCompleted(ByVal arg As Object)
            ' GetRaceResultCompletedEvent is the hidden backing delegate VB creates for the
            ' GetRaceResultCompleted event; with no handler attached it is Nothing, and the result
            ' is dropped without building event args.
            If (Not (Me.GetRaceResultCompletedEvent) Is Nothing) Then
                ' The base class passes an InvokeCompletedEventArgs as the Object argument, so
                ' this cast holds for calls started through InvokeAsync; any other argument type
                ' would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The base class posts completion through the SynchronizationContext captured when
                ' the call started, so handlers run on that context, for example a Windows Forms
                ' UI thread, and need no marshalling of their own.
                RaiseEvent GetRaceResultCompleted(Me, New GetRaceResultCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped binding: the request body is one element named after the
        ''' operation in the given namespace, with one child element per parameter, named after that
        ''' parameter. Renaming t or any other parameter here changes the XML sent and can break the
        ''' server's reading of it; the first string is the SOAPAction header value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/UpdateTransaction", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateTransaction(ByVal t As transactioninfo) As String
            ' Invoke serialises the array by position against this method's parameter list and
            ' blocks until the response arrives or Timeout elapses; a SOAP fault surfaces here as
            ' SoapException and transport failures as WebException.
            Dim results() As Object = Me.Invoke("UpdateTransaction", New Object() {t})
            ' results holds the return value at index 0, followed by any ByRef values; there are
            ' none here, so only index 0 is read, and a nil return element gives Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking; callback runs on a background thread rather
        ''' than the caller's context when the call finishes, and asyncState comes back through the
        ''' returned IAsyncResult.
        ''' </summary>
        Public Function BeginUpdateTransaction(ByVal t As transactioninfo, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UpdateTransaction", New Object() {t}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginUpdateTransaction; it waits if the call is still
        ''' running and rethrows any fault or transport error captured during the call, then reads
        ''' index 0 as the synchronous form does.
        ''' </summary>
        Public Function EndUpdateTransaction(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as user state, so calls made this way cannot be
        ''' told apart by UserState in the completion event.
        ''' </summary>
        Public Overloads Sub UpdateTransactionAsync(ByVal t As transactioninfo)
            Me.UpdateTransactionAsync(t, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState tags this call: it returns unchanged as UserState in
        ''' UpdateTransactionCompleted and is the value CancelAsync takes to identify the call.
        ''' </summary>
        Public Overloads Sub UpdateTransactionAsync(ByVal t As transactioninfo, ByVal userState As Object)
            ' The delegate is built once per instance on first use and reused afterwards, so
            ' repeated Async calls allocate no new delegate.
            If (Me.UpdateTransactionOperationCompleted Is Nothing) Then
                Me.UpdateTransactionOperationCompleted = AddressOf Me.OnUpdateTransactionOperationCompleted
            End If
            ' InvokeAsync returns at once; on completion the base class calls the cached callback
            ' with an InvokeCompletedEventArgs, which OnUpdateTransactionOperationCompleted turns
            ' into the public event.
            Me.InvokeAsync("UpdateTransaction", New Object() {t}, Me.UpdateTransactionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handlers receive the server's string through the typed args; they should check Error and
        ''' Cancelled before relying on the result.
        ''' </summary>
        Private Sub OnUpdateTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateTransactionCompleted(Me, New UpdateTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two strings go out as elements ser then dat; nothing in this class checks for Nothing or
        ''' empty strings, so whatever is passed goes to the serialiser as is.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/resolveW2gTransaction", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function resolveW2gTransaction(ByVal ser As String, ByVal dat As String) As String
            ' The array must follow parameter order: calling resolveW2gTransaction with A1 and B2
            ' sends ser as A1 and dat as B2, whereas an array written as {dat, ser} would send ser
            ' as B2 and dat as A1 with no error.
            Dim results() As Object = Me.Invoke("resolveW2gTransaction", New Object() {ser, dat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same request as the synchronous form, with the same two-element array, started through
        ''' the IAsyncResult pattern.
        ''' </summary>
        Public Function BeginresolveW2gTransaction(ByVal ser As String, ByVal dat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("resolveW2gTransaction", New Object() {ser, dat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the string from index 0 once the call begun by BeginresolveW2gTransaction has
        ''' finished.
        ''' </summary>
        Public Function EndresolveW2gTransaction(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub resolveW2gTransactionAsync(ByVal ser As String, ByVal dat As String)
            Me.resolveW2gTransactionAsync(ser, dat, Nothing)
        End Sub
        
        Public Overloads Sub resolveW2gTransactionAsync(ByVal ser As String, ByVal dat As String, ByVal userState As Object)
            If (Me.resolveW2gTransactionOperationCompleted Is Nothing) Then
                Me.resolveW2gTransactionOperationCompleted = AddressOf Me.OnresolveW2gTransactionOperationCompleted
            End If
            ' The cached callback routes completion to OnresolveW2gTransactionOperationCompleted,
            ' and userState is returned in the event args.
            Me.InvokeAsync("resolveW2gTransaction", New Object() {ser, dat}, Me.resolveW2gTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnresolveW2gTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.resolveW2gTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent resolveW2gTransactionCompleted(Me, New resolveW2gTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' cid is a Long and travels as an xs:long element; the reply is deserialised into a
        ''' Transactions instance by the serialiser the base class builds from this method's return
        ''' type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/findW2gTransactions", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function findW2gTransactions(ByVal cid As Long) As Transactions
            Dim results() As Object = Me.Invoke("findW2gTransactions", New Object() {cid})
            ' The cast fails only if the deserialised object is of another type; a missing or nil
            ' result yields Nothing, which callers must handle before reading members.
            Return CType(results(0),Transactions)
        End Function
        
        Public Function BeginfindW2gTransactions(ByVal cid As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("findW2gTransactions", New Object() {cid}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the same Transactions type as the synchronous call, taken from index 0 after
        ''' EndInvoke rethrows any error.
        ''' </summary>
        Public Function EndfindW2gTransactions(ByVal asyncResult As System.IAsyncResult) As Transactions
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Transactions)
        End Function
        
        Public Overloads Sub findW2gTransactionsAsync(ByVal cid As Long)
            Me.findW2gTransactionsAsync(cid, Nothing)
        End Sub
        
        Public Overloads Sub findW2gTransactionsAsync(ByVal cid As Long, ByVal userState As Object)
            If (Me.findW2gTransactionsOperationCompleted Is Nothing) Then
                Me.findW2gTransactionsOperationCompleted = AddressOf Me.OnfindW2gTransactionsOperationCompleted
            End If
            ' cid is boxed into the Object array as a Long; the element value matches what the
            ' synchronous form would send.
            Me.InvokeAsync("findW2gTransactions", New Object() {cid}, Me.findW2gTransactionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnfindW2gTransactionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.findW2gTransactionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent findW2gTransactionsCompleted(Me, New findW2gTransactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Widest operation in the class: ten arguments mixing Long, String and Integer, sent as
        ''' ten child elements in declaration order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetEditTransactions", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEditTransactions(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal tid As String, ByVal sig As String, ByVal rac As Integer, ByVal flg As Integer, ByVal tot As String) As Transactions
            ' Worked order: lid is index 0, rac index 7, flg index 8 and tot index 9. The Begin
            ' and Async forms below repeat this literal array, so a parameter change must be made
            ' identically in all three arrays and signatures or the request shapes drift apart.
            Dim results() As Object = Me.Invoke("GetEditTransactions", New Object() {lid, org, grp, sdt, edt, tid, sig, rac, flg, tot})
            Return CType(results(0),Transactions)
        End Function
        
        Public Function BeginGetEditTransactions(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal tid As String, ByVal sig As String, ByVal rac As Integer, ByVal flg As Integer, ByVal tot As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetEditTransactions", New Object() {lid, org, grp, sdt, edt, tid, sig, rac, flg, tot}, callback, asyncState)
        End Function
        
        Public Function EndGetEditTransactions(ByVal asyncResult As System.IAsyncResult) As Transactions
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same Transactions result as the synchronous call, read from index 0.
            Return CType(results(0),Transactions)
        End Function
        
        Public Overloads Sub GetEditTransactionsAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal tid As String, ByVal sig As String, ByVal rac As Integer, ByVal flg As Integer, ByVal tot As String)
            ' Forwards all ten arguments unchanged with Nothing as user state.
            Me.GetEditTransactionsAsync(lid, org, grp, sdt, edt, tid, sig, rac, flg, tot, Nothing)
        End Sub
        
        Public Overloads Sub GetEditTransactionsAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal tid As String, ByVal sig As String, ByVal rac As Integer, ByVal flg As Integer, ByVal tot As String, ByVal userState As Object)
            If (Me.GetEditTransactionsOperationCompleted Is Nothing) Then
                Me.GetEditTransactionsOperationCompleted = AddressOf Me.OnGetEditTransactionsOperationCompleted
            End If
            ' rac and flg are Integers boxed into the array; a caller passing 0 still sends an
            ' explicit flg element holding 0, because value-type parameters are always written.
            Me.InvokeAsync("GetEditTransactions", New Object() {lid, org, grp, sdt, edt, tid, sig, rac, flg, tot}, Me.GetEditTransactionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEditTransactionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetEditTransactionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetEditTransactionsCompleted(Me, New GetEditTransactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' exr is a Single and travels as xs:float, so it is held at single precision: 1.25 is
        ''' exact, while 0.1 becomes the nearest float, about 0.100000001.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetVenueStatus", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVenueStatus(ByVal dat As String, ByVal org As String, ByVal grp As String, ByVal exr As Single) As VenueStatus
            Dim results() As Object = Me.Invoke("GetVenueStatus", New Object() {dat, org, grp, exr})
            Return CType(results(0),VenueStatus)
        End Function
        
        Public Function BeginGetVenueStatus(ByVal dat As String, ByVal org As String, ByVal grp As String, ByVal exr As Single, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The four-element array {dat, org, grp, exr} must match the order used by
            ' GetVenueStatus and the Async overload.
            Return Me.BeginInvoke("GetVenueStatus", New Object() {dat, org, grp, exr}, callback, asyncState)
        End Function
        
        Public Function EndGetVenueStatus(ByVal asyncResult As System.IAsyncResult) As VenueStatus
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' EndInvoke deserialises with the operation recorded in the IAsyncResult, so passing
            ' one from a different Begin method returns that operation's result, and this cast
            ' throws InvalidCastException when the types differ.
            Return CType(results(0),VenueStatus)
        End Function
        
        Public Overloads Sub GetVenueStatusAsync(ByVal dat As String, ByVal org As String, ByVal grp As String, ByVal exr As Single)
            Me.GetVenueStatusAsync(dat, org, grp, exr, Nothing)
        End Sub
        
        Public Overloads Sub GetVenueStatusAsync(ByVal dat As String, ByVal org As String, ByVal grp As String, ByVal exr As Single, ByVal userState As Object)
            If (Me.GetVenueStatusOperationCompleted Is Nothing) Then
                Me.GetVenueStatusOperationCompleted = AddressOf Me.OnGetVenueStatusOperationCompleted
            End If
            Me.InvokeAsync("GetVenueStatus", New Object() {dat, org, grp, exr}, Me.GetVenueStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetVenueStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVenueStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed args carry the VenueStatus result together with the error, cancellation
                ' flag and user state from the base class.
                RaiseEvent GetVenueStatusCompleted(Me, New GetVenueStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Seven arguments, with lid in fifth position here rather than first as in most other
        ''' operations; argument order must be checked per method, not copied from a neighbour.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetDateSummary", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDateSummary(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String) As DateSummary
            ' rpm is index 0, lid index 4 and edt index 6; results(0) is the DateSummary reply.
            Dim results() As Object = Me.Invoke("GetDateSummary", New Object() {rpm, cmy, org, grp, lid, sdt, edt})
            Return CType(results(0),DateSummary)
        End Function
        
        Public Function BeginGetDateSummary(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same seven-element array as the synchronous call, so lid stays at index 4.
            Return Me.BeginInvoke("GetDateSummary", New Object() {rpm, cmy, org, grp, lid, sdt, edt}, callback, asyncState)
        End Function
        
        Public Function EndGetDateSummary(ByVal asyncResult As System.IAsyncResult) As DateSummary
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DateSummary)
        End Function
        
        Public Overloads Sub GetDateSummaryAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String)
            Me.GetDateSummaryAsync(rpm, cmy, org, grp, lid, sdt, edt, Nothing)
        End Sub
        
        Public Overloads Sub GetDateSummaryAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.GetDateSummaryOperationCompleted Is Nothing) Then
                Me.GetDateSummaryOperationCompleted = AddressOf Me.OnGetDateSummaryOperationCompleted
            End If
            ' Identical array again; the three copies for GetDateSummary must stay in the same
            ' order.
            Me.InvokeAsync("GetDateSummary", New Object() {rpm, cmy, org, grp, lid, sdt, edt}, Me.GetDateSummaryOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDateSummaryOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDateSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDateSummaryCompleted(Me, New GetDateSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' InLocale is a Boolean and travels as the text true or false; it is the only Boolean
        ''' argument among these operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetVenueSummary", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVenueSummary(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean) As VenueSummary
            ' Six entries, with InLocale last at index 5, matching the parameter order.
            Dim results() As Object = Me.Invoke("GetVenueSummary", New Object() {lid, org, grp, sdt, edt, InLocale})
            Return CType(results(0),VenueSummary)
        End Function
        
        Public Function BeginGetVenueSummary(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetVenueSummary", New Object() {lid, org, grp, sdt, edt, InLocale}, callback, asyncState)
        End Function
        
        Public Function EndGetVenueSummary(ByVal asyncResult As System.IAsyncResult) As VenueSummary
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),VenueSummary)
        End Function
        
        Public Overloads Sub GetVenueSummaryAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean)
            Me.GetVenueSummaryAsync(lid, org, grp, sdt, edt, InLocale, Nothing)
        End Sub
        
        Public Overloads Sub GetVenueSummaryAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean, ByVal userState As Object)
            If (Me.GetVenueSummaryOperationCompleted Is Nothing) Then
                Me.GetVenueSummaryOperationCompleted = AddressOf Me.OnGetVenueSummaryOperationCompleted
            End If
            ' The completion callback is cached once per instance and userState is returned in
            ' GetVenueSummaryCompleted.
            Me.InvokeAsync("GetVenueSummary", New Object() {lid, org, grp, sdt, edt, InLocale}, Me.GetVenueSummaryOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetVenueSummaryOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVenueSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetVenueSummaryCompleted(Me, New GetVenueSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same five-argument shape as GetTaxes and chrimsTransactions (lid, org, grp, sdt, edt),
        ''' but each returns its own type, so the three are not interchangeable despite the shared
        ''' parameter list.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetTransferlog", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransferlog(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As cashTransfer
            Dim results() As Object = Me.Invoke("GetTransferlog", New Object() {lid, org, grp, sdt, edt})
            ' The reply is deserialised as cashTransfer, the only operation here returning that
            ' type.
            Return CType(results(0),cashTransfer)
        End Function
        
        Public Function BeginGetTransferlog(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTransferlog", New Object() {lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        Public Function EndGetTransferlog(ByVal asyncResult As System.IAsyncResult) As cashTransfer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Reads the cashTransfer from index 0 after EndInvoke has rethrown any captured error.
            Return CType(results(0),cashTransfer)
        End Function
        
        Public Overloads Sub GetTransferlogAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            Me.GetTransferlogAsync(lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        Public Overloads Sub GetTransferlogAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.GetTransferlogOperationCompleted Is Nothing) Then
                Me.GetTransferlogOperationCompleted = AddressOf Me.OnGetTransferlogOperationCompleted
            End If
            ' Five-element array in the same order as the synchronous call, routed to
            ' OnGetTransferlogOperationCompleted.
            Me.InvokeAsync("GetTransferlog", New Object() {lid, org, grp, sdt, edt}, Me.GetTransferlogOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTransferlogOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTransferlogCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTransferlogCompleted(Me, New GetTransferlogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Differs from GetTransferlog only in SOAPAction, operation name and result type; the name
        ''' string is what selects the operation, so a slip in it would call the other one with the
        ''' same arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetTaxes", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTaxes(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As Taxes
            ' Index 0 of results is the Taxes reply; the arguments mirror GetTransferlog exactly.
            Dim results() As Object = Me.Invoke("GetTaxes", New Object() {lid, org, grp, sdt, edt})
            Return CType(results(0),Taxes)
        End Function
        
        Public Function BeginGetTaxes(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTaxes", New Object() {lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        Public Function EndGetTaxes(ByVal asyncResult As System.IAsyncResult) As Taxes
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Taxes result from index 0, or Nothing if the reply held no value.
            Return CType(results(0),Taxes)
        End Function
        
        Public Overloads Sub GetTaxesAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            Me.GetTaxesAsync(lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        Public Overloads Sub GetTaxesAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.GetTaxesOperationCompleted Is Nothing) Then
                Me.GetTaxesOperationCompleted = AddressOf Me.OnGetTaxesOperationCompleted
            End If
            Me.InvokeAsync("GetTaxes", New Object() {lid, org, grp, sdt, edt}, Me.GetTaxesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTaxesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTaxesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is attached; otherwise the Taxes result is discarded.
                RaiseEvent GetTaxesCompleted(Me, New GetTaxesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only operation returning a DataSet: the reply carries its own schema and data, from
        ''' which an untyped DataSet is rebuilt, so table and column names are known only at run
        ''' time.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/chrimsQueueStatus", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function chrimsQueueStatus(ByVal ser As String) As DataSet
            Dim results() As Object = Me.Invoke("chrimsQueueStatus", New Object() {ser})
            ' Nothing in the cast checks the DataSet's contents, so callers should test for
            ' Nothing and for the tables they expect before indexing.
            Return CType(results(0),DataSet)
        End Function
        
        Public Function BeginchrimsQueueStatus(ByVal ser As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("chrimsQueueStatus", New Object() {ser}, callback, asyncState)
        End Function
        
        Public Function EndchrimsQueueStatus(ByVal asyncResult As System.IAsyncResult) As DataSet
            ' Same untyped DataSet as the synchronous call, read from index 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DataSet)
        End Function
        
        Public Overloads Sub chrimsQueueStatusAsync(ByVal ser As String)
            Me.chrimsQueueStatusAsync(ser, Nothing)
        End Sub
        
        Public Overloads Sub chrimsQueueStatusAsync(ByVal ser As String, ByVal userState As Object)
            ' Lazily built callback, reused for every later chrimsQueueStatus call on this
            ' instance.
            If (Me.chrimsQueueStatusOperationCompleted Is Nothing) Then
                Me.chrimsQueueStatusOperationCompleted = AddressOf Me.OnchrimsQueueStatusOperationCompleted
            End If
            Me.InvokeAsync("chrimsQueueStatus", New Object() {ser}, Me.chrimsQueueStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnchrimsQueueStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.chrimsQueueStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet reaches handlers through chrimsQueueStatusCompletedEventArgs along
                ' with error, cancellation and user state.
                RaiseEvent chrimsQueueStatusCompleted(Me, New chrimsQueueStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the same Transactions type as findW2gTransactions and GetEditTransactions, but
        ''' has its own SOAPAction and takes the common five-argument filter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/chrimsTransactions", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function chrimsTransactions(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As Transactions
            ' Five-element array in parameter order; results(0) is the Transactions reply.
            Dim results() As Object = Me.Invoke("chrimsTransactions", New Object() {lid, org, grp, sdt, edt})
            Return CType(results(0),Transactions)
        End Function
        
        Public Function BeginchrimsTransactions(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("chrimsTransactions", New Object() {lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        Public Function EndchrimsTransactions(ByVal asyncResult As System.IAsyncResult) As Transactions
            ' Reads the Transactions result from index 0 after EndInvoke.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Transactions)
        End Function
        
        ''' <summary>
        ''' Shorthand overload that forwards the five arguments with Nothing as user state.
        ''' </summary>
        Public Overloads Sub chrimsTransactionsAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            Me.chrimsTransactionsAsync(lid, org, grp, sdt, edt, Nothing)
        End Sub
        
    End Class
    
End Namespace
