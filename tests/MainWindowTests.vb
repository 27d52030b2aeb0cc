Public Class MainWindowTests

    <Fact>
    Public Sub MainWindowOpensWithItsPanels()
        Dim f = TermOrgs.My.MyProject.Forms.TermOrgsMain
        f.Show()
        Application.DoEvents()
        Assert.True(f.Visible)
        Assert.Same(f, f.grpFunctions.FindForm())
        Assert.True(f.grpTickets.Visible And f.grpTracks.Visible And f.grpSelections.Visible And f.GroupBox1.Visible)
    End Sub
End Class
