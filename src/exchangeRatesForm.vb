''' <summary>
''' Lets a user view and edit an organization's two exchange symbols and six exchange rates. Each
''' change is sent to wsd, and only when the reply reports success is the new value copied into the
''' cy.org(odx) entry. loadRates fills the text boxes from that entry while setLoading holds every
''' edit flag True, which keeps the TextChanged handlers quiet during the fill, and then clears the
''' flags. After that, the first edit to a box sets its flag and turns its LED green, and a
''' successful save clears the flag and turns the LED brown again. Clicking moveImage offers to save
''' each still-flagged field before hiding the form, and lblHeader and moveImage also drag the
''' window.
''' </summary>
Public Class exchangeRatesForm
    ''' <summary>
    ''' Cursor position within lblHeader or moveImage at the left-button press, used as the grab
    ''' offset while dragging.
    ''' </summary>
    Private MouseDownY As Integer = 0
    Private MouseDownX As Integer = 0
    ''' <summary>
    ''' True between a left-button press and release on the header or image; MouseMove moves the
    ''' form only while it is set.
    ''' </summary>
    Private blnMoving As Boolean = False
    Private loading As Boolean = False
    ''' <summary>
    ''' Per-field edit flags: each is set by its text box's first TextChanged, cleared by a
    ''' successful save or setLoading(False), and checked on closing to decide which saves to offer.
    ''' </summary>
    Private excChanged As Boolean = False
    Private extChanged As Boolean = False
    Private locChanged As Boolean = False
    Private basChanged As Boolean = False
    Private orgChanged As Boolean = False
    Private winChanged As Boolean = False
    Private salChanged As Boolean = False
    Private ukpChanged As Boolean = False
    Private iepChanged As Boolean = False
    Private sepChanged As Boolean = False

    ''' <summary>
    ''' Window class style bit for a drop shadow, OR-ed into the base class style in CreateParams.
    ''' </summary>
    Private Const CS_DROPSHADOW As Integer = &H20000

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            ' The base parameters are kept and only the shadow bit is added, so it takes effect
            ' when the window handle is created.
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or CS_DROPSHADOW
            Return cp
        End Get
    End Property


    ''' <summary>
    ''' Refreshes the boxes from cy.org(odx) and puts the form back at (600, 25) on every call,
    ''' since hiding keeps the instance and whatever text it last held.
    ''' </summary>
    Sub loadRates()
        ' Must run before the boxes are filled: with every flag True, the TextChanged handlers
        ' skip, so the values set below neither light LEDs nor count as edits.
        Call setLoading(True)
        Me.Location = New Point(600, 25)
        loading = True
        labGroup.Text = org & " - " & grp


        ' The symbols are copied as they are, and the local rate uses default conversion to text
        ' rather than the fixed four-decimal format used below.
        txtLocalExc.Text = cy.org(odx).exc
        txtLocalExt.Text = cy.org(odx).ext
        txtLocalRate.Text = cy.org(odx).exz
        ' Rates are shown with four decimals here, but in the culture's "N" format after a
        ' save, or with up to five decimals for the pots rates.
        txtBaseRate.Text = cy.org(odx).exr.ToString("0.0000")
        txtOrganizationRate.Text = cy.org(odx).exy.ToString("0.0000")
        txtUKPotsRate.Text = cy.org(odx).exo.ToString("0.0000")
        txtIEPotsRate.Text = cy.org(odx).exv.ToString("0.0000")
        txtSEPotsRate.Text = cy.org(odx).exu.ToString("0.0000")

        ' Clears the flags raised above so that only later edits mark fields as changed.
        Call setLoading(False)
    End Sub

    ''' <summary>
    ''' Sets the eight text-box flags to b and turns their LEDs brown; True blocks change tracking
    ''' during a fill, False resets tracking after a fill or on closing.
    ''' </summary>
    Private Sub setLoading(ByVal b As Boolean)
        excChanged = b
        ledExc.BackColor = Color.Brown
        extChanged = b
        ledExt.BackColor = Color.Brown
        locChanged = b
        ledLoc.BackColor = Color.Brown
        basChanged = b
        ledBas.BackColor = Color.Brown
        orgChanged = b
        ledOrg.BackColor = Color.Brown
        ukpChanged = b
        ledUkp.BackColor = Color.Brown
        iepChanged = b
        ledIep.BackColor = Color.Brown
        sepChanged = b
        ledSep.BackColor = Color.Brown

    End Sub


    ''' <summary>
    ''' Only a reply of exactly "success" updates the cy.org(odx) entry and clears the flag; any
    ''' other reply leaves both as they were and shows a message in labError, and an exception is
    ''' reported through qes.message(3, ...).
    ''' </summary>
    Private Sub SetExcSymbol()
        Dim result As String = String.Empty
        Try
            result = wsd.SetExcSymbol(org, txtLocalExc.Text)
            If result = "success" Then
                cy.org(odx).exc = txtLocalExc.Text
                excChanged = False
                ledExc.BackColor = Color.Brown
            Else
                labError.Text = "EXC EXCHANGE SYMBOL NOT CHANGED"
            End If
        Catch ex As Exception
            qes.message(3, "EXCHANGE RATES", "EXC EXCHANGE SYMBOL, NOT CHANGED  " & ex.Message)
        End Try
    End Sub
    Private Sub SetExtSymbol()
        ' Does nothing when org is empty, leaving the flag and LED as they are.
        If org = "" Then Exit Sub
        Dim result As String = String.Empty
        Try
            result = wsd.SetExtSymbol(org, txtLocalExt.Text)
            If result = "success" Then
                cy.org(odx).ext = txtLocalExt.Text
                extChanged = False
                ledExt.BackColor = Color.Brown
            Else
                labError.Text = "EXT EXCHANGE SYMBOL NOT CHANGED"
            End If
        Catch ex As Exception
            qes.message(3, "EXCHANGE RATES", "EXT EXCHANGE SYMBOL NOT CHANGED  " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Parses the box, sends the number to wsd and, on "success", stores it in exz and redisplays
    ''' it.
    ''' </summary>
    Private Sub SetLocalRate()
        If org = "" Then Exit Sub
        Dim d As Double = 0
        Dim result As String = String.Empty
        Try
            ' Double.Parse reads the text in the current culture and accepts group separators;
            ' empty or non-numeric text throws, so nothing is sent and the Catch reports it.
            d = Double.Parse(txtLocalRate.Text)
            result = wsd.SetLocalRate(org, d)
            If result = "success" Then
                cy.org(odx).exz = d
                ' Reformatting raises TextChanged while locChanged is still True, so the handler
                ' does nothing; the flag is cleared only afterwards. "N" uses the culture's
                ' default decimals, e.g. 1234.5678 shows as 1,234.57 under en-US, so the box can
                ' hold fewer digits than the stored value, and saving again without editing sends
                ' the shorter number.
                txtLocalRate.Text = d.ToString("N")
                locChanged = False
                ledLoc.BackColor = Color.Brown
            Else
                labError.Text = "LOCAL EXCHANGE RATE NOT CHANGED"
            End If
        Catch ex As Exception
            qes.message(3, "EXCHANGE RATES", "LOCAL EXCHANGE RATE NOT CHANGED  " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as SetLocalRate for the base rate, stored in exr.
    ''' </summary>
    Private Sub SetBaseRate()
        If org = "" Then Exit Sub
        Dim d As Double = 0
        Dim result As String = String.Empty
        Try
            d = Double.Parse(txtBaseRate.Text)
            result = wsd.SetBaseRate(org, d)
            If result = "success" Then
                cy.org(odx).exr = d
                txtBaseRate.Text = d.ToString("N")
                basChanged = False
                ledBas.BackColor = Color.Brown
            Else
                labError.Text = "BASE EXCHANGE RATE NOT CHANGED"
            End If
        Catch ex As Exception
            qes.message(3, "EXCHANGE RATES", "BASE EXCHANGE RATE NOT CHANGED   " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as SetLocalRate for the organization rate, stored in exy.
    ''' </summary>
    Private Sub SetOrgRate()
        If org = "" Then Exit Sub
        Dim d As Double = 0
        Dim result As String = String.Empty
        Try
            d = Double.Parse(txtOrganizationRate.Text)
            result = wsd.SetOrgRate(org, d)
            If result = "success" Then
                cy.org(odx).exy = d
                txtOrganizationRate.Text = d.ToString("N")
                orgChanged = False
                ledOrg.BackColor = Color.Brown
            Else
                labError.Text = "ORG EXCHANGE RATE NOT CHANGED"
            End If
        Catch ex As Exception
            qes.message(3, "ORG EXCHANGE RATE|NOT CHANGED", ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Pots rates are rounded to five places before sending, and success here is a reply of
    ''' "complete" rather than "success"; any other reply is appended to the labError text.
    ''' </summary>
    Private Sub SetUKPotsRate()
        If org = "" Then Exit Sub
        Dim d As Double = 0
        Dim result As String = String.Empty
        Try
            d = Double.Parse(txtUKPotsRate.Text)
            ' Math.Round defaults to round-half-to-even; e.g. 0.123456 becomes 0.12346, and that
            ' rounded value is both sent and stored.
            d = Math.Round(d, 5)
            result = wsd.SetUKPotsRate(org, d)
            If result = "complete" Then
                cy.org(odx).exo = d
                ' Shown with up to five decimals, so 1.23457 shows as "1.23457", matching
                ' the value held in the cache.
                txtUKPotsRate.Text = d.ToString("0.#####")
                ukpChanged = False
                ledUkp.BackColor = Color.Brown
            Else
                labError.Text = "UK POTS EXCHANGE RATE NOT CHANGED EX:- " & result
            End If
        Catch ex As Exception
            qes.message(3, "UK POTS EXCHANGE RATE NOT CHANGED", ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as SetUKPotsRate, storing into exv.
    ''' </summary>
    Private Sub SetIEPotsRate()
        If org = "" Then Exit Sub
        Dim d As Double = 0
        Dim result As String = String.Empty
        Try
            d = Double.Parse(txtIEPotsRate.Text)
            d = Math.Round(d, 5)
            result = wsd.SetIEPotsRate(org, d)
            If result = "complete" Then
                cy.org(odx).exv = d
                txtIEPotsRate.Text = d.ToString("0.#####")
                iepChanged = False
                ledIep.BackColor = Color.Brown
            Else
                labError.Text = "IE POTS EXCHANGE RATE NOT CHANGED EX:- " & result
            End If
        Catch ex As Exception
            qes.message(3, "IE POTS EXCHANGE RATE NOT CHANGED", ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as SetUKPotsRate, storing into exu.
    ''' </summary>
    Private Sub SetSEPotsRate()
        If org = "" Then Exit Sub
        Dim d As Double = 0
        Dim result As String = String.Empty
        Try
            d = Double.Parse(txtSEPotsRate.Text)
            d = Math.Round(d, 5)
            result = wsd.SetSEPotsRate(org, d)
            If result = "complete" Then
                cy.org(odx).exu = d
                txtSEPotsRate.Text = d.ToString("0.#####")
                sepChanged = False
                ledSep.BackColor = Color.Brown
            Else
                labError.Text = "SE POTS EXCHANGE RATE NOT CHANGED EX:- " & result
            End If
        Catch ex As Exception
            qes.message(3, "SE POTS EXCHANGE RATE NOT CHANGED", ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Each rate button saves just its own field, whether or not its flag is set.
    ''' </summary>
    Private Sub btnSetBaseRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetBaseRate.Click
        SetBaseRate()
    End Sub

    Private Sub btnSetLocalRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetLocalRate.Click
        SetLocalRate()
    End Sub

    Private Sub btnSetOrganizationRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetOrganizationRate.Click
        SetOrgRate()
    End Sub

    Private Sub btnSetUKPotsRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetUKPotsRate.Click
        SetUKPotsRate()
    End Sub

    Private Sub btnSetIEPotsRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetIEPotsRate.Click
        SetIEPotsRate()
    End Sub

    Private Sub btnSetSEPotsRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetSEPotsRate.Click
        SetSEPotsRate()
    End Sub

    ''' <summary>
    ''' Closing path: each flagged field gets its own prompt in this fixed order, and a save runs
    ''' only for the prompts the user accepts.
    ''' </summary>
    Private Sub moveImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles moveImage.Click
        If excChanged = True Then
            ' A True return from qes.message(4, ...) is taken as the go-ahead to save.
            If qes.message(4, "CHANGES DETECTED", "SAVE CHANGES TO EXC SYMBOL") = True Then SetExcSymbol()
        End If
        If extChanged = True Then
            If qes.message(4, "CHANGES DETECTED", "SAVE CHANGES TO EXT SYMBOL") = True Then SetExtSymbol()
        End If
        If locChanged = True Then
            If qes.message(4, "CHANGES DETECTED", "SAVE CHANGES TO LOCAL EXCHANGE RATE") = True Then SetLocalRate()
        End If
        If basChanged = True Then
            If qes.message(4, "CHANGES DETECTED", "SAVE CHANGES TO BASE EXCHANGE RATE") = True Then SetBaseRate()
        End If
        If orgChanged = True Then
            If qes.message(4, "CHANGES DETECTED", "SAVE CHANGES TO ORGANIZATION EXCHANGE RATE") = True Then SetOrgRate()
        End If

        If ukpChanged = True Then
            If qes.message(4, "CHANGES DETECTED", "SAVE CHANGES TO UK POTS EXCHANGE RATE") = True Then SetUKPotsRate()
        End If
        If iepChanged = True Then
            If qes.message(4, "CHANGES DETECTED", "SAVE CHANGES TO IE POTS EXCHANGE RATE") = True Then SetIEPotsRate()
        End If
        If sepChanged = True Then
            If qes.message(4, "CHANGES DETECTED", "SAVE CHANGES TO SE POTS EXCHANGE RATE") = True Then SetSEPotsRate()
        End If
        ' Clears every flag and LED whether the saves ran, failed or were declined, so declined
        ' text stays in the boxes, unflagged, until the next loadRates overwrites it.
        Call setLoading(False)
        ' Hide keeps the form object for reuse rather than disposing of it.
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Ends a drag on release of the left button; other buttons leave blnMoving unchanged.
    ''' </summary>
    Private Sub LblHeader_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblHeader.MouseUp, moveImage.MouseUp
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        blnMoving = False
    End Sub

    ''' <summary>
    ''' Starts a drag only for the left button, recording where on the control it was pressed.
    ''' </summary>
    Private Sub LblHeader_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblHeader.MouseDown, moveImage.MouseDown
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub

        blnMoving = True
        MouseDownX = e.X
        MouseDownY = e.Y
    End Sub

    ''' <summary>
    ''' Moves the form by how far the cursor has drifted from the grab point. For example, a press
    ''' at (10, 5) and a cursor now at (14, 8) move the form by (4, 3), which puts the grab point
    ''' back under the cursor for the next move.
    ''' </summary>
    Private Sub LblHeader_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblHeader.MouseMove, moveImage.MouseMove
        ' Because the held button is checked here, a release that happens off the control still
        ' stops the form from following the cursor.
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        If blnMoving = True Then
            Dim tmpLoc As New Point
            tmpLoc.X = Me.Location.X + (e.X - MouseDownX)
            tmpLoc.Y = Me.Location.Y + (e.Y - MouseDownY)
            Me.Location = tmpLoc
        End If
    End Sub

    ''' <summary>
    ''' Only the first change after a reset acts: it lights the LED green and sets the flag, and
    ''' later keystrokes find the flag True and skip. Text set in code while the flag is False is
    ''' counted the same way.
    ''' </summary>
    Private Sub txtLocalExc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLocalExc.TextChanged
        If excChanged = False Then
            ledExc.BackColor = Color.Green
            excChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Same first-change tracking for the EXT symbol box.
    ''' </summary>
    Private Sub txtLocalExt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLocalExt.TextChanged
        If extChanged = False Then
            ledExt.BackColor = Color.Green
            extChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Same first-change tracking for the local rate box.
    ''' </summary>
    Private Sub txtLocalRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLocalRate.TextChanged
        If locChanged = False Then
            ledLoc.BackColor = Color.Green
            locChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Same first-change tracking for the base rate box.
    ''' </summary>
    Private Sub txtBaseRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBaseRate.TextChanged
        If basChanged = False Then
            ledBas.BackColor = Color.Green
            basChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Same first-change tracking for the organization rate box.
    ''' </summary>
    Private Sub txtOrganizationRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOrganizationRate.TextChanged
        If orgChanged = False Then
            ledOrg.BackColor = Color.Green
            orgChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Same first-change tracking for the UK pots rate box.
    ''' </summary>
    Private Sub txtUKPotsRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUKPotsRate.TextChanged
        If ukpChanged = False Then
            ledUkp.BackColor = Color.Green
            ukpChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Same first-change tracking for the IE pots rate box.
    ''' </summary>
    Private Sub txtIEPotsRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIEPotsRate.TextChanged
        If iepChanged = False Then
            ledIep.BackColor = Color.Green
            iepChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Same first-change tracking for the SE pots rate box.
    ''' </summary>
    Private Sub txtSEPotsRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSEPotsRate.TextChanged
        If sepChanged = False Then
            ledSep.BackColor = Color.Green
            sepChanged = True
        End If
    End Sub

End Class
