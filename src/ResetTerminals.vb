''' <summary>
''' Lists the selected group's terminals, checked where their flag is set; SET sends each change.
''' </summary>
Public Class ResetTerminals

#Region "THIS SECTION IS USED TO DROP SHADOW BEHIND THE FORM"
    ''' <summary>
    ''' This class style asks Windows for a drop shadow. It is OR-ed into CreateParams because a
    ''' class style only takes effect when the window is created.
    ''' </summary>
    Const CS_DROPSHADOW = &H20000
    Dim blnMoving As Boolean = False
    Dim MouseDownX As Integer
    Dim MouseDownY As Integer
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or CS_DROPSHADOW
            Return cp
        End Get
    End Property
#End Region

    Private Sub ResetTerminals_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblHeader.Text = grp & "  TERMINALS FLAG"
        Try
            ' The list is kept in the shared tm so that btnSet can compare against the flags as
            ' they were loaded. List entry i always corresponds to tm.trm(i).
            tm = wsd.GetTerminals(lid, org, grp)
            For i As Integer = 0 To tm.cnt - 1
                ' An item starts checked for any nonzero flag.
                lstTerminals.Items.Add(tm.trm(i).ven & "  " & tm.trm(i).lid, tm.trm(i).flg <> 0)
            Next
        Catch ex As Exception
            labError.Text = ex.Message
        End Try
    End Sub

    Private Sub btnSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSet.Click
        Try
            For i As Integer = 0 To tm.cnt - 1
                ' Only terminals whose checkbox differs from the stored flag are sent. The stored
                ' flag is then updated, so pressing SET again sends nothing new. labError keeps
                ' only the reply to the last call.
                Dim flg As Integer = If(lstTerminals.GetItemChecked(i), 1, 0)
                If flg <> tm.trm(i).flg Then
                    labError.Text = wsd.SetTerminalFlag(tm.trm(i).lid, flg)
                    tm.trm(i).flg = flg
                End If
            Next
        Catch ex As Exception
            labError.Text = ex.Message
        End Try
    End Sub

    Private Sub moveImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles moveImage.Click
        Me.Close()
    End Sub

    Private Sub LblHeader_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblHeader.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then blnMoving = False
    End Sub

    Private Sub LblHeader_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblHeader.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            blnMoving = True
            ' Stores where inside the header the drag began.
            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub

    Private Sub LblHeader_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblHeader.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left AndAlso blnMoving Then
            ' Moves the form by how far the pointer has moved from that grab point, so the same
            ' spot of the header stays under the cursor.
            Me.Location = New Point(Me.Location.X + (e.X - MouseDownX), Me.Location.Y + (e.Y - MouseDownY))
        End If
    End Sub
End Class
