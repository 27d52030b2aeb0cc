' Declares the state of a partial Windows Forms form: buttons, list views, a list box, text boxes,
' check boxes, labels, panels, a numeric selector and a timer, all held WithEvents, plus helper
' objects of types exportFile, ResetTerminals and cIdleTime, a Date and a DataSet. Every field
' here starts as Nothing or its default value until code elsewhere in the class assigns it.
Imports System.ComponentModel
Imports System.Web.Services.Protocols
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports Microsoft.Win32


Partial Public Class TermOrgsMain

    Inherits System.Windows.Forms.Form

    'VARIBLE DECLARATIONS.
    Dim exp As exportFile
    ''' <summary>
    ''' Dim at class level makes these Private fields, so only code inside this class can reach
    ''' them.
    ''' </summary>
    Dim rat As ResetTerminals
    ''' <summary>
    ''' As a Date that is never initialised here, it holds the default of midnight on 1 January of
    ''' year 1 until assigned.
    ''' </summary>
    Dim alarm1 As Date

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses bind to this control's events, and assigning a
    ''' new instance to the field moves those handlers onto it.
    ''' </summary>
    Friend WithEvents lstGrp As System.Windows.Forms.ListBox
    Friend WithEvents lstCids As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnPrintVoucher As System.Windows.Forms.Button
    Friend WithEvents btnPrintCustomer As System.Windows.Forms.Button
    Friend WithEvents btnBetView As System.Windows.Forms.Button
    Friend WithEvents btnCashReportSummary As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnDayReport As System.Windows.Forms.Button
    Friend WithEvents btnTransactionsVenue As System.Windows.Forms.Button
    Friend WithEvents btnTransactions As System.Windows.Forms.Button
    Friend WithEvents btnCashReport As System.Windows.Forms.Button
    Friend WithEvents btnVenueList As System.Windows.Forms.Button
    Friend WithEvents btnDateSummary As System.Windows.Forms.Button
    Friend WithEvents btnTellerVenue As System.Windows.Forms.Button
    Friend WithEvents btnHeader As System.Windows.Forms.Button
    Friend WithEvents btnOrg As System.Windows.Forms.Button
    Friend WithEvents btnSendMessage As System.Windows.Forms.Button
    Friend WithEvents btnRof As System.Windows.Forms.Button
    Friend WithEvents txtTid As System.Windows.Forms.TextBox
    Friend WithEvents txtRace As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkDailyExport As System.Windows.Forms.CheckBox
    Friend WithEvents btnReport As System.Windows.Forms.Button
    Friend WithEvents btnCancelBet As System.Windows.Forms.Button
    Friend WithEvents labNrs As System.Windows.Forms.Label
    Friend WithEvents numRace As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lstVen As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents labTicketError As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can update these controls
    ''' directly without marshalling.
    ''' </summary>
    Friend WithEvents InactivityTimer As System.Windows.Forms.Timer
    Friend WithEvents labInactive As System.Windows.Forms.Label

    ''' <summary>
    ''' Starts as Nothing, so any read before a call result is stored here must allow for that.
    ''' </summary>
    Dim ds As DataSet  'STORES RETURN VALUE SOAP CALLS.

#Region " Windows Form Designer generated code "

    'REQUIRED BY THE WINDOWS FORM DESIGNER
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents pnlReports As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents chkDollar As System.Windows.Forms.CheckBox

#End Region

    ''' <summary>
    ''' Private, unlike the Friend controls, so code elsewhere in the assembly cannot reach it.
    ''' </summary>
    Private _inactiveTimeRetriever As cIdleTime

End Class
