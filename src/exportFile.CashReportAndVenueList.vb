' Exports two data sets from this form to a file the user has named, in one of three formats: a
' cash report for a date range and a list of terminals. Each method first fetches its data through
' wsd and resolves the output path with qualifyFolder. It stops early with a status message if the
' path is empty or no records came back. The checked radio button among rdoXls, rdoXml and rdoTxt
' then chooses an EPPlus worksheet with page header and footer, an indented XML document, or
' comma-separated lines. Both methods read form-level state (org, grp, lid, tx, tm, the radio
' buttons) and report their outcome in their own status label.
Imports System.Xml
Imports System.IO
Imports OfficeOpenXml

Partial Public Class exportFile
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The sd and ed strings are passed unchanged to GetCashReport and are reused as the date range
    ''' in the worksheet page header, unless the cmy check below replaces them.
    ''' </summary>
    Private Sub exportCashReport(sd As String, ed As String)

        ' The wait cursor is set before the Try so that the Finally block at the end always
        ' restores it, including after the early exits.
        Me.Cursor = Cursors.WaitCursor
        Try

        Dim fileName As String = String.Empty
        Dim outstring As String = String.Empty
        Dim i, c As Integer
        Dim ls As Boolean = True
        Dim xws2007 As ExcelPackage
        Dim xws As ExcelWorksheet
        Dim xng As ExcelRange

        i = 0
        c = 0

        ' Only the XML branch uses these settings. With Indent on, each element goes on its own
        ' indented line.
        Dim xws_set As New XmlWriterSettings
        xws_set.Indent = True

        ' The data is fetched before the path is checked, so the service call runs even when the
        ' path later turns out to be empty.
        tx = wsd.GetCashReport(org, grp, lid, sd, ed)

        fileName = qualifyFolder(txtCashReport)
        If fileName = String.Empty Then
            labCashReportStatus.Text = "ERROR"
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' When the count is zero no file is opened, so any existing file at that path is left
        ' untouched.
        If tx.ntx = 0 Then
            labCashReportStatus.Text = "NO TRANSACTIONS"
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        If rdoXls.Checked Then
            Dim newFile As New FileInfo(fileName)
            ' ExcelPackage loads an existing file rather than replacing it, and adding a second
            ' "CASH REPORT" sheet to that file would fail. Deleting the file first gives a fresh
            ' workbook. The FileInfo is re-created because the old instance keeps its stale Exists
            ' state.
            If newFile.Exists Then
                newFile.Delete()
                newFile = New FileInfo(fileName)
            End If
            ' An IOException from the Delete above happens outside the inner Try, so the outer
            ' Catch at the end of the method handles it.
            xws2007 = New ExcelPackage(newFile)
            Using xws2007
                Try

                    xws = xws2007.Workbook.Worksheets.Add("CASH REPORT")

                    ' Row 1 holds the column names, and EPPlus cells are 1-based. The column order
                    ' here must match the order of the per-record assignments in the loop.
                    xws.Cells(1, 1).Value = "tid"
                    xws.Cells(1, 2).Value = "trk"
                    xws.Cells(1, 3).Value = "dat"
                    xws.Cells(1, 4).Value = "ser"
                    xws.Cells(1, 5).Value = "rac"
                    xws.Cells(1, 6).Value = "exr"
                    xws.Cells(1, 7).Value = "dol"
                    xws.Cells(1, 8).Value = "won"
                    xws.Cells(1, 9).Value = "tps"
                    xws.Cells(1, 10).Value = "txt"
                    xws.Cells(1, 11).Value = "amt"
                    xws.Cells(1, 12).Value = "pay"
                    xws.Cells(1, 13).Value = "rfd"
                    xws.Cells(1, 14).Value = "stx"
                    xws.Cells(1, 15).Value = "wtx"
                    xws.Cells(1, 16).Value = "cdt"
                    xws.Cells(1, 17).Value = "ctm"
                    xws.Cells(1, 18).Value = "sts"
                    xws.Cells(1, 19).Value = "flg"
                    xws.Cells(1, 20).Value = "spt"
                    xws.Cells(1, 21).Value = "ven"
                    xws.Cells(1, 22).Value = "vns"

                    For i = 0 To tx.ntx - 1

                        ' Data starts on row 2, below the header. For example, ntx = 3 fills rows
                        ' 2, 3 and 4.
                        c = i + 2

                        xws.Cells(c, 1).Value = tx.trx(i).tid
                        xws.Cells(c, 2).Value = tx.trx(i).trk
                        xws.Cells(c, 3).Value = tx.trx(i).dat
                        xws.Cells(c, 4).Value = tx.trx(i).ser
                        xws.Cells(c, 5).Value = tx.trx(i).rac
                        xws.Cells(c, 6).Value = tx.trx(i).exr
                        xws.Cells(c, 7).Value = tx.trx(i).dol
                        xws.Cells(c, 8).Value = tx.trx(i).won
                        xws.Cells(c, 9).Value = tx.trx(i).tps
                        xws.Cells(c, 10).Value = tx.trx(i).txt
                        xws.Cells(c, 11).Value = tx.trx(i).amt
                        xws.Cells(c, 12).Value = tx.trx(i).pay
                        xws.Cells(c, 13).Value = tx.trx(i).rfd
                        xws.Cells(c, 14).Value = tx.trx(i).stx
                        xws.Cells(c, 15).Value = tx.trx(i).wtx
                        xws.Cells(c, 16).Value = tx.trx(i).cdt
                        xws.Cells(c, 17).Value = tx.trx(i).ctm
                        xws.Cells(c, 18).Value = tx.trx(i).sts
                        xws.Cells(c, 19).Value = tx.trx(i).flg
                        xws.Cells(c, 20).Value = tx.trx(i).spt
                        xws.Cells(c, 21).Value = tx.trx(i).ven
                        xws.Cells(c, 22).Value = tx.trx(i).vns

                    Next i

                    xws.Cells.AutoFitColumns()

                    ' Only the header cells from A through E get the bold white-on-dark-blue
                    ' style. The remaining header columns keep the default style.
                    xng = xws.Cells("A1:E1")
                    Using xng
                        xng.Style.Font.Bold = True
                        xng.Style.Fill.PatternType = OfficeOpenXml.Style.ExcelFillStyle.Solid
                        xng.Style.Fill.BackgroundColor.SetColor(Color.DarkBlue)
                        xng.Style.Font.Color.SetColor(Color.White)
                    End Using

                    xws.Cells.AutoFitColumns(0.0)

                    ' For cmy equal to "ATR" (in any letter case), the header dates come from sDt
                    ' and eDt, not from the sd and ed arguments. Each is parsed and reformatted as
                    ' two-digit day, two-digit month and four-digit year, separated by hyphens. A
                    ' FormatException from Parse is not an IOException, so neither Catch handles
                    ' it. It leaves the method unsaved, and only Finally runs.
                    If cmy.ToUpper = "ATR" Then
                        Dim td As DateTime
                        td = DateTime.Parse(sDt)
                        sd = td.ToString("dd-MM-yyyy")
                        td = DateTime.Parse(eDt)
                        ed = td.ToString("dd-MM-yyyy")
                    End If

                    xws.HeaderFooter.OddHeader.CenteredText = "CASH REPORT     " & sd & "  -  " & ed

                    ' These are Excel header/footer codes: &P is the current page and &N the total
                    ' page count. The right footer therefore prints text such as "Page 2 of 5".
                    Const hf As String = "&P"
                    Const ft As String = "&N"
                    xws.HeaderFooter.OddFooter.RightAlignedText = String.Format("Page {0} of {1}", hf, ft)
                    ' &A prints the sheet name. &Z&F prints the file's folder path followed by its
                    ' file name.
                    xws.HeaderFooter.OddFooter.CenteredText = "&A"
                    xws.HeaderFooter.OddFooter.LeftAlignedText = "&Z&F"

                    ' Opening the sheet in page layout view makes the header and footer visible
                    ' without going to print preview.
                    xws.View.PageLayoutView = True

                    ' The document properties must be set before Save, because Save writes the
                    ' package, and these properties with it, to the FileInfo given at
                    ' construction.
                    xws2007.Workbook.Properties.Title = "CASH REPORT"
                    xws2007.Workbook.Properties.Author = "Example Software, LLC"
                    xws2007.Workbook.Properties.Comments = "Excel 2007 workbook"
                    xws2007.Workbook.Properties.Company = "Example Software, LLC"
                    xws2007.Save()

                    labCashReportStatus.Text = "COMPLETE"

                Catch ioExc As IOException
                    ' The exception text is shown in labError only when this call returns True.
                    ' The status label becomes ERROR either way.
                    If qes.message(4, "FILE", "FILE I/O ERROR") = True Then
                        labError.Text = ioExc.Message
                    End If
                    labCashReportStatus.Text = "ERROR"
                End Try
            End Using

        ElseIf rdoXml.Checked Then
            ' XmlWriter.Create replaces an existing file at this path. An IOException raised here,
            ' before the inner Try, goes to the outer Catch.
            Using xml1 As XmlWriter = XmlWriter.Create(fileName, xws_set)
                Try
                    xml1.WriteStartDocument()
                    ' The root element is "transactions". Each record becomes one "transaction"
                    ' child with one element per field, named like the worksheet columns.
                    xml1.WriteStartElement("transactions")
                    For i = 0 To tx.ntx - 1
                        xml1.WriteStartElement("transaction")
                        xml1.WriteElementString("tid", tx.trx(i).tid)
                        xml1.WriteElementString("trk", tx.trx(i).trk)
                        xml1.WriteElementString("dat", tx.trx(i).dat)
                        xml1.WriteElementString("ser", tx.trx(i).ser)
                        xml1.WriteElementString("rac", tx.trx(i).rac)
                        xml1.WriteElementString("exr", tx.trx(i).exr)
                        xml1.WriteElementString("dol", tx.trx(i).dol)
                        xml1.WriteElementString("won", tx.trx(i).won)
                        xml1.WriteElementString("tps", tx.trx(i).tps)
                        xml1.WriteElementString("txt", tx.trx(i).txt)
                        xml1.WriteElementString("amt", tx.trx(i).amt)
                        xml1.WriteElementString("pay", tx.trx(i).pay)
                        xml1.WriteElementString("rfd", tx.trx(i).rfd)
                        xml1.WriteElementString("stx", tx.trx(i).stx)
                        xml1.WriteElementString("wtx", tx.trx(i).wtx)
                        xml1.WriteElementString("cdt", tx.trx(i).cdt)
                        xml1.WriteElementString("ctm", tx.trx(i).ctm)
                        xml1.WriteElementString("sts", tx.trx(i).sts)
                        xml1.WriteElementString("flg", tx.trx(i).flg)
                        xml1.WriteElementString("spt", tx.trx(i).spt)
                        xml1.WriteElementString("ven", tx.trx(i).ven)
                        xml1.WriteElementString("vns", tx.trx(i).vns)
                        xml1.WriteEndElement()
                    Next i
                    xml1.WriteEndElement()
                    ' WriteEndDocument closes any elements still open. Disposal at End Using then
                    ' flushes the output to disk.
                    xml1.WriteEndDocument()
                    labCashReportStatus.Text = "COMPLETE"
                Catch ioExc As IOException
                    qes.message(3, "FILE I/O ERROR", ioExc.Message)
                    labCashReportStatus.Text = "ERROR"
                End Try
            End Using

        ElseIf rdoTxt.Checked Then
            ' FileMode.Create truncates an existing file. A failure in File.Open occurs before the
            ' inner Try and is handled by the outer Catch.
            Using sw As New StreamWriter(File.Open(fileName, FileMode.Create))
                Try
                    For i = 0 To tx.ntx - 1
                        ' Each record becomes one line of 22 comma-joined fields with no header
                        ' row and no quoting. Only the last field lacks a trailing comma.
                        outstring = tx.trx(i).tid & "," ' tid
                        outstring = outstring & tx.trx(i).trk & "," ' trk
                        outstring = outstring & tx.trx(i).dat & "," ' dat
                        outstring = outstring & tx.trx(i).ser & "," ' ser
                        outstring = outstring & tx.trx(i).rac & "," ' rac
                        outstring = outstring & tx.trx(i).exr & "," ' exr
                        outstring = outstring & tx.trx(i).dol & "," ' dol
                        outstring = outstring & tx.trx(i).won & "," ' won
                        outstring = outstring & tx.trx(i).tps & "," ' tps
                        ' The text field is cleaned so that its own commas cannot split the line.
                        ' The ",WT," sequences become "/" first, then the remaining commas become
                        ' "-". For example, "A,WT,B,C" becomes "A/B,C" and then "A/B-C". Reversing
                        ' the two Replace calls would turn ",WT," into "-WT-" before it could
                        ' match.
                        outstring = outstring & tx.trx(i).txt.Replace(",WT,", "/").Replace(",", "-") & "," ' txt
                        outstring = outstring & tx.trx(i).amt & "," ' amt
                        outstring = outstring & tx.trx(i).pay & "," ' pay
                        outstring = outstring & tx.trx(i).rfd & "," ' rfd
                        outstring = outstring & tx.trx(i).stx & "," ' stx
                        outstring = outstring & tx.trx(i).wtx & "," ' wtx
                        outstring = outstring & tx.trx(i).cdt & "," ' cdt
                        outstring = outstring & tx.trx(i).ctm & "," ' ctm
                        outstring = outstring & tx.trx(i).sts & "," ' sts
                        outstring = outstring & tx.trx(i).flg & "," ' flg
                        outstring = outstring & tx.trx(i).spt & "," ' spt
                        outstring = outstring & tx.trx(i).ven & "," ' ven
                        outstring = outstring & tx.trx(i).vns ' vns
                        sw.WriteLine(outstring)
                    Next i
                    labCashReportStatus.Text = "COMPLETE"
                Catch ioExc As IOException
                    qes.message(3, "FILE I/O ERROR", ioExc.Message)
                    labCashReportStatus.Text = "ERROR"
                End Try
            End Using
        End If

        Catch exportExc As IOException
            ' This handler catches an IOException raised outside the inner Try blocks, such as
            ' from Delete, XmlWriter.Create or File.Open.
            qes.message(3, "FILE I/O ERROR", exportExc.Message)
            labCashReportStatus.Text = "ERROR"
        Finally
        ' Reached after every branch and any exception, so the wait cursor is cleared.
        Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Writes the records returned by GetTerminals using the same path check, empty check and three
    ''' output formats as the cash report. The worksheet header carries no date range.
    ''' </summary>
    Private Sub exportVenueList()

        Me.Cursor = Cursors.WaitCursor
        Try

        Dim fileName As String = String.Empty
        Dim outstring As String = String.Empty
        Dim i, c As Integer
        ' The ls flag chooses between two field layouts in every format. True gives grp, pwd, ven,
        ' lid, typ, acc, pin, flg; False leaves out acc and pin, so flg lands in column 6. The
        ' header and row code must test the same flag to keep the columns aligned.
        Dim ls As Boolean = False
        Dim xws2007 As ExcelPackage
        Dim xws As ExcelWorksheet
        Dim xng As ExcelRange

        i = 0
        c = 0

        Dim xws_set As New XmlWriterSettings
        xws_set.Indent = True

        ' The arguments here are ordered lid, org, grp, which differs from the GetCashReport call
        ' above.
        tm = wsd.GetTerminals(lid, org, grp)

        fileName = qualifyFolder(txtVenueList)
        If fileName = String.Empty Then
            labVenueListStatus.Text = "ERROR"
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' A count of zero exits before any file is created or deleted.
        If tm.cnt = 0 Then
            labVenueListStatus.Text = "NO VENUES"
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        If rdoXls.Checked Then
            Dim newFile As New FileInfo(fileName)
            ' As in the cash report, deleting the existing file keeps ExcelPackage from loading
            ' it, so the "VENUE LIST" sheet can be added to an empty workbook.
            If newFile.Exists Then
                newFile.Delete()
                newFile = New FileInfo(fileName)
            End If
            xws2007 = New ExcelPackage(newFile)
            Using xws2007
                Try
                    xws = xws2007.Workbook.Worksheets.Add("VENUE LIST")
                    xws.Cells(1, 1).Value = "grp"
                    xws.Cells(1, 2).Value = "pwd"
                    xws.Cells(1, 3).Value = "ven"
                    xws.Cells(1, 4).Value = "lid"
                    xws.Cells(1, 5).Value = "typ"
                    If ls Then
                        xws.Cells(1, 6).Value = "acc"
                        xws.Cells(1, 7).Value = "pin"
                        xws.Cells(1, 8).Value = "flg"
                    Else
                        xws.Cells(1, 6).Value = "flg"
                    End If
                    For i = 0 To tm.cnt - 1
                        ' Data rows start at 2 beneath the header row, so record i goes to row i +
                        ' 2.
                        c = i + 2
                        xws.Cells(c, 1).Value = tm.trm(i).grp
                        xws.Cells(c, 2).Value = tm.trm(i).pwd
                        xws.Cells(c, 3).Value = tm.trm(i).ven
                        xws.Cells(c, 4).Value = tm.trm(i).lid
                        xws.Cells(c, 5).Value = tm.trm(i).typ
                        If ls Then
                            xws.Cells(c, 6).Value = tm.trm(i).acc
                            xws.Cells(c, 7).Value = tm.trm(i).pin
                            xws.Cells(c, 8).Value = tm.trm(i).flg
                        Else
                            xws.Cells(c, 6).Value = tm.trm(i).flg
                        End If
                    Next i

                    xws.Cells.AutoFitColumns()

                    ' The style covers only the first five header cells, A through E, whatever
                    ' layout ls selects.
                    xng = xws.Cells("A1:E1")
                    Using xng
                        xng.Style.Font.Bold = True
                        xng.Style.Fill.PatternType = OfficeOpenXml.Style.ExcelFillStyle.Solid
                        xng.Style.Fill.BackgroundColor.SetColor(Color.DarkBlue)
                        xng.Style.Font.Color.SetColor(Color.White)
                    End Using

                    xws.Cells.AutoFitColumns(0.0)

                    ' The header is a fixed title. The footer codes below print page x of y, the
                    ' sheet name, and the file path and name, as in the cash report.
                    xws.HeaderFooter.OddHeader.CenteredText = "VENUE LIST"

                    Const hf As String = "&P"
                    Const ft As String = "&N"
                    xws.HeaderFooter.OddFooter.RightAlignedText = String.Format("Page {0} of {1}", hf, ft)
                    xws.HeaderFooter.OddFooter.CenteredText = "&A"
                    xws.HeaderFooter.OddFooter.LeftAlignedText = "&Z&F"
                    xws.View.PageLayoutView = True

                    xws2007.Workbook.Properties.Title = "VENUE LIST"
                    xws2007.Workbook.Properties.Author = "Example Software, LLC"
                    xws2007.Workbook.Properties.Comments = "Excel 2007 workbook"
                    xws2007.Workbook.Properties.Company = "Example Software, LLC"
                    ' Save writes to the FileInfo created above. COMPLETE is set only after Save
                    ' returns without throwing.
                    xws2007.Save()

                    labVenueListStatus.Text = "COMPLETE"

                Catch ioExc As IOException
                    qes.message(3, "FILE I/O ERROR", ioExc.Message)
                    labVenueListStatus.Text = "ERROR"
                End Try
            End Using
        ElseIf rdoXml.Checked Then
            Using xml2 As XmlWriter = XmlWriter.Create(fileName, xws_set)
                Try
                    xml2.WriteStartDocument()
                    ' The root element is "terminals", with one "terminal" child per record. The
                    ' element names follow the same ls-dependent layout as the worksheet.
                    xml2.WriteStartElement("terminals")
                    For i = 0 To tm.cnt - 1
                        xml2.WriteStartElement("terminal")
                        xml2.WriteElementString("grp", tm.trm(i).grp)
                        xml2.WriteElementString("pwd", tm.trm(i).pwd)
                        xml2.WriteElementString("ven", tm.trm(i).ven)
                        xml2.WriteElementString("lid", tm.trm(i).lid)
                        xml2.WriteElementString("typ", tm.trm(i).typ)
                        If ls Then
                            xml2.WriteElementString("acc", tm.trm(i).acc)
                            xml2.WriteElementString("pin", tm.trm(i).pin)
                            xml2.WriteElementString("flg", tm.trm(i).flg)
                        Else
                            xml2.WriteElementString("flg", tm.trm(i).flg)
                        End If
                        xml2.WriteEndElement()
                    Next i
                    xml2.WriteEndElement()
                    xml2.WriteEndDocument()
                    labVenueListStatus.Text = "COMPLETE"
                Catch ioExc As IOException
                    qes.message(3, "FILE I/O ERROR", ioExc.Message)
                    labVenueListStatus.Text = "ERROR"
                End Try
            End Using
        ElseIf rdoTxt.Checked Then
            ' The lines use the same comma-joined format as the cash report text export, with no
            ' header row. The last field, flg, takes no trailing comma, so each line has one comma
            ' fewer than its field count.
            Using sw As New StreamWriter(File.Open(fileName, FileMode.Create))
                Try
                    For i = 0 To tm.cnt - 1
                        outstring = tm.trm(i).grp & "," ' grp
                        outstring = outstring & tm.trm(i).pwd & "," ' pwd
                        outstring = outstring & tm.trm(i).ven & "," ' ven
                        outstring = outstring & tm.trm(i).lid & "," ' lid
                        outstring = outstring & tm.trm(i).typ & "," ' typ
                        If ls Then
                            outstring = outstring & tm.trm(i).acc & "," ' acc
                            outstring = outstring & tm.trm(i).pin & "," ' pin
                            ' The flg value is converted with ToString before it is concatenated
                            ' onto the line.
                            outstring = outstring & tm.trm(i).flg.ToString ' flg
                        Else
                            outstring = outstring & tm.trm(i).flg.ToString ' flg
                        End If
                        sw.WriteLine(outstring)
                    Next i
                    labVenueListStatus.Text = "COMPLETE"
                Catch ioExc As IOException
                    qes.message(3, "FILE I/O ERROR", ioExc.Message)
                    labVenueListStatus.Text = "ERROR"
                End Try
            End Using
        End If

        Catch exportExc As IOException
            ' This handler catches an IOException raised outside the inner Try blocks while the
            ' file is being opened or replaced, and marks the venue status as ERROR.
            qes.message(3, "FILE I/O ERROR", exportExc.Message)
            labVenueListStatus.Text = "ERROR"
        Finally
        Me.Cursor = Cursors.Default
        End Try

    End Sub

End Class
