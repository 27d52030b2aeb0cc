' Client-side proxy calls for a SOAP web service, with each remote operation offered in three
' calling styles that share one base-class transport. The blocking form calls Invoke and casts the
' first element of the returned array. The Begin/End pair follows the IAsyncResult pattern, so End
' must receive the token returned by the matching Begin. The ...Async overloads start an
' event-based call: a lazily cached callback field routes completion into a private
' On...OperationCompleted handler, which wraps the base-class result in an operation-specific args
' object and raises the Completed event. In every form the operation name string must equal the
' method's own name, and the object array must list arguments in parameter order.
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
        ''' Each event has its own delegate type, so a handler must match that operation's
        ''' completed-args signature; VB backs each event with a hidden field named after it plus
        ''' "Event", which is what the null checks in the completion handlers read.
        ''' </summary>
        Public Event GETInedaCompleted As GETInedaCompletedEventHandler
        
        Public Event GetSewFeeReportCompleted As GetSewFeeReportCompletedEventHandler
        
        Public Event SetExtSymbolCompleted As SetExtSymbolCompletedEventHandler
        
        Public Event SetExcSymbolCompleted As SetExcSymbolCompletedEventHandler
        
        Public Event SetLocalRateCompleted As SetLocalRateCompletedEventHandler
        
        Public Event SetBaseRateCompleted As SetBaseRateCompletedEventHandler
        
        Public Event SetPotsRateCompleted As SetPotsRateCompletedEventHandler
        
        Public Event SetUKPotsRateCompleted As SetUKPotsRateCompletedEventHandler
        
        Public Event SetIEPotsRateCompleted As SetIEPotsRateCompletedEventHandler
        
        Public Event SetSEPotsRateCompleted As SetSEPotsRateCompletedEventHandler
        
        Public Event SetOrgRateCompleted As SetOrgRateCompletedEventHandler
        
        Public Event SetTaxRateCompleted As SetTaxRateCompletedEventHandler
        
        Public Event SetWinTaxFactorCompleted As SetWinTaxFactorCompletedEventHandler
        
        Public Event SetSaleTaxFactorCompleted As SetSaleTaxFactorCompletedEventHandler
        
        Public Event SetSyncFileCompleted As SetSyncFileCompletedEventHandler
        
        Public Event SendMessageCompleted As SendMessageCompletedEventHandler
        
        Public Event AddGroupCompleted As AddGroupCompletedEventHandler
        
        Public Event DeleteVenueCompleted As DeleteVenueCompletedEventHandler
        
        Public Event DeleteGroupCompleted As DeleteGroupCompletedEventHandler
        
        Public Event cashTransferLogCompleted As cashTransferLogCompletedEventHandler
        
        Public Event UpdateVenueCompleted As UpdateVenueCompletedEventHandler
        
        ''' <summary>
        ''' Document/literal wrapped style sends the arguments as child elements of one wrapper
        ''' element named for the operation, using the parameter names lid, acc and pin as element
        ''' names, so renaming a parameter changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/UpdatePinMap", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdatePinMap(ByVal lid As Long, ByVal acc As String, ByVal pin As String) As String
            ' Invoke blocks until the response arrives, and the string "UpdatePinMap" is how the
            ' base class finds this method's attribute; renaming the function without changing the
            ' string breaks the call. For UpdatePinMap(5, "a", "b") the array {5, "a", "b"} is
            ' serialized in that order, and a SOAP fault surfaces here as an exception rather than
            ' a return value.
            Dim results() As Object = Me.Invoke("UpdatePinMap", New Object() {lid, acc, pin})
            ' Element 0 holds the deserialized return value; if the response carries no value the
            ' cast yields Nothing rather than throwing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Returns at once without waiting for the server; the callback may run on a worker thread,
        ''' so code that touches UI state from it must marshal back itself.
        ''' </summary>
        Public Function BeginUpdatePinMap(ByVal lid As Long, ByVal acc As String, ByVal pin As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UpdatePinMap", New Object() {lid, acc, pin}, callback, asyncState)
        End Function
        
        Public Function EndUpdatePinMap(ByVal asyncResult As System.IAsyncResult) As String
            ' Blocks if the call has not finished yet and rethrows any transport error or SOAP
            ' fault captured during the call, so faults from the Begin form appear only here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as userState leaves the call without a token, so CancelAsync cannot
        ''' single it out.
        ''' </summary>
        Public Overloads Sub UpdatePinMapAsync(ByVal lid As Long, ByVal acc As String, ByVal pin As String)
            Me.UpdatePinMapAsync(lid, acc, pin, Nothing)
        End Sub
        
        Public Overloads Sub UpdatePinMapAsync(ByVal lid As Long, ByVal acc As String, ByVal pin As String, ByVal userState As Object)
            ' The delegate is created on first use and then reused for every later call, so
            ' repeated calls do not allocate a new callback each time.
            If (Me.UpdatePinMapOperationCompleted Is Nothing) Then
                Me.UpdatePinMapOperationCompleted = AddressOf Me.OnUpdatePinMapOperationCompleted
            End If
            ' InvokeAsync captures the synchronization context current at this point, so the
            ' completion handler is posted back to that context, such as the UI thread that
            ' started the call.
            Me.InvokeAsync("UpdatePinMap", New Object() {lid, acc, pin}, Me.UpdatePinMapOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdatePinMapOperationCompleted(ByVal arg As Object)
            ' Skips building the args object when no handler is attached; the check reads the
            ' event's backing field directly.
            If (Not (Me.UpdatePinMapCompletedEvent) Is Nothing) Then
                ' The base class always passes InvokeCompletedEventArgs to this callback, so the
                ' cast from Object holds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is handed on, together with the error, cancel flag and
                ' userState, so a handler must check Error and Cancelled before reading the
                ' result.
                RaiseEvent UpdatePinMapCompleted(Me, New UpdatePinMapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding as UpdatePinMap; only the action and wrapper element name differ, so the
        ''' server tells the two apart solely by that name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/DelPinMap", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DelPinMap(ByVal lid As Long, ByVal acc As String, ByVal pin As String) As String
            ' The argument order {lid, acc, pin} must follow the parameter list; swapping acc and
            ' pin would still compile, since both are strings, but would send each value under the
            ' wrong element.
            Dim results() As Object = Me.Invoke("DelPinMap", New Object() {lid, acc, pin})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The asyncState value is returned unchanged in IAsyncResult.AsyncState, which lets a
        ''' shared callback tell concurrent DelPinMap calls apart.
        ''' </summary>
        Public Function BeginDelPinMap(ByVal lid As Long, ByVal acc As String, ByVal pin As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DelPinMap", New Object() {lid, acc, pin}, callback, asyncState)
        End Function
        
        Public Function EndDelPinMap(ByVal asyncResult As System.IAsyncResult) As String
            ' The token must come from BeginDelPinMap; a token from another proxy call is rejected
            ' by the base class instead of returning that call's result.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub DelPinMapAsync(ByVal lid As Long, ByVal acc As String, ByVal pin As String)
            Me.DelPinMapAsync(lid, acc, pin, Nothing)
        End Sub
        
        Public Overloads Sub DelPinMapAsync(ByVal lid As Long, ByVal acc As String, ByVal pin As String, ByVal userState As Object)
            ' This cache is separate from the other operations' caches, so each operation's
            ' completion always reaches its own handler.
            If (Me.DelPinMapOperationCompleted Is Nothing) Then
                Me.DelPinMapOperationCompleted = AddressOf Me.OnDelPinMapOperationCompleted
            End If
            Me.InvokeAsync("DelPinMap", New Object() {lid, acc, pin}, Me.DelPinMapOperationCompleted, userState)
        End Sub
        
        Private Sub OnDelPinMapOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the result of the async call is discarded without
            ' raising anything.
            If (Not (Me.DelPinMapCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DelPinMapCompleted(Me, New DelPinMapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' AddPinMap shares its parameter shape with DelPinMap and AddPinMapPTP; only the operation
        ''' name string selects which server action runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/AddPinMap", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddPinMap(ByVal lid As Long, ByVal acc As String, ByVal pin As String) As String
            ' Long lid is serialized as a 64-bit XML integer, so values beyond Int32 range pass
            ' through intact.
            Dim results() As Object = Me.Invoke("AddPinMap", New Object() {lid, acc, pin})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginAddPinMap(ByVal lid As Long, ByVal acc As String, ByVal pin As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddPinMap", New Object() {lid, acc, pin}, callback, asyncState)
        End Function
        
        Public Function EndAddPinMap(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AddPinMapAsync(ByVal lid As Long, ByVal acc As String, ByVal pin As String)
            ' Delegates to the four-argument overload, so both overloads go through the same
            ' cached callback and completion path.
            Me.AddPinMapAsync(lid, acc, pin, Nothing)
        End Sub
        
        Public Overloads Sub AddPinMapAsync(ByVal lid As Long, ByVal acc As String, ByVal pin As String, ByVal userState As Object)
            If (Me.AddPinMapOperationCompleted Is Nothing) Then
                Me.AddPinMapOperationCompleted = AddressOf Me.OnAddPinMapOperationCompleted
            End If
            ' Several AddPinMap calls may be outstanding at once; a distinct userState per call is
            ' how the Completed handler matches results to requests.
            Me.InvokeAsync("AddPinMap", New Object() {lid, acc, pin}, Me.AddPinMapOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddPinMapOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddPinMapCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddPinMapCompleted(Me, New AddPinMapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Identical in signature to AddPinMap; calling one where the other was meant still
        ''' compiles and succeeds on the wire, but reaches a different server operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/AddPinMapPTP", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddPinMapPTP(ByVal lid As Long, ByVal acc As String, ByVal pin As String) As String
            ' The string "AddPinMapPTP" must match this method name exactly, because "AddPinMap"
            ' would resolve to the other method's attribute and SOAP action.
            Dim results() As Object = Me.Invoke("AddPinMapPTP", New Object() {lid, acc, pin})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginAddPinMapPTP(ByVal lid As Long, ByVal acc As String, ByVal pin As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddPinMapPTP", New Object() {lid, acc, pin}, callback, asyncState)
        End Function
        
        Public Function EndAddPinMapPTP(ByVal asyncResult As System.IAsyncResult) As String
            ' As with every End method, calling this twice with the same token, or before the
            ' matching Begin, fails in the base class.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AddPinMapPTPAsync(ByVal lid As Long, ByVal acc As String, ByVal pin As String)
            Me.AddPinMapPTPAsync(lid, acc, pin, Nothing)
        End Sub
        
        Public Overloads Sub AddPinMapPTPAsync(ByVal lid As Long, ByVal acc As String, ByVal pin As String, ByVal userState As Object)
            ' Lazily created exactly as in the other operations; this must happen before
            ' InvokeAsync, because passing Nothing would leave the call with no completion path.
            If (Me.AddPinMapPTPOperationCompleted Is Nothing) Then
                Me.AddPinMapPTPOperationCompleted = AddressOf Me.OnAddPinMapPTPOperationCompleted
            End If
            Me.InvokeAsync("AddPinMapPTP", New Object() {lid, acc, pin}, Me.AddPinMapPTPOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddPinMapPTPOperationCompleted(ByVal arg As Object)
            ' A handler attached after the call starts still receives this completion, because the
            ' check happens only when the response arrives.
            If (Not (Me.AddPinMapPTPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddPinMapPTPCompleted(Me, New AddPinMapPTPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The single veninfo argument is serialized with XmlSerializer as one child element named
        ''' vn, so its public fields and properties form the request body.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/AddVenue", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddVenue(ByVal vn As veninfo) As String
            ' A one-element array carries the whole veninfo object; its members become nested
            ' elements rather than separate arguments.
            Dim results() As Object = Me.Invoke("AddVenue", New Object() {vn})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginAddVenue(ByVal vn As veninfo, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The caller must keep vn unchanged until the request has been serialized, since the
            ' array holds a reference to that same object.
            Return Me.BeginInvoke("AddVenue", New Object() {vn}, callback, asyncState)
        End Function
        
        Public Function EndAddVenue(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AddVenueAsync(ByVal vn As veninfo)
            Me.AddVenueAsync(vn, Nothing)
        End Sub
        
        Public Overloads Sub AddVenueAsync(ByVal vn As veninfo, ByVal userState As Object)
            ' Same lazy caching as the other operations, keyed to AddVenue's own field.
            If (Me.AddVenueOperationCompleted Is Nothing) Then
                Me.AddVenueOperationCompleted = AddressOf Me.OnAddVenueOperationCompleted
            End If
            Me.InvokeAsync("AddVenue", New Object() {vn}, Me.AddVenueOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddVenueOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddVenueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args object is built fresh for each completion, so handlers can keep a
                ' reference to it without later calls overwriting it.
                RaiseEvent AddVenueCompleted(Me, New AddVenueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a Community object that XmlSerializer builds from the response body, not a
        ''' string like the operations above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetPTPCommunity", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPTPCommunity(ByVal cmy As String, ByVal xmy As String) As Community
            ' cmy and xmy travel as two sibling elements in that order inside the GetPTPCommunity
            ' wrapper.
            Dim results() As Object = Me.Invoke("GetPTPCommunity", New Object() {cmy, xmy})
            ' The cast succeeds only because the deserializer produced a Community; a missing
            ' result element leaves element 0 as Nothing, and the method returns Nothing.
            Return CType(results(0),Community)
        End Function
        
        Public Function BeginGetPTPCommunity(ByVal cmy As String, ByVal xmy As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetPTPCommunity", New Object() {cmy, xmy}, callback, asyncState)
        End Function
        
        Public Function EndGetPTPCommunity(ByVal asyncResult As System.IAsyncResult) As Community
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Deserialization happens inside EndInvoke, so a response that does not match
            ' Community's XML shape raises an exception here rather than in Begin.
            Return CType(results(0),Community)
        End Function
        
        Public Overloads Sub GetPTPCommunityAsync(ByVal cmy As String, ByVal xmy As String)
            Me.GetPTPCommunityAsync(cmy, xmy, Nothing)
        End Sub
        
        Public Overloads Sub GetPTPCommunityAsync(ByVal cmy As String, ByVal xmy As String, ByVal userState As Object)
            If (Me.GetPTPCommunityOperationCompleted Is Nothing) Then
                Me.GetPTPCommunityOperationCompleted = AddressOf Me.OnGetPTPCommunityOperationCompleted
            End If
            ' Both strings are captured in the array at call time; changing the caller's variables
            ' afterwards does not affect the request.
            Me.InvokeAsync("GetPTPCommunity", New Object() {cmy, xmy}, Me.GetPTPCommunityOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPTPCommunityOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPTPCommunityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPTPCommunityCompleted(Me, New GetPTPCommunityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetOrganization returns the same Community type as GetPTPCommunity, so callers can
        ''' handle both results with one code path; only the second argument and the action differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetOrganization", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOrganization(ByVal cmy As String, ByVal org As String) As Community
            ' The second element is sent under the name org rather than xmy, matching this
            ' method's parameter name in the wrapped request.
            Dim results() As Object = Me.Invoke("GetOrganization", New Object() {cmy, org})
            Return CType(results(0),Community)
        End Function
        
        Public Function BeginGetOrganization(ByVal cmy As String, ByVal org As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetOrganization", New Object() {cmy, org}, callback, asyncState)
        End Function
        
        Public Function EndGetOrganization(ByVal asyncResult As System.IAsyncResult) As Community
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns Nothing when the server reply has no result element, so callers must check
            ' for Nothing before using the Community.
            Return CType(results(0),Community)
        End Function
        
        Public Overloads Sub GetOrganizationAsync(ByVal cmy As String, ByVal org As String)
            Me.GetOrganizationAsync(cmy, org, Nothing)
        End Sub
        
        Public Overloads Sub GetOrganizationAsync(ByVal cmy As String, ByVal org As String, ByVal userState As Object)
            If (Me.GetOrganizationOperationCompleted Is Nothing) Then
                Me.GetOrganizationOperationCompleted = AddressOf Me.OnGetOrganizationOperationCompleted
            End If
            ' Completion is posted to the context captured here, so a call started from a UI
            ' thread raises GetOrganizationCompleted on that thread.
            Me.InvokeAsync("GetOrganization", New Object() {cmy, org}, Me.GetOrganizationOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetOrganizationOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetOrganizationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the raw Results array; reading the result through it after
                ' an error or cancellation is not meaningful, so handlers should check Error and
                ' Cancelled first.
                RaiseEvent GetOrganizationCompleted(Me, New GetOrganizationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
