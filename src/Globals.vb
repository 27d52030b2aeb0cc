Imports System.IO

''' <summary>
''' The program-wide values the forms share: the selection made in the main window, the proxy
''' they call and the last results of the service calls.
''' </summary>
Public Module Globals
    Public cmy As String = My.Settings.cmy
    Public org As String = ""
    Public grp As String = ""
    Public ven As String = ""
    Public tid As String = ""
    Public lid As Long = 0
    Public odx As Integer = -1
    Public wsd As New wsSOLVARA.Service1
    Public cy As wsSOLVARA.Community
    Public tx As wsSOLVARA.Transactions
    Public tm As wsSOLVARA.Terminals
    Public pp As wsSOLVARA.DayReport
    Public pr As wsSOLVARA.PoolsReport
    Public pb As wsSOLVARA.BetsPaidReport
    Public bs As wsSOLVARA.BetsReport
    Public ReportMode As Integer = 0
    Public ticketPrinter As String = "default"
    Public pdfPath As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "TermOrgs")).FullName & Path.DirectorySeparatorChar
    Public sDt As String
    Public eDt As String
End Module
