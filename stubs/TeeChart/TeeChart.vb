' Stand-in for the TeeChart ActiveX chart control: the TeeChart namespace part (series, value
' lists, axes, header, zoom, annotation tools). The real control is a COM component that cannot
' be had on this machine. This is original code written only from what
' HEM4300RCU/Frm_curve.vb calls; it holds only those members. The control itself is
' AxTeeChart.AxTChart in AxTChart.vb.
Option Strict On

Imports System.Collections.Generic
Imports System.Drawing

Namespace TeeChart

    ''' <summary>Mouse cursor a series shows while the pointer is over one of its points.</summary>
    Public Enum CursorConstants
        crHandPoint = 1
    End Enum

    ''' <summary>One series of (X, Y) points, drawn as a line with a marker at each point.</summary>
    Public Interface ISeries
        ''' <summary>Removes every point.</summary>
        Sub Clear()
        ''' <summary>Appends a point and returns its index. Color is an OLE color (&amp;H00BBGGRR).</summary>
        Function AddXY(AX As Double, AY As Double, AXLabel As String, Color As Integer) As Integer
        ''' <summary>.NET numeric format of the Y value written above each point.</summary>
        Property ValueFormat As String
        ''' <summary>Cursor shown while the pointer is over a point of this series (0: none).</summary>
        Property Cursor As CursorConstants
        ''' <summary>Index of the point at client position (X, Y), or -1 if none is there.</summary>
        Function Clicked(X As Integer, Y As Integer) As Integer
        ''' <summary>Bottom-axis value at a client X position.</summary>
        Function XScreenToValue(ScreenPos As Integer) As Double
        ''' <summary>Left-axis value at a client Y position.</summary>
        Function YScreenToValue(ScreenPos As Integer) As Double
        ''' <summary>Y value of a point. Reading past the last point gives 0; writing there is ignored.</summary>
        Property PointValue(Index As Integer) As Double
        ''' <summary>Items(0) holds the X values, Items(1) the Y values.</summary>
        ReadOnly Property ValueLists As ValueLists
    End Interface

    ''' <summary>The value lists of a series.</summary>
    Public NotInheritable Class ValueLists
        Private ReadOnly _lists As ValueList()

        Friend Sub New(ParamArray lists As ValueList())
            _lists = lists
        End Sub

        Public ReadOnly Property Items(Index As Integer) As ValueList
            Get
                Return _lists(Index)
            End Get
        End Property
    End Class

    ''' <summary>One list of numbers (the X or the Y values of a series).</summary>
    Public NotInheritable Class ValueList
        Private ReadOnly _values As New List(Of Double)
        Private ReadOnly _changed As Action

        Friend Sub New(changed As Action)
            _changed = changed
        End Sub

        ''' <summary>Reading past the last point gives 0; writing there is ignored.</summary>
        Public Property Value(Index As Integer) As Double
            Get
                If Index < 0 OrElse Index >= _values.Count Then Return 0
                Return _values(Index)
            End Get
            Set(v As Double)
                If Index < 0 OrElse Index >= _values.Count Then Return
                _values(Index) = v
                _changed()
            End Set
        End Property

        Friend ReadOnly Property Count As Integer
            Get
                Return _values.Count
            End Get
        End Property

        Friend Sub Add(v As Double)
            _values.Add(v)
        End Sub

        Friend Sub Clear()
            _values.Clear()
        End Sub
    End Class

    ''' <summary>The line series the chart holds.</summary>
    Friend NotInheritable Class LineSeries
        Implements ISeries

        Private Const HitRadius As Integer = 6
        Private ReadOnly _chart As AxTeeChart.AxTChart
        Private ReadOnly _lists As ValueLists
        Friend ReadOnly XValues As ValueList
        Friend ReadOnly YValues As ValueList
        Friend ReadOnly Labels As New List(Of String)
        Friend ReadOnly Colors As New List(Of Color)
        Private _valueFormat As String = "#,##0.###"
        Private _cursor As CursorConstants

        Friend Sub New(chart As AxTeeChart.AxTChart)
            _chart = chart
            XValues = New ValueList(AddressOf chart.Invalidate)
            YValues = New ValueList(AddressOf chart.Invalidate)
            _lists = New ValueLists(XValues, YValues)
        End Sub

        Friend ReadOnly Property Count As Integer
            Get
                Return XValues.Count
            End Get
        End Property

        Public Sub Clear() Implements ISeries.Clear
            XValues.Clear()
            YValues.Clear()
            Labels.Clear()
            Colors.Clear()
            _chart.Invalidate()
        End Sub

        Public Function AddXY(AX As Double, AY As Double, AXLabel As String, Color As Integer) As Integer Implements ISeries.AddXY
            XValues.Add(AX)
            YValues.Add(AY)
            Labels.Add(If(AXLabel, ""))
            Colors.Add(ColorTranslator.FromOle(Color))
            _chart.Invalidate()
            Return Count - 1
        End Function

        Public Property ValueFormat As String Implements ISeries.ValueFormat
            Get
                Return _valueFormat
            End Get
            Set(v As String)
                _valueFormat = If(v, "")
                _chart.Invalidate()
            End Set
        End Property

        Public Property Cursor As CursorConstants Implements ISeries.Cursor
            Get
                Return _cursor
            End Get
            Set(v As CursorConstants)
                _cursor = v
            End Set
        End Property

        Public Function Clicked(X As Integer, Y As Integer) As Integer Implements ISeries.Clicked
            Dim plot As Rectangle = _chart.PlotArea()
            Dim best As Integer = -1
            Dim bestDistance As Double = Double.MaxValue
            For i As Integer = 0 To Count - 1
                Dim p As PointF = _chart.ValueToScreen(XValues.Value(i), YValues.Value(i))
                If _chart.ClipPoints AndAlso Not RectangleF.Inflate(plot, HitRadius, HitRadius).Contains(p) Then Continue For
                Dim dx As Double = p.X - X, dy As Double = p.Y - Y
                Dim d As Double = dx * dx + dy * dy
                If d <= HitRadius * HitRadius AndAlso d < bestDistance Then
                    best = i
                    bestDistance = d
                End If
            Next
            Return best
        End Function

        Public Function XScreenToValue(ScreenPos As Integer) As Double Implements ISeries.XScreenToValue
            Return _chart.Axis.Bottom.ScreenToValue(ScreenPos)
        End Function

        Public Function YScreenToValue(ScreenPos As Integer) As Double Implements ISeries.YScreenToValue
            Return _chart.Axis.Left.ScreenToValue(ScreenPos)
        End Function

        Public Property PointValue(Index As Integer) As Double Implements ISeries.PointValue
            Get
                Return YValues.Value(Index)
            End Get
            Set(v As Double)
                YValues.Value(Index) = v
            End Set
        End Property

        Public ReadOnly Property ValueLists As ValueLists Implements ISeries.ValueLists
            Get
                Return _lists
            End Get
        End Property
    End Class

    ''' <summary>The chart's two axes.</summary>
    Public NotInheritable Class Axes
        Private ReadOnly _left As Axis
        Private ReadOnly _bottom As Axis

        Friend Sub New(chart As AxTeeChart.AxTChart)
            _left = New Axis(chart, False)
            _bottom = New Axis(chart, True)
        End Sub

        Public ReadOnly Property Left As Axis
            Get
                Return _left
            End Get
        End Property

        Public ReadOnly Property Bottom As Axis
            Get
                Return _bottom
            End Get
        End Property
    End Class

    ''' <summary>
    ''' One axis. Until SetMinMax is called its range follows the data of the series; after that
    ''' it keeps the range it was given.
    ''' </summary>
    Public NotInheritable Class Axis
        Private ReadOnly _chart As AxTeeChart.AxTChart
        Private ReadOnly _horizontal As Boolean
        Private ReadOnly _labels As AxisLabels
        Private _automatic As Boolean = True
        Private _min As Double
        Private _max As Double
        ' Range before the first zoom, put back by an unzoom drag.
        Private _hasSaved As Boolean
        Private _savedAutomatic As Boolean
        Private _savedMin As Double
        Private _savedMax As Double

        Friend Sub New(chart As AxTeeChart.AxTChart, horizontal As Boolean)
            _chart = chart
            _horizontal = horizontal
            _labels = New AxisLabels(chart)
        End Sub

        Public ReadOnly Property Minimum As Double
            Get
                Dim lo As Double, hi As Double
                GetRange(lo, hi)
                Return lo
            End Get
        End Property

        Public ReadOnly Property Maximum As Double
            Get
                Dim lo As Double, hi As Double
                GetRange(lo, hi)
                Return hi
            End Get
        End Property

        Public ReadOnly Property Labels As AxisLabels
            Get
                Return _labels
            End Get
        End Property

        Public Sub SetMinMax(AMin As Double, AMax As Double)
            _hasSaved = False
            SetRange(AMin, AMax)
        End Sub

        Friend ReadOnly Property Horizontal As Boolean
            Get
                Return _horizontal
            End Get
        End Property

        Friend Sub SetRange(lo As Double, hi As Double)
            If lo > hi Then
                Dim t As Double = lo : lo = hi : hi = t
            End If
            _min = lo
            _max = hi
            _automatic = False
            _chart.Invalidate()
        End Sub

        Friend Sub ZoomTo(lo As Double, hi As Double)
            If Not _hasSaved Then
                _savedAutomatic = _automatic
                _savedMin = _min
                _savedMax = _max
                _hasSaved = True
            End If
            SetRange(lo, hi)
        End Sub

        Friend Sub UndoZoom()
            If Not _hasSaved Then Return
            _hasSaved = False
            _automatic = _savedAutomatic
            _min = _savedMin
            _max = _savedMax
            _chart.Invalidate()
        End Sub

        ''' <summary>The range in use: the one set, or the extent of the series' values.</summary>
        Friend Sub GetRange(ByRef lo As Double, ByRef hi As Double)
            If Not _automatic Then
                lo = _min
                hi = _max
                Return
            End If
            lo = Double.MaxValue
            hi = Double.MinValue
            For Each s As LineSeries In _chart.AllSeries
                Dim list As ValueList = If(_horizontal, s.XValues, s.YValues)
                For i As Integer = 0 To list.Count - 1
                    lo = Math.Min(lo, list.Value(i))
                    hi = Math.Max(hi, list.Value(i))
                Next
            Next
            If lo > hi Then
                lo = 0
                hi = 1
            ElseIf lo = hi Then
                lo -= 1
                hi += 1
            End If
        End Sub

        ''' <summary>Client pixel coordinate (X for the bottom axis, Y for the left one) of a value.</summary>
        Friend Function ValueToScreen(v As Double) As Single
            Dim plot As Rectangle = _chart.PlotArea()
            Dim lo As Double, hi As Double
            GetRange(lo, hi)
            Dim span As Double = If(hi > lo, hi - lo, 1.0)
            If _horizontal Then
                Return CSng(plot.Left + (v - lo) / span * plot.Width)
            End If
            Return CSng(plot.Bottom - (v - lo) / span * plot.Height)
        End Function

        ''' <summary>Value at a client pixel coordinate (the inverse of ValueToScreen).</summary>
        Friend Function ScreenToValue(pos As Integer) As Double
            Dim plot As Rectangle = _chart.PlotArea()
            Dim lo As Double, hi As Double
            GetRange(lo, hi)
            Dim span As Double = If(hi > lo, hi - lo, 1.0)
            If _horizontal Then
                Return lo + (pos - plot.Left) / CDbl(plot.Width) * span
            End If
            Return lo + (plot.Bottom - pos) / CDbl(plot.Height) * span
        End Function
    End Class

    ''' <summary>Tick labels of an axis.</summary>
    Public NotInheritable Class AxisLabels
        Private ReadOnly _chart As AxTeeChart.AxTChart
        Private _valueFormat As String = "#,##0.###"

        Friend Sub New(chart As AxTeeChart.AxTChart)
            _chart = chart
        End Sub

        ''' <summary>.NET numeric format of the tick labels.</summary>
        Public Property ValueFormat As String
            Get
                Return _valueFormat
            End Get
            Set(v As String)
                _valueFormat = If(v, "")
                _chart.Invalidate()
            End Set
        End Property
    End Class

    ''' <summary>The title drawn centred above the plot.</summary>
    Public NotInheritable Class Header
        Private ReadOnly _text As TextLines

        Friend Sub New(chart As AxTeeChart.AxTChart)
            _text = New TextLines(chart)
        End Sub

        Public ReadOnly Property Text As TextLines
            Get
                Return _text
            End Get
        End Property
    End Class

    ''' <summary>Lines of text; writing a line past the end adds empty lines up to it.</summary>
    Public NotInheritable Class TextLines
        Private ReadOnly _chart As AxTeeChart.AxTChart
        Private ReadOnly _lines As New List(Of String)

        Friend Sub New(chart As AxTeeChart.AxTChart)
            _chart = chart
        End Sub

        Public Property ControlDefault(Index As Integer) As String
            Get
                If Index < 0 OrElse Index >= _lines.Count Then Return ""
                Return _lines(Index)
            End Get
            Set(v As String)
                If Index < 0 Then Throw New ArgumentOutOfRangeException(NameOf(Index))
                While _lines.Count <= Index
                    _lines.Add("")
                End While
                _lines(Index) = If(v, "")
                _chart.Invalidate()
            End Set
        End Property

        Friend ReadOnly Property Lines As IList(Of String)
            Get
                Return _lines
            End Get
        End Property
    End Class

    ''' <summary>Whether a left-button drag on the plot zooms (drag down-right) or unzooms (drag up-left).</summary>
    Public NotInheritable Class Zoom
        Private _enable As Boolean = True

        Friend Sub New()
        End Sub

        Public Property Enable As Boolean
            Get
                Return _enable
            End Get
            Set(v As Boolean)
                _enable = v
            End Set
        End Property
    End Class

    ''' <summary>The chart's tools. Each one here is an annotation (a text drawn in a corner of the plot).</summary>
    Public NotInheritable Class Tools
        Private ReadOnly _items As New List(Of Tool)

        Friend Sub New()
        End Sub

        Public ReadOnly Property Items(Index As Integer) As Tool
            Get
                Return _items(Index)
            End Get
        End Property

        Friend Sub Add(t As Tool)
            _items.Add(t)
        End Sub

        Friend ReadOnly Property All As IList(Of Tool)
            Get
                Return _items
            End Get
        End Property
    End Class

    Public NotInheritable Class Tool
        Private ReadOnly _annotation As Annotation

        Friend Sub New(annotation As Annotation)
            _annotation = annotation
        End Sub

        Public ReadOnly Property asAnnotation As Annotation
            Get
                Return _annotation
            End Get
        End Property
    End Class

    ''' <summary>Where an annotation is drawn inside the plot.</summary>
    Friend Enum AnnotationCorner
        TopRight
        TopLeft
        BottomRight
    End Enum

    ''' <summary>A text drawn in a box in one corner of the plot; nothing is drawn while it is empty.</summary>
    Public NotInheritable Class Annotation
        Private ReadOnly _chart As AxTeeChart.AxTChart
        Private _text As String = ""
        Friend ReadOnly Corner As AnnotationCorner

        Friend Sub New(chart As AxTeeChart.AxTChart, corner As AnnotationCorner)
            _chart = chart
            Me.Corner = corner
        End Sub

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(v As String)
                _text = If(v, "")
                _chart.Invalidate()
            End Set
        End Property
    End Class

End Namespace
