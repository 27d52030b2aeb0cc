' Acts as a client-side SOAP proxy. The class inherits SoapHttpClientProtocol, which sends
' requests over HTTP and serializes the messages. To that it adds a credential property and a set
' of completion events named after service operations, such as terminal, race, pool, voucher,
' transaction and venue queries. The UseDefaultCredentials property passes reads and writes
' through to the base class, and each write also records that a caller chose the value explicitly.
' Each event has its own handler delegate type, so subscribers get handler signatures specific to
' that operation. Option Strict Off permits implicit narrowing conversions and late binding
' throughout the file.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSOLVARA
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Reads come straight from the base class, so shadowing changes only what the
                ' setter does. The member is declared Shadows rather than Overrides, so code that
                ' holds the object through a SoapHttpClientProtocol or other base-typed reference
                ' calls the base property directly. That path reads and writes the same underlying
                ' value but never raises the flag below, so any logic keyed on the flag only sees
                ' assignments made through a Service1-typed reference.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The base value is stored first and the flag is raised afterwards. If the base
                ' setter throws, execution never reaches the next line and the flag keeps its
                ' prior value, so the flag is only marked when the assignment itself completed.
                MyBase.UseDefaultCredentials = value
                ' The flag records that an assignment happened, not which value was assigned, so
                ' setting False marks it just as setting True does. For example, after
                ' proxy.UseDefaultCredentials = False the getter returns False while
                ' useDefaultCredentialsSetExplicitly is true. That lets "left at the default" be
                ' told apart from "explicitly turned off", which the Boolean alone cannot show.
                ' Assigning the same value twice simply sets the flag to true again.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event UpdatePinMapCompleted As UpdatePinMapCompletedEventHandler
        
        '''<remarks/>
        Public Event DelPinMapCompleted As DelPinMapCompletedEventHandler
        
        '''<remarks/>
        Public Event AddPinMapCompleted As AddPinMapCompletedEventHandler
        
        '''<remarks/>
        Public Event AddPinMapPTPCompleted As AddPinMapPTPCompletedEventHandler
        
        '''<remarks/>
        Public Event AddVenueCompleted As AddVenueCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPTPCommunityCompleted As GetPTPCommunityCompletedEventHandler
        
        '''<remarks/>
        Public Event GetOrganizationCompleted As GetOrganizationCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCommunityCompleted As GetCommunityCompletedEventHandler
        
        '''<remarks/>
        Public Event NewTerminalCompleted As NewTerminalCompletedEventHandler
        
        '''<remarks/>
        Public Event AutoTerminalCompleted As AutoTerminalCompletedEventHandler
        
        '''<remarks/>
        Public Event TerminalUpdateVersionCompleted As TerminalUpdateVersionCompletedEventHandler
        
        '''<remarks/>
        Public Event setSoccerResultsCompleted As setSoccerResultsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetBelsavikControlCompleted As GetBelsavikControlCompletedEventHandler
        
        '''<remarks/>
        Public Event GetFilePathCompleted As GetFilePathCompletedEventHandler
        
        '''<remarks/>
        Public Event GetMonitorTracksCompleted As GetMonitorTracksCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTrackCompleted As GetTrackCompletedEventHandler
        
        '''<remarks/>
        Public Event ResetTermialKeepAliveCompleted As ResetTermialKeepAliveCompletedEventHandler
        
        '''<remarks/>
        Public Event setTracksStatusCompleted As setTracksStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTracksStatusCompleted As GetTracksStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTracksCompleted As GetTracksCompletedEventHandler
        
        '''<remarks/>
        Public Event GetRacesPoolsCompleted As GetRacesPoolsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetRacesCompleted As GetRacesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetRunnersCompleted As GetRunnersCompletedEventHandler
        
        '''<remarks/>
        Public Event GetScratchesCompleted As GetScratchesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetRunnerCompleted As GetRunnerCompletedEventHandler
        
        '''<remarks/>
        Public Event GetEventCompleted As GetEventCompletedEventHandler
        
        '''<remarks/>
        Public Event ClearJobRecordCompleted As ClearJobRecordCompletedEventHandler
        
        '''<remarks/>
        Public Event GetToteCompleted As GetToteCompletedEventHandler
        
        '''<remarks/>
        Public Event GetGroupCompleted As GetGroupCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTerminalRecordCompleted As GetTerminalRecordCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTerminalsCompleted As GetTerminalsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTerminalLidCompleted As GetTerminalLidCompletedEventHandler
        
        '''<remarks/>
        Public Event cashOutCompleted As cashOutCompletedEventHandler
        
        '''<remarks/>
        Public Event RequestVoucherCompleted As RequestVoucherCompletedEventHandler
        
        '''<remarks/>
        Public Event cancelVoucherCompleted As cancelVoucherCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPoolsCompleted As GetPoolsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTickerCompleted As GetTickerCompletedEventHandler
        
        '''<remarks/>
        Public Event GetJobRecordCompleted As GetJobRecordCompletedEventHandler
        
        '''<remarks/>
        Public Event SetTerminalFlagCompleted As SetTerminalFlagCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCmyRecordCompleted As GetCmyRecordCompletedEventHandler
        
        '''<remarks/>
        Public Event GetOrgRecordCompleted As GetOrgRecordCompletedEventHandler
        
        '''<remarks/>
        Public Event GetVideoListCompleted As GetVideoListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetResultsCompleted As GetResultsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSoccerResultsCompleted As GetSoccerResultsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetRaceResultCompleted As GetRaceResultCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateTransactionCompleted As UpdateTransactionCompletedEventHandler
        
        '''<remarks/>
        Public Event resolveW2gTransactionCompleted As resolveW2gTransactionCompletedEventHandler
        
        '''<remarks/>
        Public Event findW2gTransactionsCompleted As findW2gTransactionsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetEditTransactionsCompleted As GetEditTransactionsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetVenueStatusCompleted As GetVenueStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event GetDateSummaryCompleted As GetDateSummaryCompletedEventHandler
        
        '''<remarks/>
        Public Event GetVenueSummaryCompleted As GetVenueSummaryCompletedEventHandler
        
    End Class
    
End Namespace
