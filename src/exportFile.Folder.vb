' Lets the user choose an export folder and builds full export file paths for the chosen format.
' On load, if the saved export path is still "c:\", the user may pick a folder; that choice is
' saved to settings and shown in txtPath. qualifyFolder joins txtPath, a file-name text box and
' the selected format's extension, creates the folder if it is missing, and deletes any file
' already at that path. It returns String.Empty when an I/O error occurs and the prompt answers
' True. dailyExport runs each export whose file-name box is filled.
Imports System.IO
Partial Public Class exportFile
    Inherits System.Windows.Forms.Form

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' Adds the drop-shadow class style to the window's base creation parameters.
            cp.ClassStyle = cp.ClassStyle Or CS_DROPSHADOW
            Return cp
        End Get
    End Property

    Private Sub exportFile_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim path As String = My.Settings.exportPath

        ' Only the exact string "c:\" triggers the folder prompt; any other saved path is used as
        ' it stands, even if it does not exist yet.
        If path = "c:\" Then
            If qes.message(4, "FILE PATH", "SELECT FOLDER or CREATE NEW") = True Then
                Dim f As New FolderBrowserDialog
                If f.ShowDialog = DialogResult.OK Then
                    path = f.SelectedPath
                    My.Settings.exportPath = path
                    My.Settings.Save()
                End If

            End If
        End If
        txtPath.Text = path
    End Sub

    Private Function qualifyFolder(ByVal a As TextBox) As String
        Me.Cursor = Cursors.WaitCursor
        Dim path As String = txtPath.Text
        Dim qFilename As String = String.Empty

        labError.Text = Nothing
        If Not Directory.Exists(path) Then
            Try
                Directory.CreateDirectory(path)
            Catch err As IOException
                If qes.message(4, "FILE I/O ERROR", err.Message) = True Then
                    Return String.Empty
                End If
            End Try
        End If

        ' Example: "D:\exports" with name "bets" and rdoTxt checked gives "D:\exports\bets.txt"; a
        ' name like "bets.TXT" gets no second extension because the check is lowercase.
        If Not path.EndsWith("\") Then
            path += "\"
        End If
        path += a.Text
        If rdoTxt.Checked = True Then
            If Not path.ToLower.EndsWith(".txt") Then
                path += ".txt"
            End If
        ElseIf rdoXml.Checked = True Then
            If Not path.ToLower.EndsWith(".xml") Then
                path += ".xml"
            End If
        ElseIf rdoXls.Checked = True Then
            If Not path.ToLower.EndsWith(".xlsx") Then
                path += ".xlsx"
            End If
        End If
        ' Removing an existing file means the returned path names a file that no longer exists.
        If File.Exists(path) Then
            Try
                File.Delete(path)
            Catch err As IOException
                If qes.message(4, "FILE", "FILE I/O ERROR") Then
                    labError.Text = err.Message
                    Return String.Empty
                End If
            End Try
        End If
        Me.Cursor = Cursors.Default

        Return path
    End Function


    ''' <summary>
    ''' The daily export: runs, for the day d, each export whose file name is set.
    ''' </summary>
    Friend Sub dailyExport(ByVal d As String)
        ' The day d is passed as both range bounds, so each report covers one day; the venue list
        ' takes no date.
        If txtTransactions.Text <> "" Then exportTransactions(d, d)
        If txtVenueList.Text <> "" Then exportVenueList()
        If txtCashReport.Text <> "" Then exportCashReport(d, d)
        If txtDayReport.Text <> "" Then exportDayReport(d, d)
        If txtPoolsReport.Text <> "" Then exportPoolsReport(d, d)
        If txtBetsPaidReport.Text <> "" Then exportBetsPaidReport(d, d)
        If txtBetsReport.Text <> "" Then exportBetsReport(d, d)
    End Sub

End Class
