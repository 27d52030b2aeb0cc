Imports TermOrgs.wsSOLVARA

''' <summary>
''' Moves an amount between two venues of the selected group.
''' </summary>
Public Class accountTransfers

#Region "THIS SECTION IS USED TO DROP SHADOW BEHIND THE FORM"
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

    Private Sub accountTransfers_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The header is set before the odx check, so it shows even when the lists stay empty.
        lblHeader.Text = grp & "  TRANSFER FUNDS"
        ' A negative odx leaves both combo boxes empty.
        If odx < 0 Then Exit Sub
        ' Each group whose grp matches adds its venues, so a second match would add them again.
        ' Both lists get the same items.
        For Each g As grpinfo In cy.org(odx).grp
            If g.grp = grp Then
                ' The boxes show each item's ven property but keep the whole item, which lets the
                ' click handler read its lid.
                cboSource.DisplayMember = "ven"
                cboDestination.DisplayMember = "ven"
                cboSource.Items.AddRange(g.ven)
                cboDestination.Items.AddRange(g.ven)
            End If
        Next
    End Sub

    Private Sub btnTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransfer.Click
        Try
            ' Double.Parse uses the current culture. Text that isn't a number throws, and the
            ' Catch reports it without touching labError.
            Dim d As Double = Double.Parse(txtAmount.Text)
            ' The amount moves from the source lid to the destination lid, tagged "TRANSFER". The
            ' returned exm and bal are shown.
            Dim b As balance = wsd.DebitCredit(cboSource.SelectedItem.lid, cboDestination.SelectedItem.lid, d, "TRANSFER")
            labError.Text = b.exm & "  BALANCE " & b.bal
        Catch ex As Exception
            qes.message(3, "TRANSFER FUNDS", "AMOUNT NOT TRANSFERRED  " & ex.Message)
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
            ' The press point is relative to the label. In MouseMove, a press at Y = 4 and a
            ' pointer now at Y = 12 move the form 8 pixels down.
            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub

    Private Sub LblHeader_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblHeader.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left AndAlso blnMoving Then
            Me.Location = New Point(Me.Location.X + (e.X - MouseDownX), Me.Location.Y + (e.Y - MouseDownY))
        End If
    End Sub
End Class
