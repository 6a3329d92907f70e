' Stand-in for National Instruments Measurement Studio (NationalInstruments.UI), which is
' commercial and served by no package registry. It holds only the members that Hitch's forms
' call: NumericEdit is a WinForms NumericUpDown, and Led draws a filled circle.

Namespace NationalInstruments.UI

    Public Class Range
        Public ReadOnly Minimum As Double
        Public ReadOnly Maximum As Double

        Public Sub New(ByVal minimum As Double, ByVal maximum As Double)
            Me.Minimum = minimum
            Me.Maximum = maximum
        End Sub
    End Class

    Public Class NumericFormatMode
        Public ReadOnly Digits As Integer

        Private Sub New(ByVal digits As Integer)
            Me.Digits = digits
        End Sub

        Public Shared Function CreateSimpleDoubleMode(ByVal digits As Integer) As NumericFormatMode
            Return New NumericFormatMode(digits)
        End Function
    End Class

    Public Enum LedStyle
        Round3D
    End Enum

End Namespace

Namespace NationalInstruments.UI.WindowsForms

    Public Class NumericEdit
        Inherits NumericUpDown

        Public Shadows Property Value() As Double
            Get
                Return CDbl(MyBase.Value)
            End Get
            Set(ByVal value As Double)
                MyBase.Value = CDec(value)
            End Set
        End Property

        Public WriteOnly Property Range() As Range
            Set(ByVal value As Range)
                Minimum = CDec(value.Minimum)
                Maximum = CDec(value.Maximum)
            End Set
        End Property

        Public WriteOnly Property FormatMode() As NumericFormatMode
            Set(ByVal value As NumericFormatMode)
                DecimalPlaces = value.Digits
            End Set
        End Property

        ' Kept but not handed to NumericUpDown: Mono draws right-aligned text outside the box.
        Public Shadows Property TextAlign As HorizontalAlignment

        Public WriteOnly Property CoercionInterval() As Double
            Set(ByVal value As Double)
                Increment = CDec(value)
            End Set
        End Property
    End Class

    Public Class Led
        Inherits Control
        Implements ISupportInitialize

        Private _value As Boolean
        Private _onColor As Color = Color.Lime
        Private _offColor As Color = Color.DarkGreen

        ''' <summary>
        ''' Only stored. OnPaint ignores it, so every style draws the same flat circle, unlike
        ''' Measurement Studio, where the style changes the look of the LED.
        ''' </summary>
        Public Property LedStyle As LedStyle

        Public Property Value() As Boolean
            Get
                Return _value
            End Get
            Set(ByVal value As Boolean)
                _value = value
                Invalidate()
            End Set
        End Property

        Public Property OnColor() As Color
            Get
                Return _onColor
            End Get
            Set(ByVal value As Color)
                _onColor = value
                Invalidate()
            End Set
        End Property

        Public Property OffColor() As Color
            Get
                Return _offColor
            End Get
            Set(ByVal value As Color)
                _offColor = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Using brush As New SolidBrush(If(_value, _onColor, _offColor))
                e.Graphics.FillEllipse(brush, 1, 1, Width - 3, Height - 3)
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
