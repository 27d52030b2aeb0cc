Partial Public Class TermOrgsMain

    Public Sub displayErrorMessage(ByVal text As String)
        labError.Text = text
    End Sub

    Public Sub showWaiting()
        If Me.Cursor Is Cursors.WaitCursor Then
            Me.Cursor = Cursors.Default
        Else
            Me.Cursor = Cursors.WaitCursor
        End If
    End Sub
End Class
