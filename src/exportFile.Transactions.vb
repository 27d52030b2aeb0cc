' Exports a date range of transactions to a single file, in the format picked by the rdoXls,
' rdoXml or rdoTxt radio buttons: an EPPlus worksheet, an XML document, or comma-separated text.
' The data is fetched once through wsd.GetTransactions using the form-level lid, org and grp, and
' is stored in the form-level tx, whose ntx count bounds every loop over tx.trx. The output path
' comes from qualifyFolder(txtTransactions). An empty path or zero transactions stops the export
' before anything is written. Status is shown in labTransactionStatus, errors go through
' qes.message, and the outer Finally restores the cursor on every exit.
Imports System.IO
Imports System.Xml
Imports OfficeOpenXml

Partial Public Class exportFile
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' sd and ed are the range passed to the fetch; in the worksheet branch they are also reused,
    ''' and possibly reformatted, as the page header text.
    ''' </summary>
    Private Sub exportTransactions(ByVal sd As String, ByVal ed As String)
        Dim fileName As String
        Dim csv As String
        Dim i As Integer
        Dim d As Date
        Dim row As Integer
        Dim xws As XmlWriterSettings = New XmlWriterSettings()
        Dim es As ExcelWorksheet
        Dim dr As ExcelRange

        ' The wait cursor is set before the Try, so the Finally at the end resets it even after
        ' the early Exit Sub returns or an exception.
        Cursor = Cursors.WaitCursor
        Try

        row = 0

        xws.Indent = True
        ' csv is reassigned, not appended, at the start of each text row, so no text carries over
        ' from the previous transaction.
        csv = String.Empty

        ' The fetch runs before the path check, so the service is called even when the export will
        ' then stop on an empty file name.
        tx = wsd.GetTransactions(lid, org, grp, sd, ed)

        ' An empty string from qualifyFolder is treated as failure by the check below.
        fileName = qualifyFolder(txtTransactions)

        With tx
            If fileName = String.Empty Then
                labTransactionStatus.Text = "ERROR"
                Cursor = Cursors.Default
                Exit Sub
            End If
            ' With zero transactions no file is created or overwritten, and the status reads NO
            ' TRANSACTIONS instead of COMPLETE.
            If .ntx = 0 Then
                labTransactionStatus.Text = "NO TRANSACTIONS"
                Cursor = Cursors.Default
                Exit Sub
            End If

        End With

        ' If none of the three format buttons is checked, nothing is written and the status label
        ' keeps its previous text.
        If rdoXls.Checked Then
            Dim fi As New FileInfo(fileName)
            ' ExcelPackage opens an existing workbook when given a file that exists. Deleting the
            ' file first makes the package start empty, so adding the TRANSACTIONS sheet cannot
            ' collide with a sheet left from an earlier export. Because of this deletion, a
            ' failure before Save leaves no file at all.
            If fi.Exists Then
                fi.Delete()
                fi = New FileInfo(fileName)
            End If
            Using ef As New ExcelPackage(fi)
                Try
                    es = ef.Workbook.Worksheets.Add("TRANSACTIONS")
                    es.Cells.Style.Font.Name = "Arial"
                    es.Cells.Style.Font.Size = 6

                    ' following will be formatted as numbers... setting width wider
                    ' for those with "E+" values to display numbers and not scientific
                    es.Column(1).Width = 15
                    ' Columns 1 to 22 match the header cells below one for one; these widths are
                    ' set before AutoFitColumns runs near the end.
                    es.Column(2).Width = 40
                    es.Column(3).Width = 20
                    es.Column(4).Width = 30
                    es.Column(5).Width = 10
                    es.Column(6).Width = 10
                    es.Column(7).Width = 10
                    es.Column(8).Width = 10
                    es.Column(9).Width = 10
                    es.Column(10).Width = 10
                    es.Column(11).Width = 10
                    es.Column(12).Width = 10
                    es.Column(13).Width = 10
                    es.Column(14).Width = 10
                    es.Column(15).Width = 10
                    es.Column(16).Width = 10
                    es.Column(17).Width = 10
                    es.Column(18).Width = 30
                    es.Column(19).Width = 20
                    es.Column(20).Width = 20
                    es.Column(21).Width = 40
                    es.Column(22).Width = 40
                    ' The worksheet carries 22 of the 35 per-transaction fields that the XML and
                    ' text formats write, in its own order. bal, box, btm, cid, cmy, cnt, exm,
                    ' grp, ldx, lid, org, sig and w2g are left out.
                    es.Cells(1, 1).Value = "tid"
                    es.Cells(1, 2).Value = "trk"
                    es.Cells(1, 3).Value = "dat"
                    es.Cells(1, 4).Value = "ser"
                    es.Cells(1, 5).Value = "rac"
                    es.Cells(1, 6).Value = "exr"
                    es.Cells(1, 7).Value = "dol"
                    es.Cells(1, 8).Value = "won"
                    es.Cells(1, 9).Value = "tps"
                    es.Cells(1, 10).Value = "txt"
                    es.Cells(1, 11).Value = "amt"
                    es.Cells(1, 12).Value = "pay"
                    es.Cells(1, 13).Value = "rfd"
                    es.Cells(1, 14).Value = "stx"
                    es.Cells(1, 15).Value = "wtx"
                    es.Cells(1, 16).Value = "cdt"
                    es.Cells(1, 17).Value = "ctm"
                    es.Cells(1, 18).Value = "sts"
                    es.Cells(1, 19).Value = "flg"
                    es.Cells(1, 20).Value = "spt"
                    es.Cells(1, 21).Value = "ven"
                    es.Cells(1, 22).Value = "vns"

                    For i = 0 To tx.ntx - 1
                        ' EPPlus cells are 1-based and row 1 holds the headers, so transaction i
                        ' lands on row i + 2; for example, i = 0 goes to row 2 and the last of 5
                        ' transactions goes to row 6.
                        row = i + 2
                        es.Cells(row, 1).Value = tx.trx(i).tid
                        es.Cells(row, 2).Value = tx.trx(i).trk
                        es.Cells(row, 3).Value = tx.trx(i).dat
                        es.Cells(row, 4).Value = tx.trx(i).ser
                        es.Cells(row, 5).Value = tx.trx(i).rac
                        es.Cells(row, 6).Value = tx.trx(i).exr
                        es.Cells(row, 7).Value = tx.trx(i).dol
                        es.Cells(row, 8).Value = tx.trx(i).won
                        es.Cells(row, 9).Value = tx.trx(i).tps
                        es.Cells(row, 10).Value = tx.trx(i).txt
                        es.Cells(row, 11).Value = tx.trx(i).amt
                        es.Cells(row, 12).Value = tx.trx(i).pay
                        es.Cells(row, 13).Value = tx.trx(i).rfd
                        es.Cells(row, 14).Value = tx.trx(i).stx
                        es.Cells(row, 15).Value = tx.trx(i).wtx
                        es.Cells(row, 16).Value = tx.trx(i).cdt
                        es.Cells(row, 17).Value = tx.trx(i).ctm
                        es.Cells(row, 18).Value = tx.trx(i).sts
                        es.Cells(row, 19).Value = tx.trx(i).flg
                        es.Cells(row, 20).Value = tx.trx(i).spt
                        es.Cells(row, 21).Value = tx.trx(i).ven
                        es.Cells(row, 22).Value = tx.trx(i).vns

                    Next

                    ' This range covers only the header row, A1 through V1, so the bold
                    ' white-on-dark-blue style does not reach the data rows.
                    dr = es.Cells(1, 1, 1, 22)
                    Try
                        dr.Style.Font.Bold = True
                        dr.Style.Fill.PatternType = OfficeOpenXml.Style.ExcelFillStyle.Solid
                        dr.Style.Fill.BackgroundColor.SetColor(Color.DarkBlue)
                        dr.Style.Font.Color.SetColor(Color.White)
                    Finally
                        If dr IsNot Nothing Then
                            CType(dr, IDisposable).Dispose()
                        End If
                    End Try

                    ' Column sizing from cell content happens after all rows are written, so it
                    ' takes the data into account; 0 is the minimum width passed.
                    es.Cells.AutoFitColumns(0)
                    ' Only when cmy is ATR (in any letter case) is the header range taken from the
                    ' form-level sDt and eDt instead of the sd and ed parameters, and shown as
                    ' day-month-year. Date.Parse follows the current culture, and an unparsable
                    ' value throws into the Catch below, which means the workbook is not saved.
                    If cmy.ToUpper = "ATR" Then
                        d = Date.Parse(sDt)
                        sd = d.ToString("dd-MM-yyyy")
                        d = Date.Parse(eDt)
                        ed = d.ToString("dd-MM-yyyy")
                    End If
                    ' For example, a range of 01-03-2024 to 31-03-2024 produces the centred header
                    ' "TRANSACTIONS    01-03-2024  -  31-03-2024".
                    es.HeaderFooter.OddHeader.CenteredText = "TRANSACTIONS" & "    " & sd & "  -  " & ed
                    ' The ExcelHeaderFooter members are field codes that Excel fills in when the
                    ' page is laid out, so the page numbers and file name stay current in print.
                    es.HeaderFooter.OddFooter.RightAlignedText = String.Format("Page {0} of {1}", ExcelHeaderFooter.PageNumber, ExcelHeaderFooter.NumberOfPages)
                    es.HeaderFooter.OddFooter.CenteredText = ExcelHeaderFooter.SheetName
                    es.HeaderFooter.OddFooter.LeftAlignedText = ExcelHeaderFooter.FilePath & ExcelHeaderFooter.FileName
                    es.PrinterSettings.Orientation = eOrientation.Landscape
                    es.View.PageLayoutView = True
                    ef.Workbook.Properties.Title = "TRANSACTIONS"
                    ef.Workbook.Properties.Author = "Sample Vendor Co."
                    ef.Workbook.Properties.Comments = "Excel 2007 workbook"
                    ef.Workbook.Properties.Company = "Sample Vendor Co."
                    ' Save writes the package to the FileInfo given to the constructor; COMPLETE
                    ' is set only after it succeeds.
                    ef.Save()
                    labTransactionStatus.Text = "COMPLETE"
                Catch ex As Exception
                    ' Any exception during worksheet building or saving is reported here, so it
                    ' never reaches the outer IOException handler.
                    qes.message(3, "FILE I/O ERROR", ex.Message)
                    labTransactionStatus.Text = "ERROR"
                End Try
            End Using

        ElseIf rdoXml.Checked Then

            Try
                ' The settings object enables indentation, so each element is written on its own
                ' indented line.
                Using xw As XmlWriter = XmlWriter.Create(fileName, xws)
                    With xw
                        .WriteStartDocument()
                        ' The root element is named transaction and holds the set-level fields,
                        ' and each record follows as a child named transactions. Readers of this
                        ' file depend on that naming.
                        .WriteStartElement("transaction")
                        .WriteElementString("cid", tx.cid)
                        .WriteElementString("cmy", tx.cmy)
                        .WriteElementString("exm", tx.exm)
                        .WriteElementString("grp", tx.grp)
                        .WriteElementString("lid", tx.lid)
                        .WriteElementString("org", tx.org)
                        .WriteElementString("ven", tx.ven)

                        ' Each record writes all 35 fields in alphabetical order of element name,
                        ' the same order the text branch uses.
                        For i = 0 To tx.ntx - 1
                            .WriteStartElement("transactions")
                            .WriteElementString("amt", tx.trx(i).amt)
                            .WriteElementString("bal", tx.trx(i).bal)
                            .WriteElementString("box", tx.trx(i).box)
                            .WriteElementString("btm", tx.trx(i).btm)
                            .WriteElementString("cdt", tx.trx(i).cdt)
                            .WriteElementString("cid", tx.trx(i).cid)
                            .WriteElementString("cmy", tx.trx(i).cmy)
                            .WriteElementString("cnt", tx.trx(i).cnt)
                            .WriteElementString("ctm", tx.trx(i).ctm)
                            .WriteElementString("dat", tx.trx(i).dat)
                            .WriteElementString("dol", tx.trx(i).dol)
                            .WriteElementString("exm", tx.trx(i).exm)
                            .WriteElementString("exr", tx.trx(i).exr)
                            .WriteElementString("flg", tx.trx(i).flg)
                            .WriteElementString("grp", tx.trx(i).grp)
                            .WriteElementString("ldx", tx.trx(i).ldx)
                            .WriteElementString("lid", tx.trx(i).lid)
                            .WriteElementString("org", tx.trx(i).org)
                            .WriteElementString("pay", tx.trx(i).pay)
                            .WriteElementString("rac", tx.trx(i).rac)
                            .WriteElementString("rfd", tx.trx(i).rfd)
                            .WriteElementString("ser", tx.trx(i).ser)
                            .WriteElementString("sig", tx.trx(i).sig)
                            .WriteElementString("spt", tx.trx(i).spt)
                            .WriteElementString("sts", tx.trx(i).sts)
                            .WriteElementString("stx", tx.trx(i).stx)
                            .WriteElementString("tid", tx.trx(i).tid)
                            .WriteElementString("tps", tx.trx(i).tps)
                            .WriteElementString("trk", tx.trx(i).trk)
                            .WriteElementString("txt", tx.trx(i).txt)
                            .WriteElementString("ven", tx.trx(i).ven)
                            .WriteElementString("vns", tx.trx(i).vns)
                            .WriteElementString("w2g", tx.trx(i).w2g)
                            .WriteElementString("won", tx.trx(i).won)
                            .WriteElementString("wtx", tx.trx(i).wtx)
                            .WriteEndElement()

                        Next

                        .WriteEndElement()
                        .WriteEndDocument()


                    End With
                End Using

                ' COMPLETE is set only after the Using block has disposed of the writer, which
                ' flushes and closes the file, so a failed close still shows as an error.
                labTransactionStatus.Text = "COMPLETE"
            Catch ex As Exception
                qes.message(3, "FILE I/O ERROR", ex.Message)
                labTransactionStatus.Text = "ERROR"
            End Try

        ElseIf rdoTxt.Checked Then

            Try
                ' FileMode.Create replaces any existing file, so old content never trails after a
                ' shorter export.
                Using tf As New StreamWriter(File.Open(fileName, FileMode.Create))
                    With tf

                        ' The first seven lines hold the set-level values, one per line, in the
                        ' same order as the XML root fields; transaction lines start after them.
                        .WriteLine(tx.cid)
                        .WriteLine(tx.cmy)
                        .WriteLine(tx.exm)
                        .WriteLine(tx.grp)
                        .WriteLine(tx.lid)
                        .WriteLine(tx.org)
                        .WriteLine(tx.ven)

                        For i = 0 To tx.ntx - 1

                            ' Every field, including the last one, is followed by a comma, so each
                            ' line contains 35 commas and ends with one. Values are joined exactly
                            ' as they convert to text.
                            csv = tx.trx(i).amt & ","
                            csv = csv & tx.trx(i).bal & ","
                            csv = csv & tx.trx(i).box & ","
                            csv = csv & tx.trx(i).btm & ","
                            csv = csv & tx.trx(i).cdt & ","
                            csv = csv & tx.trx(i).cid & ","
                            csv = csv & tx.trx(i).cmy & ","
                            csv = csv & tx.trx(i).cnt & ","
                            csv = csv & tx.trx(i).ctm & ","
                            csv = csv & tx.trx(i).dat & ","
                            csv = csv & tx.trx(i).dol & ","
                            csv = csv & tx.trx(i).exm & ","
                            csv = csv & tx.trx(i).exr & ","
                            csv = csv & tx.trx(i).flg & ","
                            csv = csv & tx.trx(i).grp & ","
                            csv = csv & tx.trx(i).ldx & ","
                            csv = csv & tx.trx(i).lid & ","
                            csv = csv & tx.trx(i).org & ","
                            csv = csv & tx.trx(i).pay & ","
                            csv = csv & tx.trx(i).rac & ","
                            csv = csv & tx.trx(i).rfd & ","
                            csv = csv & tx.trx(i).ser & ","
                            csv = csv & tx.trx(i).sig & ","
                            csv = csv & tx.trx(i).spt & ","
                            csv = csv & tx.trx(i).sts & ","
                            csv = csv & tx.trx(i).stx & ","
                            csv = csv & tx.trx(i).tid & ","
                            csv = csv & tx.trx(i).tps & ","
                            csv = csv & tx.trx(i).trk & ","
                            csv = csv & tx.trx(i).txt & ","
                            csv = csv & tx.trx(i).ven & ","
                            csv = csv & tx.trx(i).vns & ","
                            csv = csv & tx.trx(i).w2g & ","
                            csv = csv & tx.trx(i).won & ","
                            csv = csv & tx.trx(i).wtx & ","
                            .WriteLine(csv)

                        Next

                    End With

                End Using
                labTransactionStatus.Text = "COMPLETE"
            Catch ex As Exception
                qes.message(3, "FILE I/O ERROR", ex.Message)
                labTransactionStatus.Text = "ERROR"
            End Try

        End If

        Catch exportExc As IOException
            qes.message(3, "FILE I/O ERROR", exportExc.Message)
            labTransactionStatus.Text = "ERROR"
        Finally
        ' The Finally resets the cursor on every exit path, including the early returns that
        ' already set it.
        Cursor = Cursors.Default
        End Try

    End Sub


End Class
