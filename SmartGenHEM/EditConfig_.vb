Imports System.Windows.Forms
Imports System.ComponentModel

''' <summary>
''' One setting on a page: its name, its value (edited within CNumMin..CNumMax with CNumPoint
''' decimals), its unit and its range text. CValue is the value as the controller stores it, the
''' shown value times CNTScale. A change by the user raises CValueChange.
''' </summary>
Public Class EditConfig_
    Inherits UserControl

    ''' <summary>
    ''' Several members are aliases that share a value: CVNumber with CNum, C_Trackbar with
    ''' NumTrackBar, and CType_EditBox with C_TextBox. Of all the styles, only CSmallView,
    ''' NumTrackBar, NumTrackBarCombine and C_TextBox change what the control shows or where its
    ''' parts go.
    ''' </summary>
    Public Enum CVType
        CView
        CSmallView
        CNum
        CVNumber = CNum
        Integer_
        Percent
        ChooseItems
        NumTrackBar
        C_Trackbar = NumTrackBar
        NumTrackBarCombine
        C_TextBox
        CType_EditBox = C_TextBox
    End Enum

    ''' <summary>
    ''' Raised only from UserChanged, after a user edit has changed CValue. Setting properties in
    ''' code refreshes the parts through ShowValue and never raises it.
    ''' </summary>
    Public Event CValueChange(ByVal sender As Object, ByVal e As EventArgs)

    Private ReadOnly LblName As New Label With {.AutoSize = False, .TextAlign = Drawing.ContentAlignment.MiddleLeft}
    Private ReadOnly NumValue As New NumericUpDown
    Private ReadOnly TxtValue As New TextBox With {.Visible = False}
    Private ReadOnly TrkValue As New TrackBar With {.TickStyle = TickStyle.None, .AutoSize = False, .Visible = False}
    Private ReadOnly LblUnit As New Label With {.AutoSize = True}
    Private ReadOnly LblView As New Label With {.AutoSize = True}
    Private ReadOnly LblRange As New Label With {.AutoSize = True}

    Private _CValue As Long
    ''' <summary>
    ''' Stored value per shown unit. ValueScale reads 0 as 1.
    ''' </summary>
    Private _CNTScale As Long = 1
    Private _CNumMax As Double = 100
    Private _CNumMin As Double
    ''' <summary>
    ''' The number of decimals shown. ShowValue clamps it to 0..10 and uses it as a whole number.
    ''' </summary>
    Private _CNumPoint As Double
    Private _CTrackMax As Double = 100
    Private _CTrackMin As Double
    Private _CNumRightMove, _CRangeRightMove As Long
    Private _CView As String = "CView"
    Private _CViewStyle As CVType = CVType.CView
    ''' <summary>
    ''' True while ShowValue writes into the parts, so their change events are not taken for user
    ''' edits.
    ''' </summary>
    Private Showing As Boolean

    Public Sub New()
        Controls.AddRange(New Control() {LblName, NumValue, TxtValue, TrkValue, LblUnit, LblView, LblRange})
        Size = New Drawing.Size(700, 29)
        AddHandler NumValue.ValueChanged, AddressOf UserChanged
        AddHandler TxtValue.TextChanged, AddressOf UserChanged
        AddHandler TrkValue.Scroll, AddressOf UserChanged
        ' Applies the default limits (0 to 100, no decimals) to the parts before any property is
        ' set.
        ShowValue()
    End Sub

    Public Property CName As String
        Get
            Return LblName.Text
        End Get
        Set(ByVal value As String)
            LblName.Text = value
        End Set
    End Property

    Public Property CUnit As String
        Get
            Return LblUnit.Text
        End Get
        Set(ByVal value As String)
            LblUnit.Text = value
            ' The unit's width moves everything placed after it, so the parts are placed again.
            PlaceParts()
        End Set
    End Property

    Public Property CRange As String
        Get
            Return LblRange.Text
        End Get
        Set(ByVal value As String)
            LblRange.Text = value
        End Set
    End Property

    ''' <summary>A text shown after the unit; the default "CView" shows nothing.</summary>
    Public Property CView As String
        Get
            Return _CView
        End Get
        Set(ByVal value As String)
            _CView = value
            LblView.Text = If(value = "CView", "", value)
            PlaceParts()
        End Set
    End Property

    Public Property CValue As Long
        Get
            Return _CValue
        End Get
        Set(ByVal value As Long)
            ' The new value is only shown; CValueChange is not raised.
            _CValue = value
            ShowValue()
        End Set
    End Property

    Public Property CNTScale As Long
        Get
            Return _CNTScale
        End Get
        Set(ByVal value As Long)
            _CNTScale = value
            ShowValue()
        End Set
    End Property

    Public Property CNumIncrement As Double
        Get
            Return NumValue.Increment
        End Get
        Set(ByVal value As Double)
            ' NumericUpDown takes a Decimal step, and the getter converts it back to Double.
            NumValue.Increment = CDec(value)
        End Set
    End Property

    Public Property CNumMax As Double
        Get
            Return _CNumMax
        End Get
        Set(ByVal value As Double)
            _CNumMax = value
            ShowValue()
        End Set
    End Property

    Public Property CNumMin As Double
        Get
            Return _CNumMin
        End Get
        Set(ByVal value As Double)
            _CNumMin = value
            ShowValue()
        End Set
    End Property

    Public Property CNumPoint As Double
        Get
            Return _CNumPoint
        End Get
        Set(ByVal value As Double)
            _CNumPoint = value
            ShowValue()
        End Set
    End Property

    Public Property CTrackMax As Double
        Get
            Return _CTrackMax
        End Get
        Set(ByVal value As Double)
            _CTrackMax = value
            ShowValue()
        End Set
    End Property

    Public Property CTrackMin As Double
        Get
            Return _CTrackMin
        End Get
        Set(ByVal value As Double)
            _CTrackMin = value
            ShowValue()
        End Set
    End Property

    ''' <summary>Moves the value box right (or left, when negative) of its usual place.</summary>
    Public Property CNumRightMove As Long
        Get
            Return _CNumRightMove
        End Get
        Set(ByVal value As Long)
            _CNumRightMove = value
            PlaceParts()
        End Set
    End Property

    Public Property CRangeRightMove As Long
        Get
            Return _CRangeRightMove
        End Get
        Set(ByVal value As Long)
            _CRangeRightMove = value
            PlaceParts()
        End Set
    End Property

    Public Property CViewStyle As CVType
        Get
            Return _CViewStyle
        End Get
        Set(ByVal value As CVType)
            _CViewStyle = value
            ' The track bar is shown next to the number box. Only the text-box style hides the
            ' number box.
            TrkValue.Visible = (value = CVType.NumTrackBar Or value = CVType.NumTrackBarCombine)
            TxtValue.Visible = (value = CVType.C_TextBox)
            NumValue.Visible = Not TxtValue.Visible
            PlaceParts()
        End Set
    End Property

    Private ReadOnly Property ValueScale As Decimal
        Get
            ' A scale of 0 counts as 1, so ShowValue never divides by 0 and UserChanged never
            ' multiplies a value down to 0.
            Return If(_CNTScale = 0, 1D, CDec(_CNTScale))
        End Get
    End Property

    ' The value as shown, with its decimals and within its limits.
    Private Sub ShowValue()
        ' The Finally below clears the flag even when a part refuses a value, so later user edits
        ' are not ignored.
        Showing = True
        Try
            Dim Point As Integer = CInt(Math.Max(0, Math.Min(10, _CNumPoint)))
            ' With CValue 1234, CNTScale 10 and CNumPoint 1 the box shows 123.4; with CNumPoint 0
            ' it shows 123.
            Dim Shown As Decimal = Math.Round(_CValue / ValueScale, Point)
            NumValue.DecimalPlaces = Point
            ' Min and max are put in order, so limits set in either order, or swapped, still give
            ' a valid range.
            NumValue.Minimum = CDec(Math.Min(_CNumMin, _CNumMax))
            NumValue.Maximum = CDec(Math.Max(_CNumMin, _CNumMax))
            ' A stored value outside the limits is shown at the nearest limit, while _CValue
            ' itself keeps the value.
            NumValue.Value = Math.Max(NumValue.Minimum, Math.Min(NumValue.Maximum, Shown))
            TxtValue.Text = Shown.ToString("F" & Point)
            TrkValue.Minimum = CInt(Math.Min(_CTrackMin, _CTrackMax))
            TrkValue.Maximum = CInt(Math.Max(_CTrackMin, _CTrackMax))
            ' The track bar takes the stored value as it is, not divided by the scale, clamped to
            ' its own range.
            TrkValue.Value = CInt(Math.Max(TrkValue.Minimum, Math.Min(TrkValue.Maximum, _CValue)))
        Finally
            Showing = False
        End Try
    End Sub

    Private Sub UserChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Changes made by ShowValue come back here and are ignored.
        If Showing Then Exit Sub
        Dim NewValue As Long
        If sender Is TrkValue Then
            NewValue = TrkValue.Value
        ElseIf sender Is TxtValue Then
            Dim d As Double
            ' Text that does not parse, or lies outside CNumMin..CNumMax, stays as typed and
            ' changes nothing. For example, 12.5 with CNTScale 10 stores 125.
            If Not Double.TryParse(TxtValue.Text, d) OrElse d < _CNumMin OrElse d > _CNumMax Then Exit Sub
            NewValue = CLng(Math.Round(d * ValueScale))
        Else
            ' The number box value is scaled back, so 12.3 with CNTScale 10 stores 123. The track
            ' bar value above is stored unscaled.
            NewValue = CLng(Math.Round(NumValue.Value * ValueScale))
        End If
        ' An edit that rounds to the value already stored raises no event.
        If NewValue = _CValue Then Exit Sub
        _CValue = NewValue
        ' The other parts are refreshed to the new value. The text box is left alone so that what
        ' the user is typing is not rewritten.
        If sender IsNot TxtValue Then ShowValue()
        RaiseEvent CValueChange(Me, EventArgs.Empty)
    End Sub

    Protected Overrides Sub OnResize(ByVal e As EventArgs)
        MyBase.OnResize(e)
        PlaceParts()
    End Sub

    ' Name on the left, then the value box, its unit and view text, the track bar, the range.
    Private Sub PlaceParts()
        ' At the default size of 700 by 29, H is 23. The value box starts at 245 (35% of the
        ' width, at least 60, plus CNumRightMove), and the name label gets the 239 pixels before
        ' it.
        Dim H As Integer = Math.Max(20, Height - 6)
        Dim X As Integer = CInt(Math.Max(60, Width * 0.35) + _CNumRightMove)
        Dim BoxWidth As Integer = If(_CViewStyle = CVType.CSmallView, 70, 100)
        LblName.SetBounds(0, 3, Math.Max(40, X - 6), H)
        NumValue.SetBounds(X, 3, BoxWidth, H)
        TxtValue.SetBounds(X, 3, BoxWidth, H)
        X += BoxWidth + 4
        LblUnit.Location = New Drawing.Point(X, 7)
        ' The unit takes at least 30 pixels, even when its text is empty or short.
        X += Math.Max(30, LblUnit.PreferredWidth) + 4
        LblView.Location = New Drawing.Point(X, 7)
        ' An empty view text takes no room.
        If LblView.Text <> "" Then X += LblView.PreferredWidth + 4
        If TrkValue.Visible Then
            TrkValue.SetBounds(X, 3, 160, H)
            X += 164
        End If
        ' CRangeRightMove shifts only the range label, which is always placed last.
        LblRange.Location = New Drawing.Point(CInt(X + _CRangeRightMove), 7)
    End Sub

End Class
