Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BELSAVIK
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service1Soap", [Namespace]:="http://www.sylavik2000.com/")>  _
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event makeBetViewPDFCompleted As makeBetViewPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeCashReportPDFCompleted As makeCashReportPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeCashSummaryPDFCompleted As makeCashSummaryPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeTracksReportPDFCompleted As makeTracksReportPDFCompletedEventHandler
        
        ''' <summary>
        ''' Holds a SendOrPostCallback, the one-argument delegate type that an asynchronous
        ''' operation posts back to the caller's synchronization context. It is paired by name with
        ''' the makeBetViewPDFCompleted event and stays Nothing until something assigns it.
        ''' </summary>
        Private makeBetViewPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot of the same delegate type, matched by name to the
        ''' makeCashReportPDFCompleted event. Like the others, it starts as Nothing.
        ''' </summary>
        Private makeCashReportPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot for the makeCashSummaryPDF operation, matched by name to its Completed
        ''' event.
        ''' </summary>
        Private makeCashSummaryPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot for the makeTracksReportPDF operation, matched by name to its Completed
        ''' event.
        ''' </summary>
        Private makeTracksReportPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether UseDefaultCredentials reflects a caller's choice (True) or only the
        ''' constructor's default for a URL that passes IsLocalFileSystemWebService (False). The Url
        ''' setter reads it to decide whether moving to another URL may switch default credentials
        ''' back off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor runs first, so the shadowed properties below start from the
            ' base class values.
            MyBase.New
            ' Assigning through Me.Url runs the shadowed setter, not the base one. Because
            ' useDefaultCredentialsSetExplicitly still holds its default False at this point, that
            ' setter's reset test depends only on the IsLocalFileSystemWebService results for the
            ' base URL and for the settings value.
            Me.Url = Global.TermOrgs.My.MySettings.Default.TermOrgs_BELSAVIK_Service1
            ' Tested on the settings URL, which the shadowed setter has just stored in MyBase.Url.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowed UseDefaultCredentials setter, which also sets
                ' useDefaultCredentialsSetExplicitly to True. The next line must come after this
                ' one to undo that side effect.
                Me.UseDefaultCredentials = true
                ' Marks the credentials as a default rather than a caller choice, so a later Url
                ' assignment to a URL that fails IsLocalFileSystemWebService turns default
                ' credentials off again. Swapping this line with the one above would leave the
                ' flag True, and that reset would never happen.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any other URL the flag is set True even though no credentials were chosen.
                ' The Url setter's reset then never fires for this instance, and
                ' UseDefaultCredentials keeps the base class value.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base Url instead of overriding it, so the credential bookkeeping runs
        ''' only when the object is used through a Service1 reference. A caller holding it as
        ''' SoapHttpClientProtocol reaches the base property and skips this setter.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' Reads straight from the base, so the Service1 view and the base view of Url
                ' always agree.
                Return MyBase.Url
            End Get
            Set
                ' The reset happens only when all three conditions hold: the old URL, still in
                ' MyBase.Url, passes IsLocalFileSystemWebService; the credentials were defaulted
                ' by the constructor; and the new value fails the same check. Example: constructed
                ' with a passing URL, UseDefaultCredentials is True and the flag False, so
                ' assigning a failing URL turns UseDefaultCredentials off before the new URL is
                ' stored.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays False; going through
                    ' Me.UseDefaultCredentials would mark the choice as explicit. Because the flag
                    ' is left unchanged, a later return to a passing URL does not turn default
                    ' credentials back on.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Stored last because the test above must see the previous URL in MyBase.Url.
                ' Storing first would compare the new URL against itself.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed like Url, so only assignments made through a Service1 reference update the
        ''' explicit-choice flag.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The value goes to the base first. The flag below is set on every assignment,
                ' even one that repeats the current value.
                MyBase.UseDefaultCredentials = value
                ' Once this runs, the Url setter leaves credentials alone whether the caller chose
                ' True or False. Of the code above, only the constructor sets the flag False.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub makeTransactionsPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeTransactionsPDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub makeCIDTransactionsPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeCIDTransactionsPDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub makeTransactionsDatePDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeTransactionsDatePDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub makeTransactionsVenuePDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeTransactionsVenuePDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub makeEntriesPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeEntriesPDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub makeOutsPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeOutsPDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub makeDayReportPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeDayReportPDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub makeVenueListPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeVenueListPDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub makeTaxesPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeTaxesPDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub makeComTotalsPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeComTotalsPDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub makeOrgTotalsPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeOrgTotalsPDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub makeGrpTotalsPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeGrpTotalsPDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub makeVenTotalsPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeVenTotalsPDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub makeTransfersReportPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeTransfersReportPDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub makeTillDropSweepPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeTillDropSweepPDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub makeTellerCashReportPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeTellerCashReportPDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub makeTellerCashSummaryPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeTellerCashSummaryPDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub makeTellerTransactionsPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeTellerTransactionsPDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub makeTellerTransactionsVenuePDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeTellerTransactionsVenuePDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub makeTellerListReportPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeTellerListReportPDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub makeTellerVenueReportPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeTellerVenueReportPDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub redoUTAccountDetailCompletedEventHandler(ByVal sender As Object, ByVal e As redoUTAccountDetailCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub parseUTAccountDetailCompletedEventHandler(ByVal sender As Object, ByVal e As parseUTAccountDetailCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub makeUTAccountDetailPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeUTAccountDetailPDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub redoUTAccountActivityCompletedEventHandler(ByVal sender As Object, ByVal e As redoUTAccountActivityCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub parseUTAccountActivityCompletedEventHandler(ByVal sender As Object, ByVal e As parseUTAccountActivityCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class parseUTAccountActivityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results array handed over when the parseUTAccountActivity call completes. Result
        ''' reads only element 0; any further elements are ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Declared Friend, so only code in the same assembly can build these arguments; event
        ''' handlers just read them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps exception, cancelled and userState as the Error, Cancelled and
            ' UserState properties that RaiseExceptionIfNecessary and handlers consult.
            MyBase.New(exception, cancelled, userState)
            ' No check is made here, so a Nothing or empty array only fails later, when Result is
            ' read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws before any result is touched: a TargetInvocationException wrapping Error
                ' when the call failed, otherwise an InvalidOperationException when it was
                ' cancelled. Handlers that want to avoid the exception should test Error and
                ' Cancelled first.
                Me.RaiseExceptionIfNecessary
                ' With Option Strict Off this is a runtime conversion to String: a String comes
                ' back unchanged, Nothing stays Nothing, and a boxed number such as 7 becomes "7".
                ' A Nothing array raises NullReferenceException and an empty one raises
                ' IndexOutOfRangeException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub makeUTAccountActivityPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeUTAccountActivityPDFCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class makeUTAccountActivityPDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as the other completion argument classes; the first element carries the
        ''' String result of makeUTAccountActivityPDF.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' On a failed or cancelled call, reading Result throws instead of returning
                ' Nothing, so a failure cannot be mistaken for an empty reply.
                Me.RaiseExceptionIfNecessary
                ' Element 0 is converted, not only cast: a non-String value is turned into its
                ' String form rather than rejected.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetOutsCompletedEventHandler(ByVal sender As Object, ByVal e As GetOutsCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class GetOutsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw array for a GetOuts completion. Result expects a Transactions instance or
        ''' Nothing in slot 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Transactions
            Get
                ' Error is checked before Cancelled, so a call that both failed and was cancelled
                ' surfaces as a TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' CType to a class type does no value conversion: Nothing returns Nothing, a
                ' Transactions returns itself, and any other object throws InvalidCastException.
                Return CType(Me.results(0),Transactions)
            End Get
        End Property
    End Class
    

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetIEtimeCompletedEventHandler(ByVal sender As Object, ByVal e As GetIEtimeCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class GetIEtimeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Array whose slot 0 holds the GetIEtime reply as a String.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' This guard is shared by every Result getter here. Without it, a failed call
                ' would fall through to indexing whatever array the constructor received.
                Me.RaiseExceptionIfNecessary
                ' The reply is returned as text only; nothing here parses it into a date or time
                ' value, so callers must interpret the String themselves.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetIEreservesCompletedEventHandler(ByVal sender As Object, ByVal e As GetIEreservesCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class GetIEreservesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results for GetIEreserves; slot 0 must hold an EventReserves or Nothing for Result to
        ''' succeed.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EventReserves
            Get
                ' Reading Result on a cancelled completion throws InvalidOperationException rather
                ' than returning an empty EventReserves.
                Me.RaiseExceptionIfNecessary
                ' A value of another type in slot 0 makes this throw InvalidCastException when
                ' Result is read, not when the arguments were built.
                Return CType(Me.results(0),EventReserves)
            End Get
        End Property
    End Class
    

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetIEeventCompletedEventHandler(ByVal sender As Object, ByVal e As GetIEeventCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class GetIEeventCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results of GetIEevent. Result reads slot 0 as the XML-serializable EventInfo declared
        ''' later in this namespace, not System.Reflection.EventInfo, which is not imported here.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EventInfo
            Get
                ' An exception stored in Error is rethrown wrapped, so the original fault appears
                ' as the InnerException of the TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 comes back as Nothing, so a successful call can still yield no
                ' EventInfo. Callers need a null check as well as the error checks.
                Return CType(Me.results(0),EventInfo)
            End Get
        End Property
    End Class
    

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub suspendTerminalsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetPotsTidCompletedEventHandler(ByVal sender As Object, ByVal e As GetPotsTidCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class GetPotsTidCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw reply array for GetPotsTid, kept exactly as given.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Checks the completion state first, then indexes the array, in the same order as
                ' every other getter here.
                Me.RaiseExceptionIfNecessary
                ' A Nothing array fails here with NullReferenceException only after the error and
                ' cancel checks pass. That exception therefore points to a successful completion
                ' whose results array was malformed.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetFilePathCompletedEventHandler(ByVal sender As Object, ByVal e As GetFilePathCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class GetFilePathCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to hold a FilePath, the XML-serializable class declared near the end
        ''' of this namespace.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FilePath
            Get
                ' Guards Result, so a cancelled GetFilePath completion throws here instead of
                ' yielding a FilePath.
                Me.RaiseExceptionIfNecessary
                ' FilePath is a class, so Nothing passes through unchanged and an object of any
                ' other class throws InvalidCastException.
                Return CType(Me.results(0),FilePath)
            End Get
        End Property
    End Class
    

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub EnLogCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub getTimeCompletedEventHandler(ByVal sender As Object, ByVal e As getTimeCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class getTimeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results of getTime. This is kept separate from GetIEtime even though both carry a String
        ''' in slot 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A failed getTime call throws here; the error never reaches the conversion below.
                Me.RaiseExceptionIfNecessary
                ' Converted at runtime, so a boxed non-String reply still yields text instead of
                ' an InvalidCastException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetDBTracksCompletedEventHandler(ByVal sender As Object, ByVal e As GetDBTracksCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class GetDBTracksCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 carries the dbTracks object from a GetDBTracks completion.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As dbTracks
            Get
                ' Cancellation is reported by exception; no partial dbTracks is returned.
                Me.RaiseExceptionIfNecessary
                ' Reference conversion only: an object of another type throws
                ' InvalidCastException, and Nothing is returned as Nothing.
                Return CType(Me.results(0),dbTracks)
            End Get
        End Property
    End Class
    

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub getBannerCompletedEventHandler(ByVal sender As Object, ByVal e As getBannerCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class getBannerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results of getBanner; Result reads slot 0 as the Banner class declared at the end of
        ''' this namespace.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Banner
            Get
                ' The same error-then-cancel check as the other getters, applied before the Banner
                ' is read.
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing when the reply slot is empty, so display code must handle a
                ' missing Banner.
                Return CType(Me.results(0),Banner)
            End Get
        End Property
    End Class
    

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetEventCompletedEventHandler(ByVal sender As Object, ByVal e As GetEventCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class GetEventCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results of GetEvent. Its Result has the same EventInfo type as
        ''' GetIEeventCompletedEventArgs, so handlers for both replies can share code that reads the
        ''' result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EventInfo
            Get
                ' A stored error is wrapped in TargetInvocationException; handlers should unwrap
                ' InnerException to see the real cause.
                Me.RaiseExceptionIfNecessary
                ' No conversion takes place for EventInfo; a mismatched object in slot 0 throws
                ' InvalidCastException.
                Return CType(Me.results(0),EventInfo)
            End Get
        End Property
    End Class
    

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSoccerEventCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoccerEventCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class GetSoccerEventCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the Soccer object from a GetSoccerEvent completion.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Soccer
            Get
                ' Throws on failure or cancellation, so Result is only meaningful when Error is
                ' Nothing and Cancelled is False.
                Me.RaiseExceptionIfNecessary
                ' A Soccer instance in slot 0 is returned as is; any other class throws
                ' InvalidCastException.
                Return CType(Me.results(0),Soccer)
            End Get
        End Property
    End Class
    

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetEntriesCompletedEventHandler(ByVal sender As Object, ByVal e As GetEntriesCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class GetEntriesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results of GetEntries, with an Entries object or Nothing in slot 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Entries
            Get
                ' Reading Result is the point where a failed GetEntries call becomes an exception
                ' in the handler.
                Me.RaiseExceptionIfNecessary
                ' An empty reply slot yields Nothing rather than an empty Entries, so callers must
                ' check before use.
                Return CType(Me.results(0),Entries)
            End Get
        End Property
    End Class
    

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub getMapFlagCompletedEventHandler(ByVal sender As Object, ByVal e As getMapFlagCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class getMapFlagCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the flag returned by getMapFlag.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' A failed call throws here rather than quietly reading as False.
                Me.RaiseExceptionIfNecessary
                ' CType to Boolean converts at runtime: Nothing gives False, a boxed 0 gives False
                ' and 1 gives True, and the String "True" gives True. A missing value therefore
                ' reads as False instead of failing.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub getPoolsFlagCompletedEventHandler(ByVal sender As Object, ByVal e As getPoolsFlagCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class getPoolsFlagCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the flag returned by getPoolsFlag.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Only after this check passes can a False result be taken as the service's
                ' answer.
                Me.RaiseExceptionIfNecessary
                ' Boolean is a value type, so Result is never Nothing. A False here can come from
                ' a False reply or from an empty slot.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub LoadTrackMapCompletedEventHandler(ByVal sender As Object, ByVal e As LoadTrackMapCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class LoadTrackMapCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results of LoadTrackMap; slot 0 carries its Boolean reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' A cancelled LoadTrackMap throws InvalidOperationException here, which keeps it
                ' distinct from a False reply.
                Me.RaiseExceptionIfNecessary
                ' Converted the same way as the other Boolean results, so Nothing reads as False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub LoadPoolsListCompletedEventHandler(ByVal sender As Object, ByVal e As LoadPoolsListCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class LoadPoolsListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results of LoadPoolsList; slot 0 carries its Boolean reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' A stored error is rethrown wrapped before the flag is read.
                Me.RaiseExceptionIfNecessary
                ' A non-Boolean value such as the String "False" is converted rather than rejected
                ' under Option Strict Off.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Tid2TcdCompletedEventHandler(ByVal sender As Object, ByVal e As Tid2TcdCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class Tid2TcdCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw reply array for Tid2Tcd, with a String expected in slot 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The same guard as the other getters, so Tid2Tcd failures surface only when
                ' Result is read.
                Me.RaiseExceptionIfNecessary
                ' The String is returned exactly as the conversion yields it; no trimming or
                ' validation happens here.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Tid2TrkCompletedEventHandler(ByVal sender As Object, ByVal e As Tid2TrkCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class Tid2TrkCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw reply array for Tid2Trk, with a String expected in slot 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws for a failed or cancelled Tid2Trk call before the array is indexed.
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 comes back as Nothing, not as an empty String.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Tid2SigCompletedEventHandler(ByVal sender As Object, ByVal e As Tid2SigCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class Tid2SigCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw reply array for Tid2Sig, with a String expected in slot 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The check comes first, so a cancelled Tid2Sig never reaches the indexing below.
                Me.RaiseExceptionIfNecessary
                ' A boxed number in slot 0 would come back as its decimal text, for example 12 as
                ' "12".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Tid2SptCompletedEventHandler(ByVal sender As Object, ByVal e As Tid2SptCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class Tid2SptCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw reply array for Tid2Spt, with a String expected in slot 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A failed Tid2Spt surfaces as TargetInvocationException with the original error
                ' inside.
                Me.RaiseExceptionIfNecessary
                ' An empty array raises IndexOutOfRangeException here, after the completion checks
                ' pass.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Tid2NatCompletedEventHandler(ByVal sender As Object, ByVal e As Tid2NatCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class Tid2NatCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw reply array for Tid2Nat, with a String expected in slot 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Handlers that read Result without checking Error first get the failure as an
                ' exception at this point.
                Me.RaiseExceptionIfNecessary
                ' Converted to String at runtime; only element 0 is used.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Tps2TplCompletedEventHandler(ByVal sender As Object, ByVal e As Tps2TplCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class Tps2TplCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw reply array for Tps2Tpl, with a String expected in slot 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The same completion guard applies to Tps2Tpl as to the Tid2 replies above.
                Me.RaiseExceptionIfNecessary
                ' The text is returned unchanged when slot 0 already holds a String.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetTellerVenuesCompletedEventHandler(ByVal sender As Object, ByVal e As GetTellerVenuesCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class GetTellerVenuesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the TellerVenuesClass object from a GetTellerVenues completion.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TellerVenuesClass
            Get
                ' Cancellation or failure throws here instead of returning an empty
                ' TellerVenuesClass.
                Me.RaiseExceptionIfNecessary
                ' Reference conversion: Nothing passes through, and an object of a different class
                ' throws InvalidCastException.
                Return CType(Me.results(0),TellerVenuesClass)
            End Get
        End Property
    End Class
    

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetVenTotalsCompletedEventHandler(ByVal sender As Object, ByVal e As GetVenTotalsCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class GetVenTotalsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the VenTotals object from a GetVenTotals completion.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As VenTotals
            Get
                ' Like every Result getter in this namespace, it checks Error, then Cancelled,
                ' before reading the array.
                Me.RaiseExceptionIfNecessary
                ' Returns the VenTotals held in slot 0, or Nothing when the slot is empty.
                Return CType(Me.results(0),VenTotals)
            End Get
        End Property
    End Class
    

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub makeBetViewPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeBetViewPDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub makeCashReportPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeCashReportPDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub makeCashSummaryPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeCashSummaryPDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub makeTracksReportPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeTracksReportPDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sylavik2000.com/")>  _
    Partial Public Class EventInfo
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sylavik2000.com/")>  _
    Partial Public Class dbTracks
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sylavik2000.com/")>  _
    Partial Public Class VenTotals
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sylavik2000.com/")>  _
    Partial Public Class Transactions
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sylavik2000.com/")>  _
    Partial Public Class TellerVenuesClass
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sylavik2000.com/")>  _
    Partial Public Class Soccer
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sylavik2000.com/")>  _
    Partial Public Class FilePath
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sylavik2000.com/")>  _
    Partial Public Class EventReserveLineInfo
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sylavik2000.com/")>  _
    Partial Public Class Entries
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sylavik2000.com/")>  _
    Partial Public Class Banner
    End Class
    

End Namespace
