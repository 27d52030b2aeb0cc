Imports System.Runtime.InteropServices
Imports System.Threading
Imports System.Deployment.Application
Imports System.Data.Odbc
Imports iTextSharp.text.pdf
Imports iTextSharp.text
Imports System.Net.Mail
Imports Neodynamic.SDK.Barcode
Imports Microsoft

Partial Public Class TermOrgsMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.lstCids = New System.Windows.Forms.ListView
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.lstGrp = New System.Windows.Forms.ListBox
        Me.btnSendMessage = New System.Windows.Forms.Button
        Me.btnOrg = New System.Windows.Forms.Button
        Me.btnHeader = New System.Windows.Forms.Button
        Me.btnTellerVenue = New System.Windows.Forms.Button
        Me.btnDateSummary = New System.Windows.Forms.Button
        Me.btnTransactions = New System.Windows.Forms.Button
        Me.btnCashReport = New System.Windows.Forms.Button
        Me.btnVenueList = New System.Windows.Forms.Button
        Me.btnTransactionsVenue = New System.Windows.Forms.Button
        Me.btnDayReport = New System.Windows.Forms.Button
        Me.btnCashReportSummary = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnBetView = New System.Windows.Forms.Button
        Me.btnPrintCustomer = New System.Windows.Forms.Button
        Me.btnPrintVoucher = New System.Windows.Forms.Button
        Me.btnRof = New System.Windows.Forms.Button
        Me.txtTid = New System.Windows.Forms.TextBox
        Me.txtRace = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.grpTracks = New System.Windows.Forms.GroupBox
        Me.lstTid = New System.Windows.Forms.ListView
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader
        Me.grpResults = New System.Windows.Forms.GroupBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.moveImage = New System.Windows.Forms.PictureBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lstWPS = New System.Windows.Forms.ListView
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader12 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader13 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader14 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader15 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader16 = New System.Windows.Forms.ColumnHeader
        Me.lstExotics = New System.Windows.Forms.ListView
        Me.ColumnHeader21 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader17 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader18 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader19 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader20 = New System.Windows.Forms.ColumnHeader
        Me.grpOrganization = New System.Windows.Forms.GroupBox
        Me.lstVen = New System.Windows.Forms.ListView
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.btn = New System.Windows.Forms.Button
        Me.btnVenTotals = New System.Windows.Forms.Button
        Me.btnTransferFunds = New System.Windows.Forms.Button
        Me.b1 = New System.Windows.Forms.Button
        Me.btnOrgTotals = New System.Windows.Forms.Button
        Me.btnGrpTotals = New System.Windows.Forms.Button
        Me.dtp = New System.Windows.Forms.DateTimePicker
        Me.btnExportReport = New System.Windows.Forms.Button
        Me.btnResult = New System.Windows.Forms.Button
        Me.labError = New System.Windows.Forms.Label
        Me.grpSelections = New System.Windows.Forms.GroupBox
        Me.labVenue = New System.Windows.Forms.Label
        Me.labGroup = New System.Windows.Forms.Label
        Me.labOrganization = New System.Windows.Forms.Label
        Me.labCommunity = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.grpFunctions = New System.Windows.Forms.GroupBox
        Me.btnReport = New System.Windows.Forms.Button
        Me.btnReset = New System.Windows.Forms.Button
        Me.btnResetTerminals = New System.Windows.Forms.Button
        Me.btnResetGrpPassword = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.grpTickets = New System.Windows.Forms.GroupBox
        Me.labTicketError = New System.Windows.Forms.Label
        Me.btnCancelBet = New System.Windows.Forms.Button
        Me.labFinalize = New System.Windows.Forms.Label
        Me.labTicketPayed = New System.Windows.Forms.Label
        Me.btnPayed = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnFinalize = New System.Windows.Forms.Button
        Me.txtSerialNumber = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.labResult = New System.Windows.Forms.Label
        Me.NetResize1 = New Softgroup.NetResize.NetResize(Me.components)
        Me.exportTimer = New System.Windows.Forms.Timer(Me.components)
        Me.grpRaceOfficial = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.grpRaceResults = New System.Windows.Forms.GroupBox
        Me.labNrs = New System.Windows.Forms.Label
        Me.numRace = New System.Windows.Forms.NumericUpDown
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtResultTid = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtResultRace = New System.Windows.Forms.TextBox
        Me.chkDailyExport = New System.Windows.Forms.CheckBox
        Me.InactivityTimer = New System.Windows.Forms.Timer(Me.components)
        Me.labInactive = New System.Windows.Forms.Label
        Me.grpTracks.SuspendLayout()
        Me.grpResults.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.moveImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpOrganization.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpSelections.SuspendLayout()
        Me.grpFunctions.SuspendLayout()
        Me.grpTickets.SuspendLayout()
        CType(Me.NetResize1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRaceOfficial.SuspendLayout()
        Me.grpRaceResults.SuspendLayout()
        CType(Me.numRace, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lstCids
        '
        Me.lstCids.BackColor = System.Drawing.Color.White
        Me.lstCids.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader6, Me.ColumnHeader7})
        Me.lstCids.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstCids.ForeColor = System.Drawing.Color.Black
        Me.lstCids.FullRowSelect = True
        Me.lstCids.Location = New System.Drawing.Point(25, 39)
        Me.lstCids.Name = "lstCids"
        Me.lstCids.Size = New System.Drawing.Size(253, 359)
        Me.lstCids.TabIndex = 370
        Me.lstCids.UseCompatibleStateImageBehavior = False
        Me.lstCids.View = System.Windows.Forms.View.Details
        Me.lstCids.Visible = False
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "cid"
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Name"
        '
        'lstGrp
        '
        Me.lstGrp.BackColor = System.Drawing.Color.White
        Me.lstGrp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstGrp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstGrp.ForeColor = System.Drawing.Color.Black
        Me.lstGrp.ItemHeight = 15
        Me.lstGrp.Location = New System.Drawing.Point(15, 76)
        Me.lstGrp.Name = "lstGrp"
        Me.lstGrp.Size = New System.Drawing.Size(154, 212)
        Me.lstGrp.TabIndex = 247
        '
        'btnSendMessage
        '
        Me.btnSendMessage.BackColor = System.Drawing.Color.LightGray
        Me.btnSendMessage.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnSendMessage.FlatAppearance.BorderSize = 0
        Me.btnSendMessage.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnSendMessage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnSendMessage.ForeColor = System.Drawing.Color.Black
        Me.btnSendMessage.Location = New System.Drawing.Point(12, 128)
        Me.btnSendMessage.Name = "btnSendMessage"
        Me.btnSendMessage.Size = New System.Drawing.Size(159, 46)
        Me.btnSendMessage.TabIndex = 386
        Me.btnSendMessage.Text = "SEND MESSAGE"
        Me.btnSendMessage.UseVisualStyleBackColor = False
        '
        'btnOrg
        '
        Me.btnOrg.BackColor = System.Drawing.SystemColors.Control
        Me.btnOrg.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnOrg.FlatAppearance.BorderSize = 0
        Me.btnOrg.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.btnOrg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOrg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOrg.ForeColor = System.Drawing.Color.Black
        Me.btnOrg.Location = New System.Drawing.Point(15, 27)
        Me.btnOrg.Name = "btnOrg"
        Me.btnOrg.Size = New System.Drawing.Size(154, 30)
        Me.btnOrg.TabIndex = 385
        Me.btnOrg.Text = "CLEAR SELECTIONS"
        Me.btnOrg.UseVisualStyleBackColor = False
        '
        'btnHeader
        '
        Me.btnHeader.BackColor = System.Drawing.Color.LightGray
        Me.btnHeader.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnHeader.FlatAppearance.BorderSize = 0
        Me.btnHeader.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnHeader.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnHeader.ForeColor = System.Drawing.Color.Black
        Me.btnHeader.Location = New System.Drawing.Point(12, 80)
        Me.btnHeader.Name = "btnHeader"
        Me.btnHeader.Size = New System.Drawing.Size(159, 46)
        Me.btnHeader.TabIndex = 384
        Me.btnHeader.Text = "RESET  HEADER"
        Me.btnHeader.UseVisualStyleBackColor = False
        '
        'btnTellerVenue
        '
        Me.btnTellerVenue.BackColor = System.Drawing.Color.LightGray
        Me.btnTellerVenue.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnTellerVenue.FlatAppearance.BorderSize = 0
        Me.btnTellerVenue.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnTellerVenue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTellerVenue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnTellerVenue.ForeColor = System.Drawing.Color.Black
        Me.btnTellerVenue.Location = New System.Drawing.Point(12, 272)
        Me.btnTellerVenue.Name = "btnTellerVenue"
        Me.btnTellerVenue.Size = New System.Drawing.Size(159, 46)
        Me.btnTellerVenue.TabIndex = 383
        Me.btnTellerVenue.Text = "SETUP TELLER"
        Me.btnTellerVenue.UseVisualStyleBackColor = False
        '
        'btnDateSummary
        '
        Me.btnDateSummary.BackColor = System.Drawing.Color.LightGray
        Me.btnDateSummary.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnDateSummary.FlatAppearance.BorderSize = 0
        Me.btnDateSummary.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.btnDateSummary.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDateSummary.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnDateSummary.ForeColor = System.Drawing.Color.Black
        Me.btnDateSummary.Location = New System.Drawing.Point(153, 131)
        Me.btnDateSummary.Name = "btnDateSummary"
        Me.btnDateSummary.Size = New System.Drawing.Size(134, 50)
        Me.btnDateSummary.TabIndex = 382
        Me.btnDateSummary.Text = "DATE SUMMARY"
        Me.btnDateSummary.UseVisualStyleBackColor = False
        '
        'btnTransactions
        '
        Me.btnTransactions.BackColor = System.Drawing.Color.LightGray
        Me.btnTransactions.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnTransactions.FlatAppearance.BorderSize = 0
        Me.btnTransactions.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.btnTransactions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTransactions.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnTransactions.ForeColor = System.Drawing.Color.Black
        Me.btnTransactions.Location = New System.Drawing.Point(14, 131)
        Me.btnTransactions.Name = "btnTransactions"
        Me.btnTransactions.Size = New System.Drawing.Size(134, 50)
        Me.btnTransactions.TabIndex = 381
        Me.btnTransactions.Text = "TRANSACTIONS"
        Me.btnTransactions.UseVisualStyleBackColor = False
        '
        'btnCashReport
        '
        Me.btnCashReport.BackColor = System.Drawing.Color.LightGray
        Me.btnCashReport.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnCashReport.FlatAppearance.BorderSize = 0
        Me.btnCashReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.btnCashReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCashReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnCashReport.ForeColor = System.Drawing.Color.Black
        Me.btnCashReport.Location = New System.Drawing.Point(14, 77)
        Me.btnCashReport.Name = "btnCashReport"
        Me.btnCashReport.Size = New System.Drawing.Size(134, 50)
        Me.btnCashReport.TabIndex = 380
        Me.btnCashReport.Text = "CASH REPORT"
        Me.btnCashReport.UseVisualStyleBackColor = False
        '
        'btnVenueList
        '
        Me.btnVenueList.BackColor = System.Drawing.Color.LightGray
        Me.btnVenueList.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnVenueList.FlatAppearance.BorderSize = 0
        Me.btnVenueList.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.btnVenueList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVenueList.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnVenueList.ForeColor = System.Drawing.Color.Black
        Me.btnVenueList.Location = New System.Drawing.Point(14, 23)
        Me.btnVenueList.Name = "btnVenueList"
        Me.btnVenueList.Size = New System.Drawing.Size(134, 50)
        Me.btnVenueList.TabIndex = 379
        Me.btnVenueList.Text = "VENUE LIST"
        Me.btnVenueList.UseVisualStyleBackColor = False
        '
        'btnTransactionsVenue
        '
        Me.btnTransactionsVenue.BackColor = System.Drawing.Color.LightGray
        Me.btnTransactionsVenue.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnTransactionsVenue.FlatAppearance.BorderSize = 0
        Me.btnTransactionsVenue.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.btnTransactionsVenue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTransactionsVenue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnTransactionsVenue.ForeColor = System.Drawing.Color.Black
        Me.btnTransactionsVenue.Location = New System.Drawing.Point(153, 23)
        Me.btnTransactionsVenue.Name = "btnTransactionsVenue"
        Me.btnTransactionsVenue.Size = New System.Drawing.Size(134, 50)
        Me.btnTransactionsVenue.TabIndex = 378
        Me.btnTransactionsVenue.Text = "VENUE SUMMARY"
        Me.btnTransactionsVenue.UseVisualStyleBackColor = False
        '
        'btnDayReport
        '
        Me.btnDayReport.BackColor = System.Drawing.Color.LightGray
        Me.btnDayReport.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnDayReport.FlatAppearance.BorderSize = 0
        Me.btnDayReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.btnDayReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDayReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnDayReport.ForeColor = System.Drawing.Color.Black
        Me.btnDayReport.Location = New System.Drawing.Point(14, 185)
        Me.btnDayReport.Name = "btnDayReport"
        Me.btnDayReport.Size = New System.Drawing.Size(134, 50)
        Me.btnDayReport.TabIndex = 377
        Me.btnDayReport.Text = "DAY REPORT"
        Me.btnDayReport.UseVisualStyleBackColor = False
        '
        'btnCashReportSummary
        '
        Me.btnCashReportSummary.BackColor = System.Drawing.Color.LightGray
        Me.btnCashReportSummary.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnCashReportSummary.FlatAppearance.BorderSize = 0
        Me.btnCashReportSummary.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.btnCashReportSummary.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCashReportSummary.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnCashReportSummary.ForeColor = System.Drawing.Color.Black
        Me.btnCashReportSummary.Location = New System.Drawing.Point(153, 77)
        Me.btnCashReportSummary.Name = "btnCashReportSummary"
        Me.btnCashReportSummary.Size = New System.Drawing.Size(134, 50)
        Me.btnCashReportSummary.TabIndex = 376
        Me.btnCashReportSummary.Text = "CASH SUMMARY"
        Me.btnCashReportSummary.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.LightGray
        Me.btnClose.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnClose.FlatAppearance.BorderSize = 0
        Me.btnClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.Black
        Me.btnClose.Location = New System.Drawing.Point(429, 23)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(134, 50)
        Me.btnClose.TabIndex = 375
        Me.btnClose.Text = "CLOSE"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'btnBetView
        '
        Me.btnBetView.BackColor = System.Drawing.Color.LightGray
        Me.btnBetView.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnBetView.FlatAppearance.BorderSize = 0
        Me.btnBetView.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.btnBetView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBetView.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnBetView.ForeColor = System.Drawing.Color.Black
        Me.btnBetView.Location = New System.Drawing.Point(14, 239)
        Me.btnBetView.Name = "btnBetView"
        Me.btnBetView.Size = New System.Drawing.Size(134, 50)
        Me.btnBetView.TabIndex = 374
        Me.btnBetView.Text = "BET VIEW"
        Me.btnBetView.UseVisualStyleBackColor = False
        '
        'btnPrintCustomer
        '
        Me.btnPrintCustomer.BackColor = System.Drawing.Color.LightGray
        Me.btnPrintCustomer.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnPrintCustomer.FlatAppearance.BorderSize = 0
        Me.btnPrintCustomer.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.btnPrintCustomer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintCustomer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnPrintCustomer.ForeColor = System.Drawing.Color.Black
        Me.btnPrintCustomer.Location = New System.Drawing.Point(291, 131)
        Me.btnPrintCustomer.Name = "btnPrintCustomer"
        Me.btnPrintCustomer.Size = New System.Drawing.Size(134, 50)
        Me.btnPrintCustomer.TabIndex = 373
        Me.btnPrintCustomer.Text = "CUSTOMER"
        Me.btnPrintCustomer.UseVisualStyleBackColor = False
        '
        'btnPrintVoucher
        '
        Me.btnPrintVoucher.BackColor = System.Drawing.Color.LightGray
        Me.btnPrintVoucher.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnPrintVoucher.FlatAppearance.BorderSize = 0
        Me.btnPrintVoucher.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.btnPrintVoucher.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintVoucher.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnPrintVoucher.ForeColor = System.Drawing.Color.Black
        Me.btnPrintVoucher.Location = New System.Drawing.Point(291, 23)
        Me.btnPrintVoucher.Name = "btnPrintVoucher"
        Me.btnPrintVoucher.Size = New System.Drawing.Size(134, 50)
        Me.btnPrintVoucher.TabIndex = 372
        Me.btnPrintVoucher.Text = "VOUCHER"
        Me.btnPrintVoucher.UseVisualStyleBackColor = False
        '
        'btnRof
        '
        Me.btnRof.BackColor = System.Drawing.Color.LightGray
        Me.btnRof.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnRof.FlatAppearance.BorderSize = 0
        Me.btnRof.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.btnRof.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRof.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRof.ForeColor = System.Drawing.Color.Black
        Me.btnRof.Location = New System.Drawing.Point(12, 150)
        Me.btnRof.Name = "btnRof"
        Me.btnRof.Size = New System.Drawing.Size(254, 46)
        Me.btnRof.TabIndex = 371
        Me.btnRof.Text = "NOTIFY RACE OFFICIAL"
        Me.btnRof.UseVisualStyleBackColor = False
        '
        'txtTid
        '
        Me.txtTid.BackColor = System.Drawing.Color.LightGray
        Me.txtTid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTid.ForeColor = System.Drawing.Color.Black
        Me.txtTid.Location = New System.Drawing.Point(210, 36)
        Me.txtTid.Name = "txtTid"
        Me.txtTid.Size = New System.Drawing.Size(56, 23)
        Me.txtTid.TabIndex = 372
        '
        'txtRace
        '
        Me.txtRace.BackColor = System.Drawing.Color.LightGray
        Me.txtRace.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRace.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRace.ForeColor = System.Drawing.Color.Black
        Me.txtRace.Location = New System.Drawing.Point(210, 60)
        Me.txtRace.Name = "txtRace"
        Me.txtRace.Size = New System.Drawing.Size(56, 23)
        Me.txtRace.TabIndex = 373
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 49)
        Me.Label1.TabIndex = 374
        Me.Label1.Text = "Note: All race results prior to the current selected race will be aquired by defa" & _
            "ult."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightGray
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(168, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 13)
        Me.Label2.TabIndex = 375
        Me.Label2.Text = "TID"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grpTracks
        '
        Me.grpTracks.Controls.Add(Me.lstCids)
        Me.grpTracks.Controls.Add(Me.lstTid)
        Me.grpTracks.ForeColor = System.Drawing.Color.Black
        Me.grpTracks.Location = New System.Drawing.Point(644, 358)
        Me.grpTracks.Name = "grpTracks"
        Me.grpTracks.Size = New System.Drawing.Size(303, 429)
        Me.grpTracks.TabIndex = 387
        Me.grpTracks.TabStop = False
        Me.grpTracks.Text = "AVAILABLE TRACKS"
        '
        'lstTid
        '
        Me.lstTid.BackColor = System.Drawing.Color.White
        Me.lstTid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstTid.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader8})
        Me.lstTid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstTid.ForeColor = System.Drawing.Color.Black
        Me.lstTid.FullRowSelect = True
        Me.lstTid.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstTid.HideSelection = False
        Me.lstTid.Location = New System.Drawing.Point(8, 24)
        Me.lstTid.Name = "lstTid"
        Me.lstTid.Size = New System.Drawing.Size(289, 390)
        Me.lstTid.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lstTid.TabIndex = 373
        Me.lstTid.UseCompatibleStateImageBehavior = False
        Me.lstTid.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Width = 45
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Width = 165
        '
        'grpResults
        '
        Me.grpResults.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.grpResults.BackColor = System.Drawing.SystemColors.Control
        Me.grpResults.Controls.Add(Me.Label41)
        Me.grpResults.Controls.Add(Me.PictureBox2)
        Me.grpResults.Controls.Add(Me.moveImage)
        Me.grpResults.Controls.Add(Me.Label7)
        Me.grpResults.Controls.Add(Me.PictureBox1)
        Me.grpResults.Controls.Add(Me.lstWPS)
        Me.grpResults.Controls.Add(Me.lstExotics)
        Me.grpResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.grpResults.ForeColor = System.Drawing.Color.Black
        Me.grpResults.Location = New System.Drawing.Point(1119, 319)
        Me.grpResults.Name = "grpResults"
        Me.grpResults.Size = New System.Drawing.Size(930, 434)
        Me.grpResults.TabIndex = 394
        Me.grpResults.TabStop = False
        Me.grpResults.Text = "RESULTS"
        Me.grpResults.Visible = False
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(527, 27)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(368, 17)
        Me.Label41.TabIndex = 58
        Me.Label41.Text = "WIN                              PLACE                               SHOW"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Brown
        Me.PictureBox2.Location = New System.Drawing.Point(1, 44)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(925, 5)
        Me.PictureBox2.TabIndex = 57
        Me.PictureBox2.TabStop = False
        '
        'moveImage
        '
        Me.moveImage.Image = My.Resources.Resources.Close
        Me.moveImage.Location = New System.Drawing.Point(901, 11)
        Me.moveImage.Name = "moveImage"
        Me.moveImage.Size = New System.Drawing.Size(31, 27)
        Me.moveImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.moveImage.TabIndex = 56
        Me.moveImage.TabStop = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(8, 27)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 17)
        Me.Label7.TabIndex = 55
        Me.Label7.Text = "POST   NAME"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Brown
        Me.PictureBox1.Location = New System.Drawing.Point(2, 208)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(924, 5)
        Me.PictureBox1.TabIndex = 54
        Me.PictureBox1.TabStop = False
        '
        'lstWPS
        '
        Me.lstWPS.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lstWPS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstWPS.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader16})
        Me.lstWPS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstWPS.ForeColor = System.Drawing.Color.Black
        Me.lstWPS.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstWPS.Location = New System.Drawing.Point(2, 51)
        Me.lstWPS.Name = "lstWPS"
        Me.lstWPS.Size = New System.Drawing.Size(924, 155)
        Me.lstWPS.TabIndex = 53
        Me.lstWPS.UseCompatibleStateImageBehavior = False
        Me.lstWPS.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.DisplayIndex = 5
        Me.ColumnHeader11.Width = 1
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.DisplayIndex = 0
        Me.ColumnHeader12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader12.Width = 50
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.DisplayIndex = 1
        Me.ColumnHeader13.Width = 280
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.DisplayIndex = 2
        Me.ColumnHeader14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader14.Width = 125
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.DisplayIndex = 3
        Me.ColumnHeader15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader15.Width = 125
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.DisplayIndex = 4
        Me.ColumnHeader16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader16.Width = 125
        '
        'lstExotics
        '
        Me.lstExotics.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lstExotics.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstExotics.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader21, Me.ColumnHeader17, Me.ColumnHeader18, Me.ColumnHeader19, Me.ColumnHeader20})
        Me.lstExotics.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstExotics.ForeColor = System.Drawing.Color.Black
        Me.lstExotics.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstExotics.Location = New System.Drawing.Point(2, 216)
        Me.lstExotics.Name = "lstExotics"
        Me.lstExotics.Size = New System.Drawing.Size(924, 212)
        Me.lstExotics.TabIndex = 52
        Me.lstExotics.UseCompatibleStateImageBehavior = False
        Me.lstExotics.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.DisplayIndex = 4
        Me.ColumnHeader21.Width = 80
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.DisplayIndex = 0
        Me.ColumnHeader17.Width = 40
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.DisplayIndex = 1
        Me.ColumnHeader18.Width = 140
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.DisplayIndex = 2
        Me.ColumnHeader19.Width = 330
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.DisplayIndex = 3
        Me.ColumnHeader20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader20.Width = 200
        '
        'grpOrganization
        '
        Me.grpOrganization.Controls.Add(Me.lstVen)
        Me.grpOrganization.Controls.Add(Me.Label16)
        Me.grpOrganization.Controls.Add(Me.lstGrp)
        Me.grpOrganization.Controls.Add(Me.Label15)
        Me.grpOrganization.Controls.Add(Me.btnOrg)
        Me.grpOrganization.ForeColor = System.Drawing.Color.Black
        Me.grpOrganization.Location = New System.Drawing.Point(15, 13)
        Me.grpOrganization.Name = "grpOrganization"
        Me.grpOrganization.Size = New System.Drawing.Size(548, 300)
        Me.grpOrganization.TabIndex = 388
        Me.grpOrganization.TabStop = False
        Me.grpOrganization.Text = "GROUP / VENUES"
        '
        'lstVen
        '
        Me.lstVen.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lstVen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstVen.FullRowSelect = True
        Me.lstVen.GridLines = True
        Me.lstVen.HideSelection = False
        Me.lstVen.Location = New System.Drawing.Point(175, 27)
        Me.lstVen.Name = "lstVen"
        Me.lstVen.Size = New System.Drawing.Size(362, 261)
        Me.lstVen.TabIndex = 477
        Me.lstVen.UseCompatibleStateImageBehavior = False
        Me.lstVen.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "VENUE"
        Me.ColumnHeader3.Width = 130
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "TELLER ASSIGNED"
        Me.ColumnHeader4.Width = 150
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label16.Location = New System.Drawing.Point(175, 11)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(62, 16)
        Me.Label16.TabIndex = 476
        Me.Label16.Text = "VENUES"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label15.Location = New System.Drawing.Point(14, 61)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(103, 16)
        Me.Label15.TabIndex = 475
        Me.Label15.Text = "GROUPS"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.btn)
        Me.GroupBox1.Controls.Add(Me.btnVenTotals)
        Me.GroupBox1.Controls.Add(Me.btnTransferFunds)
        Me.GroupBox1.Controls.Add(Me.b1)
        Me.GroupBox1.Controls.Add(Me.btnOrgTotals)
        Me.GroupBox1.Controls.Add(Me.btnGrpTotals)
        Me.GroupBox1.Controls.Add(Me.btnBetView)
        Me.GroupBox1.Controls.Add(Me.btnPrintVoucher)
        Me.GroupBox1.Controls.Add(Me.btnPrintCustomer)
        Me.GroupBox1.Controls.Add(Me.btnClose)
        Me.GroupBox1.Controls.Add(Me.btnCashReportSummary)
        Me.GroupBox1.Controls.Add(Me.btnDayReport)
        Me.GroupBox1.Controls.Add(Me.btnDateSummary)
        Me.GroupBox1.Controls.Add(Me.btnTransactionsVenue)
        Me.GroupBox1.Controls.Add(Me.btnVenueList)
        Me.GroupBox1.Controls.Add(Me.btnTransactions)
        Me.GroupBox1.Controls.Add(Me.btnCashReport)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(569, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(574, 300)
        Me.GroupBox1.TabIndex = 389
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "VIEW / PRINT REPORTS"
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.LightGray
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.Location = New System.Drawing.Point(291, 77)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(134, 50)
        Me.Button8.TabIndex = 400
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.LightGray
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Location = New System.Drawing.Point(153, 185)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(134, 50)
        Me.Button6.TabIndex = 399
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.LightGray
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Location = New System.Drawing.Point(291, 240)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(134, 50)
        Me.Button7.TabIndex = 398
        Me.Button7.UseVisualStyleBackColor = False
        '
        'btn
        '
        Me.btn.BackColor = System.Drawing.Color.LightGray
        Me.btn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btn.FlatAppearance.BorderSize = 0
        Me.btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btn.ForeColor = System.Drawing.Color.Black
        Me.btn.Location = New System.Drawing.Point(291, 185)
        Me.btn.Name = "btn"
        Me.btn.Size = New System.Drawing.Size(134, 50)
        Me.btn.TabIndex = 397
        Me.btn.UseVisualStyleBackColor = False
        '
        'btnVenTotals
        '
        Me.btnVenTotals.BackColor = System.Drawing.Color.LightGray
        Me.btnVenTotals.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnVenTotals.FlatAppearance.BorderSize = 0
        Me.btnVenTotals.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.btnVenTotals.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVenTotals.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnVenTotals.ForeColor = System.Drawing.Color.Black
        Me.btnVenTotals.Location = New System.Drawing.Point(429, 239)
        Me.btnVenTotals.Name = "btnVenTotals"
        Me.btnVenTotals.Size = New System.Drawing.Size(134, 50)
        Me.btnVenTotals.TabIndex = 396
        Me.btnVenTotals.Text = "VEN TOTALS"
        Me.btnVenTotals.UseVisualStyleBackColor = False
        '
        'btnTransferFunds
        '
        Me.btnTransferFunds.BackColor = System.Drawing.Color.LightGray
        Me.btnTransferFunds.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnTransferFunds.FlatAppearance.BorderSize = 0
        Me.btnTransferFunds.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.btnTransferFunds.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTransferFunds.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnTransferFunds.ForeColor = System.Drawing.Color.Black
        Me.btnTransferFunds.Location = New System.Drawing.Point(153, 240)
        Me.btnTransferFunds.Name = "btnTransferFunds"
        Me.btnTransferFunds.Size = New System.Drawing.Size(134, 50)
        Me.btnTransferFunds.TabIndex = 395
        Me.btnTransferFunds.Text = "TRANSFER FUNDS"
        Me.btnTransferFunds.UseVisualStyleBackColor = False
        '
        'b1
        '
        Me.b1.BackColor = System.Drawing.Color.LightGray
        Me.b1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.b1.FlatAppearance.BorderSize = 0
        Me.b1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.b1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.b1.ForeColor = System.Drawing.Color.Black
        Me.b1.Location = New System.Drawing.Point(429, 77)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(134, 50)
        Me.b1.TabIndex = 394
        Me.b1.UseVisualStyleBackColor = False
        '
        'btnOrgTotals
        '
        Me.btnOrgTotals.BackColor = System.Drawing.Color.LightGray
        Me.btnOrgTotals.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnOrgTotals.FlatAppearance.BorderSize = 0
        Me.btnOrgTotals.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.btnOrgTotals.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOrgTotals.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnOrgTotals.ForeColor = System.Drawing.Color.Black
        Me.btnOrgTotals.Location = New System.Drawing.Point(429, 132)
        Me.btnOrgTotals.Name = "btnOrgTotals"
        Me.btnOrgTotals.Size = New System.Drawing.Size(134, 50)
        Me.btnOrgTotals.TabIndex = 393
        Me.btnOrgTotals.Text = "ORG TOTALS"
        Me.btnOrgTotals.UseVisualStyleBackColor = False
        '
        'btnGrpTotals
        '
        Me.btnGrpTotals.BackColor = System.Drawing.Color.LightGray
        Me.btnGrpTotals.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnGrpTotals.FlatAppearance.BorderSize = 0
        Me.btnGrpTotals.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.btnGrpTotals.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGrpTotals.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnGrpTotals.ForeColor = System.Drawing.Color.Black
        Me.btnGrpTotals.Location = New System.Drawing.Point(429, 185)
        Me.btnGrpTotals.Name = "btnGrpTotals"
        Me.btnGrpTotals.Size = New System.Drawing.Size(134, 50)
        Me.btnGrpTotals.TabIndex = 387
        Me.btnGrpTotals.Text = "GRP TOTALS"
        Me.btnGrpTotals.UseVisualStyleBackColor = False
        '
        'dtp
        '
        Me.dtp.CustomFormat = ""
        Me.dtp.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "exportTime", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.dtp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtp.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtp.Location = New System.Drawing.Point(1026, 323)
        Me.dtp.Name = "dtp"
        Me.dtp.Size = New System.Drawing.Size(114, 26)
        Me.dtp.TabIndex = 395
        Me.dtp.Value = New Date(2014, 6, 10, 8, 45, 0, 0)
        '
        'btnExportReport
        '
        Me.btnExportReport.BackColor = System.Drawing.Color.LightGray
        Me.btnExportReport.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnExportReport.FlatAppearance.BorderSize = 0
        Me.btnExportReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnExportReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExportReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnExportReport.ForeColor = System.Drawing.Color.Black
        Me.btnExportReport.Location = New System.Drawing.Point(12, 176)
        Me.btnExportReport.Name = "btnExportReport"
        Me.btnExportReport.Size = New System.Drawing.Size(159, 46)
        Me.btnExportReport.TabIndex = 388
        Me.btnExportReport.Text = "EXPORT REPORT"
        Me.btnExportReport.UseVisualStyleBackColor = False
        '
        'btnResult
        '
        Me.btnResult.BackColor = System.Drawing.Color.LightGray
        Me.btnResult.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnResult.FlatAppearance.BorderSize = 0
        Me.btnResult.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.btnResult.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnResult.ForeColor = System.Drawing.Color.Black
        Me.btnResult.Location = New System.Drawing.Point(11, 157)
        Me.btnResult.Name = "btnResult"
        Me.btnResult.Size = New System.Drawing.Size(256, 46)
        Me.btnResult.TabIndex = 390
        Me.btnResult.Text = "GET SELECTED RACE  RESULT"
        Me.btnResult.UseVisualStyleBackColor = False
        '
        'labError
        '
        Me.labError.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labError.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labError.ForeColor = System.Drawing.Color.Black
        Me.labError.Location = New System.Drawing.Point(192, 325)
        Me.labError.Name = "labError"
        Me.labError.Size = New System.Drawing.Size(650, 22)
        Me.labError.TabIndex = 390
        Me.labError.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpSelections
        '
        Me.grpSelections.Controls.Add(Me.labVenue)
        Me.grpSelections.Controls.Add(Me.labGroup)
        Me.grpSelections.Controls.Add(Me.labOrganization)
        Me.grpSelections.Controls.Add(Me.labCommunity)
        Me.grpSelections.Controls.Add(Me.Label10)
        Me.grpSelections.Controls.Add(Me.Label9)
        Me.grpSelections.Controls.Add(Me.Label8)
        Me.grpSelections.Controls.Add(Me.Label6)
        Me.grpSelections.ForeColor = System.Drawing.Color.Black
        Me.grpSelections.Location = New System.Drawing.Point(15, 358)
        Me.grpSelections.Name = "grpSelections"
        Me.grpSelections.Size = New System.Drawing.Size(338, 156)
        Me.grpSelections.TabIndex = 391
        Me.grpSelections.TabStop = False
        Me.grpSelections.Text = "MEETING DATE"
        '
        'labVenue
        '
        Me.labVenue.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labVenue.ForeColor = System.Drawing.Color.Black
        Me.labVenue.Location = New System.Drawing.Point(127, 107)
        Me.labVenue.Name = "labVenue"
        Me.labVenue.Size = New System.Drawing.Size(205, 17)
        Me.labVenue.TabIndex = 404
        Me.labVenue.Text = "venue"
        Me.labVenue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labGroup
        '
        Me.labGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labGroup.ForeColor = System.Drawing.Color.Black
        Me.labGroup.Location = New System.Drawing.Point(127, 80)
        Me.labGroup.Name = "labGroup"
        Me.labGroup.Size = New System.Drawing.Size(205, 17)
        Me.labGroup.TabIndex = 403
        Me.labGroup.Text = "group"
        Me.labGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labOrganization
        '
        Me.labOrganization.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labOrganization.ForeColor = System.Drawing.Color.Black
        Me.labOrganization.Location = New System.Drawing.Point(127, 55)
        Me.labOrganization.Name = "labOrganization"
        Me.labOrganization.Size = New System.Drawing.Size(205, 17)
        Me.labOrganization.TabIndex = 402
        Me.labOrganization.Text = "organization"
        Me.labOrganization.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labCommunity
        '
        Me.labCommunity.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labCommunity.ForeColor = System.Drawing.Color.Black
        Me.labCommunity.Location = New System.Drawing.Point(127, 27)
        Me.labCommunity.Name = "labCommunity"
        Me.labCommunity.Size = New System.Drawing.Size(205, 17)
        Me.labCommunity.TabIndex = 401
        Me.labCommunity.Text = "community"
        Me.labCommunity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(13, 107)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(108, 17)
        Me.Label10.TabIndex = 400
        Me.Label10.Text = "VENUE"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(13, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(108, 17)
        Me.Label9.TabIndex = 399
        Me.Label9.Text = "GROUP"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(13, 55)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(116, 17)
        Me.Label8.TabIndex = 398
        Me.Label8.Text = "ORGANIZATION"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(13, 28)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(108, 17)
        Me.Label6.TabIndex = 397
        Me.Label6.Text = "COMMUNITY"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpFunctions
        '
        Me.grpFunctions.Controls.Add(Me.btnReport)
        Me.grpFunctions.Controls.Add(Me.btnReset)
        Me.grpFunctions.Controls.Add(Me.btnResetTerminals)
        Me.grpFunctions.Controls.Add(Me.btnResetGrpPassword)
        Me.grpFunctions.Controls.Add(Me.btnExportReport)
        Me.grpFunctions.Controls.Add(Me.btnHeader)
        Me.grpFunctions.Controls.Add(Me.btnSendMessage)
        Me.grpFunctions.Controls.Add(Me.btnTellerVenue)
        Me.grpFunctions.ForeColor = System.Drawing.Color.Black
        Me.grpFunctions.Location = New System.Drawing.Point(953, 358)
        Me.grpFunctions.Name = "grpFunctions"
        Me.grpFunctions.Size = New System.Drawing.Size(185, 429)
        Me.grpFunctions.TabIndex = 392
        Me.grpFunctions.TabStop = False
        Me.grpFunctions.Text = "FUNCTIONS"
        '
        'btnReport
        '
        Me.btnReport.BackColor = System.Drawing.Color.LightGray
        Me.btnReport.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnReport.FlatAppearance.BorderSize = 0
        Me.btnReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnReport.ForeColor = System.Drawing.Color.Black
        Me.btnReport.Location = New System.Drawing.Point(12, 320)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(159, 46)
        Me.btnReport.TabIndex = 397
        Me.btnReport.Text = "REPORT MODE"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'btnReset
        '
        Me.btnReset.BackColor = System.Drawing.Color.LightGray
        Me.btnReset.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnReset.FlatAppearance.BorderSize = 0
        Me.btnReset.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnReset.ForeColor = System.Drawing.Color.Black
        Me.btnReset.Location = New System.Drawing.Point(12, 32)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(159, 46)
        Me.btnReset.TabIndex = 396
        Me.btnReset.Text = "RESET TRACK"
        Me.btnReset.UseVisualStyleBackColor = False
        '
        'btnResetTerminals
        '
        Me.btnResetTerminals.BackColor = System.Drawing.Color.LightGray
        Me.btnResetTerminals.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnResetTerminals.FlatAppearance.BorderSize = 0
        Me.btnResetTerminals.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnResetTerminals.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnResetTerminals.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnResetTerminals.ForeColor = System.Drawing.Color.Black
        Me.btnResetTerminals.Location = New System.Drawing.Point(12, 224)
        Me.btnResetTerminals.Name = "btnResetTerminals"
        Me.btnResetTerminals.Size = New System.Drawing.Size(159, 46)
        Me.btnResetTerminals.TabIndex = 395
        Me.btnResetTerminals.Text = "SET TERMINALS FLAG"
        Me.btnResetTerminals.UseVisualStyleBackColor = False
        '
        'btnResetGrpPassword
        '
        Me.btnResetGrpPassword.BackColor = System.Drawing.Color.LightGray
        Me.btnResetGrpPassword.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnResetGrpPassword.FlatAppearance.BorderSize = 0
        Me.btnResetGrpPassword.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnResetGrpPassword.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnResetGrpPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnResetGrpPassword.ForeColor = System.Drawing.Color.Black
        Me.btnResetGrpPassword.Location = New System.Drawing.Point(12, 368)
        Me.btnResetGrpPassword.Name = "btnResetGrpPassword"
        Me.btnResetGrpPassword.Size = New System.Drawing.Size(159, 46)
        Me.btnResetGrpPassword.TabIndex = 392
        Me.btnResetGrpPassword.Text = "GROUP PASSWORD"
        Me.btnResetGrpPassword.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(81, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(185, 13)
        Me.Label4.TabIndex = 391
        Me.Label4.Text = "SELECTED TRACK / RACE"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grpTickets
        '
        Me.grpTickets.Controls.Add(Me.labTicketError)
        Me.grpTickets.Controls.Add(Me.btnCancelBet)
        Me.grpTickets.Controls.Add(Me.labFinalize)
        Me.grpTickets.Controls.Add(Me.labTicketPayed)
        Me.grpTickets.Controls.Add(Me.btnPayed)
        Me.grpTickets.Controls.Add(Me.Label5)
        Me.grpTickets.Controls.Add(Me.btnFinalize)
        Me.grpTickets.Controls.Add(Me.txtSerialNumber)
        Me.grpTickets.ForeColor = System.Drawing.Color.Black
        Me.grpTickets.Location = New System.Drawing.Point(16, 520)
        Me.grpTickets.Name = "grpTickets"
        Me.grpTickets.Size = New System.Drawing.Size(337, 267)
        Me.grpTickets.TabIndex = 393
        Me.grpTickets.TabStop = False
        Me.grpTickets.Text = "TICKETS"
        '
        'labTicketError
        '
        Me.labTicketError.Location = New System.Drawing.Point(59, 14)
        Me.labTicketError.Name = "labTicketError"
        Me.labTicketError.Size = New System.Drawing.Size(235, 14)
        Me.labTicketError.TabIndex = 411
        '
        'btnCancelBet
        '
        Me.btnCancelBet.BackColor = System.Drawing.Color.LightGray
        Me.btnCancelBet.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnCancelBet.FlatAppearance.BorderSize = 0
        Me.btnCancelBet.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.btnCancelBet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancelBet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelBet.ForeColor = System.Drawing.Color.Black
        Me.btnCancelBet.Location = New System.Drawing.Point(15, 75)
        Me.btnCancelBet.Name = "btnCancelBet"
        Me.btnCancelBet.Size = New System.Drawing.Size(126, 26)
        Me.btnCancelBet.TabIndex = 410
        Me.btnCancelBet.Text = "CANCEL BET"
        Me.btnCancelBet.UseVisualStyleBackColor = False
        '
        'labFinalize
        '
        Me.labFinalize.BackColor = System.Drawing.Color.WhiteSmoke
        Me.labFinalize.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labFinalize.ForeColor = System.Drawing.Color.Black
        Me.labFinalize.Location = New System.Drawing.Point(12, 191)
        Me.labFinalize.Name = "labFinalize"
        Me.labFinalize.Size = New System.Drawing.Size(272, 64)
        Me.labFinalize.TabIndex = 409
        Me.labFinalize.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labTicketPayed
        '
        Me.labTicketPayed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labTicketPayed.ForeColor = System.Drawing.Color.Black
        Me.labTicketPayed.Location = New System.Drawing.Point(147, 107)
        Me.labTicketPayed.Name = "labTicketPayed"
        Me.labTicketPayed.Size = New System.Drawing.Size(184, 29)
        Me.labTicketPayed.TabIndex = 408
        Me.labTicketPayed.Text = "0.00"
        Me.labTicketPayed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnPayed
        '
        Me.btnPayed.BackColor = System.Drawing.Color.LightGray
        Me.btnPayed.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnPayed.FlatAppearance.BorderSize = 0
        Me.btnPayed.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.btnPayed.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPayed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnPayed.ForeColor = System.Drawing.Color.Black
        Me.btnPayed.Location = New System.Drawing.Point(15, 105)
        Me.btnPayed.Name = "btnPayed"
        Me.btnPayed.Size = New System.Drawing.Size(126, 32)
        Me.btnPayed.TabIndex = 407
        Me.btnPayed.Text = "TICKET PAID"
        Me.btnPayed.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(12, 36)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(190, 13)
        Me.Label5.TabIndex = 406
        Me.Label5.Text = "ENTER SERIAL NUMBER"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnFinalize
        '
        Me.btnFinalize.BackColor = System.Drawing.Color.LightGray
        Me.btnFinalize.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnFinalize.FlatAppearance.BorderSize = 0
        Me.btnFinalize.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.btnFinalize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFinalize.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnFinalize.ForeColor = System.Drawing.Color.Black
        Me.btnFinalize.Location = New System.Drawing.Point(15, 143)
        Me.btnFinalize.Name = "btnFinalize"
        Me.btnFinalize.Size = New System.Drawing.Size(126, 32)
        Me.btnFinalize.TabIndex = 404
        Me.btnFinalize.Text = "SETTLE TICKET"
        Me.btnFinalize.UseVisualStyleBackColor = False
        '
        'txtSerialNumber
        '
        Me.txtSerialNumber.BackColor = System.Drawing.Color.White
        Me.txtSerialNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtSerialNumber.ForeColor = System.Drawing.Color.Black
        Me.txtSerialNumber.Location = New System.Drawing.Point(15, 52)
        Me.txtSerialNumber.Name = "txtSerialNumber"
        Me.txtSerialNumber.Size = New System.Drawing.Size(225, 21)
        Me.txtSerialNumber.TabIndex = 405
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(9, 29)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(68, 24)
        Me.Label45.TabIndex = 402
        Me.Label45.Text = "RACE"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labResult
        '
        Me.labResult.BackColor = System.Drawing.Color.WhiteSmoke
        Me.labResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labResult.ForeColor = System.Drawing.Color.Black
        Me.labResult.Location = New System.Drawing.Point(15, 112)
        Me.labResult.Name = "labResult"
        Me.labResult.Size = New System.Drawing.Size(254, 28)
        Me.labResult.TabIndex = 398
        Me.labResult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NetResize1
        '
        Me.NetResize1.ParentControl = Me
        '
        'exportTimer
        '
        Me.exportTimer.Interval = 30000
        '
        'grpRaceOfficial
        '
        Me.grpRaceOfficial.Controls.Add(Me.Label14)
        Me.grpRaceOfficial.Controls.Add(Me.Label13)
        Me.grpRaceOfficial.Controls.Add(Me.btnRof)
        Me.grpRaceOfficial.Controls.Add(Me.Label1)
        Me.grpRaceOfficial.Controls.Add(Me.txtTid)
        Me.grpRaceOfficial.Controls.Add(Me.Label2)
        Me.grpRaceOfficial.Controls.Add(Me.txtRace)
        Me.grpRaceOfficial.Controls.Add(Me.Label4)
        Me.grpRaceOfficial.ForeColor = System.Drawing.Color.Black
        Me.grpRaceOfficial.Location = New System.Drawing.Point(359, 358)
        Me.grpRaceOfficial.Name = "grpRaceOfficial"
        Me.grpRaceOfficial.Size = New System.Drawing.Size(278, 208)
        Me.grpRaceOfficial.TabIndex = 397
        Me.grpRaceOfficial.TabStop = False
        Me.grpRaceOfficial.Text = "RACE OFFICIAL"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(25, 91)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(231, 45)
        Me.Label14.TabIndex = 393
        Me.Label14.Text = "Note: This will settle any active tickets for this meeting.           Current rac" & _
            "ing date only."
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.LightGray
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(157, 64)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(47, 13)
        Me.Label13.TabIndex = 392
        Me.Label13.Text = "RACE"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grpRaceResults
        '
        Me.grpRaceResults.Controls.Add(Me.labNrs)
        Me.grpRaceResults.Controls.Add(Me.numRace)
        Me.grpRaceResults.Controls.Add(Me.Label40)
        Me.grpRaceResults.Controls.Add(Me.Label12)
        Me.grpRaceResults.Controls.Add(Me.Label3)
        Me.grpRaceResults.Controls.Add(Me.txtResultTid)
        Me.grpRaceResults.Controls.Add(Me.Label11)
        Me.grpRaceResults.Controls.Add(Me.txtResultRace)
        Me.grpRaceResults.Controls.Add(Me.btnResult)
        Me.grpRaceResults.Controls.Add(Me.labResult)
        Me.grpRaceResults.Controls.Add(Me.Label45)
        Me.grpRaceResults.ForeColor = System.Drawing.Color.Black
        Me.grpRaceResults.Location = New System.Drawing.Point(359, 572)
        Me.grpRaceResults.Name = "grpRaceResults"
        Me.grpRaceResults.Size = New System.Drawing.Size(278, 215)
        Me.grpRaceResults.TabIndex = 398
        Me.grpRaceResults.TabStop = False
        Me.grpRaceResults.Text = "VIEW RACE RESULTS"
        '
        'labNrs
        '
        Me.labNrs.BackColor = System.Drawing.SystemColors.Control
        Me.labNrs.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labNrs.ForeColor = System.Drawing.Color.Black
        Me.labNrs.Location = New System.Drawing.Point(103, 56)
        Me.labNrs.Name = "labNrs"
        Me.labNrs.Size = New System.Drawing.Size(55, 33)
        Me.labNrs.TabIndex = 410
        Me.labNrs.Text = "0"
        Me.labNrs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numRace
        '
        Me.numRace.BackColor = System.Drawing.SystemColors.Control
        Me.numRace.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numRace.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.numRace.ForeColor = System.Drawing.Color.Black
        Me.numRace.Location = New System.Drawing.Point(13, 56)
        Me.numRace.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numRace.Name = "numRace"
        Me.numRace.Size = New System.Drawing.Size(60, 40)
        Me.numRace.TabIndex = 408
        Me.numRace.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numRace.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.numRace.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(67, 64)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(32, 20)
        Me.Label40.TabIndex = 409
        Me.Label40.Text = "of"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(83, 27)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(185, 13)
        Me.Label12.TabIndex = 407
        Me.Label12.Text = "SELECTED TRACK / RACE"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(135, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 13)
        Me.Label3.TabIndex = 405
        Me.Label3.Text = "RACE"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtResultTid
        '
        Me.txtResultTid.BackColor = System.Drawing.Color.White
        Me.txtResultTid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtResultTid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtResultTid.ForeColor = System.Drawing.Color.Black
        Me.txtResultTid.Location = New System.Drawing.Point(201, 48)
        Me.txtResultTid.Name = "txtResultTid"
        Me.txtResultTid.Size = New System.Drawing.Size(68, 22)
        Me.txtResultTid.TabIndex = 403
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(135, 54)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(63, 13)
        Me.Label11.TabIndex = 406
        Me.Label11.Text = "TID"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtResultRace
        '
        Me.txtResultRace.BackColor = System.Drawing.Color.White
        Me.txtResultRace.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtResultRace.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtResultRace.ForeColor = System.Drawing.Color.Black
        Me.txtResultRace.Location = New System.Drawing.Point(201, 72)
        Me.txtResultRace.Name = "txtResultRace"
        Me.txtResultRace.Size = New System.Drawing.Size(68, 22)
        Me.txtResultRace.TabIndex = 404
        '
        'chkDailyExport
        '
        Me.chkDailyExport.AutoSize = True
        Me.chkDailyExport.Checked = My.MySettings.Default.exportFlag
        Me.chkDailyExport.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "exportFlag", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkDailyExport.ForeColor = System.Drawing.Color.Black
        Me.chkDailyExport.Location = New System.Drawing.Point(850, 329)
        Me.chkDailyExport.Name = "chkDailyExport"
        Me.chkDailyExport.Size = New System.Drawing.Size(133, 17)
        Me.chkDailyExport.TabIndex = 399
        Me.chkDailyExport.Text = "DAILY EXPORT TIME"
        Me.chkDailyExport.UseVisualStyleBackColor = True
        '
        'labInactive
        '
        Me.labInactive.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labInactive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labInactive.ForeColor = System.Drawing.Color.Black
        Me.labInactive.Location = New System.Drawing.Point(15, 325)
        Me.labInactive.Name = "labInactive"
        Me.labInactive.Size = New System.Drawing.Size(171, 22)
        Me.labInactive.TabIndex = 407
        Me.labInactive.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TermOrgsMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1149, 799)
        Me.Controls.Add(Me.labInactive)
        Me.Controls.Add(Me.grpResults)
        Me.Controls.Add(Me.chkDailyExport)
        Me.Controls.Add(Me.grpRaceResults)
        Me.Controls.Add(Me.grpRaceOfficial)
        Me.Controls.Add(Me.dtp)
        Me.Controls.Add(Me.grpTickets)
        Me.Controls.Add(Me.grpFunctions)
        Me.Controls.Add(Me.grpSelections)
        Me.Controls.Add(Me.labError)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grpOrganization)
        Me.Controls.Add(Me.grpTracks)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Name = "TermOrgsMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TermOrgs WASP - IOM HUB-Management V 4.0.0"
        Me.grpTracks.ResumeLayout(False)
        Me.grpResults.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.moveImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpOrganization.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.grpSelections.ResumeLayout(False)
        Me.grpFunctions.ResumeLayout(False)
        Me.grpTickets.ResumeLayout(False)
        Me.grpTickets.PerformLayout()
        CType(Me.NetResize1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRaceOfficial.ResumeLayout(False)
        Me.grpRaceOfficial.PerformLayout()
        Me.grpRaceResults.ResumeLayout(False)
        Me.grpRaceResults.PerformLayout()
        CType(Me.numRace, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
