' Part of the back-end stand-in (see Program.vb): the wsSOLVARA service's methods.
Imports TermOrgs.wsSOLVARA

''' <summary>
''' The wsSOLVARA service: one function per web method, named and typed like the proxy's method.
''' </summary>
Public Class Solvara

    Public Shared Function GetCommunity(cmy As String) As Community
        If cmy <> Db.Root.@cmy Then Return New Community With {.cmy = cmy, .exm = $"COMMUNITY {cmy} UNKNOWN", .org = {}}
        Dim orgs = Db.Root.<org>.Select(Function(o) Fill(New orginfo With {.ngp = o.<grp>.Count, .grp = o.<grp>.Select(
            Function(g) Fill(New grpinfo With {.org = o.@org, .nvn = g.<ven>.Count, .usr = {}, .ven = g.<ven>.Select(
                Function(v) Fill(New veninfo With {.org = o.@org, .grp = g.@grp}, v)).ToArray()}, g)).ToArray()}, o)).ToArray()
        Return Fill(New Community With {.nog = orgs.Length, .org = orgs}, Db.Root)
    End Function

    Public Shared Function GetTerminals(lid As Long, org As String, grp As String) As Terminals
        Dim t = Vens(lid, org, grp).Select(Function(v) Fill(New Terminal, v.Parent, v)).ToArray()
        Return New Terminals With {.cnt = t.Length, .trm = t}
    End Function

    Public Shared Function GetTransactions(lid As Long, org As String, grp As String, sdt As String, edt As String) As Transactions
        Return Tx(Trans(lid, org, grp, sdt, edt), lid, org, grp)
    End Function

    Public Shared Function GetCashReport(org As String, grp As String, lid As Long, sdt As String, edt As String) As Transactions
        Return Tx(Trans(lid, org, grp, sdt, edt, True), lid, org, grp)
    End Function

    Private Shared Function Tx(ts As List(Of transactioninfo), lid As Long, org As String, grp As String) As Transactions
        Return Fill(New Transactions With {.cmy = Db.Root.@cmy, .org = org, .grp = grp, .lid = lid, .ntx = ts.Count, .trx = ts.ToArray()}, If(lid = 0, Nothing, Ven(lid)))
    End Function

    ''' <summary>T all tickets, A active, R cancelled (refunded), S settled; then by sport, pool and track.</summary>
    Public Shared Function GetDayReport(lid As Long, org As String, grp As String, sdt As String, edt As String, InLocale As Boolean) As DayReport
        Dim ts = Trans(lid, org, grp, sdt, edt)
        Dim d As New DayReport With {
            .spt = ts.GroupBy(Function(t) t.spt).Select(Function(g) Tot(New sptinfo With {.spt = g.Key, .vsp = Db.Root.<track>.Where(Function(k) k.@spt = g.Key).@vsp}, g)).ToArray(),
            .tps = ts.GroupBy(Function(t) t.tps).Select(Function(g) Tot(New tpsinfo With {.tps = g.Key, .tpl = Tpl(g.Key)}, g)).ToArray(),
            .tid = ts.GroupBy(Function(t) t.tid).Select(Function(g) Tot(New tidinfo With {.tid = g.Key, .trk = g.First().trk}, g)).ToArray()}
        d.cspt = d.spt.Length : d.ctps = d.tps.Length : d.ctid = d.tid.Length
        Sum(d, "T", ts)
        Sum(d, "A", ts.Where(Function(t) t.sts = "ACTIVE"))
        Sum(d, "R", ts.Where(Function(t) t.sts = "CANCELLED"))
        Sum(d, "S", ts.Where(Function(t) t.sts <> "ACTIVE" AndAlso t.sts <> "CANCELLED"))
        Return d
    End Function

    Private Shared Sub Sum(d As DayReport, sfx As String, g As IEnumerable(Of transactioninfo))
        CallByName(d, "cnt" & sfx, CallType.Let, g.Count())
        CallByName(d, "amt" & sfx, CallType.Let, g.Sum(Function(t) t.amt))
        CallByName(d, "pay" & sfx, CallType.Let, g.Sum(Function(t) t.pay))
    End Sub

    ''' <summary>Fills cnt, amt, pay and avg of a sptinfo, tpsinfo or tidinfo from its tickets.</summary>
    Private Shared Function Tot(Of R)(o As R, g As IEnumerable(Of transactioninfo)) As R
        Dim x As Object = o
        x.cnt = g.Count() : x.amt = g.Sum(Function(t) t.amt) : x.pay = g.Sum(Function(t) t.pay)
        x.avg = If(x.cnt = 0, 0, x.amt / x.cnt)
        Return o
    End Function

    ''' <summary>One row per pool bet on: track, date, race and pool type.</summary>
    Public Shared Function GetPoolsReport(lid As Long, org As String, grp As String, sdt As String, edt As String, InLocale As Boolean) As PoolsReport
        Dim tids = Db.Root.<track>.Select(Function(k) k.@tid).ToList()
        Dim p = Trans(lid, org, grp, sdt, edt).GroupBy(Function(t) (t.tid, t.dat, t.rac, t.tps, t.trk)).OrderBy(Function(g) g.Key.dat).Select(
            Function(g) Fill(New poolsReportInfo With {.rac = g.Key.rac, .dat = g.Key.dat, .trk = g.Key.trk, .mtn = tids.IndexOf(g.Key.tid) + 1, .mmm = g.Key.trk & " " & g.Key.dat},
                             Db.Root.<pool>.FirstOrDefault(Function(x) x.@tps = g.Key.tps))).ToArray()
        Return New PoolsReport With {.cnt = p.Length, .pools = p}
    End Function

    Public Shared Function GetBetsPaidReport(lid As Long, org As String, grp As String, sdt As String, edt As String, InLocale As Boolean) As BetsPaidReport
        Dim b = Rows("trx", lid, org, grp).Where(Function(x) x.@sts = "PAID" AndAlso InRange(x.@cdt, sdt, edt)).Select(Function(x) Fill(New betsPaidInfo, x)).ToArray()
        Return New BetsPaidReport With {.cnt = b.Length, .betsPaid = b}
    End Function

    Public Shared Function GetBetsReport(lid As Long, org As String, grp As String, sdt As String, edt As String, InLocale As Boolean) As BetsReport
        Dim b = Rows("bet", lid, org, grp).Where(Function(x) InRange(x.@dat, sdt, edt)).Select(Function(x) Fill(New betsInfo With {.shp = Ven(x.@lid).@ven}, x)).ToArray()
        Return New BetsReport With {.cnt = b.Length, .bets = b}
    End Function

    Public Shared Function GetVoucherReport(org As String, grp As String, lid As Long, sdt As String, edt As String) As Vouchers
        Dim vs = Rows("voucher", lid, org, grp).Where(Function(x) InRange(x.@sdt, sdt, edt)).Select(Function(x) Fill(New voucherInfo With {
            .org = Ven(x.@lid).Parent.Parent.@org, .grp = Ven(x.@lid).Parent.@grp, .ven = Ven(x.@lid).@ven, .bal = Val(x.@amt) - Val(x.@pay)}, x)).ToArray()
        Return New Vouchers With {.nov = vs.Length, .vcr = vs}
    End Function

    ''' <summary>Keeps the message as the ticker text (tx1) of every terminal it reaches.</summary>
    Public Shared Function SendMessage(lid As Long, org As String, grp As String, txt As String) As String
        Dim vs = Vens(lid, org, grp).ToList()
        For Each v In vs
            v.@tx1 = If(txt, "").Replace("''", "'")
        Next
        Return $"MESSAGE SENT TO {vs.Count} TERMINALS"
    End Function

    Public Shared Function SetExcSymbol(org As String, exc As String) As String
        Return SetOrg(org, "exc", exc, "success")
    End Function

    Public Shared Function SetExtSymbol(org As String, ext As String) As String
        Return SetOrg(org, "ext", ext, "success")
    End Function

    Public Shared Function SetLocalRate(org As String, exz As Double) As String
        Return SetOrg(org, "exz", exz, "success")
    End Function

    Public Shared Function SetBaseRate(org As String, exr As Double) As String
        Return SetOrg(org, "exr", exr, "success")
    End Function

    Public Shared Function SetOrgRate(org As String, exy As Double) As String
        Return SetOrg(org, "exy", exy, "success")
    End Function

    Public Shared Function SetUKPotsRate(org As String, exo As Double) As String
        Return SetOrg(org, "exo", exo, "complete")
    End Function

    Public Shared Function SetIEPotsRate(org As String, exv As Double) As String
        Return SetOrg(org, "exv", exv, "complete")
    End Function

    Public Shared Function SetSEPotsRate(org As String, exu As Double) As String
        Return SetOrg(org, "exu", exu, "complete")
    End Function

    Private Shared Function SetOrg(name As String, attr As String, value As Object, ok As String) As String
        Dim o = Org(name)
        If o Is Nothing Then Return $"ORGANIZATION {name} UNKNOWN"
        o.SetAttributeValue(attr, value)
        Return ok
    End Function

    ''' <summary>Every track of the program; a known lid also brings its terminal's balance, job and message.</summary>
    Public Shared Function GetTracks(lid As Long) As Tracks
        Dim ts = Db.Root.<track>.Select(Function(k, i)
                                             Dim open = k.<race>.Where(Function(r) Not Official(r)).Select(Function(r) CInt(r.@rac)).DefaultIfEmpty(0).First()
                                             Return Fill(New tracksinfo With {.tdx = i, .nrs = k.<race>.Count, .res = k.<race>.Count(AddressOf HasResult),
                                                         .crc = open, .sts = If(open = 0, "CLOSED", "OPEN")}, k)
                                         End Function).ToArray()
        Dim v = If(lid = 0, Nothing, Ven(lid))
        Return Fill(New Tracks With {.nts = ts.Length, .trk = ts, .exm = If(lid <> 0 AndAlso v Is Nothing, $"TERMINAL {lid} UNKNOWN", Nothing)}, v)
    End Function

    Public Shared Function GetRaces(tid As String) As Races
        Dim k = Track(tid)
        If k Is Nothing Then Return New Races With {.exm = $"TRACK {tid} UNKNOWN", .rac = {}}
        Dim rs = k.<race>.Select(Function(r) Fill(New raceinfo With {.res = If(HasResult(r), 1, 0)}, k, r)).ToArray()
        Return New Races With {.nrs = rs.Length, .rac = rs}
    End Function

    ''' <summary>res(0) says whether the result is official, res(1) to res(5) are the first five home, then the exotics.</summary>
    Public Shared Function GetRaceResult(tid As String, rac As Integer) As RaceResult
        Dim r = Race(tid, rac)
        If Not HasResult(r) Then Return New RaceResult With {.rac = rac, .exm = $"NO RESULT FOR {tid} RACE {rac}"}
        Dim rows = {<res txt=<%= If(Official(r), "OFFICIAL", "PROVISIONAL") %>/>}.Concat(
            Enumerable.Range(1, 5).Select(Function(i) If(r.<res>.FirstOrDefault(Function(e) e.@fin = CStr(i)), <res fin=<%= i %>/>))).Concat(r.<exo>)
        Dim res = rows.Select(Function(e, i) Fill(New raceresultinfo With {.srt = i, .rac = rac, .tpl = Tpl(e.@tps)}, Track(tid), e)).ToArray()
        Return New RaceResult With {.rac = rac, .nre = res.Length - 1, .res = res}
    End Function

    ''' <summary>Makes the race official and settles the track's open tickets of the day on official races up to it.</summary>
    Public Shared Function notifyRaceOfficial(ToteID As String, programName As String, race As Integer) As String
        If ToteID <> Db.Root.@cmy Then Return $"COMMUNITY {ToteID} UNKNOWN"
        Dim r = Program.Race(programName, race)
        If r Is Nothing Then Return $"RACE {race} NOT FOUND AT {programName}"
        If Not HasResult(r) Then Return $"RACE {race} AT {programName} HAS NO RESULT"
        r.@rof = "1"
        Dim n = 0
        For Each x In Db.Root.<trx>.Where(Function(y) y.@tid = programName AndAlso y.@dat = ProgramDate() AndAlso y.@sts = "ACTIVE" AndAlso CInt(y.@rac) <= race).ToList()
            Dim xr = Program.Race(programName, CInt(x.@rac))
            If Official(xr) AndAlso HasResult(xr) Then Settle(x, xr) : n += 1
        Next
        Return $"RACE {race} AT {programName} OFFICIAL: {n} TICKETS SETTLED"
    End Function

    Public Shared Function ResetProgram(tid As String) As String
        Dim k = Track(tid)
        If k Is Nothing Then Return $"PROGRAM {tid} UNKNOWN"
        For Each r In k.<race>
            r.@rof = "0"
            r.Elements().Remove()
        Next
        Return $"PROGRAM {tid} RESET: {k.<race>.Count} RACES REOPENED, RESULTS CLEARED"
    End Function

    Public Shared Function SetTerminalFlag(lid As Long, flg As Integer) As String
        Dim v = Ven(lid)
        If v Is Nothing Then Return $"TERMINAL {lid} UNKNOWN"
        v.@flg = CStr(flg)
        Return $"TERMINAL {lid} FLAG SET TO {flg}"
    End Function

    Public Shared Function newLoginPassword(org As String, grp As String, usr As String) As String
        Dim g = Program.Org(org)?.<grp>.FirstOrDefault(Function(x) x.@grp = grp)
        If g Is Nothing Then Return $"GROUP {org}/{grp} UNKNOWN"
        Static rnd As New Random
        g.@pwd = New String(Enumerable.Range(0, 8).Select(Function(i) "abcdefghjkmnpqrstuvwxyz23456789"(rnd.Next(31))).ToArray())
        Return g.@pwd
    End Function

    ''' <summary>
    ''' The ticket's state. Finalizing settles an open ticket whose race is official; with iCancel
    ''' an open ticket is cancelled and refunded while its race is not official. A refusal is the
    ''' reply's sts.
    ''' </summary>
    Public Shared Function GetBetStatus(ldx As Long, tlr As Integer, vns As String, dat As String, ser As String, iCancel As Boolean) As transactioninfo
        Dim x = Db.Root.<trx>.FirstOrDefault(Function(y) y.@ser = ser)
        If x Is Nothing Then Return New transactioninfo With {.ser = ser, .sts = "UNKNOWN", .txt = $"TICKET {ser} UNKNOWN", .exm = $"TICKET {ser} UNKNOWN"}
        If ldx <> 0 AndAlso x.@lid <> CStr(ldx) Then Return Refuse(x, $"TICKET {ser} WAS NOT SOLD AT THIS VENUE")
        Dim r = If(x.@dat = ProgramDate(), Race(x.@tid, CInt(x.@rac)), Nothing)
        If iCancel Then
            If x.@sts <> "ACTIVE" Then Return Refuse(x, $"CANNOT CANCEL: TICKET IS {x.@sts}")
            If Official(r) Then Return Refuse(x, $"CANNOT CANCEL: RACE {x.@rac} IS OFFICIAL")
            x.@sts = "CANCELLED" : x.@rfd = x.@amt : x.@cdt = ProgramDate() : x.@ctm = Now.ToString("HH:mm:ss")
        ElseIf x.@sts = "ACTIVE" AndAlso Official(r) AndAlso HasResult(r) Then
            Settle(x, r)
        End If
        Return TrxInfo(x)
    End Function

    Private Shared Function Refuse(x As XElement, words As String) As transactioninfo
        Dim t = TrxInfo(x)
        t.sts = words : t.exm = words
        Return t
    End Function

    Private Shared Sub Settle(x As XElement, r As XElement)
        Dim pay = Payout(x, r)
        x.@pay = pay.ToString("0.00") : x.@sts = If(pay > 0, "WON", "LOST") : x.@won = If(pay > 0, "1", "0")
        x.@cdt = ProgramDate() : x.@ctm = Now.ToString("HH:mm:ss")
    End Sub

    ''' <summary>WIN, PLC and SHW pay the runner's dividend per 1 staked, exotics their dividend per dol.</summary>
    Private Shared Function Payout(x As XElement, r As XElement) As Double
        Dim col = If(x.@tps = "WIN", "win", If(x.@tps = "PLC", "plc", If(x.@tps = "SHW", "shw", Nothing)))
        If col IsNot Nothing Then
            Dim e = r.<res>.FirstOrDefault(Function(y) y.@txt = x.@txt AndAlso y.Attribute(col) IsNot Nothing)
            Return If(e Is Nothing, 0, Math.Round(Val(x.@amt) * Val(e.Attribute(col).Value), 2))
        End If
        Dim o = r.<exo>.FirstOrDefault(Function(y) y.@tps = x.@tps AndAlso y.@txt = x.@txt)
        Return If(o Is Nothing, 0, Math.Round(Val(x.@amt) / Val(o.@dol) * Val(o.@pay), 2))
    End Function

    ''' <summary>A settled winner is paid once; the reply is the amount or the refusal.</summary>
    Public Shared Function ticketPayed(ser As String) As String
        Dim x = Db.Root.<trx>.FirstOrDefault(Function(y) y.@ser = ser)
        If x Is Nothing Then Return $"TICKET {ser} UNKNOWN"
        Select Case x.@sts
            Case "WON"
                x.@sts = "PAID" : x.@cdt = ProgramDate() : x.@ctm = Now.ToString("HH:mm:ss")
                Return Val(x.@pay).ToString("0.00")
            Case "PAID" : Return $"TICKET {ser} ALREADY PAID"
            Case "ACTIVE" : Return $"TICKET {ser} NOT SETTLED"
            Case "LOST" : Return $"TICKET {ser} DID NOT WIN"
            Case Else : Return $"TICKET {ser} {x.@sts}"
        End Select
    End Function

    ''' <summary>Moves amt from venue lida's balance to lidb's; bal is the source's balance after.</summary>
    Public Shared Function DebitCredit(lida As Long, lidb As Long, amt As Double, whi As String) As balance
        Dim a = Ven(lida), b = Ven(lidb)
        If a Is Nothing OrElse b Is Nothing Then Return New balance With {.exm = $"TERMINAL {If(a Is Nothing, lida, lidb)} UNKNOWN"}
        If amt <= 0 Then Return New balance With {.bal = a.@bal, .exm = "AMOUNT MUST BE ABOVE ZERO"}
        If Val(a.@bal) < amt Then Return New balance With {.bal = a.@bal, .exm = $"INSUFFICIENT FUNDS AT {a.@ven}"}
        a.@bal = (Val(a.@bal) - amt).ToString("0.00")
        b.@bal = (Val(b.@bal) + amt).ToString("0.00")
        Return New balance With {.bal = a.@bal, .exm = $"{whi} {amt:0.00} FROM {a.@ven} TO {b.@ven}"}
    End Function
End Class
