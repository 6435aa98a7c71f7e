' Stand-in for DevComponents DotNetBar's DevComponents.DotNetBar.Keyboard namespace (KeyboardControl, TouchKeyboard,
' LinearKeyboardLayout, renderer and colour table): only the members the project calls or its designer files set.
' The on-screen keyboard types into the focused control of its form (or, floating, into the control it serves).
Imports System.ComponentModel

Namespace DevComponents.DotNetBar.Keyboard

    Public Enum KeyStyle
        Normal
    End Enum
    Public Enum TouchKeyboardStyle
        Inline
        Floating
    End Enum

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class VirtualKeyboardColorTable
        Public Property BackgroundColor As Color = Color.Black
        Public Property KeysColor As Color = Color.FromArgb(48, 47, 55)
        Public Property LightKeysColor As Color = Color.FromArgb(69, 68, 76)
        Public Property DarkKeysColor As Color = Color.FromArgb(29, 28, 33)
        Public Property PressedKeysColor As Color = Color.FromArgb(16, 161, 81)
        Public Property DownKeysColor As Color = Color.White
        Public Property TextColor As Color = Color.White
        Public Property DownTextColor As Color = Color.FromArgb(32, 32, 32)
        Public Property ToggleTextColor As Color = Color.Green
        Public Property TopBarTextColor As Color = Color.White
    End Class

    Public Class Renderer
        Public Property ColorTable As VirtualKeyboardColorTable
    End Class
    Public Class FlatStyleRenderer
        Inherits Renderer
        Public Property ForceAntiAlias As Boolean
    End Class

    ''' <summary>One key: caption, what it types (text or {KEY}), size in tenths of a key and the layout it switches to.</summary>
    Friend Class Key
        Friend Caption As String
        Friend Info As String
        Friend Bounds As Rectangle
        Friend ChangeToLayout As Integer
    End Class

    Public MustInherit Class KeyboardLayout
        Friend ReadOnly Keys As New List(Of Key)
    End Class

    ''' <summary>Keys added line by line; a key taller than one line keeps its place in the lines below.</summary>
    Public Class LinearKeyboardLayout
        Inherits KeyboardLayout
        Private _x As Integer, _y As Integer = -10
        Public Sub AddLine()
            _x = 0
            _y += 10
        End Sub
        ''' <summary>
        ''' The hint, style and changeLayoutAfter arguments are dropped in this stub, unlike
        ''' DotNetBar, where the hint is drawn on the key, the style picks the key's look and
        ''' changeLayoutAfter switches the layout once the key has been pressed.
        ''' </summary>
        Public Sub AddKey(ByVal caption As String, Optional ByVal info As String = Nothing, Optional ByVal hint As String = "", Optional ByVal width As Integer = 10, Optional ByVal height As Integer = 10, Optional ByVal style As KeyStyle = KeyStyle.Normal, Optional ByVal layout As Integer = -1, Optional ByVal changeLayoutAfter As Integer = -1)
            If _y < 0 Then AddLine()
            Dim moved As Boolean = True
            While moved
                moved = False
                For Each k As Key In Keys
                    If k.Bounds.Contains(_x, _y) Then
                        _x = k.Bounds.Right + 1
                        moved = True
                    End If
                Next
            End While
            Keys.Add(New Key With {.Caption = caption, .Info = info, .Bounds = New Rectangle(_x, _y, width, height), .ChangeToLayout = layout})
            _x += width + 1
        End Sub
    End Class

    Public Class Keyboard
        Public ReadOnly Property Layouts As New List(Of KeyboardLayout)
        Public Property CurrentLayoutIndex As Integer
        Friend ReadOnly Property CurrentLayout As KeyboardLayout
            Get
                If Layouts.Count = 0 Then Return Nothing
                Return Layouts(Math.Max(0, Math.Min(CurrentLayoutIndex, Layouts.Count - 1)))
            End Get
        End Property
        ''' <summary>A plain typing keyboard, used until the code sets its own.</summary>
        Friend Shared Function CreateDefault() As Keyboard
            Dim l As New LinearKeyboardLayout
            For Each row As String In {"1234567890", "QWERTYUIOP", "ASDFGHJKL", "ZXCVBNM,."}
                l.AddLine()
                For Each c As Char In row
                    l.AddKey(c.ToString)
                Next
                If row.StartsWith("1") Then l.AddKey("Back", "{BACKSPACE}", "", 15)
                If row.StartsWith("A") Then l.AddKey("Enter", "{ENTER}", "", 20)
            Next
            l.AddLine()
            l.AddKey("Space", " ", "", 60)
            Dim k As New Keyboard
            k.Layouts.Add(l)
            Return k
        End Function
    End Class

    ''' <summary>On-screen keyboard: draws the keys of its current layout; a key typed goes to the focused control.</summary>
    Public Class KeyboardControl
        Inherits Control
        Private _keyboard As Keyboard = Keyboard.CreateDefault()
        Public Sub New()
            SetStyle(ControlStyles.Selectable, False)
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
            TabStop = False
        End Sub
        ''' <summary>Set by a touch keyboard: the control its keys go to.</summary>
        Friend Target As Control
        Public Property ColorTable As New VirtualKeyboardColorTable
        Public Property Renderer As Renderer
        Public Property IsTopBarVisible As Boolean = True
        Public Property Keyboard As Keyboard
            Get
                Return _keyboard
            End Get
            Set(ByVal value As Keyboard)
                _keyboard = value
                Invalidate()
            End Set
        End Property
        ''' <summary>Screen rectangle of each key of the current layout, scaled to the control.</summary>
        Private Function KeyRects() As List(Of KeyValuePair(Of Key, Rectangle))
            Dim res As New List(Of KeyValuePair(Of Key, Rectangle))
            Dim l As KeyboardLayout = If(_keyboard Is Nothing, Nothing, _keyboard.CurrentLayout)
            If l Is Nothing OrElse l.Keys.Count = 0 Then Return res
            Dim w As Integer = 1, h As Integer = 1
            For Each k As Key In l.Keys
                w = Math.Max(w, k.Bounds.Right)
                h = Math.Max(h, k.Bounds.Bottom)
            Next
            Dim sx As Double = (Width - 4) / w, sy As Double = (Height - 4) / h
            For Each k As Key In l.Keys
                Dim r As New Rectangle(2 + CInt(k.Bounds.X * sx), 2 + CInt(k.Bounds.Y * sy), CInt(k.Bounds.Width * sx), CInt(k.Bounds.Height * sy))
                res.Add(New KeyValuePair(Of Key, Rectangle)(k, r))
            Next
            Return res
        End Function
        ''' <summary>
        ''' Only the key colour and the text colour are used here; Renderer, IsTopBarVisible and the
        ''' other colours of the table have no effect, unlike DotNetBar, whose renderer also draws a
        ''' top bar when IsTopBarVisible is set.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim ct As VirtualKeyboardColorTable = If(ColorTable, New VirtualKeyboardColorTable)
            e.Graphics.Clear(ct.BackgroundColor)
            Using b As New SolidBrush(ct.KeysColor)
                For Each kr In KeyRects()
                    If kr.Key.Caption = "" Then Continue For
                    e.Graphics.FillRectangle(b, kr.Value)
                    TextRenderer.DrawText(e.Graphics, kr.Key.Caption, Font, kr.Value, ct.TextColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
                Next
            End Using
        End Sub
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            For Each kr In KeyRects()
                If Not kr.Value.Contains(e.Location) OrElse kr.Key.Caption = "" Then Continue For
                If kr.Key.ChangeToLayout >= 0 Then
                    _keyboard.CurrentLayoutIndex = kr.Key.ChangeToLayout
                    Invalidate()
                ElseIf kr.Key.Info IsNot Nothing AndAlso kr.Key.Info.StartsWith("{") Then
                    Dim k As Keys
                    Select Case kr.Key.Info.Trim("{"c, "}"c).ToUpperInvariant
                        Case "BACKSPACE" : Deliver(Keys.Back, ChrW(8))
                        Case "ENTER" : Deliver(Keys.Return, ChrW(13))
                        Case "ADD" : Deliver(Keys.Add, "+"c)
                        Case "PGUP" : Deliver(Keys.PageUp, ChrW(0))
                        Case "PGDN" : Deliver(Keys.PageDown, ChrW(0))
                        Case Else
                            If [Enum].TryParse(kr.Key.Info.Trim("{"c, "}"c), True, k) Then Deliver(k, ChrW(0))
                    End Select
                Else
                    For Each c As Char In If(kr.Key.Info, kr.Key.Caption)
                        Dim k As Keys = Keys.None
                        If Char.IsLetterOrDigit(c) AndAlso AscW(c) < 128 Then k = CType(AscW(Char.ToUpperInvariant(c)), Keys)
                        If c = "."c Then k = Keys.OemPeriod
                        If c = ","c Then k = Keys.Oemcomma
                        If c = " "c Then k = Keys.Space
                        Deliver(k, c)
                    Next
                End If
                Return
            Next
        End Sub
        ''' <summary>Gives the focused control of the form the key as if typed: key down, character, key up.</summary>
        Private Sub Deliver(ByVal key As Keys, ByVal ch As Char)
            Dim target As Control = If(Me.Target, FindForm())
            While TypeOf target Is ContainerControl AndAlso DirectCast(target, ContainerControl).ActiveControl IsNot Nothing
                target = DirectCast(target, ContainerControl).ActiveControl
            End While
            If target Is Nothing OrElse target Is Me Then Return
            Dim wndProc As Reflection.MethodInfo = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            wndProc.Invoke(target, New Object() {Message.Create(target.Handle, &H100, New IntPtr(key), IntPtr.Zero)})
            If ch <> ChrW(0) Then wndProc.Invoke(target, New Object() {Message.Create(target.Handle, &H102, New IntPtr(AscW(ch)), IntPtr.Zero)})
            wndProc.Invoke(target, New Object() {Message.Create(target.Handle, &H101, New IntPtr(key), IntPtr.Zero)})
        End Sub
    End Class

    ''' <summary>Touch keyboard: while an attached control has the focus, its keyboard floats at FloatingLocation and types into that control.</summary>
    Public Class TouchKeyboard
        Inherits Component
        Private _form As FloatingForm
        Public ReadOnly Property KeyboardControl As New KeyboardControl
        Public Property FloatingLocation As Point
        Public Property FloatingSize As Size
        Public Property Location As Point
        Public Property Size As Size
        Public Property Text As String
        ''' <summary>
        ''' The style is ignored and the keyboard always floats in its own window, unlike DotNetBar,
        ''' where Inline shows it within the control's form.
        ''' </summary>
        Public Sub SetShowTouchKeyboard(ByVal c As Control, ByVal style As TouchKeyboardStyle)
            If c Is Nothing Then Return
            AddHandler c.Enter, Sub() ShowFor(c)
            AddHandler c.Leave, Sub() If _form IsNot Nothing AndAlso Not _form.ContainsFocus Then _form.Hide()
        End Sub
        Private Sub ShowFor(ByVal c As Control)
            If _form Is Nothing OrElse _form.IsDisposed Then
                _form = New FloatingForm
                KeyboardControl.Dock = DockStyle.Fill
                _form.Controls.Add(KeyboardControl)
            End If
            KeyboardControl.Target = c
            _form.Bounds = New Rectangle(FloatingLocation, If(FloatingSize.IsEmpty, New Size(312, 363), FloatingSize))
            If Not _form.Visible Then _form.Show(c.FindForm())
        End Sub
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso _form IsNot Nothing Then _form.Dispose()
            MyBase.Dispose(disposing)
        End Sub
        Private Class FloatingForm
            Inherits Form
            Public Sub New()
                FormBorderStyle = FormBorderStyle.None
                ShowInTaskbar = False
                StartPosition = FormStartPosition.Manual
                TopMost = True
            End Sub
            Protected Overrides ReadOnly Property ShowWithoutActivation As Boolean
                Get
                    Return True
                End Get
            End Property
        End Class
    End Class

End Namespace
