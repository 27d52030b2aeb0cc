''' <summary>
''' Checks the main window from its start state through user selections. At start it must show the
''' community label and the filled group and track lists. Picking a group, venue or track must set
''' the shared globals org, grp, odx, lid, ven and tid together with the matching labels, and the
''' clear and header buttons must undo that. A race result must fill the results panel, or the error
''' label must report that none exists. Each test takes the window from UI.Main() and asserts the
''' globals directly as well as the controls.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub MainWindowOpensWithItsPanels()
        Dim f = UI.Main()
        Assert.True(f.Visible)
        Assert.Same(f, f.grpFunctions.FindForm())
        Assert.True(f.grpTickets.Visible And f.grpTracks.Visible And f.grpSelections.Visible And f.GroupBox1.Visible)
    End Sub

    <Fact>
    Public Sub StartFillsGroupsAndTracks()
        Dim f = UI.Main()
        Assert.Equal("HUB1", f.labCommunity.Text)
        Assert.Equal(4, f.lstGrp.Items.Count)
        ' Each group item reads as the organization, a slash, then the group.
        Assert.Equal("NORTHSTAR / LAGOS", f.lstGrp.Items(0).ToString)
        Assert.Equal({"AQU", "KEM", "ROM"}, f.lstTid.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
    End Sub

    <Fact>
    Public Sub GroupThenVenueSelection()
        Dim f = UI.Main()
        UI.ClickItem(f.lstGrp, "ACCRA")
        Assert.Equal({"SOUTHWIND", "ACCRA", "SOUTHWIND", "ACCRA"}, {TermOrgs.Globals.org, grp, f.labOrganization.Text, f.labGroup.Text})
        ' Picking ACCRA sets odx to 1 but leaves lid at 0 until a venue is chosen. Choosing TEMA
        ' then gives 2002.
        Assert.Equal(1, odx)
        Assert.Equal(0L, lid)
        Assert.Equal({"OSU", "KOFI"}, {f.lstVen.Items(0).Text, f.lstVen.Items(0).SubItems(1).Text})
        UI.ClickItem(f.lstVen, "TEMA")
        Assert.Equal({"TEMA", "TEMA"}, {ven, f.labVenue.Text})
        Assert.Equal(2002L, lid)
    End Sub

    <Fact>
    Public Sub TrackSelectionShowsItsRaces()
        Dim f = UI.Main()
        UI.ClickItem(f.lstTid, "ROM")
        ' Picking a track fills both track boxes and the race count, and the count also sets
        ' numRace's maximum.
        Assert.Equal({"ROM", "ROM", "ROM", "3"}, {tid, f.txtTid.Text, f.txtResultTid.Text, f.labNrs.Text})
        Assert.Equal(3D, f.numRace.Maximum)
    End Sub

    <Fact>
    Public Sub ClearAndResetHeader()
        Dim f = UI.Main()
        UI.ClickItem(f.lstGrp, "LAGOS")
        UI.ClickItem(f.lstVen, "MARINA")
        f.btnOrg.PerformClick()
        ' btnOrg must empty org, grp, ven, lid and the venue list.
        Assert.Equal({"", "", "", ""}, {TermOrgs.Globals.org, grp, ven, f.labGroup.Text})
        Assert.Equal(0L, lid)
        Assert.Empty(f.lstVen.Items)
        UI.ClickItem(f.lstGrp, "LAGOS")
        ' The list is emptied by hand so that btnHeader is seen refilling all 4 groups. The same
        ' click must clear grp and the organization label.
        f.lstGrp.Items.Clear()
        f.btnHeader.PerformClick()
        Assert.Equal(4, f.lstGrp.Items.Count)
        Assert.Equal({"", ""}, {grp, f.labOrganization.Text})
    End Sub

    <Fact>
    Public Sub RaceResultShowsInTheResultsPanel()
        Dim f = UI.Main()
        f.txtResultTid.Text = "KEM"
        f.numRace.Value = 1
        f.btnResult.PerformClick()
        Assert.True(f.grpResults.Visible)
        ' The panel's top-left corner must lie inside the window's client area.
        Assert.True(f.ClientRectangle.Contains(f.grpResults.Location))
        Assert.Equal({"4", "SILVER ARROW", "3.40"}, {f.lstWPS.Items(0).SubItems(1).Text, f.lstWPS.Items(0).SubItems(2).Text, f.lstWPS.Items(0).SubItems(3).Text})
        Assert.Equal(5, f.lstWPS.Items.Count)
        Assert.Equal({"EXA", "4-2", "12.80"}, {f.lstExotics.Items(0).SubItems(2).Text, f.lstExotics.Items(0).SubItems(3).Text, f.lstExotics.Items(0).SubItems(4).Text})
        Assert.Equal("KEMPTON Race 1", f.labResult.Text)
        ' A click on moveImage must hide the results panel again.
        UI.ClickItem(f.moveImage, "")
        Assert.False(f.grpResults.Visible)
    End Sub

    <Fact>
    Public Sub RaceWithoutResultSaysSo()
        Dim f = UI.Main()
        f.txtResultTid.Text = "AQU"
        f.numRace.Value = 2
        f.btnResult.PerformClick()
        Assert.Equal("NO RESULT FOR AQU RACE 2", f.labError.Text)
    End Sub
End Class
