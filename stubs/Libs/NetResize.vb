' Stand-in for the Softgroup NetResize component (not served by any registry):
' scales a container's child controls (bounds and font) with the container's client size.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Softgroup.NetResize

    Public Class NetResize
        Inherits Component
        Implements ISupportInitialize

        Private _parent As Control
        Private _initializing As Boolean
        Private _origSize As Size
        Private ReadOnly _bounds As New Dictionary(Of Control, Rectangle)
        Private ReadOnly _fonts As New Dictionary(Of Control, Font)

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ParentControl As Control
            Get
                Return _parent
            End Get
            Set(value As Control)
                If _parent IsNot Nothing Then RemoveHandler _parent.Resize, AddressOf OnParentResize
                _parent = value
                If _parent IsNot Nothing Then AddHandler _parent.Resize, AddressOf OnParentResize
                If Not _initializing Then Capture()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Capture()
        End Sub

        ' Records every child's bounds and font against the parent's current client size.
        Private Sub Capture()
            _bounds.Clear()
            _fonts.Clear()
            If _parent Is Nothing Then Return
            _origSize = _parent.ClientSize
            Record(_parent)
        End Sub

        Private Sub Record(owner As Control)
            For Each c As Control In owner.Controls
                _bounds(c) = c.Bounds
                _fonts(c) = c.Font
                Record(c)
            Next
        End Sub

        Private Sub OnParentResize(sender As Object, e As EventArgs)
            If _initializing OrElse _origSize.Width = 0 OrElse _origSize.Height = 0 Then Return
            Dim sz As Size = _parent.ClientSize
            If sz.Width = 0 OrElse sz.Height = 0 Then Return
            Dim fx As Single = CSng(sz.Width / _origSize.Width)
            Dim fy As Single = CSng(sz.Height / _origSize.Height)
            For Each kv As KeyValuePair(Of Control, Rectangle) In _bounds
                Dim r As Rectangle = kv.Value
                kv.Key.Bounds = New Rectangle(CInt(r.X * fx), CInt(r.Y * fy), CInt(r.Width * fx), CInt(r.Height * fy))
                Dim f As Font = _fonts(kv.Key)
                kv.Key.Font = New Font(f.FontFamily, Math.Max(1.0F, f.Size * Math.Min(fx, fy)), f.Style, f.Unit)
            Next
        End Sub

    End Class

End Namespace
