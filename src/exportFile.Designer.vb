Partial Class exportFile
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnTransactions = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.labTransactionStatus = New System.Windows.Forms.Label
        Me.labVenueListStatus = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnVenueList = New System.Windows.Forms.Button
        Me.labCashReportStatus = New System.Windows.Forms.Label
        Me.btnCashReport = New System.Windows.Forms.Button
        Me.labDayReportStatus = New System.Windows.Forms.Label
        Me.btnDayReport = New System.Windows.Forms.Button
        Me.moveImage = New System.Windows.Forms.PictureBox
        Me.lblHeader = New System.Windows.Forms.Label
        Me.labError = New System.Windows.Forms.Label
        Me.rdoTxt = New System.Windows.Forms.RadioButton
        Me.rdoXml = New System.Windows.Forms.RadioButton
        Me.rdoXls = New System.Windows.Forms.RadioButton
        Me.labPoolsReportStatus = New System.Windows.Forms.Label
        Me.btnPoolsReport = New System.Windows.Forms.Button
        Me.labChannelsReportStatus = New System.Windows.Forms.Label
        Me.btnChannelsReport = New System.Windows.Forms.Button
        Me.labCoursesReportStatus = New System.Windows.Forms.Label
        Me.btnCoursesReport = New System.Windows.Forms.Button
        Me.labBetsPaidReportStatus = New System.Windows.Forms.Label
        Me.btnBetsPaidReport = New System.Windows.Forms.Button
        Me.labBetsReportStatus = New System.Windows.Forms.Label
        Me.btnBetsReport = New System.Windows.Forms.Button
        Me.labBetSelectionsReportStatus = New System.Windows.Forms.Label
        Me.btnBetSelectionsReport = New System.Windows.Forms.Button
        Me.labSelectionsStatus = New System.Windows.Forms.Label
        Me.btnSelectionsReport = New System.Windows.Forms.Button
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.txtBetsReport = New System.Windows.Forms.TextBox
        Me.txtBetsPaidReport = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.txtPoolsReport = New System.Windows.Forms.TextBox
        Me.txtDayReport = New System.Windows.Forms.TextBox
        Me.txtCashReport = New System.Windows.Forms.TextBox
        Me.txtVenueList = New System.Windows.Forms.TextBox
        Me.txtTransactions = New System.Windows.Forms.TextBox
        Me.txtPath = New System.Windows.Forms.TextBox
        Me.btnFolder = New System.Windows.Forms.Button
        Me.folder = New System.Windows.Forms.FolderBrowserDialog
        CType(Me.moveImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnTransactions
        '
        Me.btnTransactions.BackColor = System.Drawing.Color.LightGray
        Me.btnTransactions.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnTransactions.FlatAppearance.BorderSize = 0
        Me.btnTransactions.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDark
        Me.btnTransactions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTransactions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnTransactions.ForeColor = System.Drawing.Color.Black
        Me.btnTransactions.Location = New System.Drawing.Point(10, 241)
        Me.btnTransactions.Name = "btnTransactions"
        Me.btnTransactions.Size = New System.Drawing.Size(155, 52)
        Me.btnTransactions.TabIndex = 377
        Me.btnTransactions.Text = "TRANSACTIONS"
        Me.btnTransactions.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 67)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 13)
        Me.Label1.TabIndex = 379
        Me.Label1.Text = "EXPORT PATH"
        '
        'labTransactionStatus
        '
        Me.labTransactionStatus.BackColor = System.Drawing.SystemColors.Control
        Me.labTransactionStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labTransactionStatus.ForeColor = System.Drawing.Color.Black
        Me.labTransactionStatus.Location = New System.Drawing.Point(329, 259)
        Me.labTransactionStatus.Name = "labTransactionStatus"
        Me.labTransactionStatus.Size = New System.Drawing.Size(118, 20)
        Me.labTransactionStatus.TabIndex = 383
        Me.labTransactionStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labVenueListStatus
        '
        Me.labVenueListStatus.BackColor = System.Drawing.SystemColors.Control
        Me.labVenueListStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labVenueListStatus.ForeColor = System.Drawing.Color.Black
        Me.labVenueListStatus.Location = New System.Drawing.Point(329, 153)
        Me.labVenueListStatus.Name = "labVenueListStatus"
        Me.labVenueListStatus.Size = New System.Drawing.Size(118, 20)
        Me.labVenueListStatus.TabIndex = 388
        Me.labVenueListStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(329, 119)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 13)
        Me.Label5.TabIndex = 387
        Me.Label5.Text = "STATUS"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(171, 119)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 13)
        Me.Label6.TabIndex = 386
        Me.Label6.Text = "EXPORT FILE"
        '
        'btnVenueList
        '
        Me.btnVenueList.BackColor = System.Drawing.Color.LightGray
        Me.btnVenueList.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnVenueList.FlatAppearance.BorderSize = 0
        Me.btnVenueList.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDark
        Me.btnVenueList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVenueList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnVenueList.ForeColor = System.Drawing.Color.Black
        Me.btnVenueList.Location = New System.Drawing.Point(10, 135)
        Me.btnVenueList.Name = "btnVenueList"
        Me.btnVenueList.Size = New System.Drawing.Size(155, 52)
        Me.btnVenueList.TabIndex = 384
        Me.btnVenueList.Text = "VENUE LIST"
        Me.btnVenueList.UseVisualStyleBackColor = False
        '
        'labCashReportStatus
        '
        Me.labCashReportStatus.BackColor = System.Drawing.SystemColors.Control
        Me.labCashReportStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labCashReportStatus.ForeColor = System.Drawing.Color.Black
        Me.labCashReportStatus.Location = New System.Drawing.Point(329, 206)
        Me.labCashReportStatus.Name = "labCashReportStatus"
        Me.labCashReportStatus.Size = New System.Drawing.Size(118, 20)
        Me.labCashReportStatus.TabIndex = 393
        Me.labCashReportStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCashReport
        '
        Me.btnCashReport.BackColor = System.Drawing.Color.LightGray
        Me.btnCashReport.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnCashReport.FlatAppearance.BorderSize = 0
        Me.btnCashReport.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDark
        Me.btnCashReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCashReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnCashReport.ForeColor = System.Drawing.Color.Black
        Me.btnCashReport.Location = New System.Drawing.Point(10, 188)
        Me.btnCashReport.Name = "btnCashReport"
        Me.btnCashReport.Size = New System.Drawing.Size(155, 52)
        Me.btnCashReport.TabIndex = 389
        Me.btnCashReport.Text = "CASH REPORT"
        Me.btnCashReport.UseVisualStyleBackColor = False
        '
        'labDayReportStatus
        '
        Me.labDayReportStatus.BackColor = System.Drawing.SystemColors.Control
        Me.labDayReportStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labDayReportStatus.ForeColor = System.Drawing.Color.Black
        Me.labDayReportStatus.Location = New System.Drawing.Point(329, 312)
        Me.labDayReportStatus.Name = "labDayReportStatus"
        Me.labDayReportStatus.Size = New System.Drawing.Size(118, 20)
        Me.labDayReportStatus.TabIndex = 396
        Me.labDayReportStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnDayReport
        '
        Me.btnDayReport.BackColor = System.Drawing.Color.LightGray
        Me.btnDayReport.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnDayReport.FlatAppearance.BorderSize = 0
        Me.btnDayReport.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDark
        Me.btnDayReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDayReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnDayReport.ForeColor = System.Drawing.Color.Black
        Me.btnDayReport.Location = New System.Drawing.Point(10, 294)
        Me.btnDayReport.Name = "btnDayReport"
        Me.btnDayReport.Size = New System.Drawing.Size(155, 52)
        Me.btnDayReport.TabIndex = 394
        Me.btnDayReport.Text = "DAY REPORT"
        Me.btnDayReport.UseVisualStyleBackColor = False
        '
        'moveImage
        '
        Me.moveImage.Image = My.Resources.Resources.Close
        Me.moveImage.Location = New System.Drawing.Point(426, 1)
        Me.moveImage.Name = "moveImage"
        Me.moveImage.Size = New System.Drawing.Size(31, 27)
        Me.moveImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.moveImage.TabIndex = 398
        Me.moveImage.TabStop = False
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.Color.Brown
        Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.Color.White
        Me.lblHeader.Location = New System.Drawing.Point(0, 0)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(420, 27)
        Me.lblHeader.TabIndex = 397
        Me.lblHeader.Text = "EXPORT REPORT XML FILES"
        Me.lblHeader.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labError
        '
        Me.labError.BackColor = System.Drawing.Color.LightGray
        Me.labError.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labError.ForeColor = System.Drawing.Color.Black
        Me.labError.Location = New System.Drawing.Point(9, 745)
        Me.labError.Name = "labError"
        Me.labError.Size = New System.Drawing.Size(441, 27)
        Me.labError.TabIndex = 399
        Me.labError.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rdoTxt
        '
        Me.rdoTxt.AutoSize = True
        Me.rdoTxt.BackColor = System.Drawing.SystemColors.Control
        Me.rdoTxt.Checked = True
        Me.rdoTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.rdoTxt.ForeColor = System.Drawing.Color.Black
        Me.rdoTxt.Location = New System.Drawing.Point(332, 34)
        Me.rdoTxt.Name = "rdoTxt"
        Me.rdoTxt.Size = New System.Drawing.Size(105, 17)
        Me.rdoTxt.TabIndex = 403
        Me.rdoTxt.TabStop = True
        Me.rdoTxt.Tag = ""
        Me.rdoTxt.Text = "Create TXT FILE"
        Me.rdoTxt.UseVisualStyleBackColor = False
        '
        'rdoXml
        '
        Me.rdoXml.AutoSize = True
        Me.rdoXml.BackColor = System.Drawing.SystemColors.Control
        Me.rdoXml.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.rdoXml.ForeColor = System.Drawing.Color.Black
        Me.rdoXml.Location = New System.Drawing.Point(332, 57)
        Me.rdoXml.Name = "rdoXml"
        Me.rdoXml.Size = New System.Drawing.Size(106, 17)
        Me.rdoXml.TabIndex = 404
        Me.rdoXml.Text = "Create XML FILE"
        Me.rdoXml.UseVisualStyleBackColor = False
        '
        'rdoXls
        '
        Me.rdoXls.AutoSize = True
        Me.rdoXls.BackColor = System.Drawing.SystemColors.Control
        Me.rdoXls.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.rdoXls.ForeColor = System.Drawing.Color.Black
        Me.rdoXls.Location = New System.Drawing.Point(332, 80)
        Me.rdoXls.Name = "rdoXls"
        Me.rdoXls.Size = New System.Drawing.Size(104, 17)
        Me.rdoXls.TabIndex = 405
        Me.rdoXls.Text = "Create XLS FILE"
        Me.rdoXls.UseVisualStyleBackColor = False
        '
        'labPoolsReportStatus
        '
        Me.labPoolsReportStatus.BackColor = System.Drawing.SystemColors.Control
        Me.labPoolsReportStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labPoolsReportStatus.ForeColor = System.Drawing.Color.Black
        Me.labPoolsReportStatus.Location = New System.Drawing.Point(329, 365)
        Me.labPoolsReportStatus.Name = "labPoolsReportStatus"
        Me.labPoolsReportStatus.Size = New System.Drawing.Size(118, 20)
        Me.labPoolsReportStatus.TabIndex = 408
        Me.labPoolsReportStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnPoolsReport
        '
        Me.btnPoolsReport.BackColor = System.Drawing.Color.LightGray
        Me.btnPoolsReport.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnPoolsReport.FlatAppearance.BorderSize = 0
        Me.btnPoolsReport.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDark
        Me.btnPoolsReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPoolsReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnPoolsReport.ForeColor = System.Drawing.Color.Black
        Me.btnPoolsReport.Location = New System.Drawing.Point(10, 347)
        Me.btnPoolsReport.Name = "btnPoolsReport"
        Me.btnPoolsReport.Size = New System.Drawing.Size(155, 52)
        Me.btnPoolsReport.TabIndex = 406
        Me.btnPoolsReport.Text = "POOLS REPORT"
        Me.btnPoolsReport.UseVisualStyleBackColor = False
        '
        'labChannelsReportStatus
        '
        Me.labChannelsReportStatus.BackColor = System.Drawing.SystemColors.Control
        Me.labChannelsReportStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labChannelsReportStatus.ForeColor = System.Drawing.Color.Black
        Me.labChannelsReportStatus.Location = New System.Drawing.Point(329, 418)
        Me.labChannelsReportStatus.Name = "labChannelsReportStatus"
        Me.labChannelsReportStatus.Size = New System.Drawing.Size(118, 20)
        Me.labChannelsReportStatus.TabIndex = 411
        Me.labChannelsReportStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnChannelsReport
        '
        Me.btnChannelsReport.BackColor = System.Drawing.Color.LightGray
        Me.btnChannelsReport.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnChannelsReport.FlatAppearance.BorderSize = 0
        Me.btnChannelsReport.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDark
        Me.btnChannelsReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChannelsReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnChannelsReport.ForeColor = System.Drawing.Color.Black
        Me.btnChannelsReport.Location = New System.Drawing.Point(10, 400)
        Me.btnChannelsReport.Name = "btnChannelsReport"
        Me.btnChannelsReport.Size = New System.Drawing.Size(155, 52)
        Me.btnChannelsReport.TabIndex = 409
        Me.btnChannelsReport.Text = "CHANNELS"
        Me.btnChannelsReport.UseVisualStyleBackColor = False
        '
        'labCoursesReportStatus
        '
        Me.labCoursesReportStatus.BackColor = System.Drawing.SystemColors.Control
        Me.labCoursesReportStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labCoursesReportStatus.ForeColor = System.Drawing.Color.Black
        Me.labCoursesReportStatus.Location = New System.Drawing.Point(329, 471)
        Me.labCoursesReportStatus.Name = "labCoursesReportStatus"
        Me.labCoursesReportStatus.Size = New System.Drawing.Size(118, 20)
        Me.labCoursesReportStatus.TabIndex = 414
        Me.labCoursesReportStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCoursesReport
        '
        Me.btnCoursesReport.BackColor = System.Drawing.Color.LightGray
        Me.btnCoursesReport.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnCoursesReport.FlatAppearance.BorderSize = 0
        Me.btnCoursesReport.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDark
        Me.btnCoursesReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCoursesReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnCoursesReport.ForeColor = System.Drawing.Color.Black
        Me.btnCoursesReport.Location = New System.Drawing.Point(10, 453)
        Me.btnCoursesReport.Name = "btnCoursesReport"
        Me.btnCoursesReport.Size = New System.Drawing.Size(155, 52)
        Me.btnCoursesReport.TabIndex = 412
        Me.btnCoursesReport.Text = "COURSES"
        Me.btnCoursesReport.UseVisualStyleBackColor = False
        '
        'labBetsPaidReportStatus
        '
        Me.labBetsPaidReportStatus.BackColor = System.Drawing.SystemColors.Control
        Me.labBetsPaidReportStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labBetsPaidReportStatus.ForeColor = System.Drawing.Color.Black
        Me.labBetsPaidReportStatus.Location = New System.Drawing.Point(329, 524)
        Me.labBetsPaidReportStatus.Name = "labBetsPaidReportStatus"
        Me.labBetsPaidReportStatus.Size = New System.Drawing.Size(118, 20)
        Me.labBetsPaidReportStatus.TabIndex = 417
        Me.labBetsPaidReportStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnBetsPaidReport
        '
        Me.btnBetsPaidReport.BackColor = System.Drawing.Color.LightGray
        Me.btnBetsPaidReport.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnBetsPaidReport.FlatAppearance.BorderSize = 0
        Me.btnBetsPaidReport.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDark
        Me.btnBetsPaidReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBetsPaidReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnBetsPaidReport.ForeColor = System.Drawing.Color.Black
        Me.btnBetsPaidReport.Location = New System.Drawing.Point(10, 506)
        Me.btnBetsPaidReport.Name = "btnBetsPaidReport"
        Me.btnBetsPaidReport.Size = New System.Drawing.Size(155, 52)
        Me.btnBetsPaidReport.TabIndex = 415
        Me.btnBetsPaidReport.Text = "BETS PAID"
        Me.btnBetsPaidReport.UseVisualStyleBackColor = False
        '
        'labBetsReportStatus
        '
        Me.labBetsReportStatus.BackColor = System.Drawing.SystemColors.Control
        Me.labBetsReportStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labBetsReportStatus.ForeColor = System.Drawing.Color.Black
        Me.labBetsReportStatus.Location = New System.Drawing.Point(329, 577)
        Me.labBetsReportStatus.Name = "labBetsReportStatus"
        Me.labBetsReportStatus.Size = New System.Drawing.Size(118, 20)
        Me.labBetsReportStatus.TabIndex = 420
        Me.labBetsReportStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnBetsReport
        '
        Me.btnBetsReport.BackColor = System.Drawing.Color.LightGray
        Me.btnBetsReport.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnBetsReport.FlatAppearance.BorderSize = 0
        Me.btnBetsReport.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDark
        Me.btnBetsReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBetsReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnBetsReport.ForeColor = System.Drawing.Color.Black
        Me.btnBetsReport.Location = New System.Drawing.Point(10, 559)
        Me.btnBetsReport.Name = "btnBetsReport"
        Me.btnBetsReport.Size = New System.Drawing.Size(155, 52)
        Me.btnBetsReport.TabIndex = 418
        Me.btnBetsReport.Text = "BETS"
        Me.btnBetsReport.UseVisualStyleBackColor = False
        '
        'labBetSelectionsReportStatus
        '
        Me.labBetSelectionsReportStatus.BackColor = System.Drawing.SystemColors.Control
        Me.labBetSelectionsReportStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labBetSelectionsReportStatus.ForeColor = System.Drawing.Color.Black
        Me.labBetSelectionsReportStatus.Location = New System.Drawing.Point(329, 630)
        Me.labBetSelectionsReportStatus.Name = "labBetSelectionsReportStatus"
        Me.labBetSelectionsReportStatus.Size = New System.Drawing.Size(118, 20)
        Me.labBetSelectionsReportStatus.TabIndex = 423
        Me.labBetSelectionsReportStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnBetSelectionsReport
        '
        Me.btnBetSelectionsReport.BackColor = System.Drawing.Color.LightGray
        Me.btnBetSelectionsReport.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnBetSelectionsReport.FlatAppearance.BorderSize = 0
        Me.btnBetSelectionsReport.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDark
        Me.btnBetSelectionsReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBetSelectionsReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnBetSelectionsReport.ForeColor = System.Drawing.Color.Black
        Me.btnBetSelectionsReport.Location = New System.Drawing.Point(10, 612)
        Me.btnBetSelectionsReport.Name = "btnBetSelectionsReport"
        Me.btnBetSelectionsReport.Size = New System.Drawing.Size(155, 52)
        Me.btnBetSelectionsReport.TabIndex = 421
        Me.btnBetSelectionsReport.Text = "BET SELECTIONS"
        Me.btnBetSelectionsReport.UseVisualStyleBackColor = False
        '
        'labSelectionsStatus
        '
        Me.labSelectionsStatus.BackColor = System.Drawing.SystemColors.Control
        Me.labSelectionsStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labSelectionsStatus.ForeColor = System.Drawing.Color.Black
        Me.labSelectionsStatus.Location = New System.Drawing.Point(329, 683)
        Me.labSelectionsStatus.Name = "labSelectionsStatus"
        Me.labSelectionsStatus.Size = New System.Drawing.Size(118, 20)
        Me.labSelectionsStatus.TabIndex = 426
        Me.labSelectionsStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSelectionsReport
        '
        Me.btnSelectionsReport.BackColor = System.Drawing.Color.LightGray
        Me.btnSelectionsReport.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnSelectionsReport.FlatAppearance.BorderSize = 0
        Me.btnSelectionsReport.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDark
        Me.btnSelectionsReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelectionsReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnSelectionsReport.ForeColor = System.Drawing.Color.Black
        Me.btnSelectionsReport.Location = New System.Drawing.Point(10, 665)
        Me.btnSelectionsReport.Name = "btnSelectionsReport"
        Me.btnSelectionsReport.Size = New System.Drawing.Size(155, 52)
        Me.btnSelectionsReport.TabIndex = 424
        Me.btnSelectionsReport.Text = "SELECTIONS"
        Me.btnSelectionsReport.UseVisualStyleBackColor = False
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "selectionsReport", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox7.ForeColor = System.Drawing.Color.Black
        Me.TextBox7.Location = New System.Drawing.Point(171, 683)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(152, 20)
        Me.TextBox7.TabIndex = 425
        Me.TextBox7.Text = My.MySettings.Default.selectionsReport
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "betSelectionsReport", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.Black
        Me.TextBox6.Location = New System.Drawing.Point(171, 630)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(152, 20)
        Me.TextBox6.TabIndex = 422
        Me.TextBox6.Text = My.MySettings.Default.betSelectionsReport
        '
        'txtBetsReport
        '
        Me.txtBetsReport.BackColor = System.Drawing.SystemColors.Control
        Me.txtBetsReport.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "betsReport", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtBetsReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtBetsReport.ForeColor = System.Drawing.Color.Black
        Me.txtBetsReport.Location = New System.Drawing.Point(171, 577)
        Me.txtBetsReport.Name = "txtBetsReport"
        Me.txtBetsReport.Size = New System.Drawing.Size(152, 20)
        Me.txtBetsReport.TabIndex = 419
        Me.txtBetsReport.Text = My.MySettings.Default.betsReport
        '
        'txtBetsPaidReport
        '
        Me.txtBetsPaidReport.BackColor = System.Drawing.SystemColors.Control
        Me.txtBetsPaidReport.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "betsPaidReport", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtBetsPaidReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtBetsPaidReport.ForeColor = System.Drawing.Color.Black
        Me.txtBetsPaidReport.Location = New System.Drawing.Point(171, 524)
        Me.txtBetsPaidReport.Name = "txtBetsPaidReport"
        Me.txtBetsPaidReport.Size = New System.Drawing.Size(152, 20)
        Me.txtBetsPaidReport.TabIndex = 416
        Me.txtBetsPaidReport.Text = My.MySettings.Default.betsPaidReport
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "coursesReport", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.Black
        Me.TextBox3.Location = New System.Drawing.Point(171, 471)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(152, 20)
        Me.TextBox3.TabIndex = 413
        Me.TextBox3.Text = My.MySettings.Default.coursesReport
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "channelsReport", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Black
        Me.TextBox2.Location = New System.Drawing.Point(171, 418)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(152, 20)
        Me.TextBox2.TabIndex = 410
        Me.TextBox2.Text = My.MySettings.Default.channelsReport
        '
        'txtPoolsReport
        '
        Me.txtPoolsReport.BackColor = System.Drawing.SystemColors.Control
        Me.txtPoolsReport.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "poolsReport", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtPoolsReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtPoolsReport.ForeColor = System.Drawing.Color.Black
        Me.txtPoolsReport.Location = New System.Drawing.Point(171, 365)
        Me.txtPoolsReport.Name = "txtPoolsReport"
        Me.txtPoolsReport.Size = New System.Drawing.Size(152, 20)
        Me.txtPoolsReport.TabIndex = 407
        Me.txtPoolsReport.Text = My.MySettings.Default.poolsReport
        '
        'txtDayReport
        '
        Me.txtDayReport.BackColor = System.Drawing.SystemColors.Control
        Me.txtDayReport.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "dayReport", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtDayReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtDayReport.ForeColor = System.Drawing.Color.Black
        Me.txtDayReport.Location = New System.Drawing.Point(171, 312)
        Me.txtDayReport.Name = "txtDayReport"
        Me.txtDayReport.Size = New System.Drawing.Size(152, 20)
        Me.txtDayReport.TabIndex = 395
        Me.txtDayReport.Text = My.MySettings.Default.dayReport
        '
        'txtCashReport
        '
        Me.txtCashReport.BackColor = System.Drawing.SystemColors.Control
        Me.txtCashReport.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "cashReport", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtCashReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtCashReport.ForeColor = System.Drawing.Color.Black
        Me.txtCashReport.Location = New System.Drawing.Point(171, 206)
        Me.txtCashReport.Name = "txtCashReport"
        Me.txtCashReport.Size = New System.Drawing.Size(152, 20)
        Me.txtCashReport.TabIndex = 390
        Me.txtCashReport.Text = My.MySettings.Default.cashReport
        '
        'txtVenueList
        '
        Me.txtVenueList.BackColor = System.Drawing.SystemColors.Control
        Me.txtVenueList.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "venueList", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtVenueList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtVenueList.ForeColor = System.Drawing.Color.Black
        Me.txtVenueList.Location = New System.Drawing.Point(171, 153)
        Me.txtVenueList.Name = "txtVenueList"
        Me.txtVenueList.Size = New System.Drawing.Size(152, 20)
        Me.txtVenueList.TabIndex = 385
        Me.txtVenueList.Text = My.MySettings.Default.venueList
        '
        'txtTransactions
        '
        Me.txtTransactions.BackColor = System.Drawing.SystemColors.Control
        Me.txtTransactions.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "transactionsFile", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtTransactions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtTransactions.ForeColor = System.Drawing.Color.Black
        Me.txtTransactions.Location = New System.Drawing.Point(171, 259)
        Me.txtTransactions.Name = "txtTransactions"
        Me.txtTransactions.Size = New System.Drawing.Size(152, 20)
        Me.txtTransactions.TabIndex = 380
        Me.txtTransactions.Text = My.MySettings.Default.transactionsFile
        '
        'txtPath
        '
        Me.txtPath.BackColor = System.Drawing.SystemColors.Control
        Me.txtPath.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "exportPath", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtPath.ForeColor = System.Drawing.Color.Black
        Me.txtPath.Location = New System.Drawing.Point(13, 83)
        Me.txtPath.Name = "txtPath"
        Me.txtPath.Size = New System.Drawing.Size(286, 20)
        Me.txtPath.TabIndex = 378
        Me.txtPath.Text = My.MySettings.Default.exportPath
        '
        'btnFolder
        '
        Me.btnFolder.BackColor = System.Drawing.Color.LightGray
        Me.btnFolder.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnFolder.FlatAppearance.BorderSize = 0
        Me.btnFolder.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDark
        Me.btnFolder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFolder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnFolder.ForeColor = System.Drawing.Color.Black
        Me.btnFolder.Location = New System.Drawing.Point(219, 48)
        Me.btnFolder.Name = "btnFolder"
        Me.btnFolder.Size = New System.Drawing.Size(80, 32)
        Me.btnFolder.TabIndex = 428
        Me.btnFolder.Text = "FOLDER"
        Me.btnFolder.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFolder.UseVisualStyleBackColor = False
        '
        'exportFile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(459, 781)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnFolder)
        Me.Controls.Add(Me.txtPath)
        Me.Controls.Add(Me.labSelectionsStatus)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.btnSelectionsReport)
        Me.Controls.Add(Me.labBetSelectionsReportStatus)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.btnBetSelectionsReport)
        Me.Controls.Add(Me.labBetsReportStatus)
        Me.Controls.Add(Me.txtBetsReport)
        Me.Controls.Add(Me.btnBetsReport)
        Me.Controls.Add(Me.labBetsPaidReportStatus)
        Me.Controls.Add(Me.txtBetsPaidReport)
        Me.Controls.Add(Me.btnBetsPaidReport)
        Me.Controls.Add(Me.labCoursesReportStatus)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.btnCoursesReport)
        Me.Controls.Add(Me.labChannelsReportStatus)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.btnChannelsReport)
        Me.Controls.Add(Me.labPoolsReportStatus)
        Me.Controls.Add(Me.txtPoolsReport)
        Me.Controls.Add(Me.btnPoolsReport)
        Me.Controls.Add(Me.rdoXls)
        Me.Controls.Add(Me.rdoXml)
        Me.Controls.Add(Me.rdoTxt)
        Me.Controls.Add(Me.labError)
        Me.Controls.Add(Me.moveImage)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.labDayReportStatus)
        Me.Controls.Add(Me.txtDayReport)
        Me.Controls.Add(Me.btnDayReport)
        Me.Controls.Add(Me.labCashReportStatus)
        Me.Controls.Add(Me.txtCashReport)
        Me.Controls.Add(Me.btnCashReport)
        Me.Controls.Add(Me.labVenueListStatus)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtVenueList)
        Me.Controls.Add(Me.btnVenueList)
        Me.Controls.Add(Me.labTransactionStatus)
        Me.Controls.Add(Me.txtTransactions)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnTransactions)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "exportFile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        CType(Me.moveImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
