' Stand-in for DevComponents DotNetBar's DevComponents.DotNetBar.Metro namespace (MetroAppForm with its modal panels,
' MetroShell, MetroTilePanel, MetroTileItem, MetroStatusBar): only the members the project calls or its designer files set.
Imports System.ComponentModel
Imports DevComponents.DotNetBar.Controls

Namespace DevComponents.DotNetBar.Metro

    Public Enum eMetroTileColor
        [Default]
    End Enum

    Public Class BorderColors
        ''' <summary>
        ''' The colours are dropped in this stub, so BorderColor changes nothing, unlike DotNetBar,
        ''' which paints the form's border in them.
        ''' </summary>
        Public Sub New(ByVal left As Color, ByVal top As Color, ByVal right As Color, ByVal bottom As Color)
        End Sub
    End Class

    Public Class Thickness
        Public Sub New(ByVal left As Double, ByVal top As Double, ByVal right As Double, ByVal bottom As Double)
        End Sub
    End Class

    ''' <summary>The application form: a WinForms Form that shows modal panels over its client area.</summary>
    Public Class MetroAppForm
        Inherits Form
        Public Property BorderColor As BorderColors
        Public Property BorderThickness As Thickness
        Public Property Sizable As Boolean = True
        ''' <summary>Takes the focus; True while the form is active, also when a control of it holds the focus.</summary>
        Public Shadows Function Focus() As Boolean
            Return MyBase.Focus() OrElse ContainsFocus
        End Function
        ''' <summary>Shows the control over the other controls of the form (filling what the docked bars leave) until CloseModalPanel.</summary>
        Public Sub ShowModalPanel(ByVal panel As Control, ByVal slideSide As eSlideSide)
            If panel Is Nothing Then Return
            If panel.Dock = DockStyle.None Then
                panel.Bounds = ClientRectangle
                panel.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            End If
            Controls.Add(panel)
            panel.BringToFront()
            panel.Visible = True
            panel.Select()
        End Sub
        ''' <summary>Takes a panel shown by ShowModalPanel off the form.</summary>
        Public Sub CloseModalPanel(ByVal panel As Control, ByVal slideSide As eSlideSide)
            If panel Is Nothing OrElse Not Controls.Contains(panel) Then Return
            Dim hadFocus As Boolean = panel.ContainsFocus
            Controls.Remove(panel)
            ' The focus goes back to the form's controls, so its keys reach the form again.
            If hadFocus AndAlso SelectNextControl(Nothing, True, True, True, True) Then ActiveControl.Focus()
        End Sub
    End Class

    ''' <summary>Texts of the shell's built-in menus and dialogs.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class SystemText
        Public Property MaximizeRibbonText As String
        Public Property MinimizeRibbonText As String
        Public Property QatAddItemText As String
        Public Property QatCustomizeMenuLabel As String
        Public Property QatCustomizeText As String
        Public Property QatDialogAddButton As String
        Public Property QatDialogCancelButton As String
        Public Property QatDialogCaption As String
        Public Property QatDialogCategoriesLabel As String
        Public Property QatDialogOkButton As String
        Public Property QatDialogPlacementCheckbox As String
        Public Property QatDialogRemoveButton As String
        Public Property QatPlaceAboveRibbonText As String
        Public Property QatPlaceBelowRibbonText As String
        Public Property QatRemoveItemText As String
    End Class

    ''' <summary>The shell's tab strip; it holds no system items here.</summary>
    Public Class MetroTabStrip
        Private ReadOnly _owner As Control
        Friend Sub New(ByVal owner As Control)
            _owner = owner
        End Sub
        ''' <summary>
        ''' Always Nothing in this stub, unlike DotNetBar, which returns the strip's item with that
        ''' name.
        ''' </summary>
        Public Function GetItem(ByVal name As String) As BaseItem
            Return Nothing
        End Function
        Public Sub InvalidateLayout()
            _owner.Invalidate()
        End Sub
    End Class

    ''' <summary>The shell bar at the top of the form: shows its caption text.</summary>
    Public Class MetroShell
        Inherits Control
        Public Sub New()
            MetroTabStrip = New MetroTabStrip(Me)
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub
        Public ReadOnly Property MetroTabStrip As MetroTabStrip
        Public ReadOnly Property SystemText As New SystemText
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property CaptionVisible As Boolean
        Public Property HelpButtonText As String
        Public Property HelpButtonVisible As Boolean
        Public Property SettingsButtonVisible As Boolean
        Public Property KeyTipsFont As Font
        Public Property TabStripFont As Font
        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub
        ''' <summary>
        ''' Only the caption is drawn, and only when CaptionVisible is set; tabs, help and settings
        ''' buttons are never shown here, unlike DotNetBar's shell, which draws them.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If CaptionVisible Then TextRenderer.DrawText(e.Graphics, Text, If(TabStripFont, Font), ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class

    ''' <summary>Status bar: its items (labels) side by side.</summary>
    Public Class MetroStatusBar
        Inherits ItemPanel
    End Class

    ''' <summary>Tile panel: its item containers with their tiles in rows; a tile click raises the tile's Click.</summary>
    Public Class MetroTilePanel
        Inherits ItemPanel
        Public Sub New()
            AutoScroll = True
        End Sub
        Protected Overrides ReadOnly Property ItemSpacing As Integer
            Get
                Return 4
            End Get
        End Property
    End Class

    Public Class MetroTileFrame
        Public ReadOnly Property TileStyle As New ElementStyle
    End Class

    ''' <summary>A tile: painted by its tile panel; a left click raises Click, a right click toggles Checked.</summary>
    Public Class MetroTileItem
        Inherits BaseItem
        Private _checked As Boolean
        Public Event CheckedChanged As EventHandler
        Public ReadOnly Property TileStyle As New ElementStyle
        Public ReadOnly Property Frames As New List(Of MetroTileFrame)
        Public Property TileSize As New Size(150, 150)
        Public Property TileColor As eMetroTileColor
        Public Property TitleText As String = ""
        Public Property TitleTextFont As Font
        Public Property TitleTextColor As Color
        Public Property TitleTextAlignment As ContentAlignment = ContentAlignment.BottomLeft
        Public Property SymbolColor As Color
        ''' <summary>
        ''' Only stored in this stub: Paint draws the last frame's image when the tile has none of
        ''' its own, unlike DotNetBar, which cycles through the frames at this interval.
        ''' </summary>
        Public Property AutoRotateFramesInterval As Integer
        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(ByVal value As Boolean)
                If value = _checked Then Return
                _checked = value
                Refresh()
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Friend Overrides Sub OnRightClick()
            Checked = Not Checked
        End Sub
        Friend Overrides Function Measure(ByVal g As Graphics, ByVal font As Font) As Size
            Return TileSize
        End Function
        Private Shared Function Flags(ByVal h As eStyleTextAlignment, ByVal v As eStyleTextAlignment) As TextFormatFlags
            Dim f As TextFormatFlags = TextFormatFlags.WordBreak
            f = f Or If(h = eStyleTextAlignment.Far, TextFormatFlags.Right, If(h = eStyleTextAlignment.Center, TextFormatFlags.HorizontalCenter, TextFormatFlags.Left))
            Return f Or If(v = eStyleTextAlignment.Far, TextFormatFlags.Bottom, If(v = eStyleTextAlignment.Center, TextFormatFlags.VerticalCenter, TextFormatFlags.Top))
        End Function
        Friend Overrides Sub Paint(ByVal g As Graphics, ByVal font As Font, ByVal foreColor As Color)
            Dim r As Rectangle = Bounds
            Dim back As Color = If(TileStyle.BackColor.IsEmpty, Color.FromArgb(45, 137, 239), TileStyle.BackColor)
            Using b As New SolidBrush(back)
                g.FillRectangle(b, r)
            End Using
            Dim img As Image = TileStyle.BackgroundImage
            Dim pos As eStyleBackgroundImage = TileStyle.BackgroundImagePosition
            If img Is Nothing AndAlso Frames.Count > 0 Then
                img = Frames(Frames.Count - 1).TileStyle.BackgroundImage
                pos = Frames(Frames.Count - 1).TileStyle.BackgroundImagePosition
            End If
            If img IsNot Nothing Then
                Select Case pos
                    Case eStyleBackgroundImage.Stretch : g.DrawImage(img, r)
                    Case eStyleBackgroundImage.Center : g.DrawImage(img, r.X + (r.Width - img.Width) \ 2, r.Y + (r.Height - img.Height) \ 2, img.Width, img.Height)
                    Case Else : g.DrawImage(img, r.X, r.Y, img.Width, img.Height)
                End Select
            End If
            Dim inner As Rectangle = Rectangle.Inflate(r, -4, -4)
            Dim textColor As Color = If(TileStyle.TextColor.IsEmpty, Color.White, TileStyle.TextColor)
            TextRenderer.DrawText(g, Text, If(TileStyle.Font, font), inner, textColor, Flags(TileStyle.TextAlignment, TileStyle.TextLineAlignment))
            If TitleText <> "" Then
                Dim h As eStyleTextAlignment = If(TitleTextAlignment = ContentAlignment.MiddleCenter OrElse TitleTextAlignment = ContentAlignment.BottomCenter OrElse TitleTextAlignment = ContentAlignment.TopCenter, eStyleTextAlignment.Center, If(TitleTextAlignment = ContentAlignment.BottomRight OrElse TitleTextAlignment = ContentAlignment.MiddleRight OrElse TitleTextAlignment = ContentAlignment.TopRight, eStyleTextAlignment.Far, eStyleTextAlignment.Near))
                Dim v As eStyleTextAlignment = If(TitleTextAlignment = ContentAlignment.MiddleCenter OrElse TitleTextAlignment = ContentAlignment.MiddleLeft OrElse TitleTextAlignment = ContentAlignment.MiddleRight, eStyleTextAlignment.Center, If(TitleTextAlignment = ContentAlignment.TopCenter OrElse TitleTextAlignment = ContentAlignment.TopLeft OrElse TitleTextAlignment = ContentAlignment.TopRight, eStyleTextAlignment.Near, eStyleTextAlignment.Far))
                TextRenderer.DrawText(g, TitleText, If(TitleTextFont, font), inner, If(TitleTextColor.IsEmpty, textColor, TitleTextColor), Flags(h, v))
            End If
            If Checked OrElse (TileStyle.Border = eStyleBorderType.Solid AndAlso TileStyle.BorderWidth > 0) Then
                Using p As New Pen(If(Checked, SystemColors.Highlight, TileStyle.BorderColor), If(Checked, 3, TileStyle.BorderWidth))
                    g.DrawRectangle(p, r.X + 1, r.Y + 1, r.Width - 3, r.Height - 3)
                End Using
            End If
        End Sub
    End Class

End Namespace
