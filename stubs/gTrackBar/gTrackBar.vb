' Stand-in for the gTrackBar slider control, which no package registry serves.
' It hands the real work to Windows Forms' own TrackBar and shows the current value beside it;
' the look-only properties (colours, fonts, shapes, caps, sizes) just keep their values.
Public Class gTrackBar
    Inherits UserControl

    Public Enum eBrushStyle
        Solid
    End Enum

    Public Enum eShape
        Round
    End Enum

    Public Enum eTickType
        Normal
    End Enum

    Public Enum eValueBox
        [Default]
    End Enum

    Private ReadOnly bar As New TrackBar
    Private ReadOnly box As New Label

    Public Sub New()
        bar.Dock = DockStyle.Fill
        box.Dock = DockStyle.Right
        box.Width = 40
        box.TextAlign = ContentAlignment.MiddleCenter
        box.Text = bar.Value.ToString
        ' On a change, only the value label beside the bar is updated; this stub raises no
        ' ValueChanged event of its own, whereas the real gTrackBar does.
        AddHandler bar.ValueChanged, Sub() box.Text = bar.Value.ToString
        Controls.Add(bar)
        Controls.Add(box)
    End Sub

    Public Property Value As Integer
        Get
            Return bar.Value
        End Get
        Set(value As Integer)
            bar.Value = value
        End Set
    End Property

    Public Property MinValue As Integer
        Get
            Return bar.Minimum
        End Get
        Set(value As Integer)
            bar.Minimum = value
        End Set
    End Property

    Public Property MaxValue As Integer
        Get
            Return bar.Maximum
        End Get
        Set(value As Integer)
            bar.Maximum = value
        End Set
    End Property

    Public Property ChangeSmall As Integer
        Get
            Return bar.SmallChange
        End Get
        Set(value As Integer)
            bar.SmallChange = value
        End Set
    End Property

    Public Property ChangeLarge As Integer
        Get
            Return bar.LargeChange
        End Get
        Set(value As Integer)
            bar.LargeChange = value
        End Set
    End Property

    Public Property TickInterval As Integer
        Get
            Return bar.TickFrequency
        End Get
        Set(value As Integer)
            bar.TickFrequency = value
        End Set
    End Property

    Public Property Orientation As Orientation
        Get
            Return bar.Orientation
        End Get
        Set(value As Orientation)
            bar.Orientation = value
        End Set
    End Property

    Public Property AButColorA As Color
    Public Property AButColorB As Color
    Public Property AButColorBorder As Color
    Public Property ArrowColorDown As Color
    Public Property ArrowColorHover As Color
    Public Property ArrowColorUp As Color
    Public Property BorderColor As Color
    Public Property BorderShow As Boolean
    Public Property BrushDirection As Drawing2D.LinearGradientMode
    Public Property BrushStyle As eBrushStyle
    Public Property ColorDown As Color
    Public Property ColorDownBorder As Color
    Public Property ColorDownHiLt As Color
    Public Property ColorHover As Color
    Public Property ColorHoverBorder As Color
    Public Property ColorHoverHiLt As Color
    Public Property ColorUp As Color
    Public Property ColorUpBorder As Color
    Public Property ColorUpHiLt As Color
    Public Property FloatValue As Boolean
    Public Property FloatValueFont As Font
    Public Property FloatValueFontColor As Color
    ''' <summary>
    ''' The label text is kept but never drawn, even when LabelShow is True, whereas the real
    ''' control paints it alongside the slider.
    ''' </summary>
    Public Property Label As String
    Public Property LabelAlighnment As StringAlignment
    Public Property LabelColor As Color
    Public Property LabelFont As Font
    Public Property LabelPadding As Padding
    Public Property LabelShow As Boolean
    Public Property ShowFocus As Boolean
    Public Property SliderCapEnd As Drawing2D.LineCap
    Public Property SliderCapStart As Drawing2D.LineCap
    Public Property SliderColorHigh As Color
    Public Property SliderColorLow As Color
    Public Property SliderFocalPt As PointF
    Public Property SliderHighlightPt As PointF
    Public Property SliderShape As eShape
    Public Property SliderSize As Size
    Public Property SliderWidth As Integer
    Public Property TickColor As Color
    Public Property TickType As eTickType
    Public Property TickWidth As Integer
    Public Property UpDownAutoWidth As Boolean
    Public Property UpDownWidth As Integer
    Public Property ValueBox As eValueBox
    Public Property ValueBoxBackColor As Color
    Public Property ValueBoxBorder As Color
    Public Property ValueBoxFont As Font
    Public Property ValueBoxFontColor As Color
    Public Property ValueBoxShape As eShape
    Public Property ValueBoxSize As Size

End Class
