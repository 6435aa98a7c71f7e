' Stand-in for ComponentOne Input for WinForms (C1.Win.C1Input): C1TextBox and C1NumericEdit are TextBoxes holding a
' typed Value shown in its format, C1DateEdit a DateTimePicker, C1Button/C1CheckBox/C1PictureBox the plain controls;
' only the members the project uses.
Imports System.ComponentModel
Imports System.Globalization

Namespace C1.Win.C1Input

    Public Enum VisualStyle
        Custom
        System
        Office2007Blue
        Office2007Silver
        Office2007Black
        Office2010Blue
        Office2010Silver
        Office2010Black
    End Enum

    Public Enum FormatTypeEnum
        DefaultFormat
        FormattedInput
        StandardNumber
        Currency
        Percent
        ShortDate
        ShortDateShortTime
    End Enum

    <Flags>
    Public Enum DropDownControlButtonFlags
        None = 0
        DropDown = 1
        UpDown = 2
        Modal = 4
    End Enum

    <Flags>
    Public Enum FormatInfoInheritFlags
        None = 0
        FormatType = 1
        CustomFormat = 2
        NullText = 4
        EmptyAsNull = 8
        TrimStart = 16
        TrimEnd = 32
        CaseSensitive = 64
        All = 127
    End Enum

    ''' <summary>How a value is shown or edited.</summary>
    Public Class FormatInfo
        Friend Changed As Action
        Private _formatType As FormatTypeEnum

        Public Property FormatType As FormatTypeEnum
            Get
                Return _formatType
            End Get
            Set(value As FormatTypeEnum)
                _formatType = value
                Inherit = Inherit And Not FormatInfoInheritFlags.FormatType
                If Changed IsNot Nothing Then Changed()
            End Set
        End Property

        Public Property Inherit As FormatInfoInheritFlags = FormatInfoInheritFlags.All
        ''' <summary>
        ''' CustomFormat and NullText are only stored in this stub and nothing reads them, so a null
        ''' value shows as an empty box. ComponentOne shows NullText for a null value and formats by
        ''' CustomFormat.
        ''' </summary>
        Public Property CustomFormat As String = ""
        Public Property NullText As String = ""
    End Class

    Public Class DropDownStyleInfo
        Public Property BackColor As Color = SystemColors.Window
        Public Property Font As Font
        Public Property VisualStyle As VisualStyle
        Public Property VisualStyleBaseStyle As VisualStyle
    End Class

    ''' <summary>A text box holding a Value of DataType; out of focus the value is shown in its display format.</summary>
    Public Class C1TextBox
        Inherits TextBox
        Implements ISupportInitialize

        Private _dataType As Type = GetType(String)
        Private _formatType As FormatTypeEnum = FormatTypeEnum.DefaultFormat

        Public Sub New()
            ' Like the real edit, it can sit transparent on a panel.
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            DisplayFormat.Changed = AddressOf ShowValue
            EditFormat.Changed = AddressOf ShowValue
        End Sub

        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo
        ''' <summary>
        ''' Calculator, ImagePadding, the visual styles and the two colours are only kept in this
        ''' stub and change nothing on screen. VisibleButtons draws no button either: its UpDown
        ''' flag only lets the arrow keys step a number by 1. ComponentOne draws the drop-down and
        ''' spin buttons and paints the control by these properties.
        ''' </summary>
        Public ReadOnly Property Calculator As New DropDownStyleInfo
        Public Property VisibleButtons As DropDownControlButtonFlags
        Public Property ImagePadding As Padding
        Public Property VisualStyle As VisualStyle
        Public Property VisualStyleBaseStyle As VisualStyle
        Public Property BorderColor As Color = SystemColors.WindowFrame
        Public Property DisabledForeColor As Color = SystemColors.GrayText
        Public Property TextDetached As Boolean
        Public Property TrimStart As Boolean
        Public Property TrimEnd As Boolean

        Public Property DataType As Type
            Get
                Return _dataType
            End Get
            Set(value As Type)
                _dataType = If(value, GetType(String))
            End Set
        End Property

        Public Property FormatType As FormatTypeEnum
            Get
                Return _formatType
            End Get
            Set(value As FormatTypeEnum)
                _formatType = value
                ShowValue()
            End Set
        End Property

        Private ReadOnly Property IsNumeric As Boolean
            Get
                Return _dataType IsNot GetType(String) AndAlso _dataType IsNot GetType(Date) AndAlso _dataType IsNot GetType(Object) AndAlso _dataType IsNot GetType(Boolean)
            End Get
        End Property

        Private Function EffectiveFormat(f As FormatInfo) As FormatTypeEnum
            Return If((f.Inherit And FormatInfoInheritFlags.FormatType) = 0, f.FormatType, _formatType)
        End Function

        ''' <summary>The value typed or set: of DataType, or DBNull when the box is empty.</summary>
        <Browsable(False)> Public Property Value As Object
            Get
                Dim t = Text
                If TrimStart Then t = t.TrimStart()
                If TrimEnd Then t = t.TrimEnd()
                If Not IsNumeric AndAlso _dataType IsNot GetType(Date) Then Return t
                If t.Trim() = "" Then Return DBNull.Value
                If _dataType Is GetType(Date) Then
                    Dim d As Date
                    Return If(Date.TryParse(t, d), CObj(d), DBNull.Value)
                End If
                Dim pct = t.Contains(CultureInfo.CurrentCulture.NumberFormat.PercentSymbol)
                t = t.Replace(CultureInfo.CurrentCulture.NumberFormat.PercentSymbol, "").Trim()
                Dim n As Decimal
                If Not Decimal.TryParse(t, NumberStyles.Any, CultureInfo.CurrentCulture, n) AndAlso
                   Not Decimal.TryParse(t, NumberStyles.Any, CultureInfo.InvariantCulture, n) Then Return DBNull.Value
                If pct OrElse EffectiveFormat(DisplayFormat) = FormatTypeEnum.Percent Then n /= 100D
                Return Convert.ChangeType(If(_dataType Is GetType(Integer) OrElse _dataType Is GetType(Long) OrElse _dataType Is GetType(Short), Math.Round(n), n), _dataType)
            End Get
            Set(value As Object)
                If value Is Nothing OrElse TypeOf value Is DBNull Then
                    Text = ""
                ElseIf IsNumeric AndAlso TypeOf value Is String Then
                    Text = CStr(value)
                    Text = FormatValue(Me.Value)
                Else
                    Text = FormatValue(value)
                End If
            End Set
        End Property

        Private Function FormatValue(v As Object) As String
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return ""
            Dim f = EffectiveFormat(If(Focused, EditFormat, DisplayFormat))
            Dim fmt = TryCast(v, IFormattable)
            If fmt Is Nothing Then Return v.ToString()
            Select Case f
                Case FormatTypeEnum.Currency : Return fmt.ToString("C2", CultureInfo.CurrentCulture)
                Case FormatTypeEnum.StandardNumber : Return fmt.ToString("N2", CultureInfo.CurrentCulture)
                Case FormatTypeEnum.Percent : Return fmt.ToString("P2", CultureInfo.CurrentCulture)
                Case FormatTypeEnum.ShortDate : Return fmt.ToString("d", CultureInfo.CurrentCulture)
                Case FormatTypeEnum.ShortDateShortTime : Return fmt.ToString("g", CultureInfo.CurrentCulture)
                Case Else : Return fmt.ToString(Nothing, CultureInfo.CurrentCulture)
            End Select
        End Function

        Private Sub ShowValue()
            If Not IsNumeric OrElse Text = "" Then Return
            Dim v = Value
            If Not TypeOf v Is DBNull Then Text = FormatValue(v)
        End Sub

        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e)
            ShowValue()
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            MyBase.OnLeave(e)
            ShowValue()
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If IsNumeric AndAlso (VisibleButtons And DropDownControlButtonFlags.UpDown) <> 0 AndAlso Not [ReadOnly] AndAlso (e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down) Then
                Dim v = Value
                Value = If(TypeOf v Is DBNull, 0D, Convert.ToDecimal(v)) + If(e.KeyCode = Keys.Up, 1D, -1D)
                e.Handled = True
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A numeric box (Decimal unless DataType says otherwise), right-aligned.</summary>
    Public Class C1NumericEdit
        Inherits C1TextBox

        Public Sub New()
            DataType = GetType(Decimal)
            TextAlign = HorizontalAlignment.Right
        End Sub
    End Class

    ''' <summary>A date box with a drop-down calendar.</summary>
    Public Class C1DateEdit
        Inherits DateTimePicker
        Implements ISupportInitialize

        Private _formatType As FormatTypeEnum = FormatTypeEnum.ShortDate

        Public Sub New()
            Format = DateTimePickerFormat.Short
        End Sub

        ''' <summary>
        ''' DisplayFormat and EditFormat are kept but never read by this picker, so only FormatType
        ''' changes what it shows. ComponentOne formats the date by them.
        ''' </summary>
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo
        Public ReadOnly Property Calendar As New DropDownStyleInfo
        Public Property ImagePadding As Padding
        Public Property BorderStyle As BorderStyle = BorderStyle.Fixed3D
        Public Property VisualStyle As VisualStyle
        Public Property VisualStyleBaseStyle As VisualStyle

        Public Property FormatType As FormatTypeEnum
            Get
                Return _formatType
            End Get
            Set(value As FormatTypeEnum)
                _formatType = value
                If value = FormatTypeEnum.ShortDateShortTime Then
                    Format = DateTimePickerFormat.Custom
                    CustomFormat = CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern & " " & CultureInfo.CurrentCulture.DateTimeFormat.ShortTimePattern
                Else
                    Format = DateTimePickerFormat.Short
                End If
            End Set
        End Property

        ''' <summary>The date; a string is read as a date, Nothing or DBNull leave it.</summary>
        Public Shadows Property Value As Object
            Get
                Return MyBase.Value
            End Get
            Set(value As Object)
                ' Nothing or DBNull leave the shown date unchanged in this stub. ComponentOne's
                ' date edit takes DBNull as an empty value and shows the box blank.
                If value Is Nothing OrElse TypeOf value Is DBNull Then Return
                MyBase.Value = CDate(value)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class C1Button
        Inherits Button

        Public Property VisualStyle As VisualStyle
        Public Property VisualStyleBaseStyle As VisualStyle
    End Class

    Public Class C1CheckBox
        Inherits CheckBox

        Public Property BorderStyle As BorderStyle
        Public Property VisualStyle As VisualStyle
        Public Property VisualStyleBaseStyle As VisualStyle

        ''' <summary>Checked state as a value: True/False, DBNull (or Nothing) for indeterminate.</summary>
        Public Property Value As Object
            Get
                If CheckState = CheckState.Indeterminate Then Return DBNull.Value
                Return Checked
            End Get
            Set(value As Object)
                If value Is Nothing OrElse TypeOf value Is DBNull Then
                    CheckState = If(ThreeState, CheckState.Indeterminate, CheckState.Unchecked)
                Else
                    Checked = CBool(value)
                End If
            End Set
        End Property
    End Class

    Public Class C1PictureBox
        Inherits PictureBox
    End Class

End Namespace
