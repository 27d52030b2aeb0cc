' Exports a bets report for a chosen date range as an Excel workbook, an indented XML file or a
' comma-separated text file, picked by the format radio buttons. The report buttons open the cal
' dialog and pass its sDate and eDate to the matching export routine, but only when the dialog
' returns OK. The remaining handlers share the blnMoving, blnMoved, MouseDownX and MouseDownY
' fields so the form can be dragged by its header label or move image. A plain click on the move
' image closes the form. The folder button copies a browsed folder into txtPath.
Imports Softgroup.NetResize
Imports System.IO
Imports System.Xml
Imports OfficeOpenXml
Imports OfficeOpenXml.Style
Imports System.Drawing

Partial Public Class exportFile
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fetches the rows first, then checks the output path and the row count, and writes in the one
    ''' format whose radio button is checked. Each outcome is reported only through
    ''' labBetsReportStatus: ERROR, NO TRANSACTIONS or COMPLETE.
    ''' </summary>
    Private Sub exportBetsReport(ByVal sd As String, ByVal ed As String)
        Me.Cursor = Cursors.WaitCursor
        Try
        'declarations
        Dim cntr As Integer = 0
        Dim rowCntr As Integer = 0
        Dim rowIndex As Integer = 0
        Dim strPath As String = String.Empty
        Dim strData As String = String.Empty
        Dim settings As XmlWriterSettings = New XmlWriterSettings()
        settings.Indent = True
        ' The fetch runs before the path is checked, so it happens even when the export then stops
        ' with ERROR. The result is kept in the form-level bs, so it is still there after this
        ' method returns.
        bs = wsd.GetBetsReport(lid, org, grp, sd, ed, False)
        ' qualifyFolder is given the txtBetsReport control itself, and whatever path it returns
        ' becomes the output file used by all three formats.
        strPath = qualifyFolder(Me.txtBetsReport)
        ' An empty path from qualifyFolder is treated as an error.
        If strPath = String.Empty Then
            Me.labBetsReportStatus.Text = "ERROR"
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        ' With no rows no file is created or overwritten. Exit Sub inside the Try still runs the
        ' Finally block.
        If bs.cnt = 0 Then
            Me.labBetsReportStatus.Text = "NO TRANSACTIONS"
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        ' If none of the three format buttons is checked, nothing is written and the status label
        ' keeps its previous text.
        If Me.rdoXls.Checked Then
            Dim excelW As FileInfo = New FileInfo(strPath)
            ' An existing file is deleted first because ExcelPackage opens an existing file rather
            ' than starting a new workbook, and adding a second "BETS REPORT" sheet to it would
            ' fail. The FileInfo is then rebuilt so it no longer reports the deleted file as
            ' present.
            If excelW.Exists Then
                excelW.Delete()
                excelW = New FileInfo(strPath)
            End If
            Using pck As ExcelPackage = New ExcelPackage(excelW)
                Try
                    'set workbook properties
                    Dim ws As ExcelWorksheet = pck.Workbook.Worksheets.Add("BETS REPORT")
                    ws.Cells.Style.Font.Name = "Arial"
                    ws.Cells.Style.Font.Size = 6
                    'column widths and centering
                    ws.Column(1).Width = 30
                    ws.Column(2).Width = 20
                    ws.Column(3).Width = 20
                    ws.Column(4).Width = 20
                    ws.Column(5).Width = 20
                    ws.Column(6).Width = 30
                    ws.Column(7).AutoFit()
                    ws.Column(8).Width = 50
                    ws.Column(9).AutoFit()
                    ws.Column(10).Width = 50
                    ws.Column(11).Width = 20
                    ws.Column(12).AutoFit()
                    ws.Column(13).AutoFit()
                    ws.Column(14).Width = 20
                    ws.Column(15).AutoFit()
                    ws.Column(16).Width = 20
                    ws.Column(17).Width = 40
                    ws.Column(18).Width = 40
                    ws.Column(19).Width = 50
                    'column headers
                    ws.Cells(1, 1).Value = "TSN"
                    ws.Cells(1, 2).Value = "Sold"
                    ws.Cells(1, 3).Value = "Chnl"
                    ws.Cells(1, 4).Value = "Flexi"
                    ws.Cells(1, 5).Value = "QPick"
                    ws.Cells(1, 6).Value = "From"
                    ws.Cells(1, 7).Value = "To"
                    ws.Cells(1, 8).Value = "Unit"
                    ws.Cells(1, 9).Value = "User"
                    ws.Cells(1, 10).Value = "Stake"
                    ws.Cells(1, 11).Value = "System"
                    ws.Cells(1, 12).Value = "Type"
                    ws.Cells(1, 13).Value = "Opt"
                    ws.Cells(1, 14).Value = "Cnt"
                    ws.Cells(1, 15).Value = "Wnd"
                    ws.Cells(1, 16).Value = "Race"
                    ws.Cells(1, 17).Value = "Net"
                    ws.Cells(1, 18).Value = "Refund"
                    ws.Cells(1, 19).Value = "Shop"
                    'insert values
                    rowIndex = 2
                    For cntr = 0 To bs.cnt - 1
                        rowCntr = rowIndex + cntr
                        ws.Cells(rowCntr, 1).Value = bs.bets(cntr).tid
                        ws.Cells(rowCntr, 2).Value = bs.bets(cntr).dat
                        ws.Cells(rowCntr, 3).Value = bs.bets(cntr).chl
                        ws.Cells(rowCntr, 4).Value = bs.bets(cntr).flx
                        ws.Cells(rowCntr, 5).Value = bs.bets(cntr).qip
                        ws.Cells(rowCntr, 6).Value = bs.bets(cntr).fcs
                        ws.Cells(rowCntr, 7).Value = bs.bets(cntr).tcs
                        ws.Cells(rowCntr, 8).Value = bs.bets(cntr).unt
                        ws.Cells(rowCntr, 9).Value = bs.bets(cntr).usr
                        ws.Cells(rowCntr, 10).Value = bs.bets(cntr).stk
                        ws.Cells(rowCntr, 11).Value = bs.bets(cntr).sys
                        ws.Cells(rowCntr, 12).Value = bs.bets(cntr).typ
                        ws.Cells(rowCntr, 13).Value = bs.bets(cntr).bop
                        ws.Cells(rowCntr, 14).Value = bs.bets(cntr).bts
                        ws.Cells(rowCntr, 15).Value = bs.bets(cntr).wnd
                        ws.Cells(rowCntr, 16).Value = bs.bets(cntr).rac
                        ws.Cells(rowCntr, 17).Value = bs.bets(cntr).amt
                        ws.Cells(rowCntr, 18).Value = bs.bets(cntr).rfd
                        ws.Cells(rowCntr, 19).Value = bs.bets(cntr).shp
                    Next
                    'style headers, set background, set font
                    Using headerRange As ExcelRange = ws.Cells(1, 1, 1, 19)
                        headerRange.Style.Font.Bold = True
                        headerRange.Style.Fill.PatternType = ExcelFillStyle.Solid
                        headerRange.Style.Fill.BackgroundColor.SetColor(Color.DarkBlue)
                        headerRange.Style.Font.Color.SetColor(Color.White)
                    End Using
                    'lets try to autofit
                    ws.Cells.AutoFitColumns(0)
                    'alter date format based on country
                    If cmy.ToUpper = "ATR" Then
                        'get dates sorted
                        Dim dd As Date = DateTime.Parse(sd)
                        sd = dd.ToString("dd-MM-yyyy")
                        dd = DateTime.Parse(ed)
                        ed = dd.ToString("dd-MM-yyyy")
                    End If
                    'set headers and preferences
                    ws.HeaderFooter.OddHeader.CenteredText = "BETS REPORT" + "     " + sd + "  -  " + ed
                    ' &P, &N, &A, &Z and &F are Excel header and footer codes for page number,
                    ' page count, sheet name, file path and file name.
                    ws.HeaderFooter.OddFooter.RightAlignedText = String.Format("Page {0} of {1}", "&P", "&N")
                    ws.HeaderFooter.OddFooter.CenteredText = "&A"
                    ws.HeaderFooter.OddFooter.LeftAlignedText = "&Z&F"
                    ws.PrinterSettings.Orientation = eOrientation.Landscape
                    ws.View.PageLayoutView = True
                    'set properties for this workbook
                    With pck.Workbook.Properties
                        .Title = "BETS REPORT"
                        .Author = "Example Systems Ltd."
                        .Comments = "Excel 2007 workbook"
                        .Company = "Example Systems Ltd."
                    End With
                    'save document
                    pck.Save()
                    Me.labBetsReportStatus.Text = "COMPLETE"
                Catch Ex As IOException
                    qes.message(3, "FILE I/O ERROR", Ex.Message)
                    Me.labBetsReportStatus.Text = "ERROR"
                End Try
            End Using
        ElseIf Me.rdoXml.Checked Then
            ' Indent from settings puts each element on its own line. The file holds a BetsReport
            ' root with one Bets element per row, each with 19 child elements named after the
            ' fields.
            Using writer As XmlWriter = XmlWriter.Create(strPath, settings)
                Try
                    'write out xml
                    writer.WriteStartDocument()
                    writer.WriteStartElement("BetsReport")
                    For cntr = 0 To bs.cnt - 1
                        writer.WriteStartElement("Bets")
                        writer.WriteElementString("tid", bs.bets(cntr).tid)
                        writer.WriteElementString("dat", bs.bets(cntr).dat)
                        writer.WriteElementString("chl", bs.bets(cntr).chl)
                        writer.WriteElementString("flx", bs.bets(cntr).flx)
                        writer.WriteElementString("qip", bs.bets(cntr).qip)
                        writer.WriteElementString("fcs", bs.bets(cntr).fcs)
                        writer.WriteElementString("tcs", bs.bets(cntr).tcs)
                        writer.WriteElementString("unt", bs.bets(cntr).unt)
                        writer.WriteElementString("usr", bs.bets(cntr).usr)
                        writer.WriteElementString("stk", bs.bets(cntr).stk)
                        writer.WriteElementString("sys", bs.bets(cntr).sys)
                        writer.WriteElementString("typ", bs.bets(cntr).typ)
                        writer.WriteElementString("bop", bs.bets(cntr).bop)
                        writer.WriteElementString("bts", bs.bets(cntr).bts)
                        writer.WriteElementString("wnd", bs.bets(cntr).wnd)
                        writer.WriteElementString("rac", bs.bets(cntr).rac)
                        writer.WriteElementString("amt", bs.bets(cntr).amt)
                        writer.WriteElementString("rfd", bs.bets(cntr).rfd)
                        writer.WriteElementString("shp", bs.bets(cntr).shp)
                        ' Closes the current Bets element; without it the next row would nest
                        ' inside the previous one.
                        writer.WriteEndElement()
                    Next
                    writer.WriteEndElement()
                    writer.WriteEndDocument()
                    Me.labBetsReportStatus.Text = "COMPLETE"
                Catch Ex As IOException
                    qes.message(3, "FILE I/O ERROR", Ex.Message)
                    Me.labBetsReportStatus.Text = "ERROR"
                End Try
            End Using
        ElseIf Me.rdoTxt.Checked Then
            ' FileMode.Create replaces any existing file. Two label lines come first, then one
            ' line per bet with its 19 values joined by 18 commas, with no quoting.
            Using fs As New StreamWriter(System.IO.File.Open(strPath, IO.FileMode.Create))
                Try
                    fs.WriteLine("BetsReport")
                    fs.WriteLine("Bets")
                    For cntr = 0 To bs.cnt - 1
                        strData = bs.bets(cntr).tid & ","
                        strData = strData & bs.bets(cntr).dat & ","
                        strData = strData & bs.bets(cntr).chl & ","
                        strData = strData & bs.bets(cntr).flx & ","
                        strData = strData & bs.bets(cntr).qip & ","
                        strData = strData & bs.bets(cntr).fcs & ","
                        strData = strData & bs.bets(cntr).tcs & ","
                        strData = strData & bs.bets(cntr).unt & ","
                        strData = strData & bs.bets(cntr).usr & ","
                        strData = strData & bs.bets(cntr).stk & ","
                        strData = strData & bs.bets(cntr).sys & ","
                        strData = strData & bs.bets(cntr).typ & ","
                        strData = strData & bs.bets(cntr).bop & ","
                        strData = strData & bs.bets(cntr).bts & ","
                        strData = strData & bs.bets(cntr).wnd & ","
                        strData = strData & bs.bets(cntr).rac & ","
                        strData = strData & bs.bets(cntr).amt & ","
                        strData = strData & bs.bets(cntr).rfd & ","
                        strData = strData & bs.bets(cntr).shp
                        fs.WriteLine(strData)
                    Next
                    Me.labBetsReportStatus.Text = "COMPLETE"
                Catch Ex As IOException
                    qes.message(3, "FILE I/O ERROR", Ex.Message)
                    Me.labBetsReportStatus.Text = "ERROR"
                End Try
            End Using
        End If
        Catch exportExc As IOException
            qes.message(3, "FILE I/O ERROR", exportExc.Message)
            Me.labBetsReportStatus.Text = "ERROR"
        Finally
        ' Runs on every way out, including the early Exit Sub branches, so the wait cursor is
        ' always cleared.
        Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Each date-driven button follows the same pattern: a cancelled dialog runs no export. The
    ''' dates go to the export as the strings held in sDate and eDate.
    ''' </summary>
    Private Sub btnTransactions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransactions.Click
        If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            exportTransactions(cal.sDate, cal.eDate)
        End If
    End Sub

    ''' <summary>
    ''' The venue list takes no date range, so it exports straight away.
    ''' </summary>
    Private Sub btnVenueList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVenueList.Click
        exportVenueList()
    End Sub

    Private Sub btnCashReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCashReport.Click
        If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            exportCashReport(cal.sDate, cal.eDate)
        End If
    End Sub

    Private Sub btnDayReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDayReport.Click
        If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            exportDayReport(cal.sDate, cal.eDate)
        End If
    End Sub

    Private Sub btnPoolsReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPoolsReport.Click
        If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            exportPoolsReport(cal.sDate, cal.eDate)
        End If
    End Sub

    ''' <summary>
    ''' Clicking this button runs no code.
    ''' </summary>
    Private Sub btnChannelsReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChannelsReport.Click
    End Sub

    Private Sub btnCoursesReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCoursesReport.Click
    End Sub

    Private Sub btnBetsPaidReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBetsPaidReport.Click
        If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            exportBetsPaidReport(cal.sDate, cal.eDate)
        End If
    End Sub

    Private Sub btnBetsReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBetsReport.Click
        If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            exportBetsReport(cal.sDate, cal.eDate)
        End If
    End Sub

    Private Sub btnBetSelectionsReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBetSelectionsReport.Click
    End Sub

    Private Sub btnSelectionsReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectionsReport.Click
    End Sub

    ''' <summary>
    ''' The drag only ends on a left-button release. blnMoved is left as it is so the Click handler
    ''' can still read it.
    ''' </summary>
    Private Sub LblHeader_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles moveImage.MouseUp, lblHeader.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            blnMoving = False
        End If
    End Sub

    ''' <summary>
    ''' blnMoved is cleared on every press, whatever the button, so the Click handler judges only
    ''' the current press. The pointer position is stored relative to the pressed control.
    ''' </summary>
    Private Sub LblHeader_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles moveImage.MouseDown, lblHeader.MouseDown
        blnMoved = False
        If e.Button = Windows.Forms.MouseButtons.Left Then
            blnMoving = True
            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub

    ''' <summary>
    ''' The form shifts by how far the pointer has moved from where it was pressed. Pressing at
    ''' (10,5) and moving to (14,5) moves the form 4 pixels right. The control moves with the form,
    ''' so the pointer is back at (10,5) relative to it for the next event. Any nonzero shift marks
    ''' the press as a drag.
    ''' </summary>
    Private Sub LblHeader_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles moveImage.MouseMove, lblHeader.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If blnMoving Then
                Dim pTmp As Point = New Point
                pTmp.X = Me.Location.X + (e.X - MouseDownX)
                pTmp.Y = Me.Location.Y + (e.Y - MouseDownY)
                Me.Location = pTmp
                If e.X <> MouseDownX OrElse e.Y <> MouseDownY Then blnMoved = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Click fires after MouseUp, and MouseUp does not reset blnMoved, so a press that moved the
    ''' form suppresses the close.
    ''' </summary>
    Private Sub moveImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles moveImage.Click
        ' The move image is both a drag handle and the close button, so a click on it closes the
        ' window unless the press dragged it.
        If Not blnMoved Then Me.Close()
    End Sub

    ''' <summary>
    ''' The dialog result is ignored. An empty SelectedPath leaves txtPath as it was, while a
    ''' non-empty one is copied even after Cancel, which gives back the last selection.
    ''' </summary>
    Private Sub btnFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFolder.Click
        Me.folder.ShowDialog()
        If Me.folder.SelectedPath <> "" Then
            Me.txtPath.Text = Me.folder.SelectedPath
        End If
    End Sub
End Class
