''' <summary>
''' The date-range dialog: OK gives the range as sDate and eDate (yyyy-MM-dd) and keeps it in
''' sDt and eDt.
''' </summary>
Public Class cal

    Public ReadOnly Property sDate() As String
        Get
            Return dtpStart.Value.ToString("yyyy-MM-dd")
        End Get
    End Property

    Public ReadOnly Property eDate() As String
        Get
            Return dtpEnd.Value.ToString("yyyy-MM-dd")
        End Get
    End Property

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        sDt = sDate
        eDt = eDate
    End Sub
End Class
