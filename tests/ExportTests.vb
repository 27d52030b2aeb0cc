Imports System.IO
Imports OfficeOpenXml

''' <summary>
''' The export window as EXPORT REPORT opens it, writing into a fresh temp folder; each test
''' clicks an export's button as the user does, answering cal with the range.
''' </summary>
Public Class ExportTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own folder name because xUnit builds the class afresh for every test. The
    ''' folder is not made here, and Dispose deletes it only if it exists.
    ''' </summary>
    ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "exports-" & Guid.NewGuid().ToString("N"))
    ReadOnly f As exportFile

    ''' <summary>
    ''' Clearing org, grp and lid first keeps a selection left by another test from narrowing the
    ''' export. The no-rows venue test sets lid again afterwards.
    ''' </summary>
    Public Sub New()
        TermOrgs.Globals.org = "" : TermOrgs.Globals.grp = "" : TermOrgs.Globals.lid = 0
        ' Answer("No") is called only when the saved path is "c:\". That is the case in which
        ' FunctionTests expects the "FILE PATH" dialog on this click.
        If TermOrgs.My.MySettings.Default.exportPath = "c:\" Then UI.Answer("No")
        UI.Main().btnExportReport.PerformClick()
        ' Last picks the newest export window, which is the one this click opened, even if an
        ' earlier one is still open.
        f = Application.OpenForms.OfType(Of exportFile)().Last()
        f.txtPath.Text = dir
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        f.Close()
        ' Reload drops any setting change a test made in memory, such as the export path, before
        ' the next test reads the settings.
        TermOrgs.My.MySettings.Default.Reload()
        If Directory.Exists(dir) Then Directory.Delete(dir, True)
    End Sub

    ''' <summary>Picks the format, clicks the button and answers cal with the range s..e if given.</summary>
    Private Sub Export(btn As Button, fmt As String, Optional s As String = Nothing, Optional e As String = Nothing)
        ' In each statement the second = is a comparison, so exactly one radio is checked for txt,
        ' xml or xlsx, and none for any other text.
        f.rdoTxt.Checked = fmt = "txt" : f.rdoXml.Checked = fmt = "xml" : f.rdoXls.Checked = fmt = "xlsx"
        ' Without s no range is given, which suits exports such as the venue list that take no
        ' dates.
        If s IsNot Nothing Then UI.PickRange(s, e)
        btn.PerformClick()
    End Sub

    ''' <summary>The one file written: its text, or for xlsx the text of its sheet's cells.</summary>
    Private Function Written() As String
        ' Single fails the test unless the export left exactly one file in the folder.
        Dim p = Directory.GetFiles(dir).Single()
        If Not p.EndsWith(".xlsx") Then Return File.ReadAllText(p)
        Using x As New ExcelPackage(New FileInfo(p))
            ' The cell texts of the first sheet are joined with commas, so the same Contains
            ' checks work for all three formats.
            Return String.Join(",", x.Workbook.Worksheets.First().Cells.Select(Function(c) c.Text))
        End Using
    End Function

    ''' <summary>
    ''' Each row gives the button, format and range, then a comma list of texts the file must hold
    ''' and one text it must not. An empty last value skips the negative check.
    ''' </summary>
    <Theory>
    <InlineData("btnTransactions", "txt", "2026-12-01", "2026-12-02", "T0001,T0004", "T0005")>
    <InlineData("btnTransactions", "xml", "2026-12-01", "2026-12-02", "<rac>1</rac>,T0004", "T0005")>
    <InlineData("btnVenueList", "xml", Nothing, Nothing, "MARINA,IKEJA,WUSE,OSU,TEMA,ADUM", "")>
    <InlineData("btnCashReport", "xlsx", "2026-12-01", "2026-12-02", "T0001,T0004", "T0005")>
    <InlineData("btnDayReport", "txt", "2026-12-01", "2026-12-02", "KEMPTON,ROMFORD,Win,Exacta,Place", "Trifecta")>
    <InlineData("btnPoolsReport", "xml", "2026-12-01", "2026-12-02", "KEMPTON 2026-12-01,ROMFORD 2026-12-02", "2026-12-03")>
    <InlineData("btnBetsPaidReport", "xlsx", "2026-12-01", "2026-12-04", "T0001,T0004,T0007", "T0011")>
    Public Sub ExportWritesTheRowsOfTheRange(btn As String, fmt As String, s As String, e As String, has As String, hasNot As String)
        ' The string indexer of Controls finds a control by name among the form's direct children
        ' only.
        Export(f.Controls(btn), fmt, s, e)
        Dim t = Written()
        For Each x In has.Split(","c)
            Assert.Contains(x, t)
        Next
        If hasNot <> "" Then Assert.DoesNotContain(hasNot, t)
    End Sub

    <Theory>
    <InlineData("txt")>
    <InlineData("xml")>
    <InlineData("xlsx")>
    Public Sub BetsReportWritesItsRowsInEachFormat(fmt As String)
        f.txtBetsReport.Text = "bets"
        Export(f.btnBetsReport, fmt, "2026-12-01", "2026-12-05")
        ' With the name "bets", the written file must be "bets." plus the format, so the extension
        ' comes from the chosen format.
        Assert.Equal("bets." & fmt, Path.GetFileName(Directory.GetFiles(dir).Single()))
        Dim t = Written()
        Assert.Contains("DOUBLE", t)
        Assert.Contains("FORECAST", t)
        Assert.DoesNotContain("YANKEE", t)
        Assert.Equal("COMPLETE", f.labBetsReportStatus.Text)
    End Sub

    <Theory>
    <InlineData("btnTransactions", 0, "labTransactionStatus", "NO TRANSACTIONS")>
    <InlineData("btnVenueList", 9999, "labVenueListStatus", "NO VENUES")>
    Public Sub NoRowsWritesNoFile(btn As String, venue As Long, status As String, text As String)
        TermOrgs.Globals.lid = venue
        ' The venue list row passes no start, so no range is given and its end value goes unused.
        ' lid 9999 must leave that list with nothing to write.
        Export(f.Controls(btn), "txt", If(venue = 0, "2025-01-01", Nothing), "2025-01-02")
        Assert.Equal(text, f.Controls(status).Text)
        Assert.Empty(Directory.GetFiles(dir))
    End Sub

    <Fact>
    Public Sub FolderThatCannotBeMadeShowsErrorAndClearsTheWaitCursor()
        ' A plain file named "file" sits where a folder is needed, so the path beneath it cannot
        ' be created as a directory.
        Directory.CreateDirectory(dir)
        File.WriteAllText(Path.Combine(dir, "file"), "")
        f.txtPath.Text = Path.Combine(dir, "file", "sub")
        ' The range is given here because Export below is called without one.
        UI.PickRange("2026-12-01", "2026-12-02", "Yes")
        Export(f.btnPoolsReport, "txt")
        Assert.Equal("ERROR", f.labPoolsReportStatus.Text)
        ' After the failure the cursor must be back to the default and not left as the wait
        ' cursor.
        Assert.Equal(Cursors.Default, f.Cursor)
    End Sub

    <Fact>
    Public Sub DraggingByTheCloseImageMovesTheWindowAndOnlyAPlainClickClosesIt()
        ' A press at x 5 and a move to x 25 make a 20-pixel drag, which must move the window by 20
        ' and keep it open. A press with no move before the click must close it.
        Dim x = f.Location.X
        Mouse("OnMouseDown", 5) : Mouse("OnMouseMove", 25) : UI.ClickItem(f.moveImage, "")
        Assert.Equal(x + 20, f.Location.X)
        Assert.True(f.Visible)
        Mouse("OnMouseDown", 5) : UI.ClickItem(f.moveImage, "")
        Assert.False(f.Visible)
    End Sub

    Private Sub Mouse(ByVal name As String, ByVal x As Integer)
        ' OnMouseDown and OnMouseMove are protected members of Control, so reflection calls them
        ' on moveImage to raise its handlers as real mouse input would. The left button is used,
        ' with y fixed at 5.
        Dim m = GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        m.Invoke(f.moveImage, New Object() {New MouseEventArgs(MouseButtons.Left, 1, x, 5, 0)})
    End Sub

    <Fact>
    Public Sub NameEndingInItsExtensionInAnyCaseGetsNoSecondOne()
        ' Upper-case ".XML" must count as the xml extension already present, so no second ".xml"
        ' is added.
        f.txtVenueList.Text = "Venues.XML"
        Export(f.btnVenueList, "xml")
        Assert.Equal("Venues.XML", Path.GetFileName(Directory.GetFiles(dir).Single()))
    End Sub
End Class
