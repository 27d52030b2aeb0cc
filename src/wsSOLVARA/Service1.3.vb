' Adds one public event per remote operation to a SOAP client proxy class that inherits
' SoapHttpClientProtocol. The class holds no fields or methods here, only event declarations. Each
' event takes its signature from a handler delegate named after the event, so subscribers must
' match that delegate. They attach with AddHandler, or with Handles on a WithEvents variable of
' type Service1. Only code inside Service1 can raise these events.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSOLVARA

    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Declared with a delegate type rather than a parameter list, so the handler signature
        ''' comes entirely from callRaceResultsCompletedEventHandler. Visual Basic generates the
        ''' hidden backing delegate field and the add and remove accessors, and RaiseEvent for it
        ''' compiles only within Service1.
        ''' </summary>
        Public Event callRaceResultsCompleted As callRaceResultsCompletedEventHandler

        Public Event callBetStatusCompleted As callBetStatusCompletedEventHandler

        Public Event ticketPayedCompleted As ticketPayedCompletedEventHandler

        Public Event lstBetStatusCompleted As lstBetStatusCompletedEventHandler

        Public Event notifyRunnerChangeCompleted As notifyRunnerChangeCompletedEventHandler

        Public Event notifyScratchedRunnerCompleted As notifyScratchedRunnerCompletedEventHandler

        Public Event notifyStartBettingCompleted As notifyStartBettingCompletedEventHandler

        Public Event notifyStopBettingCompleted As notifyStopBettingCompletedEventHandler

        Public Event updateRaceTimesCompleted As updateRaceTimesCompletedEventHandler

        Public Event notifyRunnerStatusCompleted As notifyRunnerStatusCompletedEventHandler

        Public Event notifyWillPaysCompleted As notifyWillPaysCompletedEventHandler

        Public Event transferLogWriteCompleted As transferLogWriteCompletedEventHandler

        Public Event setJobCompleted As setJobCompletedEventHandler

        Public Event getTimeCompleted As getTimeCompletedEventHandler

        Public Event ATRstreamURLCompleted As ATRstreamURLCompletedEventHandler

        Public Event putJackpotCompleted As putJackpotCompletedEventHandler

        Public Event getJackpotCompleted As getJackpotCompletedEventHandler

        Public Event ResetCommunityCompleted As ResetCommunityCompletedEventHandler

        Public Event ResetProgramCompleted As ResetProgramCompletedEventHandler

        ''' <summary>
        ''' Event names keep the mixed casing of their operations, as in GetLIDCompleted beside
        ''' getTimeCompleted. Visual Basic identifiers are case-insensitive, so two events whose
        ''' names differ only by case could not both be declared in this class.
        ''' </summary>
        Public Event GetLIDCompleted As GetLIDCompletedEventHandler

        Public Event GetBalanceCompleted As GetBalanceCompletedEventHandler

        Public Event GetBetDatesCompleted As GetBetDatesCompletedEventHandler

        Public Event GetBetsCompleted As GetBetsCompletedEventHandler

        Public Event chrimsCustomerBatchStatusCompleted As chrimsCustomerBatchStatusCompletedEventHandler

        Public Event chrimsCustomerBatchFilesCompleted As chrimsCustomerBatchFilesCompletedEventHandler

        Public Event chrimsCustomerCouponsCompleted As chrimsCustomerCouponsCompletedEventHandler

        Public Event chrimsCustomerRegisterCompleted As chrimsCustomerRegisterCompletedEventHandler

        Public Event chrimsAccountBalanceCompleted As chrimsAccountBalanceCompletedEventHandler

        Public Event chrimsOpenCardsCompleted As chrimsOpenCardsCompletedEventHandler

        Public Event chrimsDateSummaryCompleted As chrimsDateSummaryCompletedEventHandler

        Public Event chrimsGetEditTransactionsCompleted As chrimsGetEditTransactionsCompletedEventHandler

        Public Event agentSignInCompleted As agentSignInCompletedEventHandler

        Public Event agentSignOutCompleted As agentSignOutCompletedEventHandler

        Public Event agentBalanceCompleted As agentBalanceCompletedEventHandler

        Public Event agentDrawCompleted As agentDrawCompletedEventHandler

        Public Event agentReturnCompleted As agentReturnCompletedEventHandler

        Public Event setJobBalanceCompleted As setJobBalanceCompletedEventHandler

        Public Event PlaceBetCompleted As PlaceBetCompletedEventHandler

        Public Event GetVallaTorCompleted As GetVallaTorCompletedEventHandler

        Public Event GetSystemStatusCompleted As GetSystemStatusCompletedEventHandler

        Public Event GetTerminalShopCompleted As GetTerminalShopCompletedEventHandler

        Public Event requestGTticketsCompleted As requestGTticketsCompletedEventHandler

        ''' <summary>
        ''' This event is separate from requestGTticketsCompleted. A handler attached to one is not
        ''' called when the other is raised, even though the names differ by a single letter.
        ''' </summary>
        Public Event requestGTticketCompleted As requestGTticketCompletedEventHandler

        Public Event XPlaceBetXCompleted As XPlaceBetXCompletedEventHandler

        ''' <summary>
        ''' PlaceBetCompleted, XPlaceBetXCompleted and PlaceBetXCompleted are three independent
        ''' events, each with its own handler type. Code waiting for a bet result must subscribe to
        ''' the specific event it expects.
        ''' </summary>
        Public Event PlaceBetXCompleted As PlaceBetXCompletedEventHandler

        Public Event SyncFileCompleted As SyncFileCompletedEventHandler

        Public Event CashFileCompleted As CashFileCompletedEventHandler

        Public Event GetOutsCompleted As GetOutsCompletedEventHandler

        Public Event GetBetStatusCompleted As GetBetStatusCompletedEventHandler

        Public Event DebitCreditCompleted As DebitCreditCompletedEventHandler

        Public Event AdjustAccountCompleted As AdjustAccountCompletedEventHandler

        Public Event SetupGWSCompleted As SetupGWSCompletedEventHandler

        ''' <summary>
        ''' Renaming or removing any of these events breaks every caller that binds to it by name
        ''' through AddHandler or Handles, because both forms are resolved at compile time.
        ''' </summary>
        Public Event SETInedaCompleted As SETInedaCompletedEventHandler
    End Class
End Namespace
