' Exports two reports fetched through wsd, pools and bets paid, to one file in the format picked
' by the rdoXls, rdoXml and rdoTxt radio buttons. Both methods follow the same path: show the wait
' cursor, fetch the report for the date range, resolve the output path, stop early on an empty
' path or zero rows, write the rows, then set a status label. They share form-level state (pr, pb,
' lid, org, grp, cmy, qes). Rows are read by index from 0 to cnt - 1, so each report's array must
' hold at least cnt entries.
Imports System.IO
Imports OfficeOpenXml
Imports OfficeOpenXml.Style
Imports System.Xml


Partial Public Class exportFile
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the pools report for the range sd to ed into the file named by txtPoolsReport and
    ''' shows the outcome in labPoolsReportStatus as COMPLETE, ERROR or NO TRANSACTIONS.
    ''' </summary>
    Private Sub exportPoolsReport(ByVal sd As String, ByVal ed As String)
        ' The Finally block restores the cursor on every exit from the Try, including the early
        ' Exit Sub lines.
        Me.Cursor = Cursors.WaitCursor
        Try

        Dim fpth As String
        Dim ser As Integer
        Dim rid As Integer
        Dim lno As Integer
        Dim line As String

        ser = 0
        rid = 0
        lno = 0
        fpth = String.Empty
        line = String.Empty

        Dim settings As New System.Xml.XmlWriterSettings()
        settings.Indent = True

        ' The report is fetched with sd and ed exactly as passed in; the ATR reformatting further
        ' down only changes the sheet header text.
        pr = wsd.GetPoolsReport(lid, org, grp, sd, ed, False)
        fpth = qualifyFolder(txtPoolsReport)

        ' An empty path from qualifyFolder counts as failure, so nothing is fetched into a file.
        If fpth = String.Empty Then
            labPoolsReportStatus.Text = "ERROR"
            Exit Sub
        End If
        ' With zero rows, no output file is created or overwritten.
        If pr.cnt = 0 Then
            labPoolsReportStatus.Text = "NO TRANSACTIONS"
            Exit Sub
        End If

        ' The buttons are checked in this order and only the first checked one is used; if none is
        ' checked, nothing is written and the status label is left as it was.
        If rdoXls.Checked Then
            Dim ef As New FileInfo(fpth)
            ' ExcelPackage loads an existing file when given one, so the old workbook is deleted
            ' first and a fresh FileInfo is made so the package starts empty and the Add call
            ' below cannot collide with an old sheet.
            If ef.Exists Then
                ef.Delete()
                ef = New FileInfo(fpth)
            End If

            ' Exceptions from this constructor happen outside the inner Try and reach only the
            ' outer IOException handler.
            Using pkg As New ExcelPackage(ef)
                Try
                    Dim workSheet As ExcelWorksheet = pkg.Workbook.Worksheets.Add("POOLS REPORT")

                    workSheet.Cells(1, 1).Value = "Pool"
                    workSheet.Cells(1, 2).Value = "Race"
                    workSheet.Cells(1, 3).Value = "Meeting#"
                    workSheet.Cells(1, 4).Value = "RaceCard"
                    workSheet.Cells(1, 5).Value = "Course"
                    workSheet.Cells(1, 6).Value = "isMeeting"
                    workSheet.Cells(1, 7).Value = "Meeting"

                    lno = 2
                    For ser = 0 To pr.cnt - 1
                        ' Row 1 holds the headers, so data starts at row 2: ser 0 lands on row 2
                        ' and ser 4 on row 6.
                        rid = lno + ser

                        workSheet.Cells(rid, 1).Value = pr.pools(ser).tpl
                        workSheet.Cells(rid, 2).Value = pr.pools(ser).rac
                        ' The D format gives plain digits with no grouping, so 1234 is written as
                        ' 1234.
                        workSheet.Cells(rid, 3).Value = pr.pools(ser).mtn.ToString("D")
                        workSheet.Cells(rid, 4).Value = pr.pools(ser).dat
                        workSheet.Cells(rid, 5).Value = pr.pools(ser).trk
                        workSheet.Cells(rid, 6).Value = pr.pools(ser).imp.ToString("D")
                        workSheet.Cells(rid, 7).Value = pr.pools(ser).mmm

                    Next

                    ' These widths are set before the AutoFitColumns call below, which runs last
                    ' over the used cells with a minimum width of 0.
                    workSheet.Column(1).AutoFit()
                    workSheet.Column(2).Width = 20
                    workSheet.Column(3).Width = 20
                    workSheet.Column(4).AutoFit()
                    workSheet.Column(5).AutoFit()
                    workSheet.Column(6).Width = 20
                    workSheet.Column(7).AutoFit()

                    ' Format Headers.
                    Using rng As ExcelRange = workSheet.Cells(1, 1, 1, 7)
                        rng.Style.Font.Bold = True
                        rng.Style.Fill.PatternType = ExcelFillStyle.Solid
                        rng.Style.Fill.BackgroundColor.SetColor(Color.DarkBlue)
                        rng.Style.Font.Color.SetColor(Color.White) ' Perhaps Black on Some Printers.
                    End Using

                    ' Perform Columns 'AutoFit by Dimension.
                    workSheet.Cells.AutoFitColumns(0)

                    ' Date.Parse uses the current culture, and an unparseable date throws into the
                    ' Catch below, so the workbook is not saved. For example, 2020-03-07 becomes
                    ' 07-03-2020.
                    If cmy.ToUpper = "ATR" Then
                        ' Override Dates to Support the Company's Format.
                        sd = Date.Parse(sd).ToString("dd-MM-yyyy")
                        ed = Date.Parse(ed).ToString("dd-MM-yyyy")
                    End If

                    ' Create Header and Footer.
                    workSheet.HeaderFooter.OddHeader.CenteredText = "POOLS REPORT    " + sd + "  -  " + ed
                    ' PageNumber, NumberOfPages, SheetName, FilePath and FileName are codes that
                    ' Excel fills in when it displays or prints the page.
                    workSheet.HeaderFooter.OddFooter.RightAlignedText = String.Format("Page {0} of {1}", ExcelHeaderFooter.PageNumber, ExcelHeaderFooter.NumberOfPages)
                    workSheet.HeaderFooter.OddFooter.CenteredText = ExcelHeaderFooter.SheetName
                    workSheet.HeaderFooter.OddFooter.LeftAlignedText = ExcelHeaderFooter.FilePath + ExcelHeaderFooter.FileName
                    workSheet.View.PageLayoutView = True

                    pkg.Workbook.Properties.Title = "POOLS REPORT"
                    pkg.Workbook.Properties.Author = "Example Systems"
                    pkg.Workbook.Properties.Comments = "Excel 2007 workbook"
                    pkg.Workbook.Properties.Company = "Example Systems"

                    ' Nothing reaches disk until Save, and the old file was already deleted above,
                    ' so an exception before this line leaves no file at the path.
                    pkg.Save()
                    labPoolsReportStatus.Text = "COMPLETE"

                Catch ex As Exception
                    qes.message(3, "FILE I/O ERROR", ex.Message)
                    labPoolsReportStatus.Text = "ERROR"

                End Try
            End Using
        ElseIf rdoXml.Checked Then
            ' Produces an indented poolsReport root holding one Pools element per row, with one
            ' child element per field; the Using block disposes the writer, which flushes it.
            Using writer As XmlWriter = XmlWriter.Create(fpth, settings)
                Try
                    writer.WriteStartDocument()
                    writer.WriteStartElement("poolsReport") ' Pools Report
                    For ser = 0 To pr.cnt - 1
                        writer.WriteStartElement("Pools")
                        writer.WriteElementString("tpl", pr.pools(ser).tpl)
                        writer.WriteElementString("rac", pr.pools(ser).rac)
                        writer.WriteElementString("mtn", pr.pools(ser).mtn.ToString("D"))
                        writer.WriteElementString("dat", pr.pools(ser).dat)
                        writer.WriteElementString("trk", pr.pools(ser).trk)
                        writer.WriteElementString("imp", pr.pools(ser).imp.ToString("D"))
                        writer.WriteElementString("mmm", pr.pools(ser).mmm)
                        writer.WriteEndElement()
                    Next
                    writer.WriteEndElement() ' Pools Report.
                    writer.WriteEndDocument()
                    labPoolsReportStatus.Text = "COMPLETE"

                Catch ex As Exception
                    qes.message(3, "FILE I/O ERROR", ex.Message)
                    labPoolsReportStatus.Text = "ERROR"

                End Try
            End Using
        ElseIf rdoTxt.Checked Then
            ' FileMode.Create truncates an existing file, so no delete step is needed here.
            Using sw As New StreamWriter(System.IO.File.Open(fpth, System.IO.FileMode.Create))
                Try
                    sw.WriteLine("PoolsReport") ' Pool Report.
                    sw.WriteLine("Pools")
                    For ser = 0 To pr.cnt - 1
                        ' Fields are joined with bare commas and not quoted, so each line splits
                        ' into seven values only while no field itself contains a comma.
                        line = pr.pools(ser).tpl + ","
                        line += pr.pools(ser).rac & ","
                        line += pr.pools(ser).mtn.ToString("D") + ","
                        line += pr.pools(ser).dat + ","
                        line += pr.pools(ser).trk + ","
                        line += pr.pools(ser).imp.ToString("D") + ","
                        line += pr.pools(ser).mmm
                        sw.WriteLine(line)
                    Next
                    labPoolsReportStatus.Text = "COMPLETE"

                Catch ex As Exception
                    qes.message(3, "FILE I/O ERROR", ex.Message)
                    labPoolsReportStatus.Text = "ERROR"
                End Try
            End Using
        End If

        Catch exportExc As IOException
            ' This handler catches only IOException, for example from File.Open or
            ' XmlWriter.Create on a locked path; other exception types propagate to the caller
            ' after the Finally runs.
            qes.message(3, "FILE I/O ERROR", exportExc.Message)
            labPoolsReportStatus.Text = "ERROR"
        Finally
        Me.Cursor = Cursors.Default
        End Try

    End Sub


    ''' <summary>
    ''' Writes the bets paid report for the range sd to ed into the file named by txtBetsPaidReport,
    ''' using the same steps, status texts and error handling as the pools export but with four
    ''' columns.
    ''' </summary>
    Private Sub exportBetsPaidReport(ByVal sd As String, ByVal ed As String)
        Me.Cursor = Cursors.WaitCursor
        Try

        Dim fpth As String
        Dim ser As Integer
        Dim rid As Integer
        Dim lno As Integer
        Dim line As String

        ser = 0
        rid = 0
        lno = 0
        fpth = String.Empty
        line = String.Empty

        Dim settings As New System.Xml.XmlWriterSettings()
        settings.Indent = True

        ' The result goes into the form-level pb, replacing any earlier report held there.
        pb = wsd.GetBetsPaidReport(lid, org, grp, sd, ed, False)
        fpth = qualifyFolder(txtBetsPaidReport)

        If fpth = String.Empty Then
            labBetsPaidReportStatus.Text = "ERROR"
            Exit Sub
        End If
        ' With zero rows, the output file is left untouched.
        If pb.cnt = 0 Then
            labBetsPaidReportStatus.Text = "NO TRANSACTIONS"
            Exit Sub
        End If

        If rdoXls.Checked Then
            Dim ef As New FileInfo(fpth)
            ' The existing workbook is removed so that ExcelPackage does not load the old sheets.
            If ef.Exists Then
                ef.Delete()
                ef = New FileInfo(fpth)
            End If

            Using pkg As New ExcelPackage(ef)
                Try
                    Dim workSheet As ExcelWorksheet = pkg.Workbook.Worksheets.Add("BETS PAID REPORT")

                    workSheet.Cells(1, 1).Value = "Serial Number"
                    workSheet.Cells(1, 2).Value = "Settled Date"
                    workSheet.Cells(1, 3).Value = "Settled Time"
                    workSheet.Cells(1, 4).Value = "Total Return"

                    lno = 2
                    For ser = 0 To pb.cnt - 1
                        ' Data rows start at row 2, under the header row.
                        rid = lno + ser

                        workSheet.Cells(rid, 1).Value = pb.betsPaid(ser).ser
                        workSheet.Cells(rid, 2).Value = pb.betsPaid(ser).cdt
                        workSheet.Cells(rid, 3).Value = pb.betsPaid(ser).ctm
                        ' The N format follows the current culture and adds grouping, so 1234.5
                        ' becomes "1,234.50" under en-US and is stored as text, not as a number.
                        workSheet.Cells(rid, 4).Value = pb.betsPaid(ser).pay.ToString("N")

                    Next

                    workSheet.Column(1).AutoFit()
                    workSheet.Column(2).AutoFit()
                    workSheet.Column(3).AutoFit()
                    workSheet.Column(4).AutoFit()

                    ' Format Headers.
                    Using rng As ExcelRange = workSheet.Cells(1, 1, 1, 4)
                        rng.Style.Font.Bold = True
                        rng.Style.Fill.PatternType = ExcelFillStyle.Solid
                        rng.Style.Fill.BackgroundColor.SetColor(Color.DarkBlue)
                        rng.Style.Font.Color.SetColor(Color.White) ' Perhaps Black on Some Printers.
                    End Using

                    ' Perform Columns 'AutoFit by Dimension.
                    workSheet.Cells.AutoFitColumns(0)

                    ' Only the header text uses the reformatted dates; a parse failure is caught
                    ' below and the workbook is not saved.
                    If cmy.ToUpper = "ATR" Then
                        ' Override Dates to Support the Company's Format.
                        sd = Date.Parse(sd).ToString("dd-MM-yyyy")
                        ed = Date.Parse(ed).ToString("dd-MM-yyyy")
                    End If

                    ' Create Header and Footer.
                    workSheet.HeaderFooter.OddHeader.CenteredText = "BETS PAID REPORT     " + sd + "  -  " + ed
                    workSheet.HeaderFooter.OddFooter.RightAlignedText = String.Format("Page {0} of {1}", ExcelHeaderFooter.PageNumber, ExcelHeaderFooter.NumberOfPages)
                    workSheet.HeaderFooter.OddFooter.CenteredText = ExcelHeaderFooter.SheetName
                    workSheet.HeaderFooter.OddFooter.LeftAlignedText = ExcelHeaderFooter.FilePath + ExcelHeaderFooter.FileName
                    workSheet.View.PageLayoutView = True

                    pkg.Workbook.Properties.Title = "BETS PAID REPORT"
                    pkg.Workbook.Properties.Author = "Example Systems"
                    pkg.Workbook.Properties.Comments = "Excel 2007 workbook"
                    pkg.Workbook.Properties.Company = "Example Systems"

                    ' The package is written to disk only here.
                    pkg.Save()
                    labBetsPaidReportStatus.Text = "COMPLETE"

                Catch ex As Exception
                    qes.message(3, "FILE I/O ERROR", ex.Message)
                    labBetsPaidReportStatus.Text = "ERROR"

                End Try
            End Using

        ElseIf rdoXml.Checked Then
            ' Produces a BetsPaidReport root holding one Bets element per row.
            Using writer As XmlWriter = XmlWriter.Create(fpth, settings)
                Try
                    writer.WriteStartDocument()
                    writer.WriteStartElement("BetsPaidReport") ' Bets Paid Report
                    For ser = 0 To pb.cnt - 1
                        writer.WriteStartElement("Bets")
                        ' pb.betsPaid(ser).ser is the row's own serial field, separate from the
                        ' loop counter ser used as the index.
                        writer.WriteElementString("ser", pb.betsPaid(ser).ser)
                        writer.WriteElementString("cdt", pb.betsPaid(ser).cdt)
                        writer.WriteElementString("ctm", pb.betsPaid(ser).ctm)
                        writer.WriteElementString("pay", pb.betsPaid(ser).pay.ToString("N"))
                        writer.WriteEndElement()
                    Next
                    writer.WriteEndElement() ' Bets Paid Report.
                    writer.WriteEndDocument()
                    labBetsPaidReportStatus.Text = "COMPLETE"

                Catch ex As Exception
                    qes.message(3, "FILE I/O ERROR", ex.Message)
                    labBetsPaidReportStatus.Text = "ERROR"

                End Try
            End Using
        ElseIf rdoTxt.Checked Then
            ' FileMode.Create overwrites any existing file at the path.
            Using sw As New StreamWriter(System.IO.File.Open(fpth, System.IO.FileMode.Create))
                Try
                    sw.WriteLine("BetsPaidReport") ' Bets Paid Report.
                    sw.WriteLine("Bets")
                    For ser = 0 To pb.cnt - 1
                        line = pb.betsPaid(ser).ser + ","
                        line += pb.betsPaid(ser).cdt + ","
                        line += pb.betsPaid(ser).ctm + ","
                        ' F2 with InvariantCulture gives two decimals and no grouping, so 1234.5
                        ' becomes 1234.50, and a group separator cannot add an extra comma to the
                        ' line.
                        line += pb.betsPaid(ser).pay.ToString("F2", CultureInfo.InvariantCulture)
                        sw.WriteLine(line)
                    Next
                    labBetsPaidReportStatus.Text = "COMPLETE"

                Catch ex As Exception
                    qes.message(3, "FILE I/O ERROR", ex.Message)
                    labBetsPaidReportStatus.Text = "ERROR"

                End Try
            End Using
        End If

        Catch exportExc As IOException
            ' Only IOException is handled here; exceptions from opening the output before the
            ' inner Try land here when they are of that type.
            qes.message(3, "FILE I/O ERROR", exportExc.Message)
            labBetsPaidReportStatus.Text = "ERROR"
        Finally
        ' The cursor is reset on every path, including the early exits for an empty path or zero
        ' rows.
        Me.Cursor = Cursors.Default
        End Try

    End Sub


End Class
