' Windows Forms window for exporting data, declaring one button, text box and status label for
' each kind of report: transactions, venue list, cash, day, pools, channels, courses, bets paid,
' bets, bet selections and selections. Three radio buttons, a path text box, and a folder button
' with a FolderBrowserDialog sit alongside them. A constant and four fields hold window-style and
' pointer state that the rest of the class can read. Dispose releases the designer's component
' container before the base form.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class exportFile
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnTransactions As System.Windows.Forms.Button
    Friend WithEvents txtPath As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTransactions As System.Windows.Forms.TextBox
    Friend WithEvents labTransactionStatus As System.Windows.Forms.Label
    Friend WithEvents labVenueListStatus As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtVenueList As System.Windows.Forms.TextBox
    Friend WithEvents btnVenueList As System.Windows.Forms.Button
    Friend WithEvents labCashReportStatus As System.Windows.Forms.Label
    Friend WithEvents txtCashReport As System.Windows.Forms.TextBox
    Friend WithEvents btnCashReport As System.Windows.Forms.Button
    Friend WithEvents labDayReportStatus As System.Windows.Forms.Label
    Friend WithEvents txtDayReport As System.Windows.Forms.TextBox
    Friend WithEvents btnDayReport As System.Windows.Forms.Button
    Friend WithEvents moveImage As System.Windows.Forms.PictureBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents labError As System.Windows.Forms.Label
    ''' <summary>
    ''' The value matches the Win32 class style that draws a shadow beneath a window. It affects the
    ''' window only if OR-ed into the class style when the window is created.
    ''' </summary>
    Private Const CS_DROPSHADOW As Integer = &H20000
    ''' <summary>
    ''' Both flags start False, so a new form begins with neither set.
    ''' </summary>
    Private blnMoving As Boolean = False
    Private blnMoved As Boolean = False
    ''' <summary>
    ''' These two coordinates default to 0 until assigned.
    ''' </summary>
    Private MouseDownX As Integer
    Private MouseDownY As Integer

    ''' <summary>
    ''' The control fields stay Nothing until InitializeComponent has run, so this call must stay
    ''' first in the constructor.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form releases its handle even if disposing the
        ' components throws.
        Try
            ' When called from a finalizer, disposing is False, so the managed container is
            ' skipped. The container is also Nothing when the designer created no components that
            ' need it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
    Friend WithEvents rdoTxt As System.Windows.Forms.RadioButton
    Friend WithEvents rdoXml As System.Windows.Forms.RadioButton
    Friend WithEvents rdoXls As System.Windows.Forms.RadioButton
    Friend WithEvents labPoolsReportStatus As System.Windows.Forms.Label
    Friend WithEvents txtPoolsReport As System.Windows.Forms.TextBox
    Friend WithEvents btnPoolsReport As System.Windows.Forms.Button
    Friend WithEvents labChannelsReportStatus As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents btnChannelsReport As System.Windows.Forms.Button
    Friend WithEvents labCoursesReportStatus As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents btnCoursesReport As System.Windows.Forms.Button
    Friend WithEvents labBetsPaidReportStatus As System.Windows.Forms.Label
    Friend WithEvents txtBetsPaidReport As System.Windows.Forms.TextBox
    Friend WithEvents btnBetsPaidReport As System.Windows.Forms.Button
    Friend WithEvents labBetsReportStatus As System.Windows.Forms.Label
    Friend WithEvents txtBetsReport As System.Windows.Forms.TextBox
    Friend WithEvents btnBetsReport As System.Windows.Forms.Button
    Friend WithEvents labBetSelectionsReportStatus As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents btnBetSelectionsReport As System.Windows.Forms.Button
    Friend WithEvents labSelectionsStatus As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents btnSelectionsReport As System.Windows.Forms.Button
    Friend WithEvents btnFolder As System.Windows.Forms.Button
    ''' <summary>
    ''' After ShowDialog returns OK, SelectedPath holds the folder the user chose.
    ''' </summary>
    Friend WithEvents folder As System.Windows.Forms.FolderBrowserDialog
End Class
