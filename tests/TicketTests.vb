''' <summary>
''' Tests drive the main form as a user would and check the text its labels show. Each ticket check
''' takes the form from UI.Main, clicks btnOrg, types a serial and clicks a named button, then reads
''' one label. UI.Main returns one shared form, so a payment made in one call is still seen by the
''' next.
''' </summary>
Public Class TicketTests

    Private Function Ticket(ByVal ser As String, ByVal button As String) As TermOrgsMain
        Dim f = UI.Main()
        f.btnOrg.PerformClick()
        f.txtSerialNumber.Text = ser
        ' Finds the button through the private instance field named by the button name with a
        ' leading underscore.
        CType(f.GetType().GetField("_" & button, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), Button).PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub TicketOnAnOfficialRaceIsSettledPaidOnceAndNotCancelled()
        Assert.Equal("CANNOT CANCEL: RACE 2 IS OFFICIAL", Ticket("T0019", "btnCancelBet").labTicketError.Text)
        Assert.Equal("WON  10.00", Ticket("T0019", "btnFinalize").labFinalize.Text)
        Assert.Equal("18.00", Ticket("T0019", "btnPayed").labTicketPayed.Text)
        ' Same serial paid again, so it reports the earlier payment.
        Assert.Equal("TICKET T0019 ALREADY PAID", Ticket("T0019", "btnPayed").labTicketPayed.Text)
    End Sub

    <Fact>
    Public Sub OpenTicketIsCancelledButNotPaid()
        Assert.Equal("TICKET T0026 NOT SETTLED", Ticket("T0026", "btnPayed").labTicketPayed.Text)
        Assert.Equal("CANCELLED", Ticket("T0023", "btnCancelBet").labTicketError.Text)
    End Sub

    <Fact>
    Public Sub UnknownSerialIsSaidUnknown()
        Assert.Equal("UNKNOWN  0.00", Ticket("X9999", "btnFinalize").labFinalize.Text)
    End Sub

    <Fact>
    Public Sub TransferMovesFundsBetweenVenues()
        Dim f = UI.Main()
        UI.ClickItem(f.lstGrp, "ACCRA")
        f.btnTransferFunds.PerformClick()
        Application.DoEvents()
        Dim t = Application.OpenForms.OfType(Of accountTransfers)().Single()
        t.cboSource.SelectedIndex = 0
        t.cboDestination.SelectedIndex = 1
        t.txtAmount.Text = "100"
        t.btnTransfer.PerformClick()
        Assert.Equal("TRANSFER 100.00 FROM OSU TO TEMA  BALANCE 1100.00", t.labError.Text)
        Assert.Equal(500.0, wsd.GetCommunity(cmy).org(1).grp(0).ven(1).bal)
        t.txtAmount.Text = "ten"
        ' Armed before the click because the modal dialog blocks PerformClick until a button on it
        ' is clicked.
        UI.Answer("OK")
        t.btnTransfer.PerformClick()
        Assert.Equal("TRANSFER FUNDS", UI.LastDialog)
        ' The rejected amount leaves the previous result label unchanged.
        Assert.Equal("TRANSFER 100.00 FROM OSU TO TEMA  BALANCE 1100.00", t.labError.Text)
        t.txtAmount.Text = "5000"
        t.btnTransfer.PerformClick()
        Assert.Equal("INSUFFICIENT FUNDS AT OSU  BALANCE 1100.00", t.labError.Text)
        t.Close()
    End Sub
End Class
