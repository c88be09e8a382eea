' Stand-in for the TeeChart ActiveX chart control (AxTeeChart.AxTChart). The real control is a COM
' component that cannot be had on this machine (no COM), so this is a small managed WinForms
' control, original code written only from what HEM4300RCU/Frm_curve.vb and
' Frm_curve.Designer.vb call: it holds series of points, draws them as lines with point markers
' on a left and a bottom axis, draws the header and the annotation texts, maps mouse positions
' to values, zooms by a left-button drag while Zoom.Enable is set, and raises OnMouseDown,
' OnMouseMove and OnMouseUp. Drawing is plain GDI+ in OnPaint.
'
' What the form designer would have stored in OcxState (one line series, three annotation
' tools) is what the constructor sets up; OcxState itself is only kept.
Option Strict On

Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Globalization
Imports System.Windows.Forms

Namespace AxTeeChart

    ''' <summary>
    ''' The event arguments carry only x and y, while the ActiveX control's OnMouseDown, OnMouseMove
    ''' and OnMouseUp events also pass the shift state, and OnMouseDown and OnMouseUp also pass the
    ''' mouse button.
    ''' </summary>
    Public Class ITChartEvents_OnMouseDownEvent
        Public x As Integer
        Public y As Integer

        Public Sub New(x As Integer, y As Integer)
            Me.x = x
            Me.y = y
        End Sub
    End Class

    Public Class ITChartEvents_OnMouseMoveEvent
        Public x As Integer
        Public y As Integer

        Public Sub New(x As Integer, y As Integer)
            Me.x = x
            Me.y = y
        End Sub
    End Class

    Public Class ITChartEvents_OnMouseUpEvent
        Public x As Integer
        Public y As Integer

        Public Sub New(x As Integer, y As Integer)
            Me.x = x
            Me.y = y
        End Sub
    End Class

    ''' <summary>
    ''' This class derives from Control and paints the chart itself with GDI+, while the wrapper
    ''' generated for the ActiveX control derives from AxHost and hosts the COM chart.
    ''' </summary>
    Public Class AxTChart
        Inherits Control
        Implements ISupportInitialize

        ' Margins around the plot, in pixels: room for the header above and tick labels left and below.
        Private Const MarginLeft As Integer = 58
        Private Const MarginTop As Integer = 30
        Private Const MarginRight As Integer = 20
        Private Const MarginBottom As Integer = 26
        Private Const MarkerRadius As Integer = 4
        Private Const MinZoomDrag As Integer = 4

        ' The names clash with Control's protected OnMouse* methods, hence Shadows.
        Public Shadows Event OnMouseDown(sender As Object, e As ITChartEvents_OnMouseDownEvent)
        Public Shadows Event OnMouseMove(sender As Object, e As ITChartEvents_OnMouseMoveEvent)
        Public Shadows Event OnMouseUp(sender As Object, e As ITChartEvents_OnMouseUpEvent)

        Private ReadOnly _series As New List(Of TeeChart.LineSeries)
        Private ReadOnly _axis As TeeChart.Axes
        Private ReadOnly _header As TeeChart.Header
        Private ReadOnly _zoom As New TeeChart.Zoom()
        Private ReadOnly _tools As New TeeChart.Tools()
        Private _ocxState As AxHost.State
        Private _clipPoints As Boolean = True
        Private _initializing As Boolean
        Private _zooming As Boolean
        Private _zoomStart As Point
        Private _zoomEnd As Point

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
            _axis = New TeeChart.Axes(Me)
            _header = New TeeChart.Header(Me)
            _series.Add(New TeeChart.LineSeries(Me))
            _tools.Add(New TeeChart.Tool(New TeeChart.Annotation(Me, TeeChart.AnnotationCorner.TopRight)))
            _tools.Add(New TeeChart.Tool(New TeeChart.Annotation(Me, TeeChart.AnnotationCorner.TopLeft)))
            _tools.Add(New TeeChart.Tool(New TeeChart.Annotation(Me, TeeChart.AnnotationCorner.BottomRight)))
            AddHandler MouseDown, AddressOf Chart_MouseDown
            AddHandler MouseMove, AddressOf Chart_MouseMove
            AddHandler MouseUp, AddressOf Chart_MouseUp
        End Sub

        ' ---- members the page uses ----

        Public ReadOnly Property Series(Index As Integer) As TeeChart.ISeries
            Get
                Return _series(Index)
            End Get
        End Property

        Public ReadOnly Property Axis As TeeChart.Axes
            Get
                Return _axis
            End Get
        End Property

        Public ReadOnly Property Header As TeeChart.Header
            Get
                Return _header
            End Get
        End Property

        Public ReadOnly Property Tools As TeeChart.Tools
            Get
                Return _tools
            End Get
        End Property

        Public ReadOnly Property Zoom As TeeChart.Zoom
            Get
                Return _zoom
            End Get
        End Property

        ''' <summary>When set, series lines and markers are clipped to the plot rectangle.</summary>
        Public Property ClipPoints As Boolean
            Get
                Return _clipPoints
            End Get
            Set(v As Boolean)
                _clipPoints = v
                Invalidate()
            End Set
        End Property

        ''' <summary>Kept as given (Nothing is fine); the layout it would carry is set up by the constructor.</summary>
        Public Property OcxState As AxHost.State
            Get
                Return _ocxState
            End Get
            Set(v As AxHost.State)
                _ocxState = v
            End Set
        End Property

        ''' <summary>Redraws the chart now.</summary>
        Public Sub Repaint()
            Refresh()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Invalidate()
        End Sub

        ' ---- geometry shared by drawing and the screen/value mapping ----

        Friend ReadOnly Property AllSeries As IList(Of TeeChart.LineSeries)
            Get
                Return _series
            End Get
        End Property

        Friend Function PlotArea() As Rectangle
            Dim size As Size = ClientSize
            Return New Rectangle(MarginLeft, MarginTop,
                                 Math.Max(1, size.Width - MarginLeft - MarginRight),
                                 Math.Max(1, size.Height - MarginTop - MarginBottom))
        End Function

        Friend Function ValueToScreen(x As Double, y As Double) As PointF
            Return New PointF(_axis.Bottom.ValueToScreen(x), _axis.Left.ValueToScreen(y))
        End Function

        ' ---- mouse ----

        Private Sub Chart_MouseDown(sender As Object, e As MouseEventArgs)
            ' The page's handler runs first and decides (through Zoom.Enable) whether this drag zooms.
            RaiseEvent OnMouseDown(Me, New ITChartEvents_OnMouseDownEvent(e.X, e.Y))
            If _zoom.Enable AndAlso e.Button = MouseButtons.Left AndAlso PlotArea().Contains(e.Location) Then
                _zooming = True
                _zoomStart = e.Location
                _zoomEnd = e.Location
            End If
        End Sub

        Private Sub Chart_MouseMove(sender As Object, e As MouseEventArgs)
            If _zooming Then
                _zoomEnd = e.Location
                Invalidate()
            End If
            Dim wanted As Cursor = Cursors.Default
            For Each s As TeeChart.LineSeries In _series
                If s.Cursor = TeeChart.CursorConstants.crHandPoint AndAlso s.Clicked(e.X, e.Y) >= 0 Then
                    wanted = Cursors.Hand
                    Exit For
                End If
            Next
            If Cursor IsNot wanted Then Cursor = wanted
            RaiseEvent OnMouseMove(Me, New ITChartEvents_OnMouseMoveEvent(e.X, e.Y))
        End Sub

        Private Sub Chart_MouseUp(sender As Object, e As MouseEventArgs)
            If _zooming Then
                _zooming = False
                _zoomEnd = e.Location
                Dim dx As Integer = _zoomEnd.X - _zoomStart.X
                Dim dy As Integer = _zoomEnd.Y - _zoomStart.Y
                If dx >= MinZoomDrag AndAlso dy >= MinZoomDrag Then
                    Dim x1 As Double = _axis.Bottom.ScreenToValue(_zoomStart.X)
                    Dim x2 As Double = _axis.Bottom.ScreenToValue(_zoomEnd.X)
                    Dim y1 As Double = _axis.Left.ScreenToValue(_zoomEnd.Y)
                    Dim y2 As Double = _axis.Left.ScreenToValue(_zoomStart.Y)
                    _axis.Bottom.ZoomTo(x1, x2)
                    _axis.Left.ZoomTo(y1, y2)
                ElseIf dx <= -MinZoomDrag OrElse dy <= -MinZoomDrag Then
                    _axis.Bottom.UndoZoom()
                    _axis.Left.UndoZoom()
                End If
                Invalidate()
            End If
            RaiseEvent OnMouseUp(Me, New ITChartEvents_OnMouseUpEvent(e.X, e.Y))
        End Sub

        ' ---- drawing ----

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _initializing Then Return
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim plot As Rectangle = PlotArea()

            Using titleFont As New Font(Font, FontStyle.Bold)
                DrawHeader(g, titleFont)
            End Using
            g.FillRectangle(Brushes.White, plot)
            DrawAxis(g, _axis.Bottom, plot)
            DrawAxis(g, _axis.Left, plot)
            g.DrawRectangle(Pens.Black, plot)

            Dim saved As GraphicsState = g.Save()
            If _clipPoints Then g.SetClip(plot)
            For Each s As TeeChart.LineSeries In _series
                DrawSeries(g, s)
            Next
            g.Restore(saved)

            For Each t As TeeChart.Tool In _tools.All
                DrawAnnotation(g, t.asAnnotation, plot)
            Next

            If _zooming Then
                Dim r As Rectangle = Rectangle.FromLTRB(Math.Min(_zoomStart.X, _zoomEnd.X), Math.Min(_zoomStart.Y, _zoomEnd.Y),
                                                        Math.Max(_zoomStart.X, _zoomEnd.X), Math.Max(_zoomStart.Y, _zoomEnd.Y))
                Using pen As New Pen(Color.DimGray) With {.DashStyle = DashStyle.Dash}
                    g.DrawRectangle(pen, r)
                End Using
            End If
        End Sub

        Private Sub DrawHeader(g As Graphics, titleFont As Font)
            Dim text As String = String.Join(Environment.NewLine, _header.Text.Lines).TrimEnd()
            If text.Length = 0 Then Return
            Using format As New StringFormat() With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                Using brush As New SolidBrush(ForeColor)
                    g.DrawString(text, titleFont, brush, New RectangleF(0, 0, ClientSize.Width, MarginTop), format)
                End Using
            End Using
        End Sub

        Private Sub DrawAxis(g As Graphics, ax As TeeChart.Axis, plot As Rectangle)
            Dim lo As Double, hi As Double
            ax.GetRange(lo, hi)
            If hi <= lo Then Return
            Dim length As Integer = If(ax.Horizontal, plot.Width, plot.Height)
            Dim stepSize As Double = NiceStep(hi - lo, Math.Max(2, length \ If(ax.Horizontal, 70, 32)))
            Dim first As Double = Math.Ceiling(lo / stepSize - 0.000000001) * stepSize
            Dim format As String = ax.Labels.ValueFormat
            Using gridPen As New Pen(Color.Gainsboro), textBrush As New SolidBrush(ForeColor)
                Dim k As Integer = 0
                Do
                    Dim v As Double = first + k * stepSize
                    If v > hi + stepSize * 0.000000001 Then Exit Do
                    If Math.Abs(v) < stepSize * 0.000000001 Then v = 0
                    Dim label As String = v.ToString(format, CultureInfo.CurrentCulture)
                    Dim size As SizeF = g.MeasureString(label, Font)
                    Dim p As Single = ax.ValueToScreen(v)
                    If ax.Horizontal Then
                        g.DrawLine(gridPen, p, plot.Top, p, plot.Bottom)
                        g.DrawLine(Pens.Black, p, plot.Bottom, p, plot.Bottom + 4)
                        g.DrawString(label, Font, textBrush, p - size.Width / 2, plot.Bottom + 5)
                    Else
                        g.DrawLine(gridPen, plot.Left, p, plot.Right, p)
                        g.DrawLine(Pens.Black, plot.Left - 4, p, plot.Left, p)
                        g.DrawString(label, Font, textBrush, plot.Left - 5 - size.Width, p - size.Height / 2)
                    End If
                    k += 1
                Loop
            End Using
        End Sub

        Private Shared Function NiceStep(span As Double, maxTicks As Integer) As Double
            Dim raw As Double = span / maxTicks
            Dim magnitude As Double = Math.Pow(10, Math.Floor(Math.Log10(raw)))
            Dim f As Double = raw / magnitude
            If f <= 1 Then Return magnitude
            If f <= 2 Then Return 2 * magnitude
            If f <= 5 Then Return 5 * magnitude
            Return 10 * magnitude
        End Function

        Private Sub DrawSeries(g As Graphics, s As TeeChart.LineSeries)
            Dim n As Integer = s.Count
            If n = 0 Then Return
            Dim pts(n - 1) As PointF
            For i As Integer = 0 To n - 1
                pts(i) = ValueToScreen(s.XValues.Value(i), s.YValues.Value(i))
            Next
            ' Each segment takes the colour of the point it leads to.
            For i As Integer = 1 To n - 1
                Using pen As New Pen(s.Colors(i), 2)
                    g.DrawLine(pen, pts(i - 1), pts(i))
                End Using
            Next
            Using markFormat As New StringFormat() With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Far}
                For i As Integer = 0 To n - 1
                    Dim r As New RectangleF(pts(i).X - MarkerRadius, pts(i).Y - MarkerRadius, 2 * MarkerRadius, 2 * MarkerRadius)
                    Using fill As New SolidBrush(s.Colors(i))
                        g.FillRectangle(fill, r)
                    End Using
                    g.DrawRectangle(Pens.Black, r.X, r.Y, r.Width, r.Height)
                    Dim mark As String = If(s.Labels(i).Length > 0, s.Labels(i),
                                            s.YValues.Value(i).ToString(s.ValueFormat, CultureInfo.CurrentCulture))
                    Using textBrush As New SolidBrush(ForeColor)
                        g.DrawString(mark, Font, textBrush, pts(i).X, pts(i).Y - MarkerRadius - 1, markFormat)
                    End Using
                Next
            End Using
        End Sub

        Private Sub DrawAnnotation(g As Graphics, a As TeeChart.Annotation, plot As Rectangle)
            If a.Text.Length = 0 Then Return
            Dim size As SizeF = g.MeasureString(a.Text, Font)
            Dim w As Single = size.Width + 6, h As Single = size.Height + 4
            Dim x As Single, y As Single
            Select Case a.Corner
                Case TeeChart.AnnotationCorner.TopLeft
                    x = plot.Left + 4 : y = plot.Top + 4
                Case TeeChart.AnnotationCorner.TopRight
                    x = plot.Right - 4 - w : y = plot.Top + 4
                Case Else
                    x = plot.Right - 4 - w : y = plot.Bottom - 4 - h
            End Select
            Dim box As New RectangleF(x, y, w, h)
            g.FillRectangle(Brushes.LightYellow, box)
            g.DrawRectangle(Pens.Gray, box.X, box.Y, box.Width, box.Height)
            Using textBrush As New SolidBrush(ForeColor)
                g.DrawString(a.Text, Font, textBrush, x + 3, y + 2)
            End Using
        End Sub

    End Class

End Namespace
