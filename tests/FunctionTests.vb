Imports System.IO

Public Class FunctionTests

    Private Function Opened(Of T As Form)() As T
        ' DoEvents lets the form just opened handle its pending messages before the lookup, and
        ' Last takes the newest open form of that type.
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    <Fact>
    Public Sub SendMessageReachesTheGroupsTerminals()
        Dim f = UI.Main()
        UI.ClickItem(f.lstGrp, "LAGOS")
        f.btnSendMessage.PerformClick()
        Dim m = Opened(Of SndMsg)()
        m.txtMessage.Text = "RACE 3 DELAYED"
        ' 14 is the length of "RACE 3 DELAYED". Typing the text must also store it in the
        ' messageText setting.
        Assert.Equal("Message Length:- 14", m.labCharacterCount.Text)
        Assert.Equal("RACE 3 DELAYED", TermOrgs.My.MySettings.Default.messageText)
        m.btnPreview.PerformClick()
        Assert.Equal("RACE 3 DELAYED", m.Controls.OfType(Of NewsTicker)().Single().Text)
        ' Answer("Yes") is called before the send click, and the send must reach 2 terminals of
        ' LAGOS.
        UI.Answer("Yes")
        m.btnSend.PerformClick()
        Assert.Equal("MESSAGE SENT TO 2 TERMINALS", m.SL.Text)
        ' The status label must be one of the status strip's items.
        Assert.Contains(m.SL, m.StatusStrip1.Items.Cast(Of ToolStripItem)())
        m.btnClearText.PerformClick()
        Assert.Equal("", m.txtMessage.Text)
        m.Close()
    End Sub

    <Fact>
    Public Sub ExportReportOpensTheExportWindow()
        Dim f = UI.Main()
        ' With the path "c:\" the "FILE PATH" dialog is expected. Answering No must still leave
        ' the export window open.
        TermOrgs.My.MySettings.Default.exportPath = "c:\"
        UI.Answer("No")
        f.btnExportReport.PerformClick()
        Dim x = Opened(Of exportFile)()
        Assert.True(x.Visible)
        Assert.Equal("FILE PATH", UI.LastDialog)
        x.Close()
    End Sub

    <Fact>
    Public Sub DailyExportRunsOnceAtItsMinute()
        Dim f = UI.Main()
        ' btnOrg clears any selection a previous test left.
        f.btnOrg.PerformClick()
        ' The ticks make the folder name unique for each run.
        Dim dir = Path.Combine(Path.GetTempPath(), "daily" & Now.Ticks)
        TermOrgs.My.MySettings.Default.exportPath = dir
        ' Checked is set to False before the click, and the timer must be running after it. The
        ' same pair with True at the end must stop the timer.
        f.chkDailyExport.Checked = False
        UI.ClickItem(f.chkDailyExport, "")
        Assert.True(f.exportTimer.Enabled)
        ' Setting dtp to now makes the current minute the export minute, so the first tick must
        ' export.
        f.dtp.Value = Now
        ' OnTick is a protected method of the timer. Calling it through reflection raises Tick at
        ' once instead of waiting for the interval.
        Dim tick = Sub() f.exportTimer.GetType().GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.exportTimer, {EventArgs.Empty})
        tick()
        Assert.Contains("MARINA", File.ReadAllText(Directory.GetFiles(dir).Single()))
        ' With the file deleted, a second tick in the same minute must write nothing, which is the
        ' once-only rule.
        File.Delete(Directory.GetFiles(dir).Single())
        tick()
        Assert.Empty(Directory.GetFiles(dir))
        f.chkDailyExport.Checked = True
        UI.ClickItem(f.chkDailyExport, "")
        Assert.False(f.exportTimer.Enabled)
        ' The path goes back to "c:\", the value ExportTests checks for, because this test does
        ' not reload the settings.
        TermOrgs.My.MySettings.Default.exportPath = "c:\"
    End Sub

    <Fact>
    Public Sub NotifyRaceOfficialSettlesTheRacesTickets()
        Dim f = UI.Main()
        f.txtTid.Text = "ROM"
        f.txtRace.Text = "2"
        f.btnRof.PerformClick()
        ' Race 2 at ROM must settle exactly one ticket.
        Assert.Equal("RACE 2 AT ROM OFFICIAL: 1 TICKETS SETTLED", f.labError.Text)
    End Sub

    <Fact>
    Public Sub ResetTrackReopensItsRaces()
        Dim f = UI.Main()
        UI.ClickItem(f.lstTid, "AQU")
        f.btnReset.PerformClick()
        Assert.Equal("PROGRAM AQU RESET: 2 RACES REOPENED, RESULTS CLEARED", f.labError.Text)
    End Sub

    <Fact>
    Public Sub TerminalsFlagIsSetAndShownWhenOpenedAgain()
        Dim f = UI.Main()
        UI.ClickItem(f.lstGrp, "ABUJA")
        f.btnResetTerminals.PerformClick()
        Dim r = Opened(Of ResetTerminals)()
        ' The first terminal of ABUJA is WUSE 1003 and starts checked. Unchecking it and clicking
        ' Set must store flag 0, which the reopened window then shows.
        Assert.Equal("WUSE  1003", r.lstTerminals.Items(0))
        Assert.True(r.lstTerminals.GetItemChecked(0))
        r.lstTerminals.SetItemChecked(0, False)
        r.btnSet.PerformClick()
        Assert.Equal("TERMINAL 1003 FLAG SET TO 0", r.labError.Text)
        r.Close()
        f.btnResetTerminals.PerformClick()
        r = Opened(Of ResetTerminals)()
        Assert.False(r.lstTerminals.GetItemChecked(0))
        r.Close()
    End Sub

    <Fact>
    Public Sub GroupPasswordIsRenewedForTheSelectedGroup()
        Dim f = UI.Main()
        UI.ClickItem(f.lstGrp, "KUMASI")
        f.btnResetGrpPassword.PerformClick()
        Assert.StartsWith("KUMASI NEW PASSWORD: ", f.labError.Text)
        ' 21 is the length of "KUMASI NEW PASSWORD: ", so the rest of the label is the new
        ' password. It must match the stored group record.
        Dim pwd = f.labError.Text.Substring(21)
        Assert.Equal(pwd, wsd.GetCommunity(cmy).org(1).grp(1).pwd)
        ' btnOrg clears the group selection, so a second renewal must be refused.
        f.btnOrg.PerformClick()
        f.btnResetGrpPassword.PerformClick()
        Assert.Equal("SELECT A GROUP FIRST", f.labError.Text)
    End Sub
End Class
