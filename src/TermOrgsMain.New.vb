Option Strict Off
Option Explicit On

Imports TermOrgs.wsSOLVARA

Partial Public Class TermOrgsMain
    Inherits System.Windows.Forms.Form
    Dim idleSec As Integer = 0
    ''' <summary>
    ''' These helpers are created with each new form, after MyBase.New and before
    ''' InitializeComponent, so they already exist when the designer code runs.
    ''' </summary>
    Dim acT As New accountTransfers
    Dim tk As New Tracks
    Dim msg As New SndMsg
    Dim pnt As New PrintReport
    ''' <summary>
    ''' An upper bound of 13 gives fourteen slots, indexes 0 through 13, and each stays Nothing
    ''' until code assigns a text box.
    ''' </summary>
    Public b(13) As TextBox

    Public InedaBypass As Boolean = False

    ' Evita ser reingresado	
    Dim proc As Boolean = False

#Region " Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Contained components are released only on an explicit Dispose, not from the finalizer.
        ' The base call below always runs, so the form frees its own resources either way.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
#End Region

End Class
