' Wraps a set of remote SOAP operations as methods on a client proxy built on
' SoapHttpClientProtocol, each offered three ways: a blocking call through Invoke, a Begin/End
' pair around an IAsyncResult, and an event-based Async overload started with InvokeAsync. For the
' event style, each operation keeps a callback field created on first use; the base class calls it
' when the reply arrives, and it raises the matching Completed event if a handler is attached.
' Every style passes the operation name as a string and the arguments as an object array. Results
' come back as a String, a Long, custom result types or DataSet objects.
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
        ''' Runs when an asynchronous getJackpot request finishes, called by the base class through
        ''' the callback that was handed to InvokeAsync. The hidden getJackpotCompletedEvent field
        ''' that Visual Basic creates for the event is Nothing while no handler is attached, so in
        ''' that case the reply, including any error or cancellation, is dropped without notice.
        ''' </summary>
        Private Sub OngetJackpotOperationCompleted(ByVal arg As Object)
            If (Not (Me.getJackpotCompletedEvent) Is Nothing) Then
                ' The base class passes an InvokeCompletedEventArgs as the callback argument, so
                ' this cast from Object matches what InvokeAsync delivers.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed unchanged into the typed
                ' argument. A failed call therefore reaches handlers through the argument's Error
                ' value, not as an exception thrown from this method.
                RaiseEvent getJackpotCompleted(Me, New getJackpotCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Declares the call as document/literal with wrapped parameters: the base class writes a
        ''' request element named after the operation in the given namespace, with toteID and clr as
        ''' its child elements, and sends the first attribute value as the SOAPAction header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/ResetCommunity", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResetCommunity(ByVal toteID As String, ByVal clr As Boolean) As String
            ' Blocks until the reply arrives. The string passed to Invoke must equal this method's
            ' name, because the base class looks up this method's SOAP metadata by that name, and
            ' the array order must match the parameter order. A SOAP fault surfaces here as an
            ' exception thrown by Invoke.
            Dim results() As Object = Me.Invoke("ResetCommunity", New Object() {toteID, clr})
            ' Invoke returns the return value first, followed by any out values; this operation
            ' has no out parameters, so element 0 is the whole reply.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking and returns at once. The callback, if given,
        ''' runs when the reply arrives, and asyncState is handed back through the returned
        ''' IAsyncResult.
        ''' </summary>
        Public Function BeginResetCommunity(ByVal toteID As String, ByVal clr As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ResetCommunity", New Object() {toteID, clr}, callback, asyncState)
        End Function
        
        Public Function EndResetCommunity(ByVal asyncResult As System.IAsyncResult) As String
            ' Must receive the IAsyncResult returned by BeginResetCommunity. EndInvoke waits if
            ' the call has not finished yet and rethrows any transport or SOAP error that occurred
            ' in the background.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state, so completions of overlapping calls started through
        ''' this overload cannot be told apart by UserState.
        ''' </summary>
        Public Overloads Sub ResetCommunityAsync(ByVal toteID As String, ByVal clr As Boolean)
            Me.ResetCommunityAsync(toteID, clr, Nothing)
        End Sub
        
        Public Overloads Sub ResetCommunityAsync(ByVal toteID As String, ByVal clr As Boolean, ByVal userState As Object)
            ' The callback delegate is built on first use and kept in the field, so later calls
            ' reuse that one delegate.
            If (Me.ResetCommunityOperationCompleted Is Nothing) Then
                Me.ResetCommunityOperationCompleted = AddressOf Me.OnResetCommunityOperationCompleted
            End If
            ' Unlike BeginInvoke, InvokeAsync reports completion through the callback on the
            ' synchronization context that was current when this call was made, so a handler
            ' started from a UI thread runs on that thread. userState lets a caller match each
            ' Completed event to its request.
            Me.InvokeAsync("ResetCommunity", New Object() {toteID, clr}, Me.ResetCommunityOperationCompleted, userState)
        End Sub
        
        Private Sub OnResetCommunityOperationCompleted(ByVal arg As Object)
            ' Raises ResetCommunityCompleted only when at least one handler is attached, following
            ' the same pattern as the getJackpot completion handler.
            If (Not (Me.ResetCommunityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only the raw Results array is passed along; reading element 0 as a typed value
                ' is left to ResetCommunityCompletedEventArgs.
                RaiseEvent ResetCommunityCompleted(Me, New ResetCommunityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ResetProgram sends a single string, tid, which is serialized as the only child of the
        ''' wrapped request element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/ResetProgram", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResetProgram(ByVal tid As String) As String
            ' Element 0 of the returned array carries the string result; nothing else in the reply
            ' is read.
            Dim results() As Object = Me.Invoke("ResetProgram", New Object() {tid})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginResetProgram(ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Pair each call with one EndResetProgram call on the returned IAsyncResult, because
            ' only EndInvoke reports the outcome of a request started this way.
            Return Me.BeginInvoke("ResetProgram", New Object() {tid}, callback, asyncState)
        End Function
        
        Public Function EndResetProgram(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ResetProgramAsync(ByVal tid As String)
            Me.ResetProgramAsync(tid, Nothing)
        End Sub
        
        Public Overloads Sub ResetProgramAsync(ByVal tid As String, ByVal userState As Object)
            ' The delegate is created once and then reused, as in the other Async starters.
            If (Me.ResetProgramOperationCompleted Is Nothing) Then
                Me.ResetProgramOperationCompleted = AddressOf Me.OnResetProgramOperationCompleted
            End If
            Me.InvokeAsync("ResetProgram", New Object() {tid}, Me.ResetProgramOperationCompleted, userState)
        End Sub
        
        Private Sub OnResetProgramOperationCompleted(ByVal arg As Object)
            ' With no ResetProgramCompleted handler attached, the finished call is ignored.
            If (Not (Me.ResetProgramCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ResetProgramCompleted(Me, New ResetProgramCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetLID sends acc and pin as two string elements and receives a 64-bit integer instead of
        ''' a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetLID", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLID(ByVal acc As String, ByVal pin As String) As Long
            Dim results() As Object = Me.Invoke("GetLID", New Object() {acc, pin})
            ' CType converts the boxed element back to Long. If element 0 were Nothing, the Visual
            ' Basic conversion would yield 0 rather than throw.
            Return CType(results(0),Long)
        End Function
        
        Public Function BeginGetLID(ByVal acc As String, ByVal pin As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array is built here, in the same acc, pin order used by the blocking
            ' and event-based forms.
            Return Me.BeginInvoke("GetLID", New Object() {acc, pin}, callback, asyncState)
        End Function
        
        Public Function EndGetLID(ByVal asyncResult As System.IAsyncResult) As Long
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same Long conversion as GetLID applies to the deferred result.
            Return CType(results(0),Long)
        End Function
        
        Public Overloads Sub GetLIDAsync(ByVal acc As String, ByVal pin As String)
            Me.GetLIDAsync(acc, pin, Nothing)
        End Sub
        
        Public Overloads Sub GetLIDAsync(ByVal acc As String, ByVal pin As String, ByVal userState As Object)
            If (Me.GetLIDOperationCompleted Is Nothing) Then
                ' This lazy setup gives GetLID requests their own completion callback, separate
                ' from the other operations.
                Me.GetLIDOperationCompleted = AddressOf Me.OnGetLIDOperationCompleted
            End If
            Me.InvokeAsync("GetLID", New Object() {acc, pin}, Me.GetLIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetLIDCompletedEventArgs receives the raw results, the error, the cancellation
                ' flag and the user state from the finished call.
                RaiseEvent GetLIDCompleted(Me, New GetLIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetBalance takes lid as a Long, the same type GetLID returns, and receives a balance
        ''' object built by the XML serializer from the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetBalance", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBalance(ByVal lid As Long) As balance
            Dim results() As Object = Me.Invoke("GetBalance", New Object() {lid})
            ' This is a reference cast: if element 0 is Nothing the method returns Nothing, not an
            ' empty balance, so callers should check before reading members.
            Return CType(results(0),balance)
        End Function
        
        Public Function BeginGetBalance(ByVal lid As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetBalance", New Object() {lid}, callback, asyncState)
        End Function
        
        Public Function EndGetBalance(ByVal asyncResult As System.IAsyncResult) As balance
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same reference cast as GetBalance; a Nothing result passes through unchanged.
            Return CType(results(0),balance)
        End Function
        
        Public Overloads Sub GetBalanceAsync(ByVal lid As Long)
            Me.GetBalanceAsync(lid, Nothing)
        End Sub
        
        Public Overloads Sub GetBalanceAsync(ByVal lid As Long, ByVal userState As Object)
            If (Me.GetBalanceOperationCompleted Is Nothing) Then
                Me.GetBalanceOperationCompleted = AddressOf Me.OnGetBalanceOperationCompleted
            End If
            Me.InvokeAsync("GetBalance", New Object() {lid}, Me.GetBalanceOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBalanceOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBalanceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetBalanceCompleted(Me, New GetBalanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' lid and ndt are sent in that order; the Integer ndt is written as a plain integer
        ''' element inside the wrapped request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetBetDates", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBetDates(ByVal lid As Long, ByVal ndt As Integer) As BetDates
            Dim results() As Object = Me.Invoke("GetBetDates", New Object() {lid, ndt})
            ' The reply is returned as a BetDates object, or Nothing if element 0 is Nothing.
            Return CType(results(0),BetDates)
        End Function
        
        Public Function BeginGetBetDates(ByVal lid As Long, ByVal ndt As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetBetDates", New Object() {lid, ndt}, callback, asyncState)
        End Function
        
        Public Function EndGetBetDates(ByVal asyncResult As System.IAsyncResult) As BetDates
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),BetDates)
        End Function
        
        Public Overloads Sub GetBetDatesAsync(ByVal lid As Long, ByVal ndt As Integer)
            Me.GetBetDatesAsync(lid, ndt, Nothing)
        End Sub
        
        Public Overloads Sub GetBetDatesAsync(ByVal lid As Long, ByVal ndt As Integer, ByVal userState As Object)
            If (Me.GetBetDatesOperationCompleted Is Nothing) Then
                ' The callback is shared by every GetBetDatesAsync call made on this proxy
                ' instance.
                Me.GetBetDatesOperationCompleted = AddressOf Me.OnGetBetDatesOperationCompleted
            End If
            Me.InvokeAsync("GetBetDates", New Object() {lid, ndt}, Me.GetBetDatesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBetDatesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBetDatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetBetDatesCompleted(Me, New GetBetDatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sdt and edt travel as plain strings, so no date parsing, formatting or validation
        ''' happens on this side; whatever text is passed is exactly what the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetBets", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBets(ByVal lid As Long, ByVal sdt As String, ByVal edt As String) As BetList
            ' The three values must stay in lid, sdt, edt order to line up with the parameters in
            ' the SOAP metadata.
            Dim results() As Object = Me.Invoke("GetBets", New Object() {lid, sdt, edt})
            Return CType(results(0),BetList)
        End Function
        
        Public Function BeginGetBets(ByVal lid As Long, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetBets", New Object() {lid, sdt, edt}, callback, asyncState)
        End Function
        
        Public Function EndGetBets(ByVal asyncResult As System.IAsyncResult) As BetList
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),BetList)
        End Function
        
        Public Overloads Sub GetBetsAsync(ByVal lid As Long, ByVal sdt As String, ByVal edt As String)
            Me.GetBetsAsync(lid, sdt, edt, Nothing)
        End Sub
        
        Public Overloads Sub GetBetsAsync(ByVal lid As Long, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.GetBetsOperationCompleted Is Nothing) Then
                Me.GetBetsOperationCompleted = AddressOf Me.OnGetBetsOperationCompleted
            End If
            ' Overlapping GetBetsAsync calls each raise their own GetBetsCompleted event; only
            ' userState separates them.
            Me.InvokeAsync("GetBets", New Object() {lid, sdt, edt}, Me.GetBetsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBetsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBetsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetBetsCompleted(Me, New GetBetsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a DataSet: the XML serializer rebuilds its tables and rows from the schema and
        ''' data carried in the reply, so the result can hold several tables.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/chrimsCustomerBatchStatus", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function chrimsCustomerBatchStatus(ByVal batchField As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("chrimsCustomerBatchStatus", New Object() {batchField})
            ' CType only narrows the static type; the object was already created as a DataSet
            ' during deserialization.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function BeginchrimsCustomerBatchStatus(ByVal batchField As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("chrimsCustomerBatchStatus", New Object() {batchField}, callback, asyncState)
        End Function
        
        Public Function EndchrimsCustomerBatchStatus(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub chrimsCustomerBatchStatusAsync(ByVal batchField As String)
            Me.chrimsCustomerBatchStatusAsync(batchField, Nothing)
        End Sub
        
        Public Overloads Sub chrimsCustomerBatchStatusAsync(ByVal batchField As String, ByVal userState As Object)
            If (Me.chrimsCustomerBatchStatusOperationCompleted Is Nothing) Then
                Me.chrimsCustomerBatchStatusOperationCompleted = AddressOf Me.OnchrimsCustomerBatchStatusOperationCompleted
            End If
            Me.InvokeAsync("chrimsCustomerBatchStatus", New Object() {batchField}, Me.chrimsCustomerBatchStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnchrimsCustomerBatchStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.chrimsCustomerBatchStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent chrimsCustomerBatchStatusCompleted(Me, New chrimsCustomerBatchStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' acc is an Integer here, while GetLID takes acc as a String. With Option Strict Off,
        ''' passing a String still compiles and is converted at run time: "42" becomes 42, and
        ''' non-numeric text throws InvalidCastException before any request is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/chrimsCustomerBatchFiles", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function chrimsCustomerBatchFiles(ByVal acc As Integer) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("chrimsCustomerBatchFiles", New Object() {acc})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function BeginchrimsCustomerBatchFiles(ByVal acc As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("chrimsCustomerBatchFiles", New Object() {acc}, callback, asyncState)
        End Function
        
        Public Function EndchrimsCustomerBatchFiles(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub chrimsCustomerBatchFilesAsync(ByVal acc As Integer)
            Me.chrimsCustomerBatchFilesAsync(acc, Nothing)
        End Sub
        
        Public Overloads Sub chrimsCustomerBatchFilesAsync(ByVal acc As Integer, ByVal userState As Object)
            If (Me.chrimsCustomerBatchFilesOperationCompleted Is Nothing) Then
                Me.chrimsCustomerBatchFilesOperationCompleted = AddressOf Me.OnchrimsCustomerBatchFilesOperationCompleted
            End If
            ' The Integer is boxed into the argument array and written by the serializer as a
            ' numeric element.
            Me.InvokeAsync("chrimsCustomerBatchFiles", New Object() {acc}, Me.chrimsCustomerBatchFilesOperationCompleted, userState)
        End Sub
        
        Private Sub OnchrimsCustomerBatchFilesOperationCompleted(ByVal arg As Object)
            If (Not (Me.chrimsCustomerBatchFilesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent chrimsCustomerBatchFilesCompleted(Me, New chrimsCustomerBatchFilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends its single Integer argument n as the only child element and receives a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/chrimsCustomerCoupons", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function chrimsCustomerCoupons(ByVal n As Integer) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("chrimsCustomerCoupons", New Object() {n})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function BeginchrimsCustomerCoupons(ByVal n As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("chrimsCustomerCoupons", New Object() {n}, callback, asyncState)
        End Function
        
        Public Function EndchrimsCustomerCoupons(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub chrimsCustomerCouponsAsync(ByVal n As Integer)
            Me.chrimsCustomerCouponsAsync(n, Nothing)
        End Sub
        
        Public Overloads Sub chrimsCustomerCouponsAsync(ByVal n As Integer, ByVal userState As Object)
            If (Me.chrimsCustomerCouponsOperationCompleted Is Nothing) Then
                ' The chrimsCustomerCoupons callback is created on the first asynchronous call and
                ' reused after that.
                Me.chrimsCustomerCouponsOperationCompleted = AddressOf Me.OnchrimsCustomerCouponsOperationCompleted
            End If
            Me.InvokeAsync("chrimsCustomerCoupons", New Object() {n}, Me.chrimsCustomerCouponsOperationCompleted, userState)
        End Sub
        
        Private Sub OnchrimsCustomerCouponsOperationCompleted(ByVal arg As Object)
            If (Not (Me.chrimsCustomerCouponsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent chrimsCustomerCouponsCompleted(Me, New chrimsCustomerCouponsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The operation takes no parameters, so the wrapped request element has no children.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/chrimsCustomerRegister", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function chrimsCustomerRegister() As System.Data.DataSet
            ' New Object(-1) {} has an upper bound of -1 and therefore zero elements, matching the
            ' empty parameter list; Invoke still requires an array here.
            Dim results() As Object = Me.Invoke("chrimsCustomerRegister", New Object(-1) {})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function BeginchrimsCustomerRegister(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("chrimsCustomerRegister", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndchrimsCustomerRegister(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub chrimsCustomerRegisterAsync()
            ' Passes Nothing as the user state, so the Completed event carries no marker for this
            ' call.
            Me.chrimsCustomerRegisterAsync(Nothing)
        End Sub
        
        Public Overloads Sub chrimsCustomerRegisterAsync(ByVal userState As Object)
            If (Me.chrimsCustomerRegisterOperationCompleted Is Nothing) Then
                Me.chrimsCustomerRegisterOperationCompleted = AddressOf Me.OnchrimsCustomerRegisterOperationCompleted
            End If
            ' The empty array is used in every calling style for this operation, keeping the three
            ' forms consistent.
            Me.InvokeAsync("chrimsCustomerRegister", New Object(-1) {}, Me.chrimsCustomerRegisterOperationCompleted, userState)
        End Sub
        
        Private Sub OnchrimsCustomerRegisterOperationCompleted(ByVal arg As Object)
            If (Not (Me.chrimsCustomerRegisterCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent chrimsCustomerRegisterCompleted(Me, New chrimsCustomerRegisterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike GetBalance, which takes a Long and returns a balance object, this operation takes
        ''' an Integer acc and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/chrimsAccountBalance", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function chrimsAccountBalance(ByVal acc As Integer) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("chrimsAccountBalance", New Object() {acc})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function BeginchrimsAccountBalance(ByVal acc As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("chrimsAccountBalance", New Object() {acc}, callback, asyncState)
        End Function
        
        Public Function EndchrimsAccountBalance(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub chrimsAccountBalanceAsync(ByVal acc As Integer)
            Me.chrimsAccountBalanceAsync(acc, Nothing)
        End Sub
        
        Public Overloads Sub chrimsAccountBalanceAsync(ByVal acc As Integer, ByVal userState As Object)
            If (Me.chrimsAccountBalanceOperationCompleted Is Nothing) Then
                ' The chrimsAccountBalance completion delegate is created on first use only.
                Me.chrimsAccountBalanceOperationCompleted = AddressOf Me.OnchrimsAccountBalanceOperationCompleted
            End If
            Me.InvokeAsync("chrimsAccountBalance", New Object() {acc}, Me.chrimsAccountBalanceOperationCompleted, userState)
        End Sub
        
        Private Sub OnchrimsAccountBalanceOperationCompleted(ByVal arg As Object)
            If (Not (Me.chrimsAccountBalanceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent chrimsAccountBalanceCompleted(Me, New chrimsAccountBalanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is another parameterless operation returning a DataSet; it builds its request the
        ''' same way as chrimsCustomerRegister.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/chrimsOpenCards", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function chrimsOpenCards() As System.Data.DataSet
            Dim results() As Object = Me.Invoke("chrimsOpenCards", New Object(-1) {})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function BeginchrimsOpenCards(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The asynchronous begin form also sends the empty argument array.
            Return Me.BeginInvoke("chrimsOpenCards", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndchrimsOpenCards(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub chrimsOpenCardsAsync()
            Me.chrimsOpenCardsAsync(Nothing)
        End Sub
        
        Public Overloads Sub chrimsOpenCardsAsync(ByVal userState As Object)
            ' The chrimsOpenCards callback is created on the first call and kept for later calls.
            If (Me.chrimsOpenCardsOperationCompleted Is Nothing) Then
                Me.chrimsOpenCardsOperationCompleted = AddressOf Me.OnchrimsOpenCardsOperationCompleted
            End If
            Me.InvokeAsync("chrimsOpenCards", New Object(-1) {}, Me.chrimsOpenCardsOperationCompleted, userState)
        End Sub
        
        Private Sub OnchrimsOpenCardsOperationCompleted(ByVal arg As Object)
            ' If no chrimsOpenCardsCompleted handler is attached, the finished call's result and
            ' any error are discarded.
            If (Not (Me.chrimsOpenCardsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results are wrapped in the operation's own event argument type before
                ' the event is raised.
                RaiseEvent chrimsOpenCardsCompleted(Me, New chrimsOpenCardsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
