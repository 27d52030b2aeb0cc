Imports System.IO

Public Class ReportTests

    ''' <summary>Selects a group, clicks the button, answers cal with the range; returns the text of the PDF shown.</summary>
    Private Function Report(ByVal button As String, ByVal s As String, ByVal e As String) As String
        Dim f = UI.Main()
        UI.ClickItem(f.lstGrp, "LAGOS")
        ' LAGOS and MARINA narrow each report to that group. The theory then checks that OSU, a
        ' venue of ACCRA, never appears.
        UI.ClickItem(f.lstVen, "MARINA")
        ' The log is deleted first so that LastShown only sees an entry made by this click.
        File.Delete("acrobat.log")
        UI.PickRange(s, e)
        ' The button is read through its private field, named with a leading underscore, so it is
        ' found by name whichever container holds it.
        CType(f.GetType().GetField("_" & button, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), Button).PerformClick()
        ' Any status other than "success" becomes the result, so a caller can assert the error
        ' text instead of PDF text.
        If f.labError.Text <> "success" Then Return f.labError.Text
        Dim shown = LastShown()
        Assert.StartsWith(pdfPath, shown)
        ' pdftotext writes the PDF's text, with its layout kept, to standard output (the trailing
        ' "-"), and it must be on the path.
        Dim p = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & shown & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Return p.StandardOutput.ReadToEnd()
    End Function

    '''<summary>The file the acrobat stand-in of the tests was last started with.</summary>
    Private Function LastShown() As String
        ' The loop polls up to 50 times at 100 ms, about 5 seconds, and returns an empty string if
        ' the log never appears.
        For i As Integer = 1 To 50
            If File.Exists("acrobat.log") Then Return File.ReadAllLines("acrobat.log").Last()
            Threading.Thread.Sleep(100)
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Each report title must be followed by the community HUB1, and the text must hold "grp LAGOS"
    ''' and the given row.
    ''' </summary>
    <Theory>
    <InlineData("btnCashReport", "CASH REPORT", "T0001")>
    <InlineData("btnCashReportSummary", "CASH SUMMARY", "MARINA")>
    <InlineData("btnTransactions", "TRANSACTIONS", "T0014")>
    <InlineData("btnTransactionsVenue", "TRANSACTIONS VENUE", "T0002")>
    <InlineData("btnDayReport", "DAY REPORT", "KEMPTON")>
    <InlineData("btnDateSummary", "TRANSACTIONS DATE", "2026-12-05")>
    <InlineData("btnBetView", "BET VIEW", "DOUBLE")>
    <InlineData("btnGrpTotals", "GROUP TOTALS", "LAGOS")>
    <InlineData("btnOrgTotals", "ORGANIZATION TOTALS", "NORTHSTAR")>
    <InlineData("btnVenTotals", "VENUE TOTALS", "IKEJA")>
    <InlineData("btnPrintCustomer", "CID TRANSACTIONS", "cid 5001")>
    <InlineData("btnTellerVenue", "TELLER VENUE REPORT", "MARINA")>
    Public Sub ReportButtonShowsTheGroupsRows(ByVal button As String, ByVal title As String, ByVal row As String)
        Dim text = Report(button, "2026-12-01", "2026-12-14")
        Assert.Contains(title & " HUB1", text)
        Assert.Contains("grp LAGOS", text)
        Assert.Contains(row, text)
        Assert.DoesNotContain("OSU", text)
    End Sub

    <Fact>
    Public Sub RangeWithNoRowsMakesNoPdf()
        ' A range with no rows makes Report return the error label's text.
        Assert.Equal("PDF NOT CREATED", Report("btnCashReport", "2025-01-01", "2025-01-02"))
    End Sub

    <Fact>
    Public Sub VenueListNeedsNoDates()
        Dim f = UI.Main()
        UI.ClickItem(f.lstGrp, "ABUJA")
        File.Delete("acrobat.log")
        ' No range is given before this click.
        f.btnVenueList.PerformClick()
        Assert.Equal("success", f.labError.Text)
        Assert.EndsWith(".pdf", LastShown())
    End Sub

    <Fact>
    Public Sub VoucherCountsTheGroupsVouchers()
        Dim f = UI.Main()
        UI.ClickItem(f.lstGrp, "ACCRA")
        UI.PickRange("2026-12-01", "2026-12-14")
        f.btnPrintVoucher.PerformClick()
        ' ACCRA's range must hold exactly one voucher totalling 100.00.
        Assert.Equal("1 VOUCHERS  TOTAL 100.00", f.labError.Text)
    End Sub

    <Fact>
    Public Sub ReportModeGoesToTheNextReport()
        Dim f = UI.Main()
        f.btnReport.PerformClick()
        ' ReportMode is shared state, so Finally clicks again to return it to 0 even when an
        ' assertion fails. The check after the block confirms the reset.
        Try
            Assert.Equal("REPORT MODE 1", f.btnReport.Text)
            Assert.Contains("mode 1", Report("btnGrpTotals", "2026-12-01", "2026-12-14"))
        Finally
            f.btnReport.PerformClick()
        End Try
        Assert.Equal(0, ReportMode)
    End Sub
End Class
