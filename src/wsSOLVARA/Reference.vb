' Wraps a SOAP web service as a client object, so that each remote operation can be called like a
' local method and always returns a String. Each operation comes in three forms: a blocking call
' through Invoke, a Begin/End pair built on IAsyncResult, and an event-based Async form whose
' completion delegate is created on first use and kept in a field for later calls. Arguments go
' out as an Object array in the same order as the method's parameters, and the reply is read from
' the first element of the result array. The veninfo, vtInfo and itInfo classes are plain data
' holders whose public properties the XmlSerializer maps to XML elements in the service's
' namespace.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSOLVARA
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion delegate for SetTaxRateAsync. It stays Nothing until the first call to that
        ''' method, which creates it once; every later call reuses the same instance.
        ''' </summary>
        Private SetTaxRateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for SetWinTaxFactorAsync, created on first use just like the
        ''' SetTaxRate one.
        ''' </summary>
        Private SetWinTaxFactorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for SetSaleTaxFactorAsync; it stays Nothing until that method
        ''' first runs.
        ''' </summary>
        Private SetSaleTaxFactorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for SetSyncFileAsync, created lazily.
        ''' </summary>
        Private SetSyncFileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for SendMessageAsync, created lazily.
        ''' </summary>
        Private SendMessageOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for AddGroupAsync, created lazily.
        ''' </summary>
        Private AddGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for DeleteVenueAsync, created lazily.
        ''' </summary>
        Private DeleteVenueOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for DeleteGroupAsync, created lazily.
        ''' </summary>
        Private DeleteGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for cashTransferLogAsync; its lowercase name matches the
        ''' operation it serves.
        ''' </summary>
        Private cashTransferLogOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for UpdateVenueAsync, created lazily.
        ''' </summary>
        Private UpdateVenueOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Finishes a SetTaxRate call that was started with the Begin form. Pass it the exact
        ''' IAsyncResult that call returned. EndInvoke blocks until the reply arrives and rethrows
        ''' any error from the request, so exceptions appear here and not at Begin time.
        ''' </summary>
        Public Function EndSetTaxRate(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 of the result array holds the web method's return value. CType converts it
            ' to String and throws InvalidCastException if it is of another type.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. Calls made this way carry no token, so a completion handler
        ''' cannot tell them apart and CancelAsync cannot target them one by one.
        ''' </summary>
        Public Overloads Sub SetTaxRateAsync(ByVal org As String, ByVal grp As String, ByVal exx As Double)
            Me.SetTaxRateAsync(org, grp, exx, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once. The outcome arrives later through the SetTaxRateCompleted event, and
        ''' userState comes back unchanged in the event args so the caller can match a reply to its
        ''' request.
        ''' </summary>
        Public Overloads Sub SetTaxRateAsync(ByVal org As String, ByVal grp As String, ByVal exx As Double, ByVal userState As Object)
            ' The delegate is built only once. Later calls skip this branch and pass the same
            ' delegate to InvokeAsync.
            If (Me.SetTaxRateOperationCompleted Is Nothing) Then
                Me.SetTaxRateOperationCompleted = AddressOf Me.OnSetTaxRateOperationCompleted
            End If
            ' Values are bound to the web method's parameters by position. For example, ("A", "B",
            ' 0.5) becomes {"A", "B", 0.5}, so reordering this array would send each value under
            ' the wrong parameter.
            Me.InvokeAsync("SetTaxRate", New Object() {org, grp, exx}, Me.SetTaxRateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes. arg is the base class's InvokeCompletedEventArgs
        ''' carrying the raw result array, any error, the cancel flag and the caller's userState.
        ''' </summary>
        Private Sub OnSetTaxRateOperationCompleted(ByVal arg As Object)
            ' SetTaxRateCompletedEvent is the hidden backing field that Visual Basic creates for
            ' the SetTaxRateCompleted event. When no handler is attached, the args object is never
            ' built and the result, including any error, is simply dropped.
            If (Not (Me.SetTaxRateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values are passed through unchanged. A handler should check Error and
                ' Cancelled before it trusts the result.
                RaiseEvent SetTaxRateCompleted(Me, New SetTaxRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sets the SOAPAction header, the request and response namespaces, literal encoding and
        ''' wrapped parameters, so each argument is sent as a child element of an element named
        ''' after the method. These values must match the server's contract or the call will not be
        ''' recognised.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetWinTaxFactor", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetWinTaxFactor(ByVal org As String, ByVal grp As String, ByVal exx As Double) As String
            ' Blocks the calling thread until the HTTP reply is read. A SOAP fault returned by the
            ' server is raised here as a SoapException.
            Dim results() As Object = Me.Invoke("SetWinTaxFactor", New Object() {org, grp, exx})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the request and returns at once. The callback is invoked when the reply is ready,
        ''' asyncState comes back as the IAsyncResult's AsyncState, and EndSetWinTaxFactor must then
        ''' be called to get the String.
        ''' </summary>
        Public Function BeginSetWinTaxFactor(ByVal org As String, ByVal grp As String, ByVal exx As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SetWinTaxFactor", New Object() {org, grp, exx}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginSetWinTaxFactor. It blocks if the reply has not
        ''' arrived yet and rethrows any error from the request.
        ''' </summary>
        Public Function EndSetWinTaxFactor(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that has no userState, so only one untracked call should be relied
        ''' on at a time.
        ''' </summary>
        Public Overloads Sub SetWinTaxFactorAsync(ByVal org As String, ByVal grp As String, ByVal exx As Double)
            Me.SetWinTaxFactorAsync(org, grp, exx, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the cached delegate on first use and then queues the request. The result is
        ''' reported through the SetWinTaxFactorCompleted event.
        ''' </summary>
        Public Overloads Sub SetWinTaxFactorAsync(ByVal org As String, ByVal grp As String, ByVal exx As Double, ByVal userState As Object)
            If (Me.SetWinTaxFactorOperationCompleted Is Nothing) Then
                Me.SetWinTaxFactorOperationCompleted = AddressOf Me.OnSetWinTaxFactorOperationCompleted
            End If
            ' Argument order org, grp, exx matches the synchronous SetWinTaxFactor exactly.
            Me.InvokeAsync("SetWinTaxFactor", New Object() {org, grp, exx}, Me.SetWinTaxFactorOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetWinTaxFactorOperationCompleted(ByVal arg As Object)
            ' Skips all work when no SetWinTaxFactorCompleted handler is attached.
            If (Not (Me.SetWinTaxFactorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base class's completion data in the operation-specific args type
                ' before raising the event.
                RaiseEvent SetWinTaxFactorCompleted(Me, New SetWinTaxFactorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same contract shape as SetWinTaxFactor, except the third parameter is sxx. Because both
        ''' take (String, String, Double), calling the wrong one still compiles but updates the
        ''' other value on the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetSaleTaxFactor", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetSaleTaxFactor(ByVal org As String, ByVal grp As String, ByVal sxx As Double) As String
            ' Sends org, grp and sxx in that order and returns the server's String reply.
            Dim results() As Object = Me.Invoke("SetSaleTaxFactor", New Object() {org, grp, sxx})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form for SetSaleTaxFactor; complete it with EndSetSaleTaxFactor.
        ''' </summary>
        Public Function BeginSetSaleTaxFactor(ByVal org As String, ByVal grp As String, ByVal sxx As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SetSaleTaxFactor", New Object() {org, grp, sxx}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Retrieves the String reply and rethrows any failure of the request started by
        ''' BeginSetSaleTaxFactor.
        ''' </summary>
        Public Function EndSetSaleTaxFactor(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same as the next overload with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub SetSaleTaxFactorAsync(ByVal org As String, ByVal grp As String, ByVal sxx As Double)
            Me.SetSaleTaxFactorAsync(org, grp, sxx, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the completion delegate, then queues the request. The outcome arrives
        ''' through SetSaleTaxFactorCompleted.
        ''' </summary>
        Public Overloads Sub SetSaleTaxFactorAsync(ByVal org As String, ByVal grp As String, ByVal sxx As Double, ByVal userState As Object)
            If (Me.SetSaleTaxFactorOperationCompleted Is Nothing) Then
                Me.SetSaleTaxFactorOperationCompleted = AddressOf Me.OnSetSaleTaxFactorOperationCompleted
            End If
            Me.InvokeAsync("SetSaleTaxFactor", New Object() {org, grp, sxx}, Me.SetSaleTaxFactorOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetSaleTaxFactorOperationCompleted(ByVal arg As Object)
            ' Does nothing when no SetSaleTaxFactorCompleted handler is attached.
            If (Not (Me.SetSaleTaxFactorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetSaleTaxFactorCompleted(Me, New SetSaleTaxFactorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' lid is a Long, so it is serialized as a 64-bit integer element, and dat is sent as text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetSyncFile", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetSyncFile(ByVal lid As Long, ByVal dat As String) As String
            ' The array order lid, dat must follow the parameter order of the web method.
            Dim results() As Object = Me.Invoke("SetSyncFile", New Object() {lid, dat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form for SetSyncFile; it must be paired with EndSetSyncFile.
        ''' </summary>
        Public Function BeginSetSyncFile(ByVal lid As Long, ByVal dat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SetSyncFile", New Object() {lid, dat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String reply from the first result element, or rethrows the request's error.
        ''' </summary>
        Public Function EndSetSyncFile(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Overload without userState; it forwards Nothing.
        ''' </summary>
        Public Overloads Sub SetSyncFileAsync(ByVal lid As Long, ByVal dat As String)
            Me.SetSyncFileAsync(lid, dat, Nothing)
        End Sub
        
        ''' <summary>
        ''' The first call creates and caches the completion delegate. Replies come back through
        ''' SetSyncFileCompleted.
        ''' </summary>
        Public Overloads Sub SetSyncFileAsync(ByVal lid As Long, ByVal dat As String, ByVal userState As Object)
            If (Me.SetSyncFileOperationCompleted Is Nothing) Then
                Me.SetSyncFileOperationCompleted = AddressOf Me.OnSetSyncFileOperationCompleted
            End If
            Me.InvokeAsync("SetSyncFile", New Object() {lid, dat}, Me.SetSyncFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetSyncFileOperationCompleted(ByVal arg As Object)
            ' The event is raised only if a handler is attached when the request finishes, not
            ' when it started.
            If (Not (Me.SetSyncFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetSyncFileCompleted(Me, New SetSyncFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes four arguments in the order lid, org, grp, txt. The three Strings can be swapped
        ''' without a compile error, so their order matters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SendMessage", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendMessage(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal txt As String) As String
            ' Builds the argument array in exactly the parameter order and blocks until the reply
            ' arrives.
            Dim results() As Object = Me.Invoke("SendMessage", New Object() {lid, org, grp, txt})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form for SendMessage; pair it with EndSendMessage.
        ''' </summary>
        Public Function BeginSendMessage(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal txt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SendMessage", New Object() {lid, org, grp, txt}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the SendMessage reply arrives and returns it as a String, rethrowing any
        ''' error.
        ''' </summary>
        Public Function EndSendMessage(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub SendMessageAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal txt As String)
            Me.SendMessageAsync(lid, org, grp, txt, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues SendMessage and reports through SendMessageCompleted, creating the delegate on
        ''' first use.
        ''' </summary>
        Public Overloads Sub SendMessageAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal txt As String, ByVal userState As Object)
            If (Me.SendMessageOperationCompleted Is Nothing) Then
                Me.SendMessageOperationCompleted = AddressOf Me.OnSendMessageOperationCompleted
            End If
            Me.InvokeAsync("SendMessage", New Object() {lid, org, grp, txt}, Me.SendMessageOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendMessageOperationCompleted(ByVal arg As Object)
            ' Builds the event args only when a SendMessageCompleted handler is attached.
            If (Not (Me.SendMessageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendMessageCompleted(Me, New SendMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Six parameters in the order cmy, org, grp, pwd, exx, sxx. exx and sxx are both Double,
        ''' so swapping them compiles but sends each value in the other's place.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/AddGroup", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddGroup(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal pwd As String, ByVal exx As Double, ByVal sxx As Double) As String
            ' Each value is bound by its position in this array, so the order here must match the
            ' signature above.
            Dim results() As Object = Me.Invoke("AddGroup", New Object() {cmy, org, grp, pwd, exx, sxx})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form for AddGroup; pair it with EndAddGroup.
        ''' </summary>
        Public Function BeginAddGroup(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal pwd As String, ByVal exx As Double, ByVal sxx As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddGroup", New Object() {cmy, org, grp, pwd, exx, sxx}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the AddGroup reply or rethrows its failure.
        ''' </summary>
        Public Function EndAddGroup(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub AddGroupAsync(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal pwd As String, ByVal exx As Double, ByVal sxx As Double)
            Me.AddGroupAsync(cmy, org, grp, pwd, exx, sxx, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues AddGroup and reports through AddGroupCompleted, creating the delegate on first
        ''' use.
        ''' </summary>
        Public Overloads Sub AddGroupAsync(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal pwd As String, ByVal exx As Double, ByVal sxx As Double, ByVal userState As Object)
            If (Me.AddGroupOperationCompleted Is Nothing) Then
                Me.AddGroupOperationCompleted = AddressOf Me.OnAddGroupOperationCompleted
            End If
            Me.InvokeAsync("AddGroup", New Object() {cmy, org, grp, pwd, exx, sxx}, Me.AddGroupOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddGroupOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no AddGroupCompleted handler is attached.
            If (Not (Me.AddGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddGroupCompleted(Me, New AddGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only lid, so the argument array below has exactly one element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/DeleteVenue", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteVenue(ByVal lid As Long) As String
            ' Blocks until the server replies to DeleteVenue.
            Dim results() As Object = Me.Invoke("DeleteVenue", New Object() {lid})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form for DeleteVenue; finish it with EndDeleteVenue.
        ''' </summary>
        Public Function BeginDeleteVenue(ByVal lid As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteVenue", New Object() {lid}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DeleteVenue reply or rethrows its error.
        ''' </summary>
        Public Function EndDeleteVenue(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub DeleteVenueAsync(ByVal lid As Long)
            Me.DeleteVenueAsync(lid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues DeleteVenue and reports through DeleteVenueCompleted.
        ''' </summary>
        Public Overloads Sub DeleteVenueAsync(ByVal lid As Long, ByVal userState As Object)
            If (Me.DeleteVenueOperationCompleted Is Nothing) Then
                Me.DeleteVenueOperationCompleted = AddressOf Me.OnDeleteVenueOperationCompleted
            End If
            Me.InvokeAsync("DeleteVenue", New Object() {lid}, Me.DeleteVenueOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteVenueOperationCompleted(ByVal arg As Object)
            ' Does nothing without a DeleteVenueCompleted handler.
            If (Not (Me.DeleteVenueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteVenueCompleted(Me, New DeleteVenueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes two Strings, org then grp, in the same order every other group operation here
        ''' uses.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/DeleteGroup", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteGroup(ByVal org As String, ByVal grp As String) As String
            ' Blocks until the DeleteGroup reply arrives.
            Dim results() As Object = Me.Invoke("DeleteGroup", New Object() {org, grp})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form for DeleteGroup; finish it with EndDeleteGroup.
        ''' </summary>
        Public Function BeginDeleteGroup(ByVal org As String, ByVal grp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteGroup", New Object() {org, grp}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DeleteGroup reply or rethrows its error.
        ''' </summary>
        Public Function EndDeleteGroup(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub DeleteGroupAsync(ByVal org As String, ByVal grp As String)
            Me.DeleteGroupAsync(org, grp, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues DeleteGroup and reports through DeleteGroupCompleted.
        ''' </summary>
        Public Overloads Sub DeleteGroupAsync(ByVal org As String, ByVal grp As String, ByVal userState As Object)
            If (Me.DeleteGroupOperationCompleted Is Nothing) Then
                Me.DeleteGroupOperationCompleted = AddressOf Me.OnDeleteGroupOperationCompleted
            End If
            Me.InvokeAsync("DeleteGroup", New Object() {org, grp}, Me.DeleteGroupOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteGroupOperationCompleted(ByVal arg As Object)
            ' Does nothing without a DeleteGroupCompleted handler.
            If (Not (Me.DeleteGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteGroupCompleted(Me, New DeleteGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The lowercase operation name must stay exactly as the server declares it, because the
        ''' string passed to Invoke and the SOAPAction both identify the web method. Parameters go
        ''' in the order org, grp, ven, lid, amt.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/cashTransferLog", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cashTransferLog(ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal lid As Long, ByVal amt As Double) As String
            ' Mixes String, Long and Double values in one array. Each is serialized by its runtime
            ' type in this position.
            Dim results() As Object = Me.Invoke("cashTransferLog", New Object() {org, grp, ven, lid, amt})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form for cashTransferLog; finish it with EndcashTransferLog.
        ''' </summary>
        Public Function BegincashTransferLog(ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal lid As Long, ByVal amt As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("cashTransferLog", New Object() {org, grp, ven, lid, amt}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the reply or rethrows the error of the call started by BegincashTransferLog.
        ''' </summary>
        Public Function EndcashTransferLog(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub cashTransferLogAsync(ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal lid As Long, ByVal amt As Double)
            Me.cashTransferLogAsync(org, grp, ven, lid, amt, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues cashTransferLog and reports through cashTransferLogCompleted, creating the
        ''' delegate on first use.
        ''' </summary>
        Public Overloads Sub cashTransferLogAsync(ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal lid As Long, ByVal amt As Double, ByVal userState As Object)
            If (Me.cashTransferLogOperationCompleted Is Nothing) Then
                Me.cashTransferLogOperationCompleted = AddressOf Me.OncashTransferLogOperationCompleted
            End If
            Me.InvokeAsync("cashTransferLog", New Object() {org, grp, ven, lid, amt}, Me.cashTransferLogOperationCompleted, userState)
        End Sub
        
        Private Sub OncashTransferLogOperationCompleted(ByVal arg As Object)
            ' Builds the event args only when a cashTransferLogCompleted handler is attached.
            If (Not (Me.cashTransferLogCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent cashTransferLogCompleted(Me, New cashTransferLogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one Venue object, which the XmlSerializer writes as a nested element built from
        ''' its public members.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/UpdateVenue", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateVenue(ByVal vn As Venue) As String
            ' The object is serialized when the call is made, so changes to vn after this line
            ' returns do not reach the server.
            Dim results() As Object = Me.Invoke("UpdateVenue", New Object() {vn})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form for UpdateVenue; vn is serialized when the request is sent, not when End is
        ''' called.
        ''' </summary>
        Public Function BeginUpdateVenue(ByVal vn As Venue, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UpdateVenue", New Object() {vn}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the UpdateVenue reply or rethrows its error.
        ''' </summary>
        Public Function EndUpdateVenue(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub UpdateVenueAsync(ByVal vn As Venue)
            Me.UpdateVenueAsync(vn, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues UpdateVenue and reports through UpdateVenueCompleted.
        ''' </summary>
        Public Overloads Sub UpdateVenueAsync(ByVal vn As Venue, ByVal userState As Object)
            If (Me.UpdateVenueOperationCompleted Is Nothing) Then
                Me.UpdateVenueOperationCompleted = AddressOf Me.OnUpdateVenueOperationCompleted
            End If
            Me.InvokeAsync("UpdateVenue", New Object() {vn}, Me.UpdateVenueOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateVenueOperationCompleted(ByVal arg As Object)
            ' Does nothing without an UpdateVenueCompleted handler.
            If (Not (Me.UpdateVenueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateVenueCompleted(Me, New UpdateVenueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Hides the base method with Shadows but only forwards to it. A pending Async call started
        ''' with the same userState is cancelled, and its completion event then reports Cancelled as
        ''' True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or an empty string returns False before any parsing, so those inputs never
            ' reach the Uri constructor.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' Any other string that is not an absolute URI makes the Uri constructor throw
            ' UriFormatException, which is not caught here.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both tests must pass: a remote host on a high port, or localhost on a port below
            ' 1024, both give False.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Data holder mapped to XML in the service's namespace. Each public property becomes an
    ''' element with the same name, so renaming a property changes what is sent and read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class veninfo
        
        ''' <summary>
        ''' Each field below is the private store behind the property of the same stem. Until set,
        ''' Strings are Nothing and numbers are 0.
        ''' </summary>
        Private orgField As String
        
        Private grpField As String
        
        Private venField As String
        
        Private lidField As Long
        
        Private typField As String
        
        Private balField As Double
        
        Private cidField As Long
        
        Private accField As String
        
        Private pinField As String
        
        Private pccField As String
        
        Private ppnField As String
        
        Private jobField As String
        
        Private tx1Field As String
        
        Private tx2Field As String
        
        Private flgField As Integer
        
        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set
                Me.orgField = value
            End Set
        End Property
        
        Public Property grp() As String
            Get
                Return Me.grpField
            End Get
            Set
                Me.grpField = value
            End Set
        End Property
        
        Public Property ven() As String
            Get
                Return Me.venField
            End Get
            Set
                Me.venField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Long, so it holds 64-bit values. If the element is missing from incoming XML, it stays
        ''' 0.
        ''' </summary>
        Public Property lid() As Long
            Get
                Return Me.lidField
            End Get
            Set
                Me.lidField = value
            End Set
        End Property
        
        Public Property typ() As String
            Get
                Return Me.typField
            End Get
            Set
                Me.typField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Double. If the element is absent when deserializing, it keeps its default of 0.
        ''' </summary>
        Public Property bal() As Double
            Get
                Return Me.balField
            End Get
            Set
                Me.balField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Long like lid; its value is only stored and returned, never checked.
        ''' </summary>
        Public Property cid() As Long
            Get
                Return Me.cidField
            End Get
            Set
                Me.cidField = value
            End Set
        End Property
        
        Public Property acc() As String
            Get
                Return Me.accField
            End Get
            Set
                Me.accField = value
            End Set
        End Property
        
        Public Property pin() As String
            Get
                Return Me.pinField
            End Get
            Set
                Me.pinField = value
            End Set
        End Property
        
        Public Property pcc() As String
            Get
                Return Me.pccField
            End Get
            Set
                Me.pccField = value
            End Set
        End Property
        
        Public Property ppn() As String
            Get
                Return Me.ppnField
            End Get
            Set
                Me.ppnField = value
            End Set
        End Property
        
        Public Property job() As String
            Get
                Return Me.jobField
            End Get
            Set
                Me.jobField = value
            End Set
        End Property
        
        Public Property tx1() As String
            Get
                Return Me.tx1Field
            End Get
            Set
                Me.tx1Field = value
            End Set
        End Property
        
        Public Property tx2() As String
            Get
                Return Me.tx2Field
            End Get
            Set
                Me.tx2Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' An Integer that the setter stores without any range check.
        ''' </summary>
        Public Property flg() As Integer
            Get
                Return Me.flgField
            End Get
            Set
                Me.flgField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Data holder with the same namespace and shape as itInfo except for the names of its last two
    ''' properties. Because the class name is also the XML type name, the two are not
    ''' interchangeable on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class vtInfo
        
        ''' <summary>
        ''' Private stores for the five properties below. The Strings start as Nothing and the
        ''' Doubles start at 0.
        ''' </summary>
        Private tpsField As String
        
        Private tplField As String
        
        Private curField As String
        
        Private vtDolField As Double
        
        Private vtSekField As Double
        
        Public Property tps() As String
            Get
                Return Me.tpsField
            End Get
            Set
                Me.tpsField = value
            End Set
        End Property
        
        Public Property tpl() As String
            Get
                Return Me.tplField
            End Get
            Set
                Me.tplField = value
            End Set
        End Property
        
        Public Property cur() As String
            Get
                Return Me.curField
            End Get
            Set
                Me.curField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Double serialized under the element name vtDol. It defaults to 0 when the element is
        ''' absent.
        ''' </summary>
        Public Property vtDol() As Double
            Get
                Return Me.vtDolField
            End Get
            Set
                Me.vtDolField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Double serialized under the element name vtSek. It defaults to 0 when the element is
        ''' absent.
        ''' </summary>
        Public Property vtSek() As Double
            Get
                Return Me.vtSekField
            End Get
            Set
                Me.vtSekField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Mirrors vtInfo field for field, but serializes as its own XML type with itDol and itSek in
    ''' place of vtDol and vtSek.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class itInfo
        
        ''' <summary>
        ''' Private stores for the properties below, with the same defaults as in vtInfo.
        ''' </summary>
        Private tpsField As String
        
        Private tplField As String
        
        Private curField As String
        
        Private itDolField As Double
        
        Private itSekField As Double
        
        Public Property tps() As String
            Get
                Return Me.tpsField
            End Get
            Set
                Me.tpsField = value
            End Set
        End Property
        
        Public Property tpl() As String
            Get
                Return Me.tplField
            End Get
            Set
                Me.tplField = value
            End Set
        End Property
        
        Public Property cur() As String
            Get
                Return Me.curField
            End Get
            Set
                Me.curField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Double written and read as the element itDol.
        ''' </summary>
        Public Property itDol() As Double
            Get
                Return Me.itDolField
            End Get
            Set
                Me.itDolField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Double written and read as the element itSek. Like every property here, the setter
        ''' stores the value without any check.
        ''' </summary>
        Public Property itSek() As Double
            Get
                Return Me.itSekField
            End Get
            Set
                Me.itSekField = value
            End Set
        End Property
    End Class
    
End Namespace
