''' <summary>
''' Shows a message form with a drop shadow. On load it fills the header and filter labels from cmy,
''' org, grp and ven, and adds a NewsTicker under the text box. Preview puts the trimmed text into
''' the ticker, and Send passes lid, org, grp and the reworked text to wsd.SendMessage after a Yes,
''' showing the reply in SL. The header label and moveImage share drag handlers, and blnMoved lets a
''' click on moveImage close the form only when no drag happened.
''' </summary>
Public Class SndMsg

#Region "THIS SECTION IS USED TO DROP SHADOW BEHIND THE FORM"
    Const CS_DROPSHADOW = &H20000
    Dim blnMoving As Boolean = False
    Dim blnMoved As Boolean = False
    Dim MouseDownX As Integer
    Dim MouseDownY As Integer
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' OR-ing keeps the base class styles and adds the shadow bit, which takes effect when
            ' the window handle is created.
            cp.ClassStyle = cp.ClassStyle Or CS_DROPSHADOW
            Return cp
        End Get
    End Property
#End Region

    Private tic As NewsTicker
    Private Sub SndMsg_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Dispose tic
        tic.Dispose()
        ' Closing relies on Load having created tic.
        My.Settings.Save()
    End Sub
    Private Sub SndMsg_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblHeader.Text = cmy + "  MESSAGE CENTER"
        Me.Location = New Point(600, 90)
        tic = New NewsTicker
        Me.Controls.Add(tic)
        tic.Location = New Point(10, 165)
        tic.Size = New Size(Me.Width - 30, 30)
        tic.Font = New Font("Arial", 14, FontStyle.Regular)
        tic.ForeColor = Color.Black
        ' When cmy is empty the three filter labels keep their designer text. Otherwise each empty
        ' filter shows "ALL".
        If cmy = "" Then
            labCmy.Text = "NONE"
        Else
            labCmy.Text = cmy
            ' label CMY is non-empty, and set text
            If org = "" Then
                labOrg.Text = "ALL"
            Else
                labOrg.Text = org
            End If
            If grp = "" Then
                labGrp.Text = "ALL"
            Else
                labGrp.Text = grp
            End If
            If ven = "" Then
                labVen.Text = "ALL"
            Else
                labVen.Text = ven
            End If
        End If
    End Sub
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearText.Click
        txtMessage.Text = Nothing
    End Sub
    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        sendMessage()
    End Sub
    Private Sub btnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreview.Click
        tic.Text = txtMessage.Text.Trim
    End Sub
    Private Sub sendMessage()
        If MessageBox.Show("Do you want to send the text", cmy + "  Ticker Text", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            ' Each line break becomes two spaces and each single quote is doubled, so "it's" is
            ' sent as "it''s".
            SL.Text = wsd.SendMessage(lid, org, grp, txtMessage.Text.Replace(vbCrLf, "  ").Replace("'", "''"))
        End If
    End Sub
    Private Sub txtMessage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMessage.TextChanged
        labCharacterCount.Text = "Message Length:- " + txtMessage.Text.Length.ToString
    End Sub
    Private Sub moveImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles moveImage.Click
        If Not blnMoved Then Me.Close()
    End Sub
    Private Sub LblHeader_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
         Handles lblHeader.MouseUp, moveImage.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then blnMoving = False
    End Sub

    Private Sub LblHeader_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles lblHeader.MouseDown, moveImage.MouseDown
        ' This is reset on every press, so a later click on moveImage closes the form unless this
        ' press turns into a drag.
        blnMoved = False
        If e.Button = Windows.Forms.MouseButtons.Left Then
            blnMoving = True
            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub

    Private Sub LblHeader_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles lblHeader.MouseMove, moveImage.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If blnMoving = True Then
                Dim newLocation As New Point
                ' e.X is relative to a control that moves with the form, so the offset from the
                ' press point is the movement since the last event. Adding it keeps the grab point
                ' under the cursor.
                newLocation.X = Me.Location.X + (e.X - MouseDownX)
                newLocation.Y = Me.Location.Y + (e.Y - MouseDownY)
                Me.Location = newLocation
                ' Any nonzero offset marks a drag, which stops the following Click from closing
                ' the form.
                If e.X <> MouseDownX OrElse e.Y <> MouseDownY Then blnMoved = True
            End If

        End If
    End Sub
End Class
