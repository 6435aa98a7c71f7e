' Stand-in for ComponentOne Sizer for WinForms (C1.Win.C1Sizer): C1Sizer is a Panel and C1SizerLight a component;
' both keep the controls' places and sizes in proportion when the container is resized. Only the members the project uses.
Imports System.ComponentModel

Namespace C1.Win.C1Sizer

    Public Enum AutoSizeEnum
        None
        Grid
        Proportional
    End Enum

    ''' <summary>Scales the controls inside a container in proportion to the container's size at the first layout (a sizer's: as designed).</summary>
    Friend Class ProportionalLayout
        Private ReadOnly _container As Control
        Private ReadOnly _withFonts As Boolean
        Private _baseSize As Size
        Private ReadOnly _bounds As New Dictionary(Of Control, Rectangle)
        Private ReadOnly _fonts As New Dictionary(Of Control, Single)
        Private _busy As Boolean

        Public Sub New(container As Control, withFonts As Boolean)
            _container = container
            _withFonts = withFonts
            AddHandler container.Resize, AddressOf OnResize
            AddHandler container.HandleCreated, Sub() Capture()
            If container.IsHandleCreated Then Capture()
        End Sub

        Friend Sub Capture()
            If _baseSize.Width > 0 Then Return
            _baseSize = _container.ClientSize
            Record(_container)
        End Sub

        Private Sub Record(parent As Control)
            For Each c As Control In parent.Controls
                If c.Dock = DockStyle.None AndAlso (c.Anchor = (AnchorStyles.Top Or AnchorStyles.Left)) Then _bounds(c) = c.Bounds
                If _withFonts Then _fonts(c) = c.Font.Size
                If _withFonts OrElse c.Dock = DockStyle.Fill Then Record(c)
            Next
        End Sub

        Private Sub OnResize(sender As Object, e As EventArgs)
            If _baseSize.Width <= 0 OrElse _baseSize.Height <= 0 OrElse _busy Then Return
            Dim fx = _container.ClientSize.Width / _baseSize.Width
            Dim fy = _container.ClientSize.Height / _baseSize.Height
            If fx <= 0 OrElse fy <= 0 Then Return
            _busy = True
            _container.SuspendLayout()
            For Each kv In _bounds
                If kv.Key.IsDisposed Then Continue For
                Dim b = kv.Value
                kv.Key.Bounds = New Rectangle(CInt(b.X * fx), CInt(b.Y * fy), CInt(b.Width * fx), CInt(b.Height * fy))
            Next
            If _withFonts Then
                Dim f = CSng(Math.Min(fx, fy))
                For Each kv In _fonts
                    If Not kv.Key.IsDisposed AndAlso kv.Value * f >= 1 Then kv.Key.Font = New Font(kv.Key.Font.FontFamily, kv.Value * f, kv.Key.Font.Style)
                Next
            End If
            _container.ResumeLayout()
            _busy = False
        End Sub
    End Class

    ''' <summary>A panel laid out as a grid (GridDefinition); its controls keep their proportions when it is resized.</summary>
    Public Class C1Sizer
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly _layout As ProportionalLayout

        Public Sub New()
            _layout = New ProportionalLayout(Me, False)
        End Sub

        ''' <summary>Row and column sizes in percent ("rows;..." tab "columns;..."); Nothing keeps the controls as placed.</summary>
        Public Property GridDefinition As String

        Public Shadows Property AutoSizeMode As AutoSizeEnum = AutoSizeEnum.Grid

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>The designed size and places are the ones kept in proportion, before a dock or layout changes the size.</summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _layout.Capture()
        End Sub
    End Class

    ''' <summary>Resizes the controls and fonts of a form or control in proportion when it is resized.</summary>
    Public Class C1SizerLight
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly _layouts As New Dictionary(Of Control, ProportionalLayout)

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub SetAutoResize(control As Control, value As Boolean)
            If value AndAlso Not _layouts.ContainsKey(control) Then _layouts(control) = New ProportionalLayout(control, True)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
