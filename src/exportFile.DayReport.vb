' Exports a day report for the range sd to ed to the file path returned by
' qualifyFolder(txtDayReport), as an Excel workbook, an XML document or plain text depending on
' which of rdoXls, rdoXml or rdoTxt is checked. exportDayReport first calls wsd.GetDayReport and
' keeps the result in pp. Every format then reads the same data from pp: amt, pay and cnt totals
' for A, R, S and T, and the arrays spt, tps and tid, bounded by cspt, ctps and ctid. The outcome
' is shown only through labDayReportStatus, which ends as ERROR, NO TRANSACTIONS or COMPLETE, or
' is left unchanged when no format button is checked. Errors go to qes.message, and no Catch block
' rethrows.
Imports OfficeOpenXml
Imports OfficeOpenXml.Style
Imports System.IO
Imports System.Xml
Imports System.Xml.XPath
Partial Public Class exportFile
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs entirely on the calling thread, with the wait cursor shown until the Finally block. sd
    ''' and ed go to GetDayReport unchanged and are only rewritten later for the Excel header.
    ''' Because they are ByVal, that rewrite never reaches the caller.
    ''' </summary>
    Private Sub exportDayReport(ByVal sd As String, ByVal ed As String)
        Me.Cursor = Cursors.WaitCursor
        Try
        ' i, j and k are loop and row counters reused across all three formats. j and k matter
        ' only in the Excel branch, where they track the next free row.
        Dim i, j, k As Integer
        Dim s, ln As String
        Dim xws As New XmlWriterSettings()
        Dim error_file As Boolean
        Dim fd As Date

        ' -----------------------------------------------------------------------
        ' SET XML SETTINGS TO CREATE NICE LINE BREAKS INSTEAD OF ONE LINE OF TEXT
        ' -----------------------------------------------------------------------
        s = "" : i = 0 : j = 0 : k = 0
        ln = String.Empty
        xws.Indent = True
        ' The data is fetched before the path is checked, so the query runs even when the export
        ' then stops with ERROR.
        pp = wsd.GetDayReport(lid, org, grp, sd, ed, False)

        ' ----------------------------------------------------------------------------
        ' SET FILENAME FOR DAY REPORT OF SELECTED DATE -- QUALIFY FILE IF IT EXISTS
        ' ----------------------------------------------------------------------------
        s = qualifyFolder(txtDayReport)
        ' An empty path from qualifyFolder is the only failure signal checked here. It stops the
        ' export before any file is deleted or opened.
        error_file = s = String.Empty
        If error_file Then
            labDayReportStatus.Text = "ERROR"
        ElseIf pp.ctps = 0 Then
            ' Only the pool count ctps decides this case. With ctps = 0 nothing is written and no
            ' existing file is touched, even if cspt or ctid is above zero.
            labDayReportStatus.Text = "NO TRANSACTIONS"
        Else
            ' The buttons are tested in the order Xls, Xml, Txt. If none is checked, no file is
            ' written and the status label keeps its previous text.
            If rdoXls.Checked Then
                Dim fi As New IO.FileInfo(s)
                ' ExcelPackage opens an existing file as a workbook to edit, so the old file is
                ' deleted first to start from an empty workbook. Otherwise Add("DAY REPORT") could
                ' meet a sheet of the same name.
                If fi.Exists Then
                    fi.Delete()
                    ' A new FileInfo is created because the old object's cached Exists state still
                    ' describes the deleted file.
                    fi = New IO.FileInfo(s)
                End If
                ' The workbook is written to disk only by p.Save(). An exception before Save
                ' therefore leaves no file at s, since the old one is already gone.
                Using p As New ExcelPackage(fi)
                    Try
                        'Add the Content sheet
                        With p.Workbook.Worksheets
                            Dim Worksheet = .Add("DAY REPORT")
                            ' The layout is fixed: section labels go in column A, with field names
                            ' and then values in columns B to E. Credit uses rows 1-2, Debit rows
                            ' 4-5 and Count rows 7-8, and rows 3, 6 and 9 stay blank. Values are
                            ' stored as formatted strings, so the cells hold text rather than
                            ' numbers Excel can sum.
                            Worksheet.Cells(1, 1).Value = "Credit"
                            Worksheet.Cells(1, 2).Value = "amtA"
                            Worksheet.Cells(1, 3).Value = "amtR"
                            Worksheet.Cells(1, 4).Value = "amtS"
                            Worksheet.Cells(1, 5).Value = "amtT"
                            ' "N" follows the current culture and always gives two decimals. For
                            ' example, 1234.5 becomes "1,234.50" under an en-US culture, so the
                            ' separators depend on the machine.
                            Worksheet.Cells(2, 2).Value = pp.amtA.ToString("N")
                            Worksheet.Cells(2, 3).Value = pp.amtR.ToString("N")
                            Worksheet.Cells(2, 4).Value = pp.amtS.ToString("N")
                            Worksheet.Cells(2, 5).Value = pp.amtT.ToString("N")
                            Worksheet.Cells(4, 1).Value = "Debit"
                            Worksheet.Cells(4, 2).Value = "payA"
                            Worksheet.Cells(4, 3).Value = "payR"
                            Worksheet.Cells(4, 4).Value = "payS"
                            Worksheet.Cells(4, 5).Value = "payT"
                            Worksheet.Cells(5, 2).Value = pp.payA.ToString("N")
                            Worksheet.Cells(5, 3).Value = pp.payR.ToString("N")
                            Worksheet.Cells(5, 4).Value = pp.payS.ToString("N")
                            Worksheet.Cells(5, 5).Value = pp.payT.ToString("N")
                            Worksheet.Cells(7, 1).Value = "Count"
                            Worksheet.Cells(7, 2).Value = "cntA"
                            Worksheet.Cells(7, 3).Value = "cntR"
                            Worksheet.Cells(7, 4).Value = "cntS"
                            Worksheet.Cells(7, 5).Value = "cntT"
                            ' Counts use "D" here, e.g. 1234 stays "1234". The XML branch and the
                            ' text totals format counts with "N", giving "1,234.00".
                            Worksheet.Cells(8, 2).Value = pp.cntA.ToString("D")
                            Worksheet.Cells(8, 3).Value = pp.cntR.ToString("D")
                            Worksheet.Cells(8, 4).Value = pp.cntS.ToString("D")
                            Worksheet.Cells(8, 5).Value = pp.cntT.ToString("D")
                            ' THROW SPORTS IN GRID
                            j = 11
                            ' The Sports header is on row 10, and sports rows start at j = 11. Row
                            ' k = 11 + i holds spt(i), with spt, amt, pay, cnt and avg in columns
                            ' B to F.
                            Worksheet.Cells(10, 1).Value = "Sports"
                            Worksheet.Cells(10, 2).Value = "spt"
                            Worksheet.Cells(10, 3).Value = "amt"
                            Worksheet.Cells(10, 4).Value = "pay"
                            Worksheet.Cells(10, 5).Value = "cnt"
                            Worksheet.Cells(10, 6).Value = "avg"
                            ' Runs cspt times. With cspt = 0 only the header row is written.
                            For i = 0 To pp.cspt - 1
                                k = j + i
                                Worksheet.Cells(k, 2).Value = pp.spt(i).spt
                                Worksheet.Cells(k, 3).Value = pp.spt(i).amt.ToString("N")
                                Worksheet.Cells(k, 4).Value = pp.spt(i).pay.ToString("N")
                                Worksheet.Cells(k, 5).Value = pp.spt(i).cnt.ToString("D")
                                Worksheet.Cells(k, 6).Value = pp.spt(i).avg.ToString("N")
                            Next i
                            ' THROW POOLS IN GRID
                            j += pp.cspt + 1
                            ' j now sits one row past a blank row after the last sport. With cspt
                            ' = 3, sports fill rows 11 to 13, row 14 stays blank and the Pools
                            ' header lands on row 15.
                            Worksheet.Cells(j, 1).Value = "Pools"
                            Worksheet.Cells(j, 2).Value = "tpl"
                            Worksheet.Cells(j, 3).Value = "tps"
                            Worksheet.Cells(j, 4).Value = "amt"
                            Worksheet.Cells(j, 5).Value = "pay"
                            Worksheet.Cells(j, 6).Value = "cnt"
                            Worksheet.Cells(j, 7).Value = "avg"
                            ' Pool rows start directly under their header, row 16 in that example.
                            ' Pools and tracks have one more column than sports, so avg lands in
                            ' column G.
                            j += 1
                            For i = 0 To pp.ctps - 1
                                k = j + i
                                Worksheet.Cells(k, 2).Value = pp.tps(i).tpl
                                Worksheet.Cells(k, 3).Value = pp.tps(i).tps
                                Worksheet.Cells(k, 4).Value = pp.tps(i).amt.ToString("N")
                                Worksheet.Cells(k, 5).Value = pp.tps(i).pay.ToString("N")
                                Worksheet.Cells(k, 6).Value = pp.tps(i).cnt.ToString("D")
                                Worksheet.Cells(k, 7).Value = pp.tps(i).avg.ToString("N")
                            Next i
                            ' THROW TRACKS IN GRID
                            j += pp.ctps + 1
                            ' The same spacing rule applies. With ctps = 2, pools fill rows 16 and
                            ' 17, row 18 stays blank, the Tracks header goes on row 19 and tracks
                            ' start on row 20.
                            Worksheet.Cells(j, 1).Value = "Tracks"
                            Worksheet.Cells(j, 2).Value = "trk"
                            Worksheet.Cells(j, 3).Value = "tid"
                            Worksheet.Cells(j, 4).Value = "amt"
                            Worksheet.Cells(j, 5).Value = "pay"
                            Worksheet.Cells(j, 6).Value = "cnt"
                            Worksheet.Cells(j, 7).Value = "avg"
                            j += 1
                            For i = 0 To pp.ctid - 1
                                k = j + i
                                Worksheet.Cells(k, 2).Value = pp.tid(i).trk
                                Worksheet.Cells(k, 3).Value = pp.tid(i).tid
                                Worksheet.Cells(k, 4).Value = pp.tid(i).amt.ToString("N")
                                Worksheet.Cells(k, 5).Value = pp.tid(i).pay.ToString("N")
                                Worksheet.Cells(k, 6).Value = pp.tid(i).cnt.ToString("D")
                                Worksheet.Cells(k, 7).Value = pp.tid(i).avg.ToString("N")
                            Next i
                            Worksheet.Cells.AutoFitColumns()
                            ' Only A1:E1 gets the bold white-on-dark-blue style. The Debit, Count,
                            ' Sports, Pools and Tracks header rows stay plain.
                            Using rng As ExcelRange = Worksheet.Cells(1, 1, 1, 5)
                                With rng
                                    .Style.Font.Bold = True
                                    .Style.Fill.PatternType = ExcelFillStyle.Solid
                                    .Style.Fill.BackgroundColor.SetColor(System.Drawing.Color.DarkBlue)
                                    .Style.Font.Color.SetColor(System.Drawing.Color.White)
                                End With
                            End Using
                            ' Fitting again after the header turns bold lets the widths allow for
                            ' the bold font. The 0 argument is the minimum column width.
                            Worksheet.Cells.AutoFitColumns(0)
                            ' When cmy equals ATR in any letter case, both dates are reparsed
                            ' using the current culture and rewritten as dd-MM-yyyy. A string
                            ' Date.Parse cannot read throws FormatException, which the inner Catch
                            ' turns into ERROR before Save, so no workbook is written.
                            If cmy.ToUpper = "ATR" Then
                                fd = Date.Parse(sd)
                                sd = fd.ToString("dd-MM-yyyy")
                                fd = Date.Parse(ed)
                                ed = fd.ToString("dd-MM-yyyy")
                            End If
                            Worksheet.HeaderFooter.OddHeader.CenteredText = String.Concat("DAY REPORT      ", sd, "  -  ", ed)
                            ' PageNumber, NumberOfPages, SheetName, FilePath and FileName are
                            ' EPPlus field codes. Excel fills them in when the sheet is shown or
                            ' printed, so they are not values known at export time.
                            Worksheet.HeaderFooter.OddFooter.RightAlignedText = String.Format("Page {0} of {1}", ExcelHeaderFooter.PageNumber, ExcelHeaderFooter.NumberOfPages)
                            Worksheet.HeaderFooter.OddFooter.CenteredText = ExcelHeaderFooter.SheetName
                            Worksheet.HeaderFooter.OddFooter.LeftAlignedText = ExcelHeaderFooter.FilePath & ExcelHeaderFooter.FileName
                            ' Page layout view makes the header and footer visible as soon as the
                            ' file is opened.
                            Worksheet.View.PageLayoutView = True
                        End With

                        ' set some document properties
                        p.Workbook.Properties.Title = "DAY REPORT"
                        p.Workbook.Properties.Author = "Sample Company Ltd"
                        p.Workbook.Properties.Comments = "Excel 2007 workbook"
                        p.Workbook.Properties.Company = "Sample Company Ltd"

                        ' save our new workbook and we are done!
                        p.Save()

                        ' Set only after Save returns, so COMPLETE means the workbook was saved.
                        labDayReportStatus.Text = "COMPLETE"
                    Catch ex As Exception
                        ' Catches any exception from building or saving the sheet. The Using block
                        ' still disposes the package afterwards.
                        qes.message(3, "FILE I/O ERROR", ex.Message)
                        labDayReportStatus.Text = "ERROR"
                    End Try
                End Using
            ElseIf rdoXml.Checked Then
                ' XmlWriter.Create opens s for writing and replaces any existing file. A failure
                ' here happens outside the inner Try. If it is an IOException, the outer handler
                ' reports it; other exception types propagate to the caller after the Finally
                ' block resets the cursor.
                Using w As XmlWriter = Xml.XmlWriter.Create(s, xws)
                    Try
                        w.WriteStartDocument()
                        ' The structure mirrors the sheet. The root dayReport holds Credit, Debit
                        ' and Count, with one child per total, then Sports, Pools and Tracks, each
                        ' wrapping one Sport, Pool or Track element per array entry.
                        w.WriteStartElement("dayReport")
                        w.WriteStartElement("Credit")
                        w.WriteElementString("amtA", pp.amtA.ToString("N"))
                        w.WriteElementString("amtR", pp.amtR.ToString("N"))
                        w.WriteElementString("amtS", pp.amtS.ToString("N"))
                        w.WriteElementString("amtT", pp.amtT.ToString("N"))
                        w.WriteEndElement()
                        w.WriteStartElement("Debit")
                        w.WriteElementString("payA", pp.payA.ToString("N"))
                        w.WriteElementString("payR", pp.payR.ToString("N"))
                        w.WriteElementString("payS", pp.payS.ToString("N"))
                        w.WriteElementString("payT", pp.payT.ToString("N"))
                        w.WriteEndElement()
                        w.WriteStartElement("Count")
                        w.WriteElementString("cntA", pp.cntA.ToString("N"))
                        w.WriteElementString("cntR", pp.cntR.ToString("N"))
                        w.WriteElementString("cntS", pp.cntS.ToString("N"))
                        w.WriteElementString("cntT", pp.cntT.ToString("N"))
                        w.WriteEndElement()
                        w.WriteStartElement("Sports")
                        ' An empty array still writes its container, for example <Sports /> when
                        ' cspt = 0, so all six sections are always present.
                        For i = 0 To pp.cspt - 1
                            w.WriteStartElement("Sport")
                            w.WriteElementString("spt", pp.spt(i).spt)
                            w.WriteElementString("amt", pp.spt(i).amt.ToString("N"))
                            w.WriteElementString("pay", pp.spt(i).pay.ToString("N"))
                            w.WriteElementString("cnt", pp.spt(i).cnt.ToString("N"))
                            w.WriteElementString("avg", pp.spt(i).avg.ToString("N"))
                            w.WriteEndElement()
                        Next i
                        w.WriteEndElement()
                        ' THROW POOLS IN GRID
                        w.WriteStartElement("Pools")
                        For i = 0 To pp.ctps - 1
                            w.WriteStartElement("Pool")
                            w.WriteElementString("tpl", pp.tps(i).tpl)
                            w.WriteElementString("tps", pp.tps(i).tps)
                            w.WriteElementString("amt", pp.tps(i).amt.ToString("N"))
                            w.WriteElementString("pay", pp.tps(i).pay.ToString("N"))
                            w.WriteElementString("cnt", pp.tps(i).cnt.ToString("N"))
                            w.WriteElementString("avg", pp.tps(i).avg.ToString("N"))
                            w.WriteEndElement()
                        Next i
                        w.WriteEndElement()
                        ' THROW TRACKS IN GRID
                        w.WriteStartElement("Tracks")
                        For i = 0 To pp.ctid - 1
                            w.WriteStartElement("Track")
                            w.WriteElementString("trk", pp.tid(i).trk)
                            w.WriteElementString("tid", pp.tid(i).tid)
                            w.WriteElementString("amt", pp.tid(i).amt.ToString("N"))
                            w.WriteElementString("pay", pp.tid(i).pay.ToString("N"))
                            w.WriteElementString("cnt", pp.tid(i).cnt.ToString("N"))
                            w.WriteElementString("avg", pp.tid(i).avg.ToString("N"))
                            w.WriteEndElement()
                        Next i
                        w.WriteEndElement()
                        ' WriteEndDocument closes any element still open. Buffered output reaches
                        ' the file when the Using block disposes the writer.
                        w.WriteEndDocument()

                        ' Set before disposal flushes the writer. A flush failure at that point is
                        ' outside this Try and goes to the outer IOException handler.
                        labDayReportStatus.Text = "COMPLETE"
                    Catch ex As Exception
                        qes.message(3, "FILE I/O ERROR", ex.Message)
                        labDayReportStatus.Text = "ERROR"
                    End Try
                End Using
            ElseIf rdoTxt.Checked Then
                ' FileMode.Create truncates an existing file or creates a new one. StreamWriter
                ' writes UTF-8 by default.
                Using w As New IO.StreamWriter(File.Open(s, FileMode.Create))
                    Try
                        ' Totals are written one value per line with no field names, in the order
                        ' A, R, S, T under Credit, Debit and Count. A reader must therefore rely
                        ' on line position. Their "N" format may contain commas, but each sits
                        ' alone on its line.
                        w.WriteLine("Credit")
                        w.WriteLine(pp.amtA.ToString("N"))
                        w.WriteLine(pp.amtR.ToString("N"))
                        w.WriteLine(pp.amtS.ToString("N"))
                        w.WriteLine(pp.amtT.ToString("N"))
                        w.WriteLine("Debit")
                        w.WriteLine(pp.payA.ToString("N"))
                        w.WriteLine(pp.payR.ToString("N"))
                        w.WriteLine(pp.payS.ToString("N"))
                        w.WriteLine(pp.payT.ToString("N"))
                        w.WriteLine("Count")
                        w.WriteLine(pp.cntA.ToString("N"))
                        w.WriteLine(pp.cntR.ToString("N"))
                        w.WriteLine(pp.cntS.ToString("N"))
                        w.WriteLine(pp.cntT.ToString("N"))
                        w.WriteLine("Sports")
                        For i = 0 To pp.cspt - 1
                            ' Array rows are joined with commas, and numbers use F2 with the
                            ' invariant culture. For example, amt 1234.5 becomes 1234.50 and cnt 7
                            ' becomes 7.00, with no thousands separator inside the comma-delimited
                            ' row. Name fields are written as they are, without quotes.
                            ln = pp.spt(i).spt & ","
                            ln &= pp.spt(i).amt.ToString("F2", CultureInfo.InvariantCulture) & ","
                            ln &= pp.spt(i).pay.ToString("F2", CultureInfo.InvariantCulture) & ","
                            ln &= pp.spt(i).cnt.ToString("F2", CultureInfo.InvariantCulture) & ","
                            ln &= pp.spt(i).avg.ToString("F2", CultureInfo.InvariantCulture)
                            w.WriteLine(ln)
                        Next i
                        ' Pool rows carry six fields, tpl and tps before the four numbers, one
                        ' more than sport rows.
                        w.WriteLine("Pools")
                        For i = 0 To pp.ctps - 1
                            ln = pp.tps(i).tpl & ","
                            ln &= pp.tps(i).tps & ","
                            ln &= pp.tps(i).amt.ToString("F2", CultureInfo.InvariantCulture) & ","
                            ln &= pp.tps(i).pay.ToString("F2", CultureInfo.InvariantCulture) & ","
                            ln &= pp.tps(i).cnt.ToString("F2", CultureInfo.InvariantCulture) & ","
                            ln &= pp.tps(i).avg.ToString("F2", CultureInfo.InvariantCulture)
                            w.WriteLine(ln)
                        Next i
                        ' Track rows follow the pool pattern, with trk and tid before the four
                        ' numbers.
                        w.WriteLine("Tracks")
                        For i = 0 To pp.ctid - 1
                            ln = pp.tid(i).trk & ","
                            ln &= pp.tid(i).tid & ","
                            ln &= pp.tid(i).amt.ToString("F2", CultureInfo.InvariantCulture) & ","
                            ln &= pp.tid(i).pay.ToString("F2", CultureInfo.InvariantCulture) & ","
                            ln &= pp.tid(i).cnt.ToString("F2", CultureInfo.InvariantCulture) & ","
                            ln &= pp.tid(i).avg.ToString("F2", CultureInfo.InvariantCulture)
                            w.WriteLine(ln)
                        Next i

                        ' Set before the Using block disposes the writer, which is when any
                        ' buffered text is flushed to the file.
                        labDayReportStatus.Text = "COMPLETE"
                    Catch ex As Exception
                        qes.message(3, "FILE I/O ERROR", ex.Message)
                        ' A failure partway through leaves the file holding whatever was written
                        ' before it.
                        labDayReportStatus.Text = "ERROR"
                    End Try
                End Using
            End If
        End If

        Catch exportExc As IOException
            ' Catches IOExceptions raised outside the inner Try blocks, such as from fi.Delete,
            ' XmlWriter.Create, File.Open or the flush when a writer is disposed.
            qes.message(3, "FILE I/O ERROR", exportExc.Message)
            labDayReportStatus.Text = "ERROR"
        Finally
        ' Reached after every branch, including ERROR, NO TRANSACTIONS and a thrown exception, so
        ' the wait cursor is cleared.
        Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
