Imports TermOrgs.wsSOLVARA

Partial Public Class TermOrgsMain

    ''' <summary>
    ''' Holds the cid of the venue last clicked in lstVen, and btnPrintCustomer passes it on.
    ''' Neither btnOrg_Click nor a group click clears it, so it keeps the last venue's value.
    ''' </summary>
    Dim cid As Long

    ''' <summary>
    ''' An entry of lstGrp: a group with the index of its organization in cy.org.
    ''' </summary>
    Private Class grpItem
        ''' <summary>
        ''' This is an index into cy.org, so ToString reads the organization name from the shared
        ''' community when the item is drawn. readHeader replaces cy and rebuilds the list together,
        ''' which keeps the two in step.
        ''' </summary>
        Public odx As Integer
        Public g As grpinfo
        Public Overrides Function ToString() As String
            Return cy.org(odx).org & " / " & g.grp
        End Function
    End Class

    Public Sub displayErrorMessage(ByVal text As String)
        labError.Text = text
    End Sub

    ''' <summary>
    ''' This toggles rather than sets: each call flips between the wait cursor and the default
    ''' cursor. Calls therefore have to come in pairs, one before the slow work and one after it.
    ''' </summary>
    Public Sub showWaiting()
        If Me.Cursor Is Cursors.WaitCursor Then
            Me.Cursor = Cursors.Default
        Else
            Me.Cursor = Cursors.WaitCursor
        End If
    End Sub

    Private Sub TermOrgsMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        readHeader()
        ' The timer runs from load only if the daily-export box is already checked.
        ' chkDailyExport_Click keeps the two in step after that.
        exportTimer.Enabled = chkDailyExport.Checked
    End Sub

    ''' <summary>
    ''' Reads the community, its groups and the tracks from the service.
    ''' </summary>
    Private Sub readHeader()
        labCommunity.Text = cmy
        ' Both lists are cleared first, so a refresh from btnHeader replaces the entries instead
        ' of appending to them. If the service call fails, the lists stay empty and only the error
        ' is shown.
        lstGrp.Items.Clear()
        lstTid.Items.Clear()
        Try
            cy = wsd.GetCommunity(cmy)
            ' Walks organizations 0 to nog-1 and every group of each, flattening them into one
            ' list. Each entry keeps its organization index o so that a click can recover the
            ' organization.
            For o As Integer = 0 To cy.nog - 1
                For Each g As grpinfo In cy.org(o).grp
                    lstGrp.Items.Add(New grpItem With {.odx = o, .g = g})
                Next
            Next
            ' Tracks are read with the current lid. On first load lid is still 0 from Globals, and
            ' btnHeader resets it to 0 before calling here.
            tk = wsd.GetTracks(lid)
            For Each t As tracksinfo In tk.trk
                ' Column 0 holds the tid, which lstTid_Click reads back through the item's Text.
                lstTid.Items.Add(New ListViewItem(New String() {t.tid, t.trk}))
            Next
        Catch ex As Exception
            displayErrorMessage(ex.Message)
        End Try
    End Sub

    Private Sub lstGrp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstGrp.Click
        Dim it As grpItem = lstGrp.SelectedItem
        If it Is Nothing Then Exit Sub
        ' Picking a group writes org, grp and odx into the shared globals that the service calls
        ' and other forms read. It also clears the venue, since the venue list is rebuilt for this
        ' group.
        odx = it.odx
        org = cy.org(odx).org
        grp = it.g.grp
        labOrganization.Text = org
        labGroup.Text = grp
        ven = ""
        lid = 0
        labVenue.Text = ""
        lstVen.Items.Clear()
        For Each v As veninfo In it.g.ven
            ' The whole veninfo goes into Tag so that lstVen_Click can reach lid and cid, which
            ' have no columns.
            lstVen.Items.Add(New ListViewItem(New String() {v.ven, v.job})).Tag = v
        Next
    End Sub

    Private Sub lstVen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstVen.Click
        ' Takes the first selected row and copies ven, lid and cid from its Tag.
        Dim v As veninfo = lstVen.SelectedItems(0).Tag
        ven = v.ven
        lid = v.lid
        cid = v.cid
        labVenue.Text = ven
    End Sub

    Private Sub lstTid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstTid.Click
        ' The first column holds the tid. It is copied into both the race-official box and the
        ' result box, so both act on this track.
        tid = lstTid.SelectedItems(0).Text
        txtTid.Text = tid
        txtResultTid.Text = tid
        Try
            Dim rs As Races = wsd.GetRaces(tid)
            labNrs.Text = rs.nrs
            ' Caps the race picker at the track's race count. For a track with 9 races, numRace
            ' cannot go above 9, and a higher current value is pulled down to 9.
            numRace.Maximum = rs.nrs
        Catch ex As Exception
            displayErrorMessage(ex.Message)
        End Try
    End Sub

    Private Sub btnOrg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOrg.Click
        ' Returns to "nothing selected": odx -1, lid 0 and empty strings match the starting values
        ' in Globals. tid and cid are left as they are.
        org = ""
        odx = -1
        grp = ""
        ven = ""
        lid = 0
        labOrganization.Text = ""
        labGroup.Text = ""
        labVenue.Text = ""
        lstVen.Items.Clear()
    End Sub

    Private Sub btnHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHeader.Click
        ' The selection is cleared before re-reading, so no old group or venue stays selected
        ' against the new cy.
        btnOrg_Click(sender, e)
        readHeader()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnResult_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResult.Click
        Try
            Dim rs As RaceResult = wsd.GetRaceResult(txtResultTid.Text, CInt(numRace.Value))
            If rs.nre < 5 Then
                labError.Text = "NO RESULT FOR " & txtResultTid.Text & " RACE " & numRace.Value
                Exit Sub
            End If
            lstWPS.Items.Clear()
            lstExotics.Items.Clear()
            For i As Integer = 1 To 5
                lstWPS.Items.Add(New ListViewItem(New String() {"", rs.res(i).txt, rs.res(i).nam, rs.res(i).win, rs.res(i).plc, rs.res(i).shw}))
            Next
            For i As Integer = 6 To rs.nre
                lstExotics.Items.Add(New ListViewItem(New String() {"", rs.res(i).dol, rs.res(i).tps, rs.res(i).txt, rs.res(i).pay}))
            Next
            ' The track and race title come from the first line.
            labResult.Text = rs.res(1).trk & " Race " & rs.res(1).rac
            ' The panel is placed at a fixed spot and brought to the front over the other
            ' controls. moveImage_Click hides it again.
            grpResults.Location = New Point(15, 319)
            grpResults.Visible = True
            grpResults.BringToFront()
        Catch ex As Exception
            labError.Text = ex.Message
        End Try
    End Sub

    Private Sub moveImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles moveImage.Click
        grpResults.Visible = False
    End Sub

    Private Sub btnCashReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCashReport.Click
        ' Each report button opens cal first. On OK it passes cal.sDate and cal.eDate to the
        ' matching pnt routine and shows the returned string. Cancelling does nothing.
        If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            displayErrorMessage(pnt.displayCashReport(cal.sDate, cal.eDate))
        End If
    End Sub

    Private Sub btnCashReportSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCashReportSummary.Click
        If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            displayErrorMessage(pnt.displayCashReportSummary(cal.sDate, cal.eDate))
        End If
    End Sub

    Private Sub btnTransactions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransactions.Click
        If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            displayErrorMessage(pnt.displayTransactions(cal.sDate, cal.eDate))
        End If
    End Sub

    Private Sub btnTransactionsVenue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransactionsVenue.Click
        If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            displayErrorMessage(pnt.displayTransactionsVenue(cal.sDate, cal.eDate))
        End If
    End Sub

    Private Sub btnDayReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDayReport.Click
        If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            displayErrorMessage(pnt.displayDayReport(cal.sDate, cal.eDate))
        End If
    End Sub

    Private Sub btnDateSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDateSummary.Click
        If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            displayErrorMessage(pnt.displayTransactionDate(cal.sDate, cal.eDate))
        End If
    End Sub

    Private Sub btnBetView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBetView.Click
        If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            displayErrorMessage(pnt.displayBetView(cal.sDate, cal.eDate))
        End If
    End Sub

    Private Sub btnGrpTotals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrpTotals.Click
        If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            displayErrorMessage(pnt.displayGrpTotalsPDF(cal.sDate, cal.eDate))
        End If
    End Sub

    Private Sub btnOrgTotals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOrgTotals.Click
        If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            displayErrorMessage(pnt.displayOrgTotalsPDF(cal.sDate, cal.eDate))
        End If
    End Sub

    Private Sub btnVenTotals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVenTotals.Click
        If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            displayErrorMessage(pnt.displayVenTotalsPDF(cal.sDate, cal.eDate))
        End If
    End Sub

    Private Sub btnPrintCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintCustomer.Click
        If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' Uses the cid of the last venue clicked, which is 0 if no venue has been clicked
            ' since the form started.
            displayErrorMessage(pnt.displayCIDTransactions(cid, cal.sDate, cal.eDate))
        End If
    End Sub

    Private Sub btnTellerVenue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTellerVenue.Click
        If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            displayErrorMessage(pnt.displayTellerVenueReportPDF(cal.sDate, cal.eDate))
        End If
    End Sub

    Private Sub btnVenueList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVenueList.Click
        ' This is the only report here that asks for no date range.
        displayErrorMessage(pnt.displayVenueList(False))
    End Sub

    Private Sub btnPrintVoucher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintVoucher.Click
        If cal.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Try
                ' Covers the current org, group and lid. lid is 0 while no venue is chosen.
                Dim v As Vouchers = wsd.GetVoucherReport(org, grp, lid, cal.sDate, cal.eDate)
                Dim amt As Double = 0
                ' Sums vcr(0) through vcr(nov-1). For example, amounts of 12.5 and 7.25 show "2
                ' VOUCHERS  TOTAL 19.75". With nov 0 the loop is skipped and the total shows as
                ' 0.00.
                For i As Integer = 0 To v.nov - 1
                    amt += v.vcr(i).amt
                Next
                displayErrorMessage(v.nov & " VOUCHERS  TOTAL " & amt.ToString("N2"))
            Catch ex As Exception
                displayErrorMessage(ex.Message)
            End Try
        End If
    End Sub

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        ' Flips the mode between 0 and 1, and the caption shows the new value.
        ReportMode = 1 - ReportMode
        btnReport.Text = "REPORT MODE " & ReportMode
    End Sub

    Private Sub btnSendMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendMessage.Click
        ' One message window is reused while it is open, and a new one is made only after it has
        ' been closed and disposed. Repeated clicks therefore bring the same window forward.
        If msg.IsDisposed Then msg = New SndMsg
        msg.Show()
        msg.BringToFront()
    End Sub

    Private Sub btnExportReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportReport.Click
        ' Unlike the message window, every click makes a new export window, and exp points to the
        ' newest one.
        exp = New exportFile
        exp.Show()
    End Sub

    Private Sub chkDailyExport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDailyExport.Click
        ' The Click event comes after Checked has toggled, so the timer follows the box.
        exportTimer.Enabled = chkDailyExport.Checked
    End Sub

    ''' <summary>
    ''' Once a day, at the minute of exportTime, exports that day's data; alarm1 holds the
    ''' earliest time of the next run.
    ''' </summary>
    Private Sub exportTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles exportTimer.Tick
        ' A run happens only if a tick lands within that clock minute.
        If Now >= alarm1 AndAlso Now.ToString("HH:mm") = dtp.Value.ToString("HH:mm") Then
            ' Example: with dtp at 18:30, the first tick at 18:30 on day D exports D and sets
            ' alarm1 to midnight of D+1. That blocks the remaining ticks of the same minute, and
            ' at 18:30 on D+1 the check passes again.
            alarm1 = Today.AddDays(1)
            ' A separate exportFile is made just for this run and disposed once dailyExport
            ' returns. It has no tie to any window opened by btnExportReport.
            Using x As New exportFile
                x.dailyExport(Today.ToString("yyyy-MM-dd"))
            End Using
        End If
    End Sub

    Private Sub btnRof_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRof.Click
        Try
            ' Uses txtTid, which a track click fills but the user can edit. Race text that is not
            ' a number makes CInt throw, and the Catch shows the message.
            displayErrorMessage(wsd.notifyRaceOfficial(cmy, txtTid.Text, CInt(txtRace.Text)))
        Catch ex As Exception
            displayErrorMessage(ex.Message)
        End Try
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        Try
            ' Resets by the shared tid, which only lstTid_Click sets. Edits to txtTid do not
            ' change it.
            displayErrorMessage(wsd.ResetProgram(tid))
        Catch ex As Exception
            displayErrorMessage(ex.Message)
        End Try
    End Sub

    Private Sub btnResetTerminals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetTerminals.Click
        ' A new form is made per click. It reads grp, lid and org when it loads, so it reflects
        ' the selection at that moment.
        rat = New ResetTerminals
        rat.Show()
    End Sub

    Private Sub btnResetGrpPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetGrpPassword.Click
        ' grp is empty at start and after btnOrg or btnHeader, so a group must be picked in lstGrp
        ' first.
        If grp = "" Then
            displayErrorMessage("SELECT A GROUP FIRST")
            Exit Sub
        End If
        Try
            displayErrorMessage(grp & " NEW PASSWORD: " & wsd.newLoginPassword(org, grp, ""))
        Catch ex As Exception
            displayErrorMessage(ex.Message)
        End Try
    End Sub

    Private Sub btnFinalize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinalize.Click
        Try
            ' Checks the serial number against today's date and the current venue's lid and ven.
            ' btnCancelBet makes the same call, differing only in the final argument, which is
            ' False here.
            Dim t As transactioninfo = wsd.GetBetStatus(lid, 0, ven, Today.ToString("yyyy-MM-dd"), txtSerialNumber.Text, False)
            labFinalize.Text = t.sts & "  " & t.amt.ToString("N2")
        Catch ex As Exception
            labFinalize.Text = ex.Message
        End Try
    End Sub

    Private Sub btnPayed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPayed.Click
        Try
            ' Shows whatever string the service returns.
            labTicketPayed.Text = wsd.ticketPayed(txtSerialNumber.Text)
        Catch ex As Exception
            labTicketPayed.Text = ex.Message
        End Try
    End Sub

    Private Sub btnCancelBet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelBet.Click
        Try
            ' Same call as btnFinalize but with the final argument True. Only the returned status
            ' is shown.
            Dim t As transactioninfo = wsd.GetBetStatus(lid, 0, ven, Today.ToString("yyyy-MM-dd"), txtSerialNumber.Text, True)
            labTicketError.Text = t.sts
        Catch ex As Exception
            labTicketError.Text = ex.Message
        End Try
    End Sub

    Private Sub btnTransferFunds_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransferFunds.Click
        ' Uses the same reuse-while-open pattern as the message window.
        If acT.IsDisposed Then acT = New accountTransfers
        acT.Show()
        acT.BringToFront()
    End Sub
End Class
