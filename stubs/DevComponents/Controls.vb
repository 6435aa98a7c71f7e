' Stand-in for DevComponents DotNetBar's DevComponents.DotNetBar.Controls namespace (TextBoxX, MaskedTextBoxAdv,
' SlidePanel): only the members the project calls or its designer files set.
Imports System.ComponentModel

Namespace DevComponents.DotNetBar.Controls

    Public Enum eSlideSide
        Left
        Right
    End Enum

    ''' <summary>A text box with the DotNetBar border, focus highlight and select-all-on-enter.</summary>
    Public Class TextBoxX
        Inherits TextBox
        Private _backBeforeFocus As Color
        Public ReadOnly Property Border As New ElementStyle
        Public Property FocusHighlightEnabled As Boolean
        Public Property FocusHighlightColor As Color = Color.FromArgb(255, 255, 213)
        Public Property DisabledBackColor As Color
        Public Property AutoSelectAll As Boolean
        Public Property WatermarkText As String = ""
        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            If FocusHighlightEnabled Then
                _backBeforeFocus = BackColor
                BackColor = FocusHighlightColor
            End If
            MyBase.OnEnter(e)
            If AutoSelectAll Then SelectAll()
        End Sub
        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            If FocusHighlightEnabled AndAlso Not _backBeforeFocus.IsEmpty Then BackColor = _backBeforeFocus
            MyBase.OnLeave(e)
        End Sub
    End Class

    ''' <summary>Settings of the custom button of an input control.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class InputButtonSettings
        Public Property Image As Image
    End Class

    ''' <summary>A masked text box with the DotNetBar background style.</summary>
    Public Class MaskedTextBoxAdv
        Inherits MaskedTextBox
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property ButtonCustom As New InputButtonSettings
        Public Property FocusHighlightEnabled As Boolean
        Public Property Style As eDotNetBarStyle
    End Class

    ''' <summary>A panel that is shown while open and hidden while closed.</summary>
    Public Class SlidePanel
        Inherits Panel
        Public Property UsesBlockingAnimation As Boolean
        Public Property IsOpen As Boolean
            Get
                Return Visible
            End Get
            Set(ByVal value As Boolean)
                Visible = value
                If value Then BringToFront()
            End Set
        End Property
    End Class

End Namespace
