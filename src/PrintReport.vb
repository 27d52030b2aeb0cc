Imports Microsoft.Win32
Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports System.IO
Imports System.Net
Imports Neodynamic.SDK.Barcode
Imports System.Math

''' <summary>
''' Gathers the client's report and printing actions. Most public functions ask the BELSAVIK service
''' to build a PDF, then fetch and open it. The receipt and ticket functions draw directly on a
''' named printer through PrintDocument handlers, which read class fields set just before printing.
''' </summary>
Public Class PrintReport

    Dim printColor As System.Drawing.Color = System.Drawing.Color.Black

    ''' <summary>
    ''' Local PDF-building fields; the display functions below get finished PDFs from the service.
    ''' </summary>
    Dim pdfdoc As iTextSharp.text.Document            'Doc type  
    Dim wrt As iTextSharp.text.pdf.PdfWriter          'Writer object  
    Dim img As iTextSharp.text.Image                  'Image object  
    Dim cob As iTextSharp.text.pdf.PdfContentByte     'Base Font  
    ''' <summary>
    ''' Loaded when PrintReport is constructed, from the Windows fonts folder with the Cp1252
    ''' encoding and embedding enabled; a missing font file makes construction throw.
    ''' </summary>
    Dim bf1 As iTextSharp.text.pdf.BaseFont = iTextSharp.text.pdf.BaseFont.CreateFont("c:\\windows\\fonts\\arial.ttf", "Cp1252", True)
    Dim bf2 As iTextSharp.text.pdf.BaseFont = iTextSharp.text.pdf.BaseFont.CreateFont("c:\\windows\\fonts\\arialBD.ttf", "Cp1252", True)
    Dim bf3 As iTextSharp.text.pdf.BaseFont = iTextSharp.text.pdf.BaseFont.CreateFont("c:\\windows\\fonts\\arialBI.ttf", "Cp1252", True)

    ''' <summary>
    ''' Point-sized Arial fonts shared by the drawing handlers; f09, f16 and f18 are bold even
    ''' though their names lack the b suffix, so check the style before reusing one.
    ''' </summary>
    Dim f05 As New Drawing.Font("Arial", 5, FontStyle.Regular, GraphicsUnit.Point)
    Dim f06 As New Drawing.Font("Arial", 6, FontStyle.Regular, GraphicsUnit.Point)
    Dim f07 As New Drawing.Font("Arial", 7, FontStyle.Regular, GraphicsUnit.Point)
    Dim f07b As New Drawing.Font("Arial", 7, FontStyle.Bold, GraphicsUnit.Point)
    Dim f08 As New Drawing.Font("Arial", 8, FontStyle.Regular, GraphicsUnit.Point)
    Dim f08b As New Drawing.Font("Arial", 8, FontStyle.Bold, GraphicsUnit.Point)
    Dim f09 As New Drawing.Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point)
    Dim f10 As New Drawing.Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point)
    Dim f10b As New Drawing.Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point)
    Dim f12 As New Drawing.Font("Arial", 12, FontStyle.Regular, GraphicsUnit.Point)
    Dim f12b As New Drawing.Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point)
    Dim f14b As New Drawing.Font("Arial", 14, FontStyle.Bold, GraphicsUnit.Point)
    Dim f16 As New Drawing.Font("Arial", 16, FontStyle.Bold, GraphicsUnit.Point)
    Dim f18 As New Drawing.Font("Arial", 18, FontStyle.Bold, GraphicsUnit.Point)

    ''' <summary>
    ''' Rebuilt on each print call, with its PrintPage handler attached just before Print and
    ''' removed after, so one PrintReport can run several print jobs one after another.
    ''' </summary>
    Dim doc As System.Drawing.Printing.PrintDocument
    Dim pvd As PrintPreviewDialog

    ''' <summary>
    ''' Paging cursors and item counters, set back to zero by PrintVarsReset together with the t and
    ''' g totals below.
    ''' </summary>
    Dim MaxPage As Integer = 0
    Dim Page As Integer = 0
    Dim MaxItem As Integer
    Dim StartItem As Integer
    Dim EndItem As Integer
    Dim ItemCount As Integer
    Dim aList() As String
    Dim currency As String

    Dim tAmt, tPay, tRfd, tCnt, tAvg As Double
    Dim gAmt, gPay As Double
    Dim tStx, tWtx As Double
    Dim gRfd As Double

    Dim nOrg, nGrp, nVen As Integer
    Dim StartA, StartB, StartC As Integer
    Dim EndA, EndB, EndC As Integer

    ''' <summary>
    ''' Hidden by the cid parameter of displayCIDTransactions, which sends its own argument rather
    ''' than this field.
    ''' </summary>
    Dim cid As Long
    ''' <summary>
    ''' Hidden by the parameter of the same name in displayVenueList.
    ''' </summary>
    Dim printAccPin As Boolean

    ''' <summary>
    ''' Holds whichever viewer process showPDF last started.
    ''' </summary>
    Dim proc As Process
    ''' <summary>
    ''' Filled by dropReceipt, sweepReceipt and PrintReceipt before Print, then read by index in the
    ''' matching PrintPage handler; each handler assumes the array has enough elements.
    ''' </summary>
    Dim teller() As String

    ''' <summary>
    ''' Set by PrintTicket and read by Doc_PrintTicket while the page is drawn, because the
    ''' PrintPage handler has no other way to receive the ticket.
    ''' </summary>
    Dim ar As wsSOLVARA.Ticket

    ''' <summary>
    ''' Downloads a URL into the local pdfPath folder under the name after the last slash, deleting
    ''' any existing copy first; for example ".../Cmy/7/sales.pdf" is saved as pdfPath &amp;
    ''' "sales.pdf".
    ''' </summary>
    Private Sub downloadPDF(ByVal FileName As String)
        Try
            Dim wc As New WebClient()
            ' With no slash in the URL, LastIndexOf gives -1 and Substring(0) keeps the whole
            ' string, and GetFileName then trims any backslash folder part.
            Dim saveFN As String = pdfPath & Path.GetFileName(FileName.Substring(FileName.LastIndexOf("/") + 1))
            ' A failed delete is reported in a message box, but the download sits in Finally and
            ' is still attempted; download errors go to TermOrgsMain.displayErrorMessage instead.
            Try
                System.IO.File.Delete(saveFN)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                Try
                    wc.DownloadFile(FileName, saveFN)
                Catch ex As Exception
                    TermOrgsMain.displayErrorMessage(ex.Message)
                End Try

            End Try
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Turns a service result into a status string. Nothing becomes "PDF NOT CREATED". A name
    ''' ending in ".pdf" (a case-sensitive check) is fetched from the report server and opened,
    ''' giving "success". Any other string, such as an error text from the service, is returned
    ''' unchanged. The parameter hides the folder-level pdfPath that downloadPDF and showPDF use.
    ''' </summary>
    Private Function displayPDF(ByVal pdfPath As String) As String
        If pdfPath Is Nothing Then
            pdfPath = "PDF NOT CREATED"
        ElseIf pdfPath.EndsWith(".pdf") Then
            ' showWaiting is called once before the download and once after it, with a fixed
            ' two-second pause before the viewer is started.
            TermOrgsMain.showWaiting()
            ' URL is reportServer & "Cmy/" & cmy & "/" & name, so a result "x.pdf" for cmy 7 is
            ' fetched from Cmy/7/x.pdf on the report server.
            downloadPDF(My.Settings.reportServer & "Cmy/" & cmy & "/" & pdfPath)
            Threading.Thread.Sleep(2000)
            TermOrgsMain.showWaiting()
            ' showPDF receives the name as returned by the service and keeps only its file-name
            ' part, matching the file saved by downloadPDF.
            showPDF(pdfPath)
            pdfPath = "success"
        End If
        Return pdfPath
    End Function

    ''' <summary>
    ''' Same pattern as every display function below. It sets the wait cursor, creates a new
    ''' BELSAVIK.Service1 proxy and calls the matching make...PDF with ReportMode and the current
    ''' cmy, org and grp (plus lid or ven where needed). It then passes the returned name to
    ''' displayPDF, restores the cursor and returns displayPDF's status string.
    ''' </summary>
    Public Function displayTellerListReportPDF() As String
        Cursor.Current = Cursors.WaitCursor
        Dim wsEP As New BELSAVIK.Service1
        Dim pdfPath As String = ""
        ' This report takes the client's current time, formatted as year-month-day with 24-hour
        ' time and seconds, instead of a start and end range.
        Dim dte As String = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")
        pdfPath = wsEP.makeTellerListReportPDF(ReportMode, cmy, org, grp, ven, dte)
        pdfPath = displayPDF(pdfPath)
        Cursor.Current = Cursors.Default
        Return pdfPath
    End Function
    Public Function displayTellerVenueReportPDF(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim wsEP As New BELSAVIK.Service1
        Dim pdfPath As String = ""
        ' s and e are forwarded to the service exactly as given; nothing here checks or reformats
        ' them.
        pdfPath = wsEP.makeTellerVenueReportPDF(ReportMode, cmy, org, grp, ven, s, e)
        pdfPath = displayPDF(pdfPath)
        Cursor.Current = Cursors.Default
        Return pdfPath
    End Function
    Public Function displayGrpTotalsPDF(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim wsEP As New BELSAVIK.Service1
        Dim pdfPath As String = ""
        ' The Grp, Org, Com and Ven totals calls share one argument list: ReportMode, cmy, org,
        ' grp, s, e, with no lid or ven.
        pdfPath = wsEP.makeGrpTotalsPDF(ReportMode, cmy, org, grp, s, e)
        pdfPath = displayPDF(pdfPath)
        Cursor.Current = Cursors.Default
        Return pdfPath
    End Function
    Public Function displayOrgTotalsPDF(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim wsEP As New BELSAVIK.Service1
        Dim pdfPath As String = ""
        pdfPath = wsEP.makeOrgTotalsPDF(ReportMode, cmy, org, grp, s, e)
        pdfPath = displayPDF(pdfPath)
        Cursor.Current = Cursors.Default
        Return pdfPath
    End Function
    Public Function displayComTotalsPDF(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim wsEP As New BELSAVIK.Service1
        Dim pdfPath As String = ""
        pdfPath = wsEP.makeComTotalsPDF(ReportMode, cmy, org, grp, s, e)
        pdfPath = displayPDF(pdfPath)
        Cursor.Current = Cursors.Default
        Return pdfPath
    End Function
    Public Function displayVenTotalsPDF(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim wsEP As New BELSAVIK.Service1
        Dim pdfPath As String = ""
        pdfPath = wsEP.makeVenTotalsPDF(ReportMode, cmy, org, grp, s, e)
        pdfPath = displayPDF(pdfPath)
        Cursor.Current = Cursors.Default
        Return pdfPath
    End Function
    Public Function displayTellerCashReport(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim wsEP As New BELSAVIK.Service1
        Dim pdfPath As String = ""
        ' Unlike the summary variant below, this call passes an extra True after ReportMode and
        ' puts lid after cmy; the argument order differs between service calls and must match each
        ' one.
        pdfPath = wsEP.makeTellerCashReportPDF(ReportMode, True, cmy, lid, org, grp, s, e)
        pdfPath = displayPDF(pdfPath)
        Cursor.Current = Cursors.Default
        Return pdfPath
    End Function
    Public Function displayTellerCashSummary(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim wsEP As New BELSAVIK.Service1
        Dim pdfPath As String = ""
        ' Summary call has no True flag but otherwise the same arguments as
        ' displayTellerCashReport.
        pdfPath = wsEP.makeTellerCashSummaryPDF(ReportMode, cmy, lid, org, grp, s, e)
        pdfPath = displayPDF(pdfPath)
        Cursor.Current = Cursors.Default
        Return pdfPath
    End Function
    Public Function displayCashReport(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim wsEP As New BELSAVIK.Service1
        Dim pdfPath As String = ""
        pdfPath = wsEP.makeCashReportPDF(ReportMode, True, cmy, lid, org, grp, s, e)
        pdfPath = displayPDF(pdfPath)
        Cursor.Current = Cursors.Default
        Return pdfPath
    End Function
    Public Function displayCashReportSummary(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim wsEP As New BELSAVIK.Service1
        Dim pdfPath As String = ""
        pdfPath = wsEP.makeCashSummaryPDF(ReportMode, cmy, lid, org, grp, s, e)
        pdfPath = displayPDF(pdfPath)
        Cursor.Current = Cursors.Default
        Return pdfPath
    End Function

    Public Function displayTellerTransactions(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim wsEP As New BELSAVIK.Service1
        Dim pdfPath As String = ""
        pdfPath = wsEP.makeTellerTransactionsPDF(ReportMode, True, cmy, lid, org, grp, s, e)
        pdfPath = displayPDF(pdfPath)
        Cursor.Current = Cursors.Default
        Return pdfPath
    End Function
    Public Function displayTransactions(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim wsEP As New BELSAVIK.Service1
        Dim pdfPath As String = ""
        pdfPath = wsEP.makeTransactionsPDF(ReportMode, True, cmy, lid, org, grp, s, e)
        pdfPath = displayPDF(pdfPath)
        Cursor.Current = Cursors.Default
        Return pdfPath
    End Function
    Public Function displayTellerTransactionsVenue(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim wsEP As New BELSAVIK.Service1
        Dim pdfPath As String = ""
        pdfPath = wsEP.makeTellerTransactionsVenuePDF(ReportMode, cmy, lid, org, grp, s, e)
        pdfPath = displayPDF(pdfPath)
        Cursor.Current = Cursors.Default
        Return pdfPath
    End Function
    Public Function displayTransactionsVenue(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim wsEP As New BELSAVIK.Service1
        Dim pdfPath As String = ""
        pdfPath = wsEP.makeTransactionsVenuePDF(ReportMode, cmy, lid, org, grp, s, e)
        pdfPath = displayPDF(pdfPath)
        Cursor.Current = Cursors.Default
        Return pdfPath
    End Function
    Public Function displayDayReport(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim wsEP As New BELSAVIK.Service1
        Dim pdfPath As String = ""
        ' Here lid comes before cmy, the reverse of the cash and transaction calls; the venue list
        ' and till drop/sweep calls use the same order.
        pdfPath = wsEP.makeDayReportPDF(ReportMode, lid, cmy, org, grp, s, e)
        pdfPath = displayPDF(pdfPath)
        Cursor.Current = Cursors.Default
        Return pdfPath
    End Function

    Public Function displayTransactionDate(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim wsEP As New BELSAVIK.Service1
        Dim pdfPath As String = ""
        pdfPath = wsEP.makeTransactionsDatePDF(ReportMode, cmy, lid, org, grp, s, e)
        pdfPath = displayPDF(pdfPath)
        Cursor.Current = Cursors.Default
        Return pdfPath
    End Function

    Public Function displayBetView(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim wsEP As New BELSAVIK.Service1
        Dim pdfPath As String = ""
        pdfPath = wsEP.makeBetViewPDF(ReportMode, True, cmy, lid, org, grp, s, e)
        pdfPath = displayPDF(pdfPath)
        Cursor.Current = Cursors.Default
        Return pdfPath
    End Function
    Public Function displayVenueList(ByVal printAccPin As Boolean) As String
        Cursor.Current = Cursors.WaitCursor
        Dim wsEP As New BELSAVIK.Service1
        Dim pdfPath As String = ""
        ' The printAccPin sent is this function's parameter, not the class field.
        pdfPath = wsEP.makeVenueListPDF(ReportMode, lid, cmy, org, grp, printAccPin)
        pdfPath = displayPDF(pdfPath)
        Cursor.Current = Cursors.Default
        Return pdfPath
    End Function
    Public Function displayTracksReport(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim wsEP As New BELSAVIK.Service1
        Dim pdfPath As String = ""
        pdfPath = wsEP.makeTracksReportPDF(ReportMode, cmy, lid, org, grp, s, e)
        pdfPath = displayPDF(pdfPath)
        Cursor.Current = Cursors.Default
        Return pdfPath
    End Function
    Public Function displayOuts(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim wsEP As New BELSAVIK.Service1
        Dim pdfPath As String = ""
        ' Outs passes only cmy and org from the current selection, with no lid or grp.
        pdfPath = wsEP.makeOutsPDF(ReportMode, True, cmy, org, s, e)
        pdfPath = displayPDF(pdfPath)
        Cursor.Current = Cursors.Default
        Return pdfPath
    End Function
    Public Function displayEntries(ByVal s As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim wsEP As New BELSAVIK.Service1
        Dim pdfPath As String = ""
        ' Entries take no ReportMode or end value: only cmy, tid and the single string s.
        pdfPath = wsEP.makeEntriesPDF(cmy, tid, s)
        pdfPath = displayPDF(pdfPath)
        Cursor.Current = Cursors.Default
        Return pdfPath
    End Function
    Public Function displayTaxes(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim wsEP As New BELSAVIK.Service1
        Dim pdfPath As String = ""
        pdfPath = wsEP.makeTaxesPDF(ReportMode, True, cmy, lid, org, grp, s, e)
        pdfPath = displayPDF(pdfPath)
        Cursor.Current = Cursors.Default
        Return pdfPath
    End Function
    Public Function displayTransfers(ByVal xid As Integer, ByVal o As String, ByVal g As String, ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim wsEP As New BELSAVIK.Service1
        Dim pdfPath As String = ""
        ' Uses the caller's xid, o and g rather than the current org and grp.
        pdfPath = wsEP.makeTransfersReportPDF(ReportMode, xid, cmy, o, g, s, e)
        pdfPath = displayPDF(pdfPath)
        Cursor.Current = Cursors.Default
        Return pdfPath
    End Function

    Public Function displayCIDTransactions(ByVal cid As Long, ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim wsEP As New BELSAVIK.Service1
        Dim pdfPath As String = ""
        ' The cid parameter takes the position that lid has in displayTransactions.
        pdfPath = wsEP.makeCIDTransactionsPDF(ReportMode, True, cmy, cid, org, grp, s, e)
        pdfPath = displayPDF(pdfPath)
        Cursor.Current = Cursors.Default
        Return pdfPath
    End Function

    Public Function displayDropSweepReportPDF(ByVal s As String, ByVal e As String) As String
        Cursor.Current = Cursors.WaitCursor
        Dim wsEP As New BELSAVIK.Service1
        Dim pdfPath As String = ""
        pdfPath = wsEP.makeTillDropSweepPDF(ReportMode, lid, cmy, org, grp, s, e)
        pdfPath = displayPDF(pdfPath)
        Cursor.Current = Cursors.Default
        Return pdfPath
    End Function
    Public Function displayOperatorManualPDF() As String
        Cursor.Current = Cursors.WaitCursor
        Dim pdfPath As String = ""
        pdfPath = displayPDF("http://www.reportserver.example/productsx.html")
        Cursor.Current = Cursors.Default
        Return pdfPath
    End Function
    ''' <summary>
    ''' Opens the file from the local pdfPath folder by trying an "acrobat" executable, then
    ''' "AcroRd32", then the shell's default handler for the file. The message "PLEASE CLOSE PDF"
    ''' appears only when all three starts throw.
    ''' </summary>
    Private Sub showPDF(ByVal pdfName As String)
        Dim pTH As String = pdfPath & Path.GetFileName(pdfName)
        Try
            proc = System.Diagnostics.Process.Start("acrobat", pTH)
        Catch ex1 As Exception
            Try
                proc = System.Diagnostics.Process.Start("AcroRd32", pTH)
            Catch ex2 As Exception
                Try
                    proc = System.Diagnostics.Process.Start(pTH)
                Catch ex As Exception
                    MsgBox("PLEASE CLOSE PDF")
                End Try
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Prints a document with the viewer path read from the App Paths registry entry for
    ''' AcroRd32.exe; if any key in that chain is missing, OpenSubKey returns Nothing and the
    ''' chained call throws.
    ''' </summary>
    Private Sub AdobeReader(ByVal DocumentName As String)
        Dim p As New ProcessStartInfo()
        p.Verb = "print"
        p.FileName = Registry.LocalMachine.OpenSubKey("Software").OpenSubKey("Microsoft").OpenSubKey("Windows").OpenSubKey("CurrentVersion").OpenSubKey("App Paths").OpenSubKey("AcroRd32.exe").GetValue(String.Empty).ToString()
        p.Arguments = "/p /h " & DocumentName
        p.CreateNoWindow = True
        p.WindowStyle = ProcessWindowStyle.Hidden
        p.UseShellExecute = False

        Dim pr As Process = Process.Start(p)


        '' Check Whether the Process is running Or has been Closed    
        pr.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
        ' Polls once a second for at most five seconds; a viewer still running after that is asked
        ' to close its main window and then killed, so this method returns within about five
        ' seconds.
        Dim i As Integer = 0
        While Not pr.HasExited
            Threading.Thread.Sleep(1000)
            i = i + 1
            If i = 5 Then Exit While
        End While

        If Not pr.HasExited Then
            pr.CloseMainWindow()
            pr.Kill()
        End If
    End Sub

    ''' <summary>
    ''' Prints a till-drop slip on ticketPrinter from the array a, which the handler reads at
    ''' indexes 1 to 8, so it needs at least nine elements. It returns "success", the print
    ''' exception's message, or a prompt when the printer is still "default".
    ''' </summary>
    Public Function dropReceipt(ByVal a() As String) As String
        Dim d As String = "success"
        If ticketPrinter = "default" Then
            d = "please select a thermal printer"
        Else
            teller = a
            Cursor.Current = Cursors.WaitCursor
            doc = New System.Drawing.Printing.PrintDocument
            ' StandardPrintController prints without the progress dialog that the default
            ' controller shows.
            doc.PrintController = New Printing.StandardPrintController()
            ' Print raises PrintPage during this call, so teller must already hold the slip's
            ' values.
            AddHandler doc.PrintPage, AddressOf Me.Doc_dropReceipt
            doc.PrinterSettings.PrinterName = ticketPrinter
            Try
                ' Exceptions rethrown by the handler arrive here, so a too-short array ends up as
                ' the returned message rather than a crash.
                doc.Print()
            Catch ex As Exception
                d = ex.Message
            End Try
            doc.Dispose()
            RemoveHandler doc.PrintPage, AddressOf Me.Doc_dropReceipt
        End If
        Return d
    End Function
    ''' <summary>
    ''' Lays out the slip in points with zero margins: x is the running vertical offset, labels sit
    ''' at left 10 and values at 100, and each row moves down 15.
    ''' </summary>
    Private Sub Doc_dropReceipt(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim x As Single = 0.0F
        Dim f As Drawing.Font = f08

        Try
            e.Graphics.PageUnit = GraphicsUnit.Point
            e.PageSettings.Margins.Top = 0
            e.PageSettings.Margins.Left = 0
            e.PageSettings.Margins.Bottom = 0
            e.PageSettings.Margins.Right = 0
            With e.Graphics
                ' Logo drawn 145 by 18 points at the top left, with the title at left 110 on the
                ' same line.
                .DrawImage(My.Resources.fenneren_Ticket, New Rectangle(10, 0, 145, 18))
                .DrawString("TILL DROP", f10, Brushes.Black, 110, x)
                x += 35
                ' Rows start at 35, and the eighth row, NEW FLOAT, lands at 35 + 7×15 = 140. A
                ' 40-point gap then puts the small image at 180 and the single "." at 220.
                .DrawString("LOCATION", f, Brushes.Black, 10, x) : .DrawString(teller(1), f, Brushes.Black, 100, x) : x += 15
                .DrawString("TELLER ID", f, Brushes.Black, 10, x) : .DrawString(teller(2), f, Brushes.Black, 100, x) : x += 15
                .DrawString("TELLER", f, Brushes.Black, 10, x) : .DrawString(teller(3), f, Brushes.Black, 100, x) : x += 15
                .DrawString("DROP TIME", f, Brushes.Black, 10, x) : .DrawString(teller(4), f, Brushes.Black, 100, x) : x += 15
                .DrawString("DROP AMOUNT", f, Brushes.Black, 10, x) : .DrawString(teller(5), f, Brushes.Black, 100, x) : x += 15
                .DrawString("ORIGINAL FLOAT", f, Brushes.Black, 10, x) : .DrawString(teller(6), f, Brushes.Black, 100, x) : x += 15
                .DrawString("FLOAT ADJUSTS", f, Brushes.Black, 10, x) : .DrawString(teller(7), f, Brushes.Black, 100, x) : x += 15
                .DrawString("NEW FLOAT", f, Brushes.Black, 10, x) : .DrawString(teller(8), f, Brushes.Black, 100, x) : x += 40

                ' x is a Single passed to Rectangle's Integer arguments, so it is converted
                ' implicitly.
                .DrawImage(My.Resources.tellerPro1, New Rectangle(130, x, 50, 15)) : x += 40
                .DrawString(".", f, Brushes.Black, 10, x)
            End With

        Catch ex As Exception
            ' Rethrown so the error reaches the Try around doc.Print in dropReceipt.
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as dropReceipt for a till sweep; the handler reads indexes 1 to 7, so a needs at
    ''' least eight elements.
    ''' </summary>
    Public Function sweepReceipt(ByVal a() As String) As String
        Dim d As String = "success"
        If ticketPrinter = "default" Then
            d = "please select a thermal printer"
        Else
            teller = a
            Cursor.Current = Cursors.WaitCursor
            doc = New System.Drawing.Printing.PrintDocument
            doc.PrintController = New Printing.StandardPrintController()
            AddHandler doc.PrintPage, AddressOf Me.Doc_sweepReceipt
            doc.PrinterSettings.PrinterName = ticketPrinter
            Try
                doc.Print()
            Catch ex As Exception
                d = ex.Message
            End Try
            doc.Dispose()
            RemoveHandler doc.PrintPage, AddressOf Me.Doc_sweepReceipt
        End If
        Return d
    End Function
    ''' <summary>
    ''' Same layout rules as the drop slip, but with seven rows.
    ''' </summary>
    Private Sub Doc_sweepReceipt(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim x As Single = 0.0F
        Dim f As Drawing.Font = f08

        Try
            e.Graphics.PageUnit = GraphicsUnit.Point
            e.PageSettings.Margins.Top = 0
            e.PageSettings.Margins.Left = 0
            e.PageSettings.Margins.Bottom = 0
            e.PageSettings.Margins.Right = 0

            With e.Graphics
                .DrawImage(My.Resources.fenneren_Ticket, New Rectangle(10, 0, 145, 18))
                .DrawString("TILL SWEEP", f10, Brushes.Black, 110, x)
                x += 35
                ' Rows fall at 35 through 125, then the image at 165 and the "." at 205.
                .DrawString("LOCATION", f, Brushes.Black, 10, x) : .DrawString(teller(1), f, Brushes.Black, 100, x) : x += 15
                .DrawString("TELLER ID", f, Brushes.Black, 10, x) : .DrawString(teller(2), f, Brushes.Black, 100, x) : x += 15
                .DrawString("TELLER", f, Brushes.Black, 10, x) : .DrawString(teller(3), f, Brushes.Black, 100, x) : x += 15
                .DrawString("SWEEP TIME", f, Brushes.Black, 10, x) : .DrawString(teller(4), f, Brushes.Black, 100, x) : x += 15
                .DrawString("SWEEP AMOUNT", f, Brushes.Black, 10, x) : .DrawString(teller(5), f, Brushes.Black, 100, x) : x += 15
                .DrawString("RETURN COUNT", f, Brushes.Black, 10, x) : .DrawString(teller(6), f, Brushes.Black, 100, x) : x += 15
                .DrawString("RETURN AMOUNT", f, Brushes.Black, 10, x) : .DrawString(teller(7), f, Brushes.Black, 100, x) : x += 40

                .DrawImage(My.Resources.tellerPro1, New Rectangle(130, x, 50, 15)) : x += 40
                .DrawString(".", f, Brushes.Black, 10, x)

            End With

        Catch ex As Exception
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' a is split on ";" and the handler reads fields 0 to 5, so it needs at least six fields, e.g.
    ''' "a;b;c;d;e;f". Fewer fields make the handler throw, and the returned string is that
    ''' exception's message.
    ''' </summary>
    Public Function PrintReceipt(ByVal a As String) As String
        Dim d As String = "success"
        If ticketPrinter = "default" Then
            d = "please select a thermal printer"
        Else
            teller = a.Split(";")
            Cursor.Current = Cursors.WaitCursor
            doc = New System.Drawing.Printing.PrintDocument
            doc.PrintController = New Printing.StandardPrintController()
            AddHandler doc.PrintPage, AddressOf Me.Doc_PrintReceipt
            doc.PrinterSettings.PrinterName = ticketPrinter
            Try
                doc.Print()
            Catch ex As Exception
                d = ex.Message
            End Try
            doc.Dispose()
            RemoveHandler doc.PrintPage, AddressOf Me.Doc_PrintReceipt
        End If
        Return d
    End Function
    Private Sub Doc_PrintReceipt(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim x As Single = 0.0F
        Dim f As Drawing.Font = f08
        ' 0.5-point light gray pen with a one-on, one-off dash pattern, measured in multiples of
        ' the pen width, drawn as the closing line.
        Dim dashedPen As New Pen(Color.LightGray, 0.5F)
        Dim DashValues As Single() = {1, 1}
        dashedPen.DashPattern = DashValues

        Try
            e.Graphics.PageUnit = GraphicsUnit.Point
            e.PageSettings.Margins.Top = 0
            e.PageSettings.Margins.Left = 0
            e.PageSettings.Margins.Bottom = 0
            e.PageSettings.Margins.Right = 0
            '1 inch = 72 points
            '1 mm = 0.0393701 inch

            With e.Graphics
                .DrawImage(My.Resources.fenneren_Ticket, New Rectangle(10, 0, 145, 18))
                ' The two steps give a 45-point start: rows fall at 45, 60, and so on to 120, then
                ' the image at 160 and the dashed line at 180.
                x += 20
                x += 25
                .DrawString("DATE", f, Brushes.Black, 10, x) : .DrawString(teller(0), f, Brushes.Black, 100, x) : x += 15
                .DrawString("TYPE", f, Brushes.Black, 10, x) : .DrawString(teller(1), f, Brushes.Black, 100, x) : x += 15
                .DrawString("TELLER", f, Brushes.Black, 10, x) : .DrawString(teller(2), f, Brushes.Black, 100, x) : x += 15
                .DrawString("VENUE", f, Brushes.Black, 10, x) : .DrawString(teller(3), f, Brushes.Black, 100, x) : x += 15
                .DrawString("FLOAT", f, Brushes.Black, 10, x) : .DrawString(teller(4), f, Brushes.Black, 100, x) : x += 15
                .DrawString("PASSWORD", f, Brushes.Black, 10, x) : .DrawString(teller(5), f, Brushes.Black, 100, x) : x += 40

                .DrawImage(My.Resources.tellerPro1, New Rectangle(130, x, 50, 15)) : x += 20

                .DrawLine(dashedPen, New Point(10, x), New Point(200, x))
            End With

        Catch ex As Exception
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Prints a ticket for r only when r.flg is 1; otherwise nothing is printed and ser and sts,
    ''' joined by two spaces, are returned. A successful print returns an empty string, not
    ''' "success" as the receipt functions do, and ticketPrinter is not checked for "default" here.
    ''' </summary>
    Public Function PrintTicket(ByVal r As TermOrgs.wsSOLVARA.Ticket) As String
        Cursor.Current = Cursors.WaitCursor
        Dim s As String = String.Empty
        doc = New System.Drawing.Printing.PrintDocument
        doc.PrintController = New Printing.StandardPrintController()
        AddHandler doc.PrintPage, AddressOf Me.Doc_PrintTicket
        ' ar must be set before Print because Doc_PrintTicket reads the field, not a parameter.
        ar = r
        If ar.flg = 1 Then
            doc.PrinterSettings.PrinterName = ticketPrinter
            Try
                doc.Print()
            Catch ex As Exception
                s = ex.Message
            End Try
        Else
            s = ar.ser & "  " & ar.sts
        End If
        ' The document is disposed and the handler detached on both branches, printed or not.
        doc.Dispose()
        RemoveHandler doc.PrintPage, AddressOf Me.Doc_PrintTicket
        Return s
    End Function
    ''' <summary>
    ''' Draws the ticket top to bottom with zLine as the running vertical offset in points. The line
    ''' step zSize is first measured from the group:venue text in f10b and reused for the f10 lines
    ''' after it. The runners wrapping then re-measures it in f10, and that height is used for the
    ''' rest of the ticket.
    ''' </summary>
    Private Sub Doc_PrintTicket(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim tChar As Integer = 0
        Dim i As Integer = 0
        Dim zSize As SizeF
        Dim zBlank As Single = 0.0F
        Dim zLine As Single = 0.0F
        Dim zPage As Single = 0.0F
        Dim zCmd1 As String = String.Empty
        Dim zCmd2 As String = String.Empty
        Dim aTxt As String = String.Empty
        Dim dashedPen As New Pen(Color.LightGray, 0.5F)
        Dim DashValues As Single() = {1, 1}
        dashedPen.DashPattern = DashValues

        Try
            e.Graphics.PageUnit = GraphicsUnit.Point
            e.PageSettings.Margins.Top = 0
            e.PageSettings.Margins.Left = 0
            e.PageSettings.Margins.Bottom = 0
            e.PageSettings.Margins.Right = 0
            With e.Graphics
                .DrawImage(My.Resources.fenneren_Ticket, New Rectangle(10, 0, 145, 18))
                zLine += 20
                ' Light gray REPRINT marker at left 150, on the line below the logo.
                .DrawString("REPRINT", f10, Brushes.LightGray, 150, zLine)
                zCmd1 = ar.grp & ":" & ar.ven
                zSize = .MeasureString(zCmd1, f10b)
                zLine += zSize.Height
                .DrawString(zCmd1, f10b, Brushes.Black, 10, zLine)
                zLine += zSize.Height
                .DrawString(ar.dat & " " & ar.btm, f10, Brushes.Black, 10, zLine)
                zLine += zSize.Height
                .DrawLine(dashedPen, New Point(10, zLine), New Point(200, zLine))
                zLine += zSize.Height
                .DrawString(ar.trk.ToUpper, f10, Brushes.Black, 10, zLine)
                zLine += zSize.Height
                .DrawString("Race: " & ar.rac.ToString, f10, Brushes.Black, 10, zLine)
                zLine += zSize.Height
                .DrawString("Pool: ₦" & ar.dol & " " & ar.tpl, f10, Brushes.Black, 10, zLine)
                ' A null prm would make ToUpper throw, so it is replaced by an empty string on the
                ' ticket object itself.
                If ar.prm = Nothing Then ar.prm = ""
                ' Each ",WT," in txt becomes "/" before the text is wrapped.
                zCmd1 = "Runners: " & ar.prm.ToUpper & " " & ar.txt.Replace(",WT,", "/")

                tChar = zCmd1.Length
                ' Cuts the runners text into 40-character slices, one per line, judged by
                ' character count rather than measured width; for example, 95 characters print as
                ' 40, 40 and a final 15.
                Do While tChar > 40
                    zCmd2 = zCmd1.Substring(0, 40)
                    zCmd1 = zCmd1.Substring(40)
                    tChar = zCmd1.Length
                    zSize = .MeasureString(zCmd2, f10)
                    zLine += zSize.Height
                    .DrawString(zCmd2, f10, Brushes.Black, 10, zLine)
                Loop
                ' Whatever remains, at most 40 characters or the whole text if it was never
                ' longer, is drawn as the last runners line.
                zCmd2 = zCmd1
                zCmd1 = ""
                tChar = 0
                zSize = .MeasureString(zCmd2, f10)
                zLine += zSize.Height
                .DrawString(zCmd2, f10, Brushes.Black, 10, zLine)
                zLine += zSize.Height
                .DrawLine(dashedPen, New Point(10, zLine), New Point(200, zLine))
                zLine += zSize.Height
                .DrawString("Bets: " & ar.bts, f10, Brushes.Black, 10, zLine)
                zLine += zSize.Height
                .DrawString("Percentage: " & ar.fpc, f10, Brushes.Black, 10, zLine)
                zLine += zSize.Height
                .DrawString("FInal Cost: ₦" & ar.amt, f10, Brushes.Black, 10, zLine)
                zLine += zSize.Height
                .DrawLine(dashedPen, New Point(10, zLine), New Point(200, zLine))
                zLine += zSize.Height
                ' GenerateBarCode returns Nothing on failure; the 25-point barcode band is then
                ' left blank, but ser is still printed beneath it.
                Dim imgSize As Image = My.Resources.tellerPro1
                imgSize = GenerateBarCode(ar.ser)
                If Not imgSize Is Nothing Then
                    .DrawImage(imgSize, 30, zLine, 150, 25)
                End If
                zLine += 25
                ' Serial text at left 60 under the 150-point-wide barcode, since the barcode image
                ' is built without its own text.
                .DrawString(ar.ser, f10, Brushes.Black, 60, zLine)
                zLine += 20
                .DrawLine(dashedPen, New Point(10, zLine), New Point(200, zLine))
            End With
        Catch ex As Exception
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Builds a barcode image for s, with symbology and alignment set from fixed enum values. Any
    ''' exception is swallowed and Nothing is returned, which Doc_PrintTicket checks before drawing.
    ''' </summary>
    Private Function GenerateBarCode(ByVal s As String) As System.Drawing.Image
        Dim img As System.Drawing.Image = Nothing

        Try
            Dim bcPro As New BarcodeProfessional()
            bcPro.Symbology = CType(5, Symbology)
            bcPro.Code = s
            ' Keeps the code text out of the image; the ticket prints ser separately.
            bcPro.DisplayCode = False
            bcPro.CodeAlignment = CType(4, Alignment)
            img = bcPro.GetBarcodeImage()

        Catch ex As Exception
        End Try
        Return img
    End Function

    ''' <summary>
    ''' Sets the paging cursors, item counters, org/grp/ven counts and the t and g amount totals
    ''' back to zero, and replaces aList with a new one-element array.
    ''' </summary>
    Private Sub PrintVarsReset()
        MaxPage = 0
        Page = 0
        MaxItem = 0
        StartItem = 0
        EndItem = 0
        ItemCount = 0
        ' ReDim without Preserve drops the old contents, leaving aList(0) as Nothing.
        ReDim aList(0)

        tAmt = 0.0
        tPay = 0.0
        tRfd = 0.0
        tCnt = 0
        tAvg = 0
        gAmt = 0.0
        gPay = 0.0
        gRfd = 0.0
        nOrg = 0        'org count
        nGrp = 0        'grp count
        nVen = 0        'ven count
        StartA = 0      'start org item
        StartB = 0      'start grp item
        StartC = 0      'start ven item
        EndA = 0        'not used
        EndB = 0        'end grp item
        EndC = 0        'end ven item
    End Sub

    ''' <summary>
    ''' Parses "width,height", e.g. "145,18" becomes Size(145, 18). The parts are converted
    ''' implicitly to Integer, so a missing comma throws IndexOutOfRangeException and non-numeric
    ''' text throws InvalidCastException.
    ''' </summary>
    Public Function getSize(ByVal s As String) As Size
        Dim n() As String = s.Split(",")
        Return New Size(n(0), n(1))
    End Function

    ''' <summary>
    ''' Returns a new Bitmap scaled to size. With preserveAspectRatio it uses the smaller of the
    ''' width and height ratios so the result fits inside size: 400×200 into 100×100 gives ratios
    ''' 0.25 and 0.5, scale 0.25, result 100×50. The source image is left alone and the caller owns
    ''' the new one.
    ''' </summary>
    Public Function ResizeImage(image As Image, size As Size, Optional preserveAspectRatio As Boolean = True) As Image
        Dim newWidth As Int32
        Dim newHeight As Int32
        If preserveAspectRatio Then
            Dim originalWidth As Int32 = image.Width
            Dim originalHeight As Int32 = image.Height
            Dim percentWidth As Single = CSng(size.Width) / CSng(originalWidth)
            Dim percentHeight As Single = CSng(size.Height) / CSng(originalHeight)
            Dim percent As Single = If(percentHeight < percentWidth, percentHeight, percentWidth)
            newWidth = CInt(originalWidth * percent)
            newHeight = CInt(originalHeight * percent)
        Else
            newWidth = size.Width
            ' Without aspect preservation the image is stretched to exactly size.
            newHeight = size.Height
        End If
        ' A zero dimension makes this Bitmap constructor throw; for example, 1000×4 into 100×100
        ' scales by 0.1 to a height of CInt(0.4) = 0.
        Dim newImage As Image = New Bitmap(newWidth, newHeight)
        Using graphicsHandle As Graphics = Graphics.FromImage(newImage)
            ' Bicubic interpolation gives smoother edges when the image is scaled down.
            graphicsHandle.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            graphicsHandle.DrawImage(image, 0, 0, newWidth, newHeight)
        End Using
        Return newImage
    End Function

End Class
