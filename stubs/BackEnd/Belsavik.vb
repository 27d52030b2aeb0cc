' Part of the back-end stand-in (see Program.vb): the BELSAVIK report service's makers.
Imports System.IO
Imports iTextSharp.text.pdf
Imports TermOrgs.wsSOLVARA
Imports itx = iTextSharp.text

''' <summary>
''' The BELSAVIK report service: each maker writes a PDF of the rows its report covers into
''' PdfRoot/Cmy/cmy and returns the file name, or Nothing when there is nothing to report.
''' </summary>
Public Class Belsavik
    Shared ReadOnly TrxHead As String() = {"Serial", "Date", "Venue", "Track", "Race", "Pool", "Selection", "Amount", "Paid", "Refund", "Status"}
    Shared Made As Integer

    Public Shared Function makeVenueListPDF(rpm As Integer, lid As Long, cmy As String, org As String, grp As String, printAccPin As Boolean) As String
        Return Pdf("Venue List", cmy, rpm, $"lid {lid}  org {If(org = "", "ALL", org)}  grp {If(grp = "", "ALL", grp)}  acc/pin {printAccPin}", {"Organization", "Group", "Venue", "LID", "Type", "Balance", "Flag", "Account", "PIN"},
                   Vens(lid, org, grp).Select(Function(v) {v.Parent.Parent.@org, v.Parent.@grp, v.@ven, v.@lid, v.@typ, v.@bal, v.@flg, If(printAccPin, v.@acc, ""), If(printAccPin, v.@pin, "")}))
    End Function

    Public Shared Function makeCashReportPDF(rpm As Integer, sec As Boolean, cmy As String, lid As Long, org As String, grp As String, sdt As String, edt As String) As String
        Return Pdf("Cash Report", cmy, rpm, Args(lid, org, grp, sdt, edt), TrxHead, Trans(lid, org, grp, sdt, edt, True).Select(AddressOf Row))
    End Function

    Public Shared Function makeCashSummaryPDF(rpm As Integer, cmy As String, lid As Long, org As String, grp As String, sdt As String, edt As String) As String
        Return Pdf("Cash Summary", cmy, rpm, Args(lid, org, grp, sdt, edt), Head("Venue"), Sums(Trans(lid, org, grp, sdt, edt, True), Function(t) t.ven))
    End Function

    Public Shared Function makeTransactionsPDF(rpm As Integer, sec As Boolean, cmy As String, lid As Long, org As String, grp As String, sdt As String, edt As String) As String
        Return Pdf("Transactions", cmy, rpm, Args(lid, org, grp, sdt, edt), TrxHead, Trans(lid, org, grp, sdt, edt).Select(AddressOf Row))
    End Function

    Public Shared Function makeTransactionsVenuePDF(rpm As Integer, cmy As String, lid As Long, org As String, grp As String, sdt As String, edt As String) As String
        Return Pdf("Transactions Venue", cmy, rpm, Args(lid, org, grp, sdt, edt), TrxHead, Trans(lid, org, grp, sdt, edt).OrderBy(Function(t) t.ven).Select(AddressOf Row))
    End Function

    Public Shared Function makeDayReportPDF(rpm As Integer, lid As Long, cmy As String, org As String, grp As String, sdt As String, edt As String) As String
        Dim ts = Trans(lid, org, grp, sdt, edt)
        Return Pdf("Day Report", cmy, rpm, Args(lid, org, grp, sdt, edt), Head("By", "Key"),
                   Sums(ts, Function(t) "SPORT|" & t.spt).Concat(Sums(ts, Function(t) "POOL|" & t.tps)).Concat(Sums(ts, Function(t) "TRACK|" & t.trk)))
    End Function

    Public Shared Function makeTransactionsDatePDF(rpm As Integer, cmy As String, lid As Long, org As String, grp As String, sdt As String, edt As String) As String
        Return Pdf("Transactions Date", cmy, rpm, Args(lid, org, grp, sdt, edt), Head("Date"), Sums(Trans(lid, org, grp, sdt, edt), Function(t) t.dat))
    End Function

    Public Shared Function makeBetViewPDF(rpm As Integer, sec As Boolean, cmy As String, lid As Long, org As String, grp As String, sdt As String, edt As String) As String
        Return Pdf("Bet View", cmy, rpm, Args(lid, org, grp, sdt, edt), {"Date", "Venue", "Track", "Race", "Type", "Bets", "Unit", "Stake", "Amount", "Refund"},
                   Rows("bet", lid, org, grp).Where(Function(x) InRange(x.@dat, sdt, edt)).Select(Function(x) {x.@dat, Ven(x.@lid).@ven, Track(x.@tid).@trk, x.@rac, x.@typ, x.@bts, x.@unt, x.@stk, x.@amt, x.@rfd}))
    End Function

    Public Shared Function makeGrpTotalsPDF(rpm As Integer, cmy As String, org As String, grp As String, sdt As String, edt As String) As String
        Return Pdf("Group Totals", cmy, rpm, Args(0, org, grp, sdt, edt), Head("Organization", "Group"), Sums(Trans(0, org, grp, sdt, edt), Function(t) t.org & "|" & t.grp))
    End Function

    Public Shared Function makeOrgTotalsPDF(rpm As Integer, cmy As String, org As String, grp As String, sdt As String, edt As String) As String
        Return Pdf("Organization Totals", cmy, rpm, Args(0, org, grp, sdt, edt), Head("Organization"), Sums(Trans(0, org, grp, sdt, edt), Function(t) t.org))
    End Function

    Public Shared Function makeVenTotalsPDF(rpm As Integer, cmy As String, org As String, grp As String, sdt As String, edt As String) As String
        Return Pdf("Venue Totals", cmy, rpm, Args(0, org, grp, sdt, edt), Head("Organization", "Group", "Venue"), Sums(Trans(0, org, grp, sdt, edt), Function(t) t.org & "|" & t.grp & "|" & t.ven))
    End Function

    Public Shared Function makeCIDTransactionsPDF(rpm As Integer, sec As Boolean, cmy As String, cid As Long, org As String, grp As String, sdt As String, edt As String) As String
        Return Pdf("CID Transactions", cmy, rpm, $"cid {cid}  " & Args(0, org, grp, sdt, edt), TrxHead,
                   Trans(0, org, grp, sdt, edt).Where(Function(t) cid = 0 OrElse t.cid = cid).Select(AddressOf Row))
    End Function

    Public Shared Function makeTellerVenueReportPDF(rpm As Integer, cmy As String, org As String, grp As String, ven As String, sdt As String, edt As String) As String
        Return Pdf("Teller Venue Report", cmy, rpm, $"ven {ven}  " & Args(0, org, grp, sdt, edt), Head("Venue", "Teller"),
                   Sums(Trans(0, org, grp, sdt, edt).Where(Function(t) String.IsNullOrEmpty(ven) OrElse t.ven = ven), Function(t) t.ven & "|" & t.tlr))
    End Function

    Shared Function Args(lid As Long, org As String, grp As String, sdt As String, edt As String) As String
        Return $"lid {lid}  org {If(org = "", "ALL", org)}  grp {If(grp = "", "ALL", grp)}  from {sdt} to {edt}"
    End Function

    Shared Function Row(t As transactioninfo) As String()
        Return {t.ser, t.dat, t.ven, t.trk, CStr(t.rac), t.tps, t.txt, t.amt.ToString("N2"), t.pay.ToString("N2"), t.rfd.ToString("N2"), t.sts}
    End Function

    Shared Function Head(ParamArray keys As String()) As String()
        Return keys.Concat({"Tickets", "Sales", "Paid", "Refunds", "Net"}).ToArray()
    End Function

    ''' <summary>One row per key (parts split by |) with the count and money of its tickets.</summary>
    Shared Function Sums(ts As IEnumerable(Of transactioninfo), key As Func(Of transactioninfo, String)) As IEnumerable(Of String())
        Return ts.GroupBy(key).OrderBy(Function(g) g.Key).Select(Function(g) g.Key.Split("|"c).Concat({CStr(g.Count()), g.Sum(Function(t) t.amt).ToString("N2"),
            g.Sum(Function(t) t.pay).ToString("N2"), g.Sum(Function(t) t.rfd).ToString("N2"), g.Sum(Function(t) t.amt - t.pay - t.rfd).ToString("N2")}).ToArray())
    End Function

    ''' <summary>Writes a table PDF headed by the report's title, arguments and mode.</summary>
    Shared Function Pdf(title As String, cmy As String, rpm As Integer, args As String, head As String(), rows As IEnumerable(Of String())) As String
        Dim body = rows.ToList()
        If cmy <> Db.Root.@cmy OrElse body.Count = 0 Then Return Nothing
        Made += 1
        Dim name = $"{title.Replace(" ", "")}_{cmy}_{Made}.pdf"
        Dim dir = Directory.CreateDirectory(Path.Combine(PdfRoot, "Cmy", cmy)).FullName
        Using fs = File.Create(Path.Combine(dir, name))
            Dim doc As New itx.Document(If(head.Length > 7, itx.PageSize.A4.Rotate(), itx.PageSize.A4), 30, 30, 30, 30)
            PdfWriter.GetInstance(doc, fs)
            doc.Open()
            doc.Add(New itx.Paragraph($"{title.ToUpper()}  {cmy}", itx.FontFactory.GetFont(itx.FontFactory.HELVETICA_BOLD, 14)))
            doc.Add(New itx.Paragraph($"{args}  mode {rpm}", itx.FontFactory.GetFont(itx.FontFactory.HELVETICA, 9)))
            Dim table As New PdfPTable(head.Length) With {.WidthPercentage = 100, .SpacingBefore = 10, .HeaderRows = 1}
            For Each h In head
                table.AddCell(New itx.Phrase(h, itx.FontFactory.GetFont(itx.FontFactory.HELVETICA_BOLD, 8)))
            Next
            For Each cell In body.SelectMany(Function(r) r)
                table.AddCell(New itx.Phrase(cell, itx.FontFactory.GetFont(itx.FontFactory.HELVETICA, 8)))
            Next
            doc.Add(table)
            doc.Close()
        End Using
        Return name
    End Function
End Class
