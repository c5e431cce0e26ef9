' Stands in for Syncfusion's editor controls (Syncfusion.Windows.Forms.Tools): TextBoxExt,
' CurrencyTextBox, IntegerTextBox, DateTimePickerAdv (+ its Calendar), ComboDropDown, ComboBoxAdv
' and AutoLabel. Each is built on the WinForms control it extends; the number boxes keep their
' value and show it formatted in the current culture.
Imports System.ComponentModel
Imports System.Globalization

Namespace Syncfusion.Windows.Forms.Tools
    Public Class TextBoxExt
        Inherits TextBox
        Implements ISupportInitialize

        Public Enum theme
            [Default] = 0
            Metro = 1
        End Enum

        Public Property BeforeTouchSize As Size
        Public Property Metrocolor As Color
        ''' <summary>
        ''' Style and Metrocolor are only stored in this stub, so the box keeps the native border,
        ''' while in the real TextBoxExt the Metro style draws the border in Metrocolor.
        ''' </summary>
        Public Property Style As theme
        Public Property ThemeName As String
        Public Overridable Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Base of the number boxes: holds the value, shows it formatted, and reads back
    ''' what the user types (on every text change; reformatted when the box is left).</summary>
    Public MustInherit Class NumberTextBoxBase
        Inherits TextBoxExt
        Private _busy As Boolean
        Public Property AccessibilityEnabled As Boolean

        Protected MustOverride Function Format() As String
        Protected MustOverride Sub Parse(text As String)

        Protected Sub ShowValue()
            _busy = True
            Text = Format()
            _busy = False
        End Sub
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Not _busy Then Parse(Text)
            MyBase.OnTextChanged(e)
        End Sub
        Protected Overrides Sub OnLeave(e As EventArgs)
            ShowValue()
            MyBase.OnLeave(e)
        End Sub
        Public Overrides Sub EndInit()
            ShowValue()
        End Sub

        ''' <summary>Digits, a leading minus and the last decimal separator of the text.</summary>
        Friend Shared Function Digits(text As String, decimalSep As String) As String
            Dim t = If(text, "")
            Dim cut = If(decimalSep = "", -1, t.LastIndexOf(decimalSep))
            Dim whole = If(cut < 0, t, t.Substring(0, cut))
            Dim frac = If(cut < 0, "", t.Substring(cut + decimalSep.Length))
            Dim keep = Function(s As String) New String(s.Where(Function(c) Char.IsDigit(c)).ToArray())
            Dim r = keep(whole) & If(keep(frac) = "", "", "." & keep(frac))
            If r = "" Then Return ""
            Return If(t.Contains("-") OrElse t.Contains("("), "-", "") & r
        End Function
    End Class

    Public Class CurrencyTextBox
        Inherits NumberTextBoxBase
        Private _value As Decimal
        Private _digits As Integer = CultureInfo.CurrentCulture.NumberFormat.CurrencyDecimalDigits

        Public Property NullString As String = ""
        Public Property DecimalValue As Decimal
            Get
                Return _value
            End Get
            Set(value As Decimal)
                _value = value
                ShowValue()
            End Set
        End Property
        Public Property CurrencyDecimalDigits As Integer
            Get
                Return _digits
            End Get
            Set(value As Integer)
                _digits = Math.Max(0, Math.Min(99, value))
                ShowValue()
            End Set
        End Property
        Public Property BackGroundColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property

        Private Function Info() As NumberFormatInfo
            Dim f = CType(CultureInfo.CurrentCulture.NumberFormat.Clone(), NumberFormatInfo)
            f.CurrencyDecimalDigits = _digits
            Return f
        End Function
        Protected Overrides Function Format() As String
            Return _value.ToString("C", Info())
        End Function
        Protected Overrides Sub Parse(text As String)
            Dim f = Info(), d As Decimal
            If text.Trim() = "" OrElse text = NullString Then
                _value = 0
            ElseIf Decimal.TryParse(text, NumberStyles.Currency, f, d) Then
                _value = d
            ElseIf Decimal.TryParse(Digits(text, f.CurrencyDecimalSeparator), NumberStyles.Number, CultureInfo.InvariantCulture, d) Then
                _value = d
            Else
                _value = 0
            End If
        End Sub
    End Class

    Public Class IntegerTextBox
        Inherits NumberTextBoxBase
        Private _value As Long
        Private _sep As String = CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator

        Public Property IntegerValue As Long
            Get
                Return _value
            End Get
            Set(value As Long)
                _value = value
                ShowValue()
            End Set
        End Property
        Public Property NumberGroupSeparator As String
            Get
                Return _sep
            End Get
            Set(value As String)
                _sep = If(value, "")
                ShowValue()
            End Set
        End Property

        Protected Overrides Function Format() As String
            Dim f = CType(NumberFormatInfo.InvariantInfo.Clone(), NumberFormatInfo)
            f.NumberGroupSeparator = _sep
            Return _value.ToString("N0", f)
        End Function
        Protected Overrides Sub Parse(text As String)
            Dim d As Decimal
            If Not Decimal.TryParse(Digits(text, ""), NumberStyles.Number, CultureInfo.InvariantCulture, d) Then d = 0
            _value = CLng(Math.Max(Long.MinValue, Math.Min(Long.MaxValue, d)))
        End Sub
    End Class

    ''' <summary>The drop-down calendar's settings (kept; the native calendar is shown).</summary>
    Public Class MonthCalendarAdv
        Implements ISupportInitialize
        Public Property BorderColor As Color
        Public Property BorderStyle As BorderStyle
        Public Property BottomHeight As Integer
        Public Property Culture As CultureInfo
        Public Property DayNamesColor As Color
        Public Property DayNamesFont As Font
        Public Property DaysFont As Font
        Public Property Font As Font
        Public Property GridLines As Syncfusion.Windows.Forms.Grid.GridBorderStyle
        Public Property HeaderEndColor As Color
        Public Property HeaderFont As Font
        Public Property HeaderHeight As Integer
        Public Property HeaderStartColor As Color
        Public Property HighlightColor As Color
        Public Property Iso8601CalenderFormat As Boolean
        Public Property Location As Point
        Public Property MetroColor As Color
        Public Property Name As String
        Public Property ScrollButtonSize As Size
        Public Property Style As VisualStyle
        Public Property TabIndex As Integer
        Public Property WeekFont As Font
        Public ReadOnly Property NoneButton As New ButtonAdv()
        Public ReadOnly Property TodayButton As New ButtonAdv()
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class DateTimePickerAdv
        Inherits DateTimePicker
        Implements ISupportInitialize
        Public ReadOnly Property Calendar As New MonthCalendarAdv()
        Public Property Border3DStyle As Border3DStyle
        Public Property BorderColor As Color
        Public Property BorderStyle As BorderStyle
        Public Property CalendarSize As Size
        Public Property Culture As CultureInfo
        Public Property DropDownImage As Image
        Public Property DropDownNormalColor As Color
        Public Property DropDownPressedColor As Color
        Public Property DropDownSelectedColor As Color
        Public Property MetroColor As Color
        ''' <summary>
        ''' ShowDropButton is only stored in this stub, so the native drop-down button always shows,
        ''' unlike the real DateTimePickerAdv, which hides its drop button when this is False.
        ''' </summary>
        Public Property ShowDropButton As Boolean = True
        Public Property Style As VisualStyle
        ''' <summary>Also the picker's MinDate where the native picker allows that date.</summary>
        Public Property MinValue As Date
            Get
                Return MinDate
            End Get
            Set(value As Date)
                MinDate = If(value < DateTimePicker.MinimumDateTime, DateTimePicker.MinimumDateTime, value)
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ComboDropDown
        Inherits ComboBox
        Implements ISupportInitialize
        Public Property BeforeTouchSize As Size
        Public Property Style As VisualStyle
        Public Property ThemeName As String
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ComboBoxAdv
        Inherits ComboDropDown
        Public Property TextBoxHeight As Integer
    End Class

    ''' <summary>A Label that sits beside its LabeledControl, at the control's location plus
    ''' (DX, DY), in the same parent, and follows the control when it moves. Without DX/DY it is
    ''' placed left of the control, or above it for Top/TopLeft.</summary>
    Public Class AutoLabel
        Inherits Label
        Implements ISupportInitialize
        Private _ctl As Control
        Private _dx, _dy As Integer
        Private _offsetSet As Boolean
        Private _pos As AutoLabelPosition

        Public Sub New()
            AutoSize = True
        End Sub

        Public Property LabeledControl As Control
            Get
                Return _ctl
            End Get
            Set(value As Control)
                If _ctl IsNot Nothing Then
                    RemoveHandler _ctl.LocationChanged, AddressOf Follow
                    RemoveHandler _ctl.SizeChanged, AddressOf Follow
                    RemoveHandler _ctl.ParentChanged, AddressOf Follow
                End If
                _ctl = value
                If _ctl IsNot Nothing Then
                    AddHandler _ctl.LocationChanged, AddressOf Follow
                    AddHandler _ctl.SizeChanged, AddressOf Follow
                    AddHandler _ctl.ParentChanged, AddressOf Follow
                End If
                Reposition()
            End Set
        End Property
        Public Property Position As AutoLabelPosition
            Get
                Return _pos
            End Get
            Set(value As AutoLabelPosition)
                _pos = value
                Reposition()
            End Set
        End Property
        Public Property DX As Integer
            Get
                Return _dx
            End Get
            Set(value As Integer)
                _dx = value
                _offsetSet = True
                Reposition()
            End Set
        End Property
        Public Property DY As Integer
            Get
                Return _dy
            End Get
            Set(value As Integer)
                _dy = value
                _offsetSet = True
                Reposition()
            End Set
        End Property

        Private Sub Follow(sender As Object, e As EventArgs)
            Reposition()
        End Sub

        Private Sub Reposition()
            If _ctl Is Nothing Then Return
            If _ctl.Parent IsNot Nothing AndAlso Parent IsNot _ctl.Parent Then _ctl.Parent.Controls.Add(Me)
            Dim x = _dx, y = _dy
            If Not _offsetSet Then
                If _pos = AutoLabelPosition.Top OrElse _pos = AutoLabelPosition.TopLeft Then
                    x = 0 : y = -Height - 2
                Else
                    x = -Width - 3 : y = (_ctl.Height - Height) \ 2
                End If
            End If
            ' A label left of the control never runs into it, whatever width its font gives it.
            If x < 0 Then x = Math.Min(x, -Width - 2)
            Location = New Point(_ctl.Left + x, _ctl.Top + y)
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            Reposition()
        End Sub
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Reposition()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Reposition()
        End Sub
    End Class
End Namespace
