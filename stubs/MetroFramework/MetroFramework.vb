' Stand-in for MetroFramework (MetroFramework, MetroFramework.Controls), which can't be had here: only the members the project calls or its designer files set.
Namespace MetroFramework

    ' Some designer files write CType(3, MetroColorStyle) and CType(1, MetroThemeStyle) where the
    ' others write Silver and Light, so those two keep the numbers 3 and 1.
    Public Enum MetroColorStyle
        [Default] = 0
        Black = 1
        White = 2
        Silver = 3
        Blue = 4
        Green = 5
        Teal = 7
        Orange = 8
        Brown = 9
        Pink = 10
        Magenta = 11
        Purple = 12
        Red = 13
    End Enum

    Public Enum MetroThemeStyle
        [Default] = 0
        Light = 1
        Dark = 2
    End Enum

    Public Enum MetroLabelSize
        Medium
        Tall
    End Enum

    Public Enum MetroLabelWeight
        Regular
        Bold
    End Enum

    Public Enum MetroTileTextWeight
        Regular
    End Enum

    Public Enum MetroLinkSize
        Small
    End Enum

    Public Enum MetroLinkWeight
        Regular
    End Enum

    ' The colours a style and a theme stand for.
    Friend Module MetroColors
        Friend Function StyleColor(ByVal style As MetroColorStyle) As Color
            Select Case style
                Case MetroColorStyle.Black : Return Color.Black
                Case MetroColorStyle.White : Return Color.White
                Case MetroColorStyle.Silver : Return Color.Silver
                Case MetroColorStyle.Green : Return Color.FromArgb(0, 177, 89)
                Case MetroColorStyle.Teal : Return Color.FromArgb(0, 170, 173)
                Case MetroColorStyle.Orange : Return Color.FromArgb(243, 119, 53)
                Case MetroColorStyle.Brown : Return Color.FromArgb(165, 81, 0)
                Case MetroColorStyle.Pink : Return Color.FromArgb(231, 113, 189)
                Case MetroColorStyle.Magenta : Return Color.FromArgb(255, 0, 148)
                Case MetroColorStyle.Purple : Return Color.FromArgb(124, 65, 153)
                Case MetroColorStyle.Red : Return Color.FromArgb(209, 17, 65)
                Case Else : Return Color.FromArgb(0, 174, 219)
            End Select
        End Function

        ''' <summary>
        ''' Only the Dark theme sets colours here, and setting Light afterwards keeps the dark ones.
        ''' MetroFramework controls instead take their colours from the current theme each time they
        ''' paint.
        ''' </summary>
        Friend Sub ApplyTheme(ByVal c As Control, ByVal theme As MetroThemeStyle)
            If theme = MetroThemeStyle.Dark Then
                c.BackColor = Color.FromArgb(17, 17, 17)
                c.ForeColor = Color.FromArgb(204, 204, 204)
            End If
        End Sub
    End Module

End Namespace

Namespace MetroFramework.Controls

    Public Enum MetroLabelMode
        [Default]
    End Enum

    Public Enum MetroScrollOrientation
        Vertical
    End Enum

    Public Class MetroButton
        Inherits Button

        Private _theme As MetroThemeStyle
        Private _highlight As Boolean

        Public Property Style As MetroColorStyle

        Public Property Theme As MetroThemeStyle
            Get
                Return _theme
            End Get
            Set(ByVal value As MetroThemeStyle)
                _theme = value
                ApplyTheme(Me, value)
            End Set
        End Property

        ' A highlighted button has a border in its style's colour.
        Public Property Highlight As Boolean
            Get
                Return _highlight
            End Get
            Set(ByVal value As Boolean)
                _highlight = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _highlight Then
                Using p As New Pen(StyleColor(Style), 2)
                    e.Graphics.DrawRectangle(p, 1, 1, Width - 2, Height - 2)
                End Using
            End If
        End Sub
    End Class

    Public Class MetroLabel
        Inherits Label

        Private _theme As MetroThemeStyle
        Private _style As MetroColorStyle
        Private _useStyleColors As Boolean
        Private _size As MetroLabelSize
        Private _weight As MetroLabelWeight

        ''' <summary>
        ''' CustomBackground and CustomForeColor are only stored here, and the label always shows
        ''' its own BackColor and ForeColor. In MetroFramework, leaving them False makes the label
        ''' paint with the theme's colours instead.
        ''' </summary>
        Public Property CustomBackground As Boolean
        Public Property CustomForeColor As Boolean
        Public Property LabelMode As MetroLabelMode

        Public Property Theme As MetroThemeStyle
            Get
                Return _theme
            End Get
            Set(ByVal value As MetroThemeStyle)
                _theme = value
                ApplyTheme(Me, value)
            End Set
        End Property

        Public Property Style As MetroColorStyle
            Get
                Return _style
            End Get
            Set(ByVal value As MetroColorStyle)
                _style = value
                If _useStyleColors Then ForeColor = StyleColor(value)
            End Set
        End Property

        Public Property UseStyleColors As Boolean
            Get
                Return _useStyleColors
            End Get
            Set(ByVal value As Boolean)
                _useStyleColors = value
                If value Then ForeColor = StyleColor(_style)
            End Set
        End Property

        Public Property FontSize As MetroLabelSize
            Get
                Return _size
            End Get
            Set(ByVal value As MetroLabelSize)
                _size = value
                SetFont()
            End Set
        End Property

        Public Property FontWeight As MetroLabelWeight
            Get
                Return _weight
            End Get
            Set(ByVal value As MetroLabelWeight)
                _weight = value
                SetFont()
            End Set
        End Property

        Private Sub SetFont()
            Font = New Font(Font.FontFamily, If(_size = MetroLabelSize.Tall, 14.0F, 11.0F),
                            If(_weight = MetroLabelWeight.Bold, FontStyle.Bold, FontStyle.Regular), GraphicsUnit.Pixel)
        End Sub
    End Class

    ' An on/off switch: a check box drawn as a button in its style's colour while on.
    Public Class MetroToggle
        Inherits CheckBox

        Private _theme As MetroThemeStyle
        Private _style As MetroColorStyle
        Private _displayStatus As Boolean = True

        Public Property UseStyleColors As Boolean
        Public Property CustomBackground As Boolean
        Public Property FontSize As MetroLinkSize
        Public Property FontWeight As MetroLinkWeight

        Public Sub New()
            Appearance = System.Windows.Forms.Appearance.Button
            FlatStyle = System.Windows.Forms.FlatStyle.Flat
            TextAlign = ContentAlignment.MiddleCenter
            Text = "Off"
            Style = MetroColorStyle.Default
        End Sub

        Public Property Style As MetroColorStyle
            Get
                Return _style
            End Get
            Set(ByVal value As MetroColorStyle)
                _style = value
                FlatAppearance.CheckedBackColor = StyleColor(value)
            End Set
        End Property

        Public Property Theme As MetroThemeStyle
            Get
                Return _theme
            End Get
            Set(ByVal value As MetroThemeStyle)
                _theme = value
                ApplyTheme(Me, value)
            End Set
        End Property

        ' Shows "On" or "Off" as its text.
        Public Property DisplayStatus As Boolean
            Get
                Return _displayStatus
            End Get
            Set(ByVal value As Boolean)
                _displayStatus = value
                ' Setting it to False leaves the last On or Off text in place. MetroFramework's
                ' toggle shows no status text at all while DisplayStatus is False.
                If value Then Text = If(Checked, "On", "Off")
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
            If _displayStatus Then Text = If(Checked, "On", "Off")
            MyBase.OnCheckedChanged(e)
        End Sub
    End Class

    Public Class MetroCheckBox
        Inherits CheckBox

        Public Property Style As MetroColorStyle
        ''' <summary>
        ''' Style and UseStyleColors are only stored here. In MetroFramework, UseStyleColors set to
        ''' True makes the check box draw its text in the style's colour.
        ''' </summary>
        Public Property UseStyleColors As Boolean

        Private _theme As MetroThemeStyle

        Public Property Theme As MetroThemeStyle
            Get
                Return _theme
            End Get
            Set(ByVal value As MetroThemeStyle)
                _theme = value
                ApplyTheme(Me, value)
            End Set
        End Property
    End Class

    Public Class MetroRadioButton
        Inherits RadioButton

        Public Property Style As MetroColorStyle
        Public Property UseStyleColors As Boolean

        Private _theme As MetroThemeStyle

        Public Property Theme As MetroThemeStyle
            Get
                Return _theme
            End Get
            Set(ByVal value As MetroThemeStyle)
                _theme = value
                ApplyTheme(Me, value)
            End Set
        End Property
    End Class

    Public Class MetroComboBox
        Inherits ComboBox

        Public Property Style As MetroColorStyle

        Private _theme As MetroThemeStyle

        Public Property Theme As MetroThemeStyle
            Get
                Return _theme
            End Get
            Set(ByVal value As MetroThemeStyle)
                _theme = value
                ApplyTheme(Me, value)
            End Set
        End Property
    End Class

    Public Class MetroTextBox
        Inherits TextBox

        Public Property Style As MetroColorStyle
        Public Property UseStyleColors As Boolean

        Private _theme As MetroThemeStyle

        Public Property Theme As MetroThemeStyle
            Get
                Return _theme
            End Get
            Set(ByVal value As MetroThemeStyle)
                _theme = value
                ApplyTheme(Me, value)
            End Set
        End Property
    End Class

    ' A flat button filled with its style's colour.
    Public Class MetroTile
        Inherits Button

        Private _style As MetroColorStyle
        Private _weight As MetroTileTextWeight

        Public Property Theme As MetroThemeStyle

        Public Sub New()
            FlatStyle = System.Windows.Forms.FlatStyle.Flat
            FlatAppearance.BorderSize = 0
            ForeColor = Color.White
            TextAlign = ContentAlignment.BottomLeft
            Style = MetroColorStyle.Default
        End Sub

        Public Property Style As MetroColorStyle
            Get
                Return _style
            End Get
            Set(ByVal value As MetroColorStyle)
                _style = value
                BackColor = StyleColor(value)
            End Set
        End Property

        Public Property TileTextFontWeight As MetroTileTextWeight
            Get
                Return _weight
            End Get
            Set(ByVal value As MetroTileTextWeight)
                _weight = value
                Font = New Font(Font, FontStyle.Regular)
            End Set
        End Property
    End Class

    Public Class MetroTabControl
        Inherits TabControl

        Public Property Style As MetroColorStyle

        Private _theme As MetroThemeStyle

        Public Property Theme As MetroThemeStyle
            Get
                Return _theme
            End Get
            Set(ByVal value As MetroThemeStyle)
                _theme = value
                ApplyTheme(Me, value)
            End Set
        End Property
    End Class

    Public Class MetroTabPage
        Inherits TabPage

        Public Property Style As MetroColorStyle
        Public Property HorizontalScrollbarBarColor As Boolean
        Public Property VerticalScrollbarBarColor As Boolean

        Private _theme As MetroThemeStyle

        Public Property Theme As MetroThemeStyle
            Get
                Return _theme
            End Get
            Set(ByVal value As MetroThemeStyle)
                _theme = value
                ApplyTheme(Me, value)
            End Set
        End Property
    End Class

    Public Class MetroScrollBar
        Inherits VScrollBar

        Public Property Orientation As MetroScrollOrientation

        ' The bar's width.
        Public Property ScrollbarSize As Integer
            Get
                Return Width
            End Get
            Set(ByVal value As Integer)
                Width = value
            End Set
        End Property
    End Class

    Public Class MetroTrackBar
        Inherits TrackBar

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub
    End Class

End Namespace
