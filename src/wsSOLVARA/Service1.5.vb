' Wraps a set of remote SOAP operations so the rest of the program can call them like local
' methods. Each operation is offered over the SoapHttpClientProtocol base in three styles: a
' blocking call through Invoke, a Begin/End pair through BeginInvoke and EndInvoke, and an
' event-based ...Async method through InvokeAsync that later raises a ...Completed event.
' Arguments travel as a positional Object array, and the reply comes back as an Object array whose
' first element is cast to the declared return type. The only per-instance state added here is one
' cached SendOrPostCallback per operation, filled on the first event-based call and reused
' afterwards. A Begin call is paired with its matching End call on the same instance to collect
' the result or the error.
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
        ''' Holds the delegate handed to InvokeAsync for GetCommunity. It stays Nothing until the
        ''' first GetCommunityAsync call fills it, and later calls reuse that one instance instead
        ''' of allocating a delegate each time. Each completion field below follows the same rule
        ''' for its own operation.
        ''' </summary>
        Private GetCommunityOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewTerminalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AutoTerminalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TerminalUpdateVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private setSoccerResultsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBelsavikControlOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFilePathOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMonitorTracksOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTrackOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ResetTermialKeepAliveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private setTracksStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTracksStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Marks the call as document/literal with wrapped parameters. The request body is a single
        ''' element named after the operation in the request namespace, with the parameters as
        ''' children in declaration order. The first argument is sent as the SOAPAction header, and
        ''' the attributes on the other operations differ only in that action and name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetCommunity", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCommunity(ByVal cmy As String) As Community
            ' Invoke finds this method's metadata through the string name, so the string must
            ' equal the Visual Basic method name exactly. The array order must match the parameter
            ' list. A SOAP fault or transport error surfaces here as an exception, and then
            ' nothing is returned.
            Dim results() As Object = Me.Invoke("GetCommunity", New Object() {cmy})
            ' The first element of the reply array holds the return value. CType yields Nothing
            ' when that element is Nothing, so callers should test the Community for Nothing
            ' before using it.
            Return CType(results(0),Community)
        End Function
        
        '''<remarks/>
        Public Function BeginGetCommunity(ByVal cmy As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the request without blocking and returns at once. The callback, if given,
            ' runs when the reply arrives, and asyncState is carried on the returned IAsyncResult
            ' for the caller to read there.
            Return Me.BeginInvoke("GetCommunity", New Object() {cmy}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetCommunity(ByVal asyncResult As System.IAsyncResult) As Community
            ' EndInvoke blocks until the reply has arrived if it has not yet. It also rethrows any
            ' error raised during the call, so failures of a BeginGetCommunity request appear here
            ' rather than at the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Community)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCommunityAsync(ByVal cmy As String)
            ' Passing Nothing as user state leaves this call with no token to single it out later,
            ' for example in CancelAsync or inside the completed handler.
            Me.GetCommunityAsync(cmy, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCommunityAsync(ByVal cmy As String, ByVal userState As Object)
            ' The delegate is built lazily and kept in the field, so every event-based call of
            ' this operation after the first reuses the same instance.
            If (Me.GetCommunityOperationCompleted Is Nothing) Then
                Me.GetCommunityOperationCompleted = AddressOf Me.OnGetCommunityOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context, so
            ' OnGetCommunityOperationCompleted later runs on that context rather than on a pool
            ' thread. In a Windows Forms app started from the UI thread, the handler can therefore
            ' touch controls directly.
            Me.InvokeAsync("GetCommunity", New Object() {cmy}, Me.GetCommunityOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCommunityOperationCompleted(ByVal arg As Object)
            ' GetCommunityCompletedEvent is the hidden field Visual Basic creates behind the
            ' GetCommunityCompleted event. When no handler is attached, the reply and any error
            ' are dropped without being raised or thrown.
            If (Not (Me.GetCommunityCompletedEvent) Is Nothing) Then
                ' The cast relies on the base class passing an InvokeCompletedEventArgs as the
                ' callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged. An error on an
                ' event-based call therefore reaches the handler through the event args instead of
                ' being thrown to the caller.
                RaiseEvent GetCommunityCompleted(Me, New GetCommunityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a whole Venue and receives a Venue back. The returned object is deserialized from
        ''' the reply, so it is not vn itself, and anything the server changes shows up only on the
        ''' returned instance.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/NewTerminal", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NewTerminal(ByVal vn As Venue) As Venue
            Dim results() As Object = Me.Invoke("NewTerminal", New Object() {vn})
            Return CType(results(0),Venue)
        End Function
        
        '''<remarks/>
        Public Function BeginNewTerminal(ByVal vn As Venue, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("NewTerminal", New Object() {vn}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndNewTerminal(ByVal asyncResult As System.IAsyncResult) As Venue
            ' Takes the IAsyncResult from BeginNewTerminal on this same instance. Every Begin
            ' method returns the same IAsyncResult type, so the compiler does not catch a result
            ' handed over from a different operation.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Venue)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NewTerminalAsync(ByVal vn As Venue)
            Me.NewTerminalAsync(vn, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NewTerminalAsync(ByVal vn As Venue, ByVal userState As Object)
            If (Me.NewTerminalOperationCompleted Is Nothing) Then
                Me.NewTerminalOperationCompleted = AddressOf Me.OnNewTerminalOperationCompleted
            End If
            Me.InvokeAsync("NewTerminal", New Object() {vn}, Me.NewTerminalOperationCompleted, userState)
        End Sub
        
        Private Sub OnNewTerminalOperationCompleted(ByVal arg As Object)
            If (Not (Me.NewTerminalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NewTerminalCompleted(Me, New NewTerminalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes seven strings that travel by position. Swapping two of them at a call site, such
        ''' as acc and pin or ptpAcc and ptpPin, still compiles because all are String, and the
        ''' server then receives each value under the other's element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/AutoTerminal", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AutoTerminal(ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal acc As String, ByVal pin As String, ByVal ptpAcc As String, ByVal ptpPin As String) As String
            ' The array order org, grp, ven, acc, pin, ptpAcc, ptpPin must match the parameter
            ' list exactly, because Invoke binds the elements to parameters by position.
            Dim results() As Object = Me.Invoke("AutoTerminal", New Object() {org, grp, ven, acc, pin, ptpAcc, ptpPin})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginAutoTerminal(ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal acc As String, ByVal pin As String, ByVal ptpAcc As String, ByVal ptpPin As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AutoTerminal", New Object() {org, grp, ven, acc, pin, ptpAcc, ptpPin}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAutoTerminal(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AutoTerminalAsync(ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal acc As String, ByVal pin As String, ByVal ptpAcc As String, ByVal ptpPin As String)
            ' Forwards to the eight-argument overload with Nothing as user state, so both
            ' overloads share one completion path.
            Me.AutoTerminalAsync(org, grp, ven, acc, pin, ptpAcc, ptpPin, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AutoTerminalAsync(ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal acc As String, ByVal pin As String, ByVal ptpAcc As String, ByVal ptpPin As String, ByVal userState As Object)
            If (Me.AutoTerminalOperationCompleted Is Nothing) Then
                Me.AutoTerminalOperationCompleted = AddressOf Me.OnAutoTerminalOperationCompleted
            End If
            ' Concurrent event-based calls all report through the same AutoTerminalCompleted
            ' event. A handler can tell them apart only by the userState each call supplied.
            Me.InvokeAsync("AutoTerminal", New Object() {org, grp, ven, acc, pin, ptpAcc, ptpPin}, Me.AutoTerminalOperationCompleted, userState)
        End Sub
        
        Private Sub OnAutoTerminalOperationCompleted(ByVal arg As Object)
            If (Not (Me.AutoTerminalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AutoTerminalCompleted(Me, New AutoTerminalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both values go as strings. Here lid is a String, while ResetTermialKeepAlive and
        ''' GetTracks take lid as a Long, so a caller holding a numeric id must convert it before
        ''' this call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/TerminalUpdateVersion", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TerminalUpdateVersion(ByVal lid As String, ByVal version As String) As String
            Dim results() As Object = Me.Invoke("TerminalUpdateVersion", New Object() {lid, version})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginTerminalUpdateVersion(ByVal lid As String, ByVal version As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TerminalUpdateVersion", New Object() {lid, version}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTerminalUpdateVersion(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TerminalUpdateVersionAsync(ByVal lid As String, ByVal version As String)
            Me.TerminalUpdateVersionAsync(lid, version, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TerminalUpdateVersionAsync(ByVal lid As String, ByVal version As String, ByVal userState As Object)
            If (Me.TerminalUpdateVersionOperationCompleted Is Nothing) Then
                Me.TerminalUpdateVersionOperationCompleted = AddressOf Me.OnTerminalUpdateVersionOperationCompleted
            End If
            Me.InvokeAsync("TerminalUpdateVersion", New Object() {lid, version}, Me.TerminalUpdateVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OnTerminalUpdateVersionOperationCompleted(ByVal arg As Object)
            If (Not (Me.TerminalUpdateVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TerminalUpdateVersionCompleted(Me, New TerminalUpdateVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no parameters, so the wrapped request element is empty and the string reply is the
        ''' only data exchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/setSoccerResults", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function setSoccerResults() As String
            ' New Object(-1) {} is a zero-length array, since its upper bound is -1. This is how
            ' an operation without parameters is passed to Invoke.
            Dim results() As Object = Me.Invoke("setSoccerResults", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginsetSoccerResults(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("setSoccerResults", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndsetSoccerResults(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub setSoccerResultsAsync()
            ' With no other parameters, this overload differs from the one below only in supplying
            ' Nothing as the user state.
            Me.setSoccerResultsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub setSoccerResultsAsync(ByVal userState As Object)
            If (Me.setSoccerResultsOperationCompleted Is Nothing) Then
                Me.setSoccerResultsOperationCompleted = AddressOf Me.OnsetSoccerResultsOperationCompleted
            End If
            Me.InvokeAsync("setSoccerResults", New Object(-1) {}, Me.setSoccerResultsOperationCompleted, userState)
        End Sub
        
        Private Sub OnsetSoccerResultsOperationCompleted(ByVal arg As Object)
            If (Not (Me.setSoccerResultsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent setSoccerResultsCompleted(Me, New setSoccerResultsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetBelsavikControl sends no arguments. Every call returns whatever BelsavikCtl the server
        ''' currently holds.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetBelsavikControl", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBelsavikControl() As BelsavikCtl
            Dim results() As Object = Me.Invoke("GetBelsavikControl", New Object(-1) {})
            Return CType(results(0),BelsavikCtl)
        End Function
        
        '''<remarks/>
        Public Function BeginGetBelsavikControl(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Passing Nothing for both callback and asyncState is allowed. The caller then waits
            ' on, or polls, the returned IAsyncResult before calling EndGetBelsavikControl.
            Return Me.BeginInvoke("GetBelsavikControl", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetBelsavikControl(ByVal asyncResult As System.IAsyncResult) As BelsavikCtl
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),BelsavikCtl)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetBelsavikControlAsync()
            Me.GetBelsavikControlAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBelsavikControlAsync(ByVal userState As Object)
            If (Me.GetBelsavikControlOperationCompleted Is Nothing) Then
                Me.GetBelsavikControlOperationCompleted = AddressOf Me.OnGetBelsavikControlOperationCompleted
            End If
            Me.InvokeAsync("GetBelsavikControl", New Object(-1) {}, Me.GetBelsavikControlOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBelsavikControlOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBelsavikControlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetBelsavikControlCompleted(Me, New GetBelsavikControlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Mixes four strings with one Integer. rac is boxed into the Object array and written as
        ''' an XML integer, while dat is sent as plain text, so no date conversion happens on this
        ''' side and its format is whatever the caller builds.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetFilePath", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFilePath(ByVal ext As String, ByVal tid As String, ByVal dat As String, ByVal rac As Integer, ByVal dog As String) As FilePath
            Dim results() As Object = Me.Invoke("GetFilePath", New Object() {ext, tid, dat, rac, dog})
            Return CType(results(0),FilePath)
        End Function
        
        '''<remarks/>
        Public Function BeginGetFilePath(ByVal ext As String, ByVal tid As String, ByVal dat As String, ByVal rac As Integer, ByVal dog As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Takes the same five values followed by callback and asyncState. Only the first five
            ' are sent to the server; the last two stay local to the asynchronous call.
            Return Me.BeginInvoke("GetFilePath", New Object() {ext, tid, dat, rac, dog}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetFilePath(ByVal asyncResult As System.IAsyncResult) As FilePath
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),FilePath)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFilePathAsync(ByVal ext As String, ByVal tid As String, ByVal dat As String, ByVal rac As Integer, ByVal dog As String)
            Me.GetFilePathAsync(ext, tid, dat, rac, dog, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFilePathAsync(ByVal ext As String, ByVal tid As String, ByVal dat As String, ByVal rac As Integer, ByVal dog As String, ByVal userState As Object)
            If (Me.GetFilePathOperationCompleted Is Nothing) Then
                Me.GetFilePathOperationCompleted = AddressOf Me.OnGetFilePathOperationCompleted
            End If
            Me.InvokeAsync("GetFilePath", New Object() {ext, tid, dat, rac, dog}, Me.GetFilePathOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFilePathOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFilePathCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetFilePathCompleted(Me, New GetFilePathCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a single string sig and returns a TracksMonitor. That reply type differs from the
        ''' Tracks returned by GetTrack, GetTracksStatus and GetTracks.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetMonitorTracks", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMonitorTracks(ByVal sig As String) As TracksMonitor
            Dim results() As Object = Me.Invoke("GetMonitorTracks", New Object() {sig})
            Return CType(results(0),TracksMonitor)
        End Function
        
        '''<remarks/>
        Public Function BeginGetMonitorTracks(ByVal sig As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetMonitorTracks", New Object() {sig}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetMonitorTracks(ByVal asyncResult As System.IAsyncResult) As TracksMonitor
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),TracksMonitor)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMonitorTracksAsync(ByVal sig As String)
            Me.GetMonitorTracksAsync(sig, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMonitorTracksAsync(ByVal sig As String, ByVal userState As Object)
            If (Me.GetMonitorTracksOperationCompleted Is Nothing) Then
                Me.GetMonitorTracksOperationCompleted = AddressOf Me.OnGetMonitorTracksOperationCompleted
            End If
            Me.InvokeAsync("GetMonitorTracks", New Object() {sig}, Me.GetMonitorTracksOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMonitorTracksOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMonitorTracksCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetMonitorTracksCompleted(Me, New GetMonitorTracksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes its id as a String named tid, while GetTracks takes a Long named lid. Both return
        ''' Tracks, so the reply type alone does not show which call produced it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetTrack", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTrack(ByVal tid As String) As Tracks
            Dim results() As Object = Me.Invoke("GetTrack", New Object() {tid})
            Return CType(results(0),Tracks)
        End Function
        
        '''<remarks/>
        Public Function BeginGetTrack(ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTrack", New Object() {tid}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetTrack(ByVal asyncResult As System.IAsyncResult) As Tracks
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Tracks)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTrackAsync(ByVal tid As String)
            Me.GetTrackAsync(tid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTrackAsync(ByVal tid As String, ByVal userState As Object)
            If (Me.GetTrackOperationCompleted Is Nothing) Then
                Me.GetTrackOperationCompleted = AddressOf Me.OnGetTrackOperationCompleted
            End If
            Me.InvokeAsync("GetTrack", New Object() {tid}, Me.GetTrackOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTrackOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTrackCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTrackCompleted(Me, New GetTrackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The operation name is spelled the same way in the attribute action, the Invoke string
        ''' and every related member. The string passed to Invoke must stay identical to the method
        ''' name for the metadata lookup to work.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/ResetTermialKeepAlive", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResetTermialKeepAlive(ByVal lid As Long) As Object
            ' lid is a Long boxed into the array and written as a 64-bit XML integer.
            Dim results() As Object = Me.Invoke("ResetTermialKeepAlive", New Object() {lid})
            ' The reply is returned uncast as Object. With no declared type, the serializer
            ' decides its shape, so callers must check its runtime type, and it may be Nothing
            ' when the reply carries no value.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Function BeginResetTermialKeepAlive(ByVal lid As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ResetTermialKeepAlive", New Object() {lid}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndResetTermialKeepAlive(ByVal asyncResult As System.IAsyncResult) As Object
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the same uncast value as the blocking call once EndInvoke has rethrown any
            ' error.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ResetTermialKeepAliveAsync(ByVal lid As Long)
            Me.ResetTermialKeepAliveAsync(lid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ResetTermialKeepAliveAsync(ByVal lid As Long, ByVal userState As Object)
            If (Me.ResetTermialKeepAliveOperationCompleted Is Nothing) Then
                Me.ResetTermialKeepAliveOperationCompleted = AddressOf Me.OnResetTermialKeepAliveOperationCompleted
            End If
            Me.InvokeAsync("ResetTermialKeepAlive", New Object() {lid}, Me.ResetTermialKeepAliveOperationCompleted, userState)
        End Sub
        
        Private Sub OnResetTermialKeepAliveOperationCompleted(ByVal arg As Object)
            If (Not (Me.ResetTermialKeepAliveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ResetTermialKeepAliveCompleted(Me, New ResetTermialKeepAliveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/setTracksStatus", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function setTracksStatus() As Integer
            Dim results() As Object = Me.Invoke("setTracksStatus", New Object(-1) {})
            ' CType on a value type turns a Nothing element into 0. For example, if results(0) is
            ' Nothing, this line returns 0, which cannot be told apart from a genuine 0 sent by
            ' the server.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Function BeginsetTracksStatus(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("setTracksStatus", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndsetTracksStatus(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same rule applies on the asynchronous path: a Nothing first element comes back
            ' as 0 rather than Nothing.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub setTracksStatusAsync()
            Me.setTracksStatusAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub setTracksStatusAsync(ByVal userState As Object)
            If (Me.setTracksStatusOperationCompleted Is Nothing) Then
                Me.setTracksStatusOperationCompleted = AddressOf Me.OnsetTracksStatusOperationCompleted
            End If
            Me.InvokeAsync("setTracksStatus", New Object(-1) {}, Me.setTracksStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnsetTracksStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.setTracksStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent setTracksStatusCompleted(Me, New setTracksStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns Tracks without any input, unlike GetTrack and GetTracks, which each send an id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetTracksStatus", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTracksStatus() As Tracks
            Dim results() As Object = Me.Invoke("GetTracksStatus", New Object(-1) {})
            Return CType(results(0),Tracks)
        End Function
        
        '''<remarks/>
        Public Function BeginGetTracksStatus(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTracksStatus", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetTracksStatus(ByVal asyncResult As System.IAsyncResult) As Tracks
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Tracks)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTracksStatusAsync()
            Me.GetTracksStatusAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTracksStatusAsync(ByVal userState As Object)
            If (Me.GetTracksStatusOperationCompleted Is Nothing) Then
                Me.GetTracksStatusOperationCompleted = AddressOf Me.OnGetTracksStatusOperationCompleted
            End If
            Me.InvokeAsync("GetTracksStatus", New Object(-1) {}, Me.GetTracksStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTracksStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTracksStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTracksStatusCompleted(Me, New GetTracksStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends lid as a Long, boxed into the array like ResetTermialKeepAlive's argument, and
        ''' casts the first reply element to Tracks, with Nothing passing through as Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetTracks", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTracks(ByVal lid As Long) As Tracks
            Dim results() As Object = Me.Invoke("GetTracks", New Object() {lid})
            Return CType(results(0),Tracks)
        End Function
        
        '''<remarks/>
        Public Function BeginGetTracks(ByVal lid As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTracks", New Object() {lid}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetTracks(ByVal asyncResult As System.IAsyncResult) As Tracks
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Tracks)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTracksAsync(ByVal lid As Long)
            ' Forwards with Nothing as the user state to the overload that takes userState, in the
            ' same shape as the other single-argument ...Async methods.
            Me.GetTracksAsync(lid, Nothing)
        End Sub
        
    End Class
    
End Namespace
