' Stand-in for DevExpress XtraEditors (buttons, group box, split container, progress bar, date, check, toggle,
' hyperlink and combo editors, repository items): each is the nearest Windows Forms control with the members the
' project calls or its designer files set.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel

Namespace DevExpress.XtraEditors.Controls
    Public Enum BorderStyles
        [Default] = 0
        NoBorder = 1
        Simple = 2
        Flat = 3
        HotFlat = 4
        UltraFlat = 5
        Style3D = 6
        Office2003 = 7
    End Enum

    Public Enum ButtonPredefines
        Glyph = 0
        Close = 1
        Right = 2
        Left = 3
        Up = 4
        Down = 5
        Ok = 6
        Plus = 7
        Minus = 8
        Redo = 9
        Undo = 10
        Delete = 11
        Ellipsis = 12
        Combo = 13
        DropDown = 14
    End Enum

    Public Class EditorButton
        Public Sub New()
        End Sub
        Public Sub New(ByVal kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
        Public Property Kind As ButtonPredefines
    End Class

    Public Class EditorButtonCollection
        Inherits List(Of EditorButton)
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Enum CalendarView
        [Default] = 0
        Classic = 1
        Vista = 2
        TouchUI = 3
    End Enum

    ''' <summary>The settings of an editor (its Properties).</summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize
        Public Property Name As String
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public ReadOnly Property Buttons As New DevExpress.XtraEditors.Controls.EditorButtonCollection
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem
        Public Property Minimum As Integer
        Public Property Maximum As Integer = 100
        Public Property [Step] As Integer = 10
        Public Property ShowTitle As Boolean
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItem
        Public Property CalendarView As CalendarView
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItem
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo
    End Class

    Public Class RepositoryItemToggleSwitch
        Inherits RepositoryItem
        Public Property OnText As String = "On"
        Public Property OffText As String = "Off"
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Public Property Caption As String = ""
    End Class

    Public Class RepositoryItemHyperLinkEdit
        Inherits RepositoryItem
    End Class

    Public Class ImageComboBoxItemCollection
        Inherits ComboBox.ObjectCollection
        Private ReadOnly owner As ComboBox
        Public Sub New(ByVal owner As ComboBox)
            MyBase.New(owner)
            Me.owner = owner
        End Sub
        ''' <summary>Adds every value of the enum type to the editor's list.</summary>
        Public Sub AddEnum(ByVal enumType As Type)
            ' The bare enum values become the items, so the list shows their names, whereas
            ' DevExpress AddEnum adds ImageComboBoxItem objects that each hold a description and
            ' the value.
            For Each v In [Enum].GetValues(enumType)
                owner.Items.Add(v)
            Next
        End Sub
    End Class

    Public Class RepositoryItemImageComboBox
        Inherits RepositoryItem
        Private ReadOnly list As ImageComboBoxItemCollection
        Friend Sub New(ByVal owner As ComboBox)
            list = New ImageComboBoxItemCollection(owner)
        End Sub
        Public ReadOnly Property Items As ImageComboBoxItemCollection
            Get
                Return list
            End Get
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    Public Enum SplitFixedPanel
        None = 0
        Panel1 = 1
        Panel2 = 2
    End Enum

    Public Enum SplitPanelVisibility
        Both = 0
        Panel1 = 1
        Panel2 = 2
    End Enum

    Friend Module Look
        ''' <summary>Copies the set parts of an appearance onto a control.</summary>
        Sub Apply(ByVal c As Control, ByVal a As AppearanceObject)
            If a.Font IsNot Nothing Then c.Font = a.Font
            If Not a.ForeColor.IsEmpty Then c.ForeColor = a.ForeColor
            If Not a.BackColor.IsEmpty Then c.BackColor = a.BackColor
        End Sub
    End Module

    Public Class LabelControl
        Inherits Label
        ''' <summary>
        ''' Nothing copies this Appearance onto the label, so its font and colours are never used,
        ''' whereas a DevExpress LabelControl draws its text with its Appearance settings.
        ''' </summary>
        Public ReadOnly Property Appearance As New AppearanceObject
    End Class

    Public Class SimpleButton
        Inherits Button
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        ''' <summary>
        ''' The Appearance is copied only once, when the control is created, so later changes to it
        ''' are not shown, unlike DevExpress, where a change to an appearance repaints the button.
        ''' </summary>
        Protected Overrides Sub OnCreateControl()
            Apply(Me, Appearance)
            MyBase.OnCreateControl()
        End Sub
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Apply(Me, Appearance)
        End Sub
    End Class

    ''' <summary>Two panels; SplitterPosition is the size of the fixed panel (Panel1 unless Panel2 is fixed).</summary>
    Public Class SplitContainerControl
        Inherits SplitContainer
        Private pos As Integer = -1, fixedP As SplitFixedPanel = SplitFixedPanel.Panel1, horiz As Boolean = True
        Private vis As SplitPanelVisibility
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property ContentImageAlignment As ContentAlignment
        Public Sub New()
            Orientation = Orientation.Vertical
        End Sub
        Public Property Horizontal As Boolean
            Get
                Return horiz
            End Get
            Set(ByVal value As Boolean)
                horiz = value
                Orientation = If(value, Orientation.Vertical, Orientation.Horizontal)
                Place()
            End Set
        End Property
        Public Shadows Property FixedPanel As SplitFixedPanel
            Get
                Return fixedP
            End Get
            Set(ByVal value As SplitFixedPanel)
                fixedP = value
                MyBase.FixedPanel = CType(CInt(value), FixedPanel)
                Place()
            End Set
        End Property
        Public Property SplitterPosition As Integer
            Get
                Return pos
            End Get
            Set(ByVal value As Integer)
                pos = value
                Place()
            End Set
        End Property
        Public Property PanelVisibility As SplitPanelVisibility
            Get
                Return vis
            End Get
            Set(ByVal value As SplitPanelVisibility)
                vis = value
                Panel1Collapsed = value = SplitPanelVisibility.Panel2
                Panel2Collapsed = value = SplitPanelVisibility.Panel1
            End Set
        End Property
        Private Sub Place()
            If pos < 0 Then Return
            Dim total = If(Orientation = Orientation.Vertical, Width, Height)
            Dim d = If(fixedP = SplitFixedPanel.Panel2, total - pos - SplitterWidth, pos)
            If d > Panel1MinSize AndAlso d < total - Panel2MinSize - SplitterWidth Then SplitterDistance = d
        End Sub
        Protected Overrides Sub OnSizeChanged(ByVal e As EventArgs)
            MyBase.OnSizeChanged(e)
            Place()
        End Sub
        Protected Overrides Sub OnCreateControl()
            Apply(Me, Appearance)
            MyBase.OnCreateControl()
            Place()
        End Sub
    End Class

    Public Class ProgressBarControl
        Inherits ProgressBar
        Implements ISupportInitialize
        Public ReadOnly Property Properties As New Repository.RepositoryItemProgressBar
        Public Property ShowProgressInTaskBar As Boolean
        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(ByVal v As Object)
                Sync()
                Value = Math.Max(Minimum, Math.Min(Maximum, CInt(Val(If(v, 0)))))
            End Set
        End Property
        Public Shadows Sub PerformStep()
            Sync()
            Value = Math.Min(Maximum, Value + Properties.Step)
        End Sub
        Private Sub Sync()
            If Maximum <> Properties.Maximum Then Maximum = Properties.Maximum
            If Minimum <> Properties.Minimum Then Minimum = Properties.Minimum
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Sync()
        End Sub
    End Class

    Public Class DateEdit
        Inherits DateTimePicker
        Implements ISupportInitialize
        Public ReadOnly Property Properties As New Repository.RepositoryItemDateEdit
        Public Sub New()
            ' The date is always shown in the short pattern, and Properties.DisplayFormat and
            ' EditFormat are never read, whereas a DevExpress DateEdit formats its text by them.
            Format = DateTimePickerFormat.Short
        End Sub
        Public Property DateTime As Date
            Get
                Return Value
            End Get
            Set(ByVal v As Date)
                Value = v
            End Set
        End Property
        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(ByVal v As Object)
                ' Nothing or DBNull leaves the previous date in place, and the getter always
                ' returns a Date, whereas a DevExpress DateEdit given null shows an empty box and
                ' returns null.
                If v IsNot Nothing AndAlso Not IsDBNull(v) Then Value = CDate(v)
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If Properties.Appearance.Font IsNot Nothing Then Font = Properties.Appearance.Font
        End Sub
    End Class

    Public Class CheckEdit
        Inherits CheckBox
        Implements ISupportInitialize
        Public ReadOnly Property Properties As New Repository.RepositoryItemCheckEdit
        Public Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(ByVal v As Object)
                Checked = v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso CBool(v)
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If Properties.Caption <> "" Then Text = Properties.Caption
        End Sub
    End Class

    ''' <summary>An on/off switch: a push-like check box showing OnText or OffText.</summary>
    Public Class ToggleSwitch
        Inherits CheckBox
        Implements ISupportInitialize
        Public ReadOnly Property Properties As New Repository.RepositoryItemToggleSwitch
        Public Sub New()
            Appearance = Windows.Forms.Appearance.Button
            Text = Properties.OffText
        End Sub
        Public Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(ByVal v As Object)
                Checked = v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso CBool(v)
            End Set
        End Property
        Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
            Text = If(Checked, Properties.OnText, Properties.OffText)
            MyBase.OnCheckedChanged(e)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Text = If(Checked, Properties.OnText, Properties.OffText)
        End Sub
    End Class

    ''' <summary>Shows its EditValue as a link.</summary>
    Public Class HyperLinkEdit
        Inherits LinkLabel
        Implements ISupportInitialize
        Public ReadOnly Property Properties As New Repository.RepositoryItemHyperLinkEdit
        Public Property EditValue As Object
            Get
                ' The getter returns the shown text, so a number set as EditValue comes back as a
                ' string, whereas DevExpress returns the object that was set.
                Return Text
            End Get
            Set(ByVal v As Object)
                Text = If(v Is Nothing OrElse IsDBNull(v), "", v.ToString)
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If Properties.Appearance.Font IsNot Nothing Then Font = Properties.Appearance.Font
        End Sub
    End Class

    Public Class ImageComboBoxEdit
        Inherits ComboBox
        Private ReadOnly props As Repository.RepositoryItemImageComboBox
        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            props = New Repository.RepositoryItemImageComboBox(Me)
        End Sub
        Public ReadOnly Property Properties As Repository.RepositoryItemImageComboBox
            Get
                Return props
            End Get
        End Property
        Public Property EditValue As Object
            Get
                Return SelectedItem
            End Get
            Set(ByVal v As Object)
                SelectedItem = v
            End Set
        End Property
    End Class
End Namespace
