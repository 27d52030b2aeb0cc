''' <summary>
''' Drives the program as a user would: the main window as the program starts it, and the answer
''' to the next modal dialog (cal, a message box) given by clicking one of its buttons.
''' </summary>
Public Module UI

    Public Function Main() As TermOrgsMain
        Dim f = TermOrgs.My.MyProject.Forms.TermOrgsMain
        If Not f.Visible Then f.Show()
        Application.DoEvents()
        Return f
    End Function

    '''<summary>The title of the last dialog answered.</summary>
    Public LastDialog As String
    Private pending As Timer

    ''' <summary>Clicks the buttons with these texts, in turn, on the next dialogs that open within 5 seconds.</summary>
    Public Sub Answer(ByVal ParamArray buttons() As String)
        pending?.Stop()
        Dim t As New Timer With {.Interval = 100}, ticks As Integer = 0, n As Integer = 0
        pending = t
        AddHandler t.Tick, Sub()
                               ticks += 1
                               If ticks > 50 Then t.Stop()
                               For Each f As Form In Application.OpenForms
                                   Dim b = FindButton(f, buttons(n))
                                   If b IsNot Nothing AndAlso f.Visible Then
                                       n += 1
                                       If n = buttons.Length Then t.Stop()
                                       LastDialog = f.Text
                                       b.PerformClick()
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Picks a date range in cal and answers its OK, then the dialogs that follow with more.</summary>
    Public Sub PickRange(ByVal s As String, ByVal e As String, ByVal ParamArray more() As String)
        TermOrgs.My.MyProject.Forms.cal.dtpStart.Value = Date.Parse(s)
        TermOrgs.My.MyProject.Forms.cal.dtpEnd.Value = Date.Parse(e)
        Answer({"OK"}.Concat(more).ToArray())
    End Sub

    Private Function FindButton(ByVal c As Control, ByVal text As String) As Button
        For Each x As Control In c.Controls
            If TypeOf x Is Button AndAlso x.Text.Replace("&", "") = text Then Return x
            Dim b = FindButton(x, text)
            If b IsNot Nothing Then Return b
        Next
        Return Nothing
    End Function

    ''' <summary>Clicks a control as the user would: selects the list entry ending in text and raises Click.</summary>
    Public Sub ClickItem(ByVal lst As Control, ByVal text As String)
        If TypeOf lst Is ListBox Then
            Dim l As ListBox = lst
            For i As Integer = 0 To l.Items.Count - 1
                If l.Items(i).ToString.EndsWith(text) Then l.SelectedIndex = i
            Next
        ElseIf TypeOf lst Is ListView Then
            For Each it As ListViewItem In CType(lst, ListView).Items
                it.Selected = (it.Text = text)
            Next
        End If
        lst.GetType().GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(lst, New Object() {EventArgs.Empty})
    End Sub
End Module
