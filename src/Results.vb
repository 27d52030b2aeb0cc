' Pop-up form that shows one race result: five finishing rows with win, place and show columns,
' plus up to eighteen extra payout lines. The constructor maps the designer labels into 1-based
' arrays so the display code can fill them in loops. DisplayAresult clears every label and then
' fills it from a RaceResult. Dragging the header label with the left button moves the form, and
' clicking moveImage hides it.
Option Strict On
Option Explicit On 

Imports TermOrgs.wsSOLVARA

Public Class Results
   ''' <summary>
   ''' Each array is filled from index 1, so element 0 stays Nothing and every loop runs from 1.
   ''' </summary>
   Dim rx(5) As Label, nx(5) As Label, wx(5) As Label, px(5) As Label, sx(5) As Label, ex(18) As Label
   Dim blnMoving As Boolean = False
   Private MouseDownX As Integer
   Private MouseDownY As Integer

   Public Sub New()

      MyBase.New()

      'This call is required by the Windows Form Designer.
      InitializeComponent()

      rx(1) = p1
      rx(2) = p2
      rx(3) = p3
      rx(4) = p4
      rx(5) = p5

      nx(1) = r1
      nx(2) = r2
      nx(3) = r3
      nx(4) = r4
      nx(5) = r5

      wx(1) = wn1
      wx(2) = wn2
      wx(3) = wn3
      wx(4) = wn4
      wx(5) = wn5

      px(1) = pl1
      px(2) = pl2
      px(3) = pl3
      px(4) = pl4
      px(5) = pl5

      sx(1) = sh1
      sx(2) = sh2
      sx(3) = sh3
      sx(4) = sh4
      sx(5) = sh5

      ex(1) = ex1
      ex(2) = ex2
      ex(3) = ex3
      ex(4) = ex4
      ex(5) = ex5
      ex(6) = ex6
      ex(7) = ex7
      ex(8) = ex8
      ex(9) = ex9
      ex(10) = ex10
      ex(11) = ex11
      ex(12) = ex12
      ex(13) = ex13
      ex(14) = ex14
      ex(15) = ex15
      ex(16) = ex16
      ex(17) = ex17
      ex(18) = ex18

   End Sub

   Private Sub Result_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
      Me.Location = New Point(660, 280)
   End Sub

   Private Sub moveImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles moveImage.Click
      ' Hiding keeps this instance alive so it can be shown again.
      Me.Hide()
   End Sub

   Public Sub DisplayAresult(ByVal rs As RaceResult)
      Dim i As Integer, nxd As Integer = 0
      ' Clearing first stops lines from a longer earlier result staying in unused extra labels.
      ClearResult()
      ' Track and race number come from the first entry only.
      labResult.Text = rs.res(1).trk & " Race " & rs.res(1).rac.ToString
      For i = 1 To 5
         rx(i).Text = rs.res(i).txt
         nx(i).Text = rs.res(i).nam
         wx(i).Text = rs.res(i).win
         px(i).Text = rs.res(i).plc
         sx(i).Text = rs.res(i).shw
      Next i

      ' Entry i goes to ex(i - 5), so rs.nre = 8 fills ex1 to ex3. Nothing is filled when nre is
      ' below 6, and nre can be at most 23.
      For i = 6 To rs.nre
         ex(i - 5).Text = rs.res(i).dol & "-" & rs.res(i).tps & " (" & rs.res(i).txt & ") " & rs.res(i).pay
      Next i

   End Sub

   Private Sub ClearResult()
      labResult.Text = ""
      For i As Integer = 1 To 5
         rx(i).Text = ""
         nx(i).Text = ""
         wx(i).Text = ""
         px(i).Text = ""
         sx(i).Text = ""
      Next i
      For i As Integer = 1 To 18
         ex(i).Text = ""
      Next
   End Sub

   Private Sub LblHeader_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblHeader.MouseUp
      If e.Button = MouseButtons.Left Then blnMoving = False
   End Sub

   Private Sub LblHeader_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblHeader.MouseDown
      If e.Button = MouseButtons.Left Then
         blnMoving = True
         ' Press point inside the header, kept so the cursor stays at the same spot while
         ' dragging.
         MouseDownX = e.X
         MouseDownY = e.Y
      End If
   End Sub

   Private Sub LblHeader_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblHeader.MouseMove
      Dim p As Point
      If e.Button = MouseButtons.Left Then
         If blnMoving Then
            p = New Point
            ' Adds how far the cursor has moved from the press point, measured in header
            ' coordinates, to the form's current location.
            p.X = Me.Location.X + (e.X - MouseDownX)
            p.Y = Me.Location.Y + (e.Y - MouseDownY)
            Me.Location = p
         End If
      End If
   End Sub

End Class
