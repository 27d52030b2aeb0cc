' Declares the completion events of a SOAP web-service client, since Service1 derives from
' SoapHttpClientProtocol and talks to its service as SOAP over HTTP. Each event is paired with its
' own handler delegate type named after it, so one operation's result never arrives through
' another operation's event. Under VB rules only code inside Service1 can raise these events,
' while any holder of an instance can subscribe with AddHandler or a WithEvents field. A handler
' attached after an event has fired misses that firing, so callers attach handlers before starting
' the matching operation. Option Strict Off allows late binding and implicit narrowing conversions
' anywhere in this class's files.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSOLVARA

    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' A handler's signature must match that event's own delegate type, such as
        ''' GetTransferlogCompletedEventHandler here; handlers cannot be shared across events with
        ''' different delegate types.
        ''' </summary>
        Public Event GetTransferlogCompleted As GetTransferlogCompletedEventHandler

        Public Event GetTaxesCompleted As GetTaxesCompletedEventHandler

        ''' <summary>
        ''' VB matches event names without regard to case, so chrimsQueueStatusCompleted and
        ''' ChrimsQueueStatusCompleted refer to the same event.
        ''' </summary>
        Public Event chrimsQueueStatusCompleted As chrimsQueueStatusCompletedEventHandler

        Public Event chrimsTransactionsCompleted As chrimsTransactionsCompletedEventHandler

        Public Event GetVBetsCompleted As GetVBetsCompletedEventHandler

        Public Event GetTransactionsDatBtmCompleted As GetTransactionsDatBtmCompletedEventHandler

        Public Event GetTransactionsCompleted As GetTransactionsCompletedEventHandler

        Public Event GetTransactionsAuditCompleted As GetTransactionsAuditCompletedEventHandler

        Public Event GetCIDTransactionsCompleted As GetCIDTransactionsCompletedEventHandler

        Public Event GetVoucherReportCompleted As GetVoucherReportCompletedEventHandler

        Public Event GetCashFlowCompleted As GetCashFlowCompletedEventHandler

        Public Event BalanceAmtoteCompleted As BalanceAmtoteCompletedEventHandler

        Public Event GetCashReportVenCompleted As GetCashReportVenCompletedEventHandler

        Public Event GetCashReportCompleted As GetCashReportCompletedEventHandler

        Public Event GetDayReportCompleted As GetDayReportCompletedEventHandler

        Public Event GetPoolsReportCompleted As GetPoolsReportCompletedEventHandler

        Public Event GetBetsPaidReportCompleted As GetBetsPaidReportCompletedEventHandler

        Public Event GetBetsReportCompleted As GetBetsReportCompletedEventHandler

        Public Event chrimsBetStatusCompleted As chrimsBetStatusCompletedEventHandler

        Public Event chrimsAppendPoolsCompleted As chrimsAppendPoolsCompletedEventHandler

        ''' <summary>
        ''' The lower-case names singleRaceCompleted and tellerLogCompleted show that event names
        ''' follow their operations as spelled, with no common prefix or case rule.
        ''' </summary>
        Public Event singleRaceCompleted As singleRaceCompletedEventHandler

        Public Event GetProgramDefinitionCompleted As GetProgramDefinitionCompletedEventHandler

        Public Event GetRaceProgramCompleted As GetRaceProgramCompletedEventHandler

        ''' <summary>
        ''' The teller events are independent members, so subscribing to tellerLogCompleted gives no
        ''' notice when tellerLockCompleted or any other teller event fires.
        ''' </summary>
        Public Event tellerLogCompleted As tellerLogCompletedEventHandler

        Public Event tellerLockCompleted As tellerLockCompletedEventHandler

        Public Event tellerTillSweepCompleted As tellerTillSweepCompletedEventHandler

        Public Event tellerTillDropCompleted As tellerTillDropCompletedEventHandler

        Public Event tellerAddCompleted As tellerAddCompletedEventHandler

        Public Event tellerDeleteCompleted As tellerDeleteCompletedEventHandler

        Public Event tellerEndShiftCompleted As tellerEndShiftCompletedEventHandler

        Public Event tellerExistsCompleted As tellerExistsCompletedEventHandler

        Public Event tellersAvailableCompleted As tellersAvailableCompletedEventHandler

        Public Event tellerStartCompleted As tellerStartCompletedEventHandler

        Public Event tellerSetupVenueCompleted As tellerSetupVenueCompletedEventHandler

        Public Event tellerResetFloatCompleted As tellerResetFloatCompletedEventHandler

        Public Event tellerResetCompleted As tellerResetCompletedEventHandler

        Public Event tellerSyncTotalsCompleted As tellerSyncTotalsCompletedEventHandler

        Public Event tellerGetTotalsCompleted As tellerGetTotalsCompletedEventHandler

        ''' <summary>
        ''' Each login and user event gets its own handler list, so a handler added to
        ''' newLoginPasswordCompleted hears nothing from SetLoginPasswordCompleted.
        ''' </summary>
        Public Event newLoginPasswordCompleted As newLoginPasswordCompletedEventHandler

        Public Event ticketDetailCompleted As ticketDetailCompletedEventHandler

        Public Event GetLidVenCompleted As GetLidVenCompletedEventHandler

        Public Event GetTicketsCompleted As GetTicketsCompletedEventHandler

        Public Event GetUserStatusCompleted As GetUserStatusCompletedEventHandler

        Public Event GetLoginPasswordCompleted As GetLoginPasswordCompletedEventHandler

        Public Event DeleteUserCompleted As DeleteUserCompletedEventHandler

        Public Event AddLoginPasswordCompleted As AddLoginPasswordCompletedEventHandler

        Public Event SetLoginPasswordCompleted As SetLoginPasswordCompletedEventHandler

        ''' <summary>
        ''' RaiseEvent on an event with no handlers attached does nothing, so none of these events
        ''' has to be subscribed.
        ''' </summary>
        Public Event initializeGameServerCompleted As initializeGameServerCompletedEventHandler

        Public Event notifyProgramOpenCompleted As notifyProgramOpenCompletedEventHandler

        Public Event notifyScanInfoCompleted As notifyScanInfoCompletedEventHandler

        Public Event notifyCycleDataCompleted As notifyCycleDataCompletedEventHandler

        ''' <summary>
        ''' Handlers attached to an event run one after another, in the order they were added, each
        ''' time the event is raised.
        ''' </summary>
        Public Event notifyRaceOfficialCompleted As notifyRaceOfficialCompletedEventHandler

    End Class

End Namespace
