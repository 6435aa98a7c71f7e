' Stand-in for DevExpress Utils, LookAndFeel, Skins, UserSkins, XtraSplashScreen, XtraWaitForm and XtraLayout
' (appearance objects, skins, the wait form): only the members the project calls or its designer files set.
Imports System.ComponentModel

Namespace DevExpress.Utils
    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum

    Public Enum FormatType
        None = 0
        Numeric = 1
        DateTime = 2
        Custom = 3
    End Enum

    Public Class FormatInfo
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""
        Public Function Format(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If FormatType = FormatType.Numeric AndAlso IsNumeric(value) Then Return CDbl(value).ToString(If(FormatString = "", "N2", FormatString))
            Return value.ToString
        End Function
    End Class

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseTextOptions As Boolean
        Public Property UseImage As Boolean
    End Class

    ''' <summary>Colours and font of a part of a control. An unset colour is Color.Empty, an unset font Nothing.</summary>
    Public Class AppearanceObject
        Public Property BackColor As Color = Color.Empty
        Public Property BackColor2 As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property ForeColor As Color = Color.Empty
        Public Property Font As Font
        Public ReadOnly Property Options As New AppearanceOptions
    End Class
End Namespace

Namespace DevExpress.LookAndFeel
    Public Enum LookAndFeelStyle
        Flat = 0
        UltraFlat = 1
        Style3D = 2
        Office2003 = 3
        Skin = 4
    End Enum

    Public Class UserLookAndFeel
        Public Property SkinName As String = ""
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property Style As LookAndFeelStyle = LookAndFeelStyle.Skin
    End Class

    Public NotInheritable Class LookAndFeelHelper
        Private Sub New()
        End Sub
        ''' <summary>Skins are not drawn by the stand-in, so there is nothing to refresh.</summary>
        Public Shared Sub ForceDefaultLookAndFeelChanged()
        End Sub
    End Class
End Namespace

Namespace DevExpress.Skins
    Public NotInheritable Class SkinManager
        Private Sub New()
        End Sub
        ''' <summary>
        ''' Does nothing in this stub, while in DevExpress it makes forms draw their title bars and
        ''' borders with the current skin.
        ''' </summary>
        Public Shared Sub EnableFormSkins()
        End Sub
    End Class
End Namespace

Namespace DevExpress.UserSkins
    Public NotInheritable Class BonusSkins
        Private Sub New()
        End Sub
        ''' <summary>
        ''' Registers nothing here, whereas in DevExpress it adds the bonus skins so a skin name can
        ''' select them.
        ''' </summary>
        Public Shared Sub Register()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraWaitForm
    ''' <summary>Base of a project's wait form: a small borderless form that a SplashScreenManager shows.</summary>
    Public Class WaitForm
        Inherits Form
        Public Sub New()
            FormBorderStyle = FormBorderStyle.None
            StartPosition = FormStartPosition.CenterParent
            ShowInTaskbar = False
            TopMost = True
        End Sub
        Public Overridable Sub SetCaption(ByVal caption As String)
        End Sub
        Public Overridable Sub SetDescription(ByVal description As String)
        End Sub
    End Class

    ''' <summary>A busy sign: caption and description next to a turning wheel.</summary>
    Public Class ProgressPanel
        Inherits Control
        Private WithEvents spin As New Timer With {.Interval = 100}
        Private angle As Integer
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property AppearanceCaption As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property AppearanceDescription As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property AutoHeight As Boolean
        Private cap As String = "Please Wait", desc As String = "Loading ..."
        Public Property Caption As String
            Get
                Return cap
            End Get
            Set(ByVal value As String)
                cap = value : Invalidate()
            End Set
        End Property
        Public Property Description As String
            Get
                Return desc
            End Get
            Set(ByVal value As String)
                desc = value : Invalidate()
            End Set
        End Property
        Public Sub New()
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
            Size = New Size(246, 66)
        End Sub
        Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
            MyBase.OnVisibleChanged(e)
            spin.Enabled = Visible
        End Sub
        Private Sub spin_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles spin.Tick
            angle = (angle + 30) Mod 360
            Invalidate()
        End Sub
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g = e.Graphics
            If Not Appearance.BackColor.IsEmpty Then g.Clear(Appearance.BackColor)
            Dim fore = If(Appearance.ForeColor.IsEmpty, ForeColor, Appearance.ForeColor)
            Dim d = Math.Min(32, Height - 8)
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Using p As New Pen(fore, 4)
                g.DrawArc(p, 8, (Height - d) \ 2, d, d, angle, 270)
            End Using
            Using b As New SolidBrush(fore)
                Dim f1 = If(AppearanceCaption.Font, New Font(Font.FontFamily, 12, FontStyle.Bold))
                Dim f2 = If(AppearanceDescription.Font, Font)
                g.DrawString(cap, f1, b, 16 + d, 6)
                g.DrawString(desc, f2, b, 16 + d, 10 + f1.Height)
            End Using
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraSplashScreen
    ''' <summary>Shows a wait form of the given type over its parent form and closes it again.</summary>
    Public Class SplashScreenManager
        Inherits Component
        Private ReadOnly parent As Form
        Private ReadOnly formType As Type
        Private shown As Form

        ''' <summary>
        ''' useFadeIn and useFadeOut are ignored here: the wait form appears and disappears at once,
        ''' while DevExpress fades it in and out when these are True.
        ''' </summary>
        Public Sub New(ByVal parentForm As Form, ByVal waitFormType As Type, ByVal useFadeIn As Boolean, ByVal useFadeOut As Boolean)
            parent = parentForm
            formType = waitFormType
        End Sub

        ''' <summary>
        ''' Shows the form on the calling thread in this stub, whereas DevExpress runs the wait form
        ''' on a thread of its own so it keeps painting while the caller is busy.
        ''' </summary>
        Public Sub ShowWaitForm()
            If shown IsNot Nothing AndAlso Not shown.IsDisposed Then Return
            shown = CType(Activator.CreateInstance(formType), Form)
            If parent IsNot Nothing AndAlso parent.Visible Then
                shown.StartPosition = FormStartPosition.Manual
                shown.Location = New Point(parent.Left + (parent.Width - shown.Width) \ 2, parent.Top + (parent.Height - shown.Height) \ 2)
            Else
                shown.StartPosition = FormStartPosition.CenterScreen
            End If
            shown.Show()
            shown.Refresh()
        End Sub

        Public Sub CloseWaitForm()
            If shown Is Nothing Then Throw New InvalidOperationException("The wait form is not shown.")
            Dim f = shown
            shown = Nothing
            Dim close As MethodInvoker = Sub()
                                             f.Close()
                                             f.Dispose()
                                         End Sub
            ' A background worker closes it through the thread that shows it.
            If f.InvokeRequired Then f.BeginInvoke(close) Else close()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraLayout
    ''' <summary>
    ''' A plain Panel here that arranges nothing, unlike DevExpress, whose LayoutControl sizes and
    ''' places its controls through its layout items and groups.
    ''' </summary>
    Public Class LayoutControl
        Inherits Panel
    End Class
    Public Class LayoutControlGroup
        Inherits Component
    End Class
    Public Class LayoutControlItem
        Inherits Component
    End Class
End Namespace
