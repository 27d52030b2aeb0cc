' Extends the partial SOAP client proxy class with eleven remote operations, each exposed in three
' shapes. The first is a blocking call through Invoke. The second is a Begin/End pair on
' BeginInvoke and EndInvoke. The third is an event-based ...Async overload pair on InvokeAsync,
' and a completion handler for getMapFlag is also here. Blocking and End methods take element 0 of
' the returned object array and convert it with CType to the operation's return type; Option
' Strict Off lets the file compile with implicit narrowing and late binding. Each ...Async method
' lazily stores a SendOrPostCallback in its own field, and that callback raises the matching
' ...Completed event only when a handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BELSAVIK
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion delegate for getPoolsFlagAsync. It stays Nothing until the first event-based
        ''' call, is then assigned once and reused by every later call. Each ...OperationCompleted
        ''' field below works the same way for its own operation.
        ''' </summary>
        Private getPoolsFlagOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadTrackMapOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadPoolsListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Tid2Tcd, Tid2Trk, Tid2Sig, Tid2Spt and Tid2Nat all take one String and return a String.
        ''' Each keeps its own delegate field so that their completions raise distinct events.
        ''' </summary>
        Private Tid2TcdOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Tid2TrkOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Tid2SigOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Tid2SptOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Tid2NatOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Tps2TplOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate for the seven-argument GetTellerVenues call, whose result is read as a
        ''' TellerVenuesClass.
        ''' </summary>
        Private GetTellerVenuesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate for the six-argument GetVenTotals call, whose result is read as a VenTotals.
        ''' </summary>
        Private GetVenTotalsOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Private Sub OngetMapFlagOperationCompleted(ByVal arg As Object)
            ' getMapFlagCompletedEvent is the delegate field Visual Basic keeps behind the
            ' getMapFlagCompleted event. With no handler attached it is Nothing, and the
            ' completion is dropped without building any event args.
            If (Not (Me.getMapFlagCompletedEvent) Is Nothing) Then
                ' arg is typed Object because SendOrPostCallback takes a single Object.
                ' InvokeAsync hands over an InvokeCompletedEventArgs, so the cast holds for calls
                ' started that way; any other type here would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across unchanged. A failed or
                ' cancelled call still raises the event with Error or Cancelled set, so handlers
                ' should check those before reading a result.
                RaiseEvent getMapFlagCompleted(Me, New getMapFlagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.sylavik2000.com/getPoolsFlag", RequestNamespace:="http://www.sylavik2000.com/", ResponseNamespace:="http://www.sylavik2000.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getPoolsFlag() As Boolean
            ' Invoke serializes the arguments, sends the SOAP request and blocks until the
            ' response arrives. The name string must match this method's own name, because Invoke
            ' looks up the SOAP settings through the proxy method carrying that name and
            ' attribute. New Object(-1) {} has upper bound -1, so it is a zero-length argument
            ' array.
            Dim results() As Object = Me.Invoke("getPoolsFlag", New Object(-1) {})
            ' Output values come back as an object array with the return value at index 0. If
            ' element 0 is Nothing, CType to Boolean yields False rather than throwing; a SOAP
            ' fault surfaces as an exception from Invoke before this line.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BegingetPoolsFlag(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking. callback runs when it ends, and asyncState
            ' is carried on the returned IAsyncResult rather than sent to the service.
            Return Me.BeginInvoke("getPoolsFlag", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetPoolsFlag(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke waits if the request is still running and rethrows any error it hit. The
            ' IAsyncResult must be the one returned by BegingetPoolsFlag.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getPoolsFlagAsync()
            ' Forwards with Nothing as userState, so the Completed event for a call started here
            ' reports UserState as Nothing.
            Me.getPoolsFlagAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getPoolsFlagAsync(ByVal userState As Object)
            ' Created on first use and kept in the field, so later calls reuse one delegate
            ' instead of allocating a new one each time.
            If (Me.getPoolsFlagOperationCompleted Is Nothing) Then
                Me.getPoolsFlagOperationCompleted = AddressOf Me.OngetPoolsFlagOperationCompleted
            End If
            ' InvokeAsync returns at once. The stored delegate is later posted through the
            ' SynchronizationContext current at this call, so a call started on a UI thread raises
            ' its Completed event on that thread. userState comes back as UserState in the event
            ' args and is the key CancelAsync uses.
            Me.InvokeAsync("getPoolsFlag", New Object(-1) {}, Me.getPoolsFlagOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an event-based getPoolsFlag call ends; the event args it builds keep the raw
        ''' Results array, not an already converted Boolean.
        ''' </summary>
        Private Sub OngetPoolsFlagOperationCompleted(ByVal arg As Object)
            If (Not (Me.getPoolsFlagCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getPoolsFlagCompleted(Me, New getPoolsFlagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.sylavik2000.com/LoadTrackMap", RequestNamespace:="http://www.sylavik2000.com/", ResponseNamespace:="http://www.sylavik2000.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadTrackMap() As Boolean
            ' Same shape as getPoolsFlag: an empty argument array out and a Boolean read from
            ' element 0.
            Dim results() As Object = Me.Invoke("LoadTrackMap", New Object(-1) {})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginLoadTrackMap(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoadTrackMap", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLoadTrackMap(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' The End half converts element 0 exactly as the blocking LoadTrackMap does, so both
            ' paths give the same value for the same response.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadTrackMapAsync()
            Me.LoadTrackMapAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadTrackMapAsync(ByVal userState As Object)
            ' Same lazy, once-only delegate setup as getPoolsFlagAsync, using the LoadTrackMap
            ' field.
            If (Me.LoadTrackMapOperationCompleted Is Nothing) Then
                Me.LoadTrackMapOperationCompleted = AddressOf Me.OnLoadTrackMapOperationCompleted
            End If
            Me.InvokeAsync("LoadTrackMap", New Object(-1) {}, Me.LoadTrackMapOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises LoadTrackMapCompleted through the context captured by InvokeAsync; when no
        ''' handler is subscribed at completion time, the result is discarded.
        ''' </summary>
        Private Sub OnLoadTrackMapOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadTrackMapCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadTrackMapCompleted(Me, New LoadTrackMapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.sylavik2000.com/LoadPoolsList", RequestNamespace:="http://www.sylavik2000.com/", ResponseNamespace:="http://www.sylavik2000.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadPoolsList() As Boolean
            ' LoadPoolsList also sends no arguments; only the operation name differs from
            ' LoadTrackMap, which changes the SOAP action and the event raised.
            Dim results() As Object = Me.Invoke("LoadPoolsList", New Object(-1) {})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginLoadPoolsList(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The IAsyncResult returned here is what EndLoadPoolsList needs; its AsyncState is the
            ' asyncState passed in.
            Return Me.BeginInvoke("LoadPoolsList", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLoadPoolsList(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadPoolsListAsync()
            Me.LoadPoolsListAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadPoolsListAsync(ByVal userState As Object)
            If (Me.LoadPoolsListOperationCompleted Is Nothing) Then
                Me.LoadPoolsListOperationCompleted = AddressOf Me.OnLoadPoolsListOperationCompleted
            End If
            ' Each LoadPoolsListAsync call starts its own request; completions are matched back to
            ' callers only through userState.
            Me.InvokeAsync("LoadPoolsList", New Object(-1) {}, Me.LoadPoolsListOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadPoolsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadPoolsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadPoolsListCompleted(Me, New LoadPoolsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.sylavik2000.com/Tid2Tcd", RequestNamespace:="http://www.sylavik2000.com/", ResponseNamespace:="http://www.sylavik2000.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tid2Tcd(ByVal tid As String) As String
            ' tid goes in a one-element array. Invoke serializes values by position against this
            ' method's declared parameters, so the array order, not the variable name, decides
            ' which parameter gets the value.
            Dim results() As Object = Me.Invoke("Tid2Tcd", New Object() {tid})
            ' CType to String passes a Nothing element 0 through as Nothing, so callers can
            ' receive Nothing instead of an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginTid2Tcd(ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same single-element argument array as the blocking call, followed by callback and
            ' asyncState, which stay on the client.
            Return Me.BeginInvoke("Tid2Tcd", New Object() {tid}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTid2Tcd(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Tid2TcdAsync(ByVal tid As String)
            ' Forwards tid unchanged and supplies Nothing as userState.
            Me.Tid2TcdAsync(tid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Tid2TcdAsync(ByVal tid As String, ByVal userState As Object)
            If (Me.Tid2TcdOperationCompleted Is Nothing) Then
                Me.Tid2TcdOperationCompleted = AddressOf Me.OnTid2TcdOperationCompleted
            End If
            ' The tid value is captured in the array when the call starts; the request uses that
            ' value.
            Me.InvokeAsync("Tid2Tcd", New Object() {tid}, Me.Tid2TcdOperationCompleted, userState)
        End Sub
        
        Private Sub OnTid2TcdOperationCompleted(ByVal arg As Object)
            If (Not (Me.Tid2TcdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Tid2TcdCompletedEventArgs wraps the Results array; the String conversion of
                ' element 0 happens in that class, not here.
                RaiseEvent Tid2TcdCompleted(Me, New Tid2TcdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.sylavik2000.com/Tid2Trk", RequestNamespace:="http://www.sylavik2000.com/", ResponseNamespace:="http://www.sylavik2000.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tid2Trk(ByVal tid As String) As String
            ' Same request shape as Tid2Tcd; the operation name alone selects a different remote
            ' method.
            Dim results() As Object = Me.Invoke("Tid2Trk", New Object() {tid})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginTid2Trk(ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Tid2Trk", New Object() {tid}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTid2Trk(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 is converted to String the same way as in the blocking Tid2Trk.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Tid2TrkAsync(ByVal tid As String)
            Me.Tid2TrkAsync(tid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Tid2TrkAsync(ByVal tid As String, ByVal userState As Object)
            If (Me.Tid2TrkOperationCompleted Is Nothing) Then
                Me.Tid2TrkOperationCompleted = AddressOf Me.OnTid2TrkOperationCompleted
            End If
            Me.InvokeAsync("Tid2Trk", New Object() {tid}, Me.Tid2TrkOperationCompleted, userState)
        End Sub
        
        Private Sub OnTid2TrkOperationCompleted(ByVal arg As Object)
            If (Not (Me.Tid2TrkCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Tid2TrkCompleted(Me, New Tid2TrkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.sylavik2000.com/Tid2Sig", RequestNamespace:="http://www.sylavik2000.com/", ResponseNamespace:="http://www.sylavik2000.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tid2Sig(ByVal tid As String) As String
            ' Same one-String-in, one-String-out shape as Tid2Tcd, under the Tid2Sig operation
            ' name.
            Dim results() As Object = Me.Invoke("Tid2Sig", New Object() {tid})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginTid2Sig(ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Tid2Sig", New Object() {tid}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTid2Sig(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Tid2SigAsync(ByVal tid As String)
            Me.Tid2SigAsync(tid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Tid2SigAsync(ByVal tid As String, ByVal userState As Object)
            If (Me.Tid2SigOperationCompleted Is Nothing) Then
                Me.Tid2SigOperationCompleted = AddressOf Me.OnTid2SigOperationCompleted
            End If
            Me.InvokeAsync("Tid2Sig", New Object() {tid}, Me.Tid2SigOperationCompleted, userState)
        End Sub
        
        Private Sub OnTid2SigOperationCompleted(ByVal arg As Object)
            If (Not (Me.Tid2SigCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Tid2SigCompleted(Me, New Tid2SigCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.sylavik2000.com/Tid2Spt", RequestNamespace:="http://www.sylavik2000.com/", ResponseNamespace:="http://www.sylavik2000.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tid2Spt(ByVal tid As String) As String
            ' Same shape again, under the Tid2Spt operation name.
            Dim results() As Object = Me.Invoke("Tid2Spt", New Object() {tid})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginTid2Spt(ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Tid2Spt", New Object() {tid}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTid2Spt(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Tid2SptAsync(ByVal tid As String)
            Me.Tid2SptAsync(tid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Tid2SptAsync(ByVal tid As String, ByVal userState As Object)
            If (Me.Tid2SptOperationCompleted Is Nothing) Then
                Me.Tid2SptOperationCompleted = AddressOf Me.OnTid2SptOperationCompleted
            End If
            Me.InvokeAsync("Tid2Spt", New Object() {tid}, Me.Tid2SptOperationCompleted, userState)
        End Sub
        
        Private Sub OnTid2SptOperationCompleted(ByVal arg As Object)
            If (Not (Me.Tid2SptCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Tid2SptCompleted(Me, New Tid2SptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.sylavik2000.com/Tid2Nat", RequestNamespace:="http://www.sylavik2000.com/", ResponseNamespace:="http://www.sylavik2000.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tid2Nat(ByVal tid As String) As String
            ' Same shape again, under the Tid2Nat operation name.
            Dim results() As Object = Me.Invoke("Tid2Nat", New Object() {tid})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginTid2Nat(ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Tid2Nat", New Object() {tid}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTid2Nat(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Tid2NatAsync(ByVal tid As String)
            Me.Tid2NatAsync(tid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Tid2NatAsync(ByVal tid As String, ByVal userState As Object)
            If (Me.Tid2NatOperationCompleted Is Nothing) Then
                Me.Tid2NatOperationCompleted = AddressOf Me.OnTid2NatOperationCompleted
            End If
            Me.InvokeAsync("Tid2Nat", New Object() {tid}, Me.Tid2NatOperationCompleted, userState)
        End Sub
        
        Private Sub OnTid2NatOperationCompleted(ByVal arg As Object)
            If (Not (Me.Tid2NatCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Tid2NatCompleted(Me, New Tid2NatCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.sylavik2000.com/Tps2Tpl", RequestNamespace:="http://www.sylavik2000.com/", ResponseNamespace:="http://www.sylavik2000.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tps2Tpl(ByVal tps As String) As String
            ' Follows the Tid2... pattern, but its single argument is named tps; as elsewhere,
            ' only the position in the array matters when it is sent.
            Dim results() As Object = Me.Invoke("Tps2Tpl", New Object() {tps})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginTps2Tpl(ByVal tps As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Tps2Tpl", New Object() {tps}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTps2Tpl(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Tps2TplAsync(ByVal tps As String)
            Me.Tps2TplAsync(tps, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Tps2TplAsync(ByVal tps As String, ByVal userState As Object)
            If (Me.Tps2TplOperationCompleted Is Nothing) Then
                Me.Tps2TplOperationCompleted = AddressOf Me.OnTps2TplOperationCompleted
            End If
            Me.InvokeAsync("Tps2Tpl", New Object() {tps}, Me.Tps2TplOperationCompleted, userState)
        End Sub
        
        Private Sub OnTps2TplOperationCompleted(ByVal arg As Object)
            If (Not (Me.Tps2TplCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Tps2TplCompleted(Me, New Tps2TplCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.sylavik2000.com/GetTellerVenues", RequestNamespace:="http://www.sylavik2000.com/", ResponseNamespace:="http://www.sylavik2000.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTellerVenues(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal sdt As String, ByVal edt As String) As TellerVenuesClass
            ' Seven values in fixed order: rpm as an Integer, then cmy, org, grp, ven, sdt and edt
            ' as Strings. For example, GetTellerVenues(3, "a", "b", "c", "d", "e", "f") builds {3,
            ' "a", "b", "c", "d", "e", "f"}, with ven at index 4. Reordering this array against
            ' the parameter list would send values to the wrong elements.
            Dim results() As Object = Me.Invoke("GetTellerVenues", New Object() {rpm, cmy, org, grp, ven, sdt, edt})
            ' Element 0 holds the deserialized TellerVenuesClass. The CType is a reference
            ' conversion: Nothing stays Nothing, and an object of another type throws
            ' InvalidCastException.
            Return CType(results(0),TellerVenuesClass)
        End Function
        
        '''<remarks/>
        Public Function BeginGetTellerVenues(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same seven values in the same order as the blocking call; callback and
            ' asyncState come after them and are not sent.
            Return Me.BeginInvoke("GetTellerVenues", New Object() {rpm, cmy, org, grp, ven, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetTellerVenues(ByVal asyncResult As System.IAsyncResult) As TellerVenuesClass
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),TellerVenuesClass)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTellerVenuesAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal sdt As String, ByVal edt As String)
            ' Appends Nothing as the eighth argument, which is the userState.
            Me.GetTellerVenuesAsync(rpm, cmy, org, grp, ven, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTellerVenuesAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.GetTellerVenuesOperationCompleted Is Nothing) Then
                Me.GetTellerVenuesOperationCompleted = AddressOf Me.OnGetTellerVenuesOperationCompleted
            End If
            ' The argument array built here must keep the order used by GetTellerVenues and
            ' BeginGetTellerVenues, since all three describe the same remote operation.
            Me.InvokeAsync("GetTellerVenues", New Object() {rpm, cmy, org, grp, ven, sdt, edt}, Me.GetTellerVenuesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTellerVenuesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTellerVenuesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTellerVenuesCompleted(Me, New GetTellerVenuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.sylavik2000.com/GetVenTotals", RequestNamespace:="http://www.sylavik2000.com/", ResponseNamespace:="http://www.sylavik2000.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVenTotals(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As VenTotals
            ' Six values: the GetTellerVenues list without ven. sdt therefore moves from index 5
            ' to index 4, and edt from index 6 to index 5.
            Dim results() As Object = Me.Invoke("GetVenTotals", New Object() {rpm, cmy, org, grp, sdt, edt})
            ' Same reference conversion as GetTellerVenues, but to VenTotals.
            Return CType(results(0),VenTotals)
        End Function
        
        '''<remarks/>
        Public Function BeginGetVenTotals(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same six values as the blocking call, with callback and asyncState after them.
            Return Me.BeginInvoke("GetVenTotals", New Object() {rpm, cmy, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetVenTotals(ByVal asyncResult As System.IAsyncResult) As VenTotals
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),VenTotals)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetVenTotalsAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Supplies Nothing as the seventh argument, the userState.
            Me.GetVenTotalsAsync(rpm, cmy, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetVenTotalsAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.GetVenTotalsOperationCompleted Is Nothing) Then
                Me.GetVenTotalsOperationCompleted = AddressOf Me.OnGetVenTotalsOperationCompleted
            End If
            ' Uses the stored GetVenTotals delegate, so completion is reported through
            ' OnGetVenTotalsOperationCompleted.
            Me.InvokeAsync("GetVenTotals", New Object() {rpm, cmy, org, grp, sdt, edt}, Me.GetVenTotalsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds GetVenTotalsCompletedEventArgs from the raw results only when
        ''' GetVenTotalsCompleted has at least one handler.
        ''' </summary>
        Private Sub OnGetVenTotalsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVenTotalsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetVenTotalsCompleted(Me, New GetVenTotalsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Shadows hides the base CancelAsync and just calls it. Passing the same userState
            ' object that started an ...Async call targets that pending call. Calls started with
            ' the overloads that pass Nothing have no distinct state to cancel by.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Reports whether url names the local host on a port of 1024 or above.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or String.Empty returns False before any Uri is parsed.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' New Uri needs an absolute URI here; a relative or malformed string throws
            ' UriFormatException instead of returning False.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Reached for any other host or for a port below 1024.
            Return false
        End Function
    End Class
    
End Namespace
