''' <summary>
''' Message boxes of the program: kind 3 tells the user (OK only), kind 4 asks (Yes/No) and
''' returns True on Yes.
''' </summary>
Public Module qes
    Public Function message(ByVal kind As Integer, ByVal title As String, ByVal text As String) As Boolean
        If kind = 4 Then
            Return MessageBox.Show(text, title, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes
        End If
        MessageBox.Show(text, title, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Return True
    End Function
End Module
