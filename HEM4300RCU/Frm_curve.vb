Imports SmartGenHEM.Common
''' <summary>
''' A dialog that edits an eight-point calibration curve for one sensor input. Initial_Caure loads
''' the points into DisCurve, either from a preset table or from BigConfig_Sensor.
''' SetNumsPoint_Value copies them into sixteen NumericUpDown controls, and the chart is drawn from
''' those controls. Mouse drags and control edits keep the chart and the controls in step, and
''' Button3 converts the Y unit in place. Button1_Click scales the control values back into
''' BigConfig_Sensor and closes. Curve_Type, Curve_CommBox, PressureUnit and the caption tag decide
''' the scaling, the sensor slots and the unit texts at every step.
''' </summary>
Public Class Frm_curve
    ''' <summary>
    ''' Preset tables: row 0 holds X strings and row 1 holds Y strings. The column index is the
    ''' Curve_CommBox selection.
    ''' </summary>
    Public Edit_OilIn_Curve(,) As String
    Public Edit_TemIn_Curve(,) As String
    Public Edit_FuelIn_Curve(,) As String
    Public Edit_MPaIn_Curve(,) As String
    Public Edit_FlowIn_Curve(,) As String
    Public Edit_FlowGeneral_Curve(,) As String

    ''' <summary>
    ''' -1 means no point is being dragged. The mouse handlers rely on that sentinel.
    ''' </summary>
    Private CurrentPoint As Short 'index of the point being dragged
    ''' <summary>
    ''' Set once at load from GetsNumber(Me.Text). It is compared both as text ("1" to "6") and as a
    ''' number (= 0, &lt;&gt; 0). Val(frmTagStr) + 2 builds the sensor number, so tag 1 maps to
    ''' sensor 3 and tag 6 to sensor 8.
    ''' </summary>
    Private frmTagStr As String
    ''' <summary>
    ''' These hold the extremes of the visible points. Refurbish_display resets both maxima to 0
    ''' before scanning. The ValueChanged handlers compare these fields with freshly computed
    ''' extremes and rescale an axis only when they differ.
    ''' </summary>
    Private MaxX As Double, MinX As Double, MaxY As Double, MinY As Double
    ''' <summary>
    ''' XNums(k) and YNums(k) together are point k, and chart point k is kept equal to them. Both
    ''' arrays are built in the Load handler. Their order must match the name-to-index mapping used
    ''' by the ValueChanged and KeyUp handlers.
    ''' </summary>
    Private XNums As NumericUpDown()
    ''' <summary>
    ''' These are the Y controls for points 0 to 7. The Load handler sets their Minimum and Maximum
    ''' from the curve type and the tag before any value is loaded.
    ''' </summary>
    Private YNums As NumericUpDown()
    ''' <summary>
    ''' Button4_Click also clears this flag while it rewrites all eight points.
    ''' </summary>
    Private IsLoad As Boolean = False
    ''' <summary>
    ''' XYNums is the number of visible points (2..8), and it is the upper bound for every plot and
    ''' clamp loop.
    ''' </summary>
    Private XYNums As Byte

    Private Sub Frm_curve_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing


    End Sub

    ''' <summary>
    ''' Setup runs in a fixed order: captions and tag, Y ranges, chart title and number formats,
    ''' then the points and the point count. Only after all of that are the ValueChanged handlers
    ''' enabled. The last step may click Button3 once, so that a stored °F setting is already shown
    ''' when the dialog opens.
    ''' </summary>
    Private Sub Frm_curve_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' These arrays must exist before the Y range loops below, which iterate YNums.
        XNums = New NumericUpDown() {NumericUpDown1, NumericUpDown2, NumericUpDown3, NumericUpDown4, NumericUpDown5, NumericUpDown6, NumericUpDown7, NumericUpDown8}
        YNums = New NumericUpDown() {NumericUpDown9, NumericUpDown10, NumericUpDown11, NumericUpDown12, NumericUpDown13, NumericUpDown14, NumericUpDown15, NumericUpDown16}
        ' Linguister runs before Me.Text is read so that the caption and the tag parsed from it
        ' are set first.
        Linguister()
        ' Curve_Caption is shared state set outside this form. Its exact text also decides the
        ' automatic °F switch at the end of this handler.
        Me.Text = Curve_Caption
        frmTagStr = GetsNumber(Me.Text)
        ' The Y limits must be set before SetNumsPoint_Value assigns any Value. Assigning a value
        ' outside Minimum..Maximum throws ArgumentOutOfRangeException.
        For Each tmpYnum As NumericUpDown In YNums
            tmpYnum.Minimum = 0
        Next
        ' frmTagStr is a String compared with the number 0, so VB converts it for the comparison.
        ' A tag of "0" means the first, untagged sensor of each type.
        If Curve_Type = CurveType.温度曲线 And frmTagStr = 0 Then
            For Each tmpYnum As NumericUpDown In YNums
                tmpYnum.Minimum = -40
            Next

            For Each tmpYnum As NumericUpDown In YNums
                tmpYnum.Maximum = 32767
            Next
        ElseIf Curve_Type = CurveType.油压曲线 And frmTagStr = 0 Then
            For Each tmpYnum As NumericUpDown In YNums
                tmpYnum.Minimum = 0
            Next
            For Each tmpYnum As NumericUpDown In YNums
                tmpYnum.Maximum = 32767
            Next

        ElseIf Curve_Type = CurveType.流量曲线_出水压力 Then
            For Each tmpYnum As NumericUpDown In YNums
                tmpYnum.Minimum = 0
            Next
            For Each tmpYnum As NumericUpDown In YNums
                tmpYnum.Maximum = 65535
            Next
        Else
            For Each tmpYnum As NumericUpDown In YNums
                tmpYnum.Minimum = -32768
            Next
            For Each tmpYnum As NumericUpDown In YNums
                tmpYnum.Maximum = 32767
            Next

        End If
        ' The flow curve gets a fixed title chosen by the current language. Any language other
        ' than the two Chinese ones gets the English text.
        If Curve_Type = CurveType.流量曲线_出水压力 Then
            If SmartGenHEM.Common.Language = SmartGenHEM.Common._Language.Chinese Then
                AxTChart1.Header.Text.ControlDefault(0) = "流量转换曲线"
            ElseIf SmartGenHEM.Common.Language = SmartGenHEM.Common._Language.TW Then
                AxTChart1.Header.Text.ControlDefault(0) = "流量轉換曲綫"
            Else
                AxTChart1.Header.Text.ControlDefault(0) = "Flow Curve"
            End If
        Else
            ' Non-flow curves take their chart title from the current Curve_CommBox entry.
            AxTChart1.Header.Text.ControlDefault(0) = Curve_CommBox.SelectedItem
        End If
        ' Value formats follow the same unit and selection split as SetNumsPoint_Value. One
        ' decimal is used wherever that method shows values in tenths.
        If Curve_Type = CurveType.MPa曲线 And Curve_CommBox.SelectedIndex <> 2 Then
            AxTChart1.Series(0).ValueFormat = "##0.0"
        ElseIf Curve_Type = CurveType.MPa曲线 And Curve_CommBox.SelectedIndex = 2 Then
            AxTChart1.Series(0).ValueFormat = "##0.0"
            AxTChart1.Axis.Bottom.Labels.ValueFormat = "##0.0"
        ElseIf Curve_Type = CurveType.水压曲线 Then
            ' Water pressure formats depend on both the pressure unit and the selection. MPa puts
            ' Y in tenths, and selection 2 puts X in tenths.
            If PressureUnit = Pressure_Unit.MPa And Curve_CommBox.SelectedIndex = 2 Then
                AxTChart1.Series(0).ValueFormat = "##0.0"
                AxTChart1.Axis.Bottom.Labels.ValueFormat = "##0.0"

            ElseIf PressureUnit = Pressure_Unit.MPa And Curve_CommBox.SelectedIndex <> 2 Then
                AxTChart1.Series(0).ValueFormat = "##0.0"

            ElseIf PressureUnit = Pressure_Unit.kPa And Curve_CommBox.SelectedIndex = 2 Then
                AxTChart1.Axis.Bottom.Labels.ValueFormat = "##0.0"

            Else
                AxTChart1.Series(0).ValueFormat = "0"
                AxTChart1.Axis.Bottom.Labels.ValueFormat = "0"
            End If
        ElseIf Curve_Type = CurveType.流量曲线_出水压力 Then
            ' For the flow curve X is the pressure input, so only the bottom axis follows the
            ' pressure unit.
            If PressureUnit = Pressure_Unit.MPa Then
                AxTChart1.Axis.Bottom.Labels.ValueFormat = "##0.0"
            Else
                AxTChart1.Series(0).ValueFormat = "0"
                AxTChart1.Axis.Bottom.Labels.ValueFormat = "0"
            End If
        Else
            If Curve_CommBox.SelectedIndex = 2 Then
                AxTChart1.Axis.Bottom.Labels.ValueFormat = "##0.0"
            ElseIf Curve_CommBox.SelectedIndex = 3 Then
                AxTChart1.Axis.Bottom.Labels.ValueFormat = "##0.0"
            Else
                AxTChart1.Series(0).ValueFormat = "0"
                AxTChart1.Axis.Bottom.Labels.ValueFormat = "0"
            End If

        End If
        ' The order matters. Initial_Caure fills DisCurve.Points and sets the unit annotations.
        ' SetNumsPoint_Value then copies those points into the controls. Setting ComboBox1.Text
        ' raises SelectedIndexChanged, which sets XYNums and draws the chart from the controls.
        Initial_Caure()
        SetNumsPoint_Value()
        ' CurrentPoint is a field that starts at 0, and the mouse-move handler would treat 0 as a
        ' grabbed point. Setting the sentinel here stops a mouse move over the chart, before any
        ' click, from moving point 0.
        CurrentPoint = -1
        ' GetXYnums counts points in DisCurve as just loaded, and its Byte result becomes the
        ' combo box text.
        ComboBox1.Text = GetXYnums()
        ' IsLoad stays False until the controls and point count are filled. While it is False, the
        ' ValueChanged handlers return immediately and do not write into the chart or rescale axes
        ' from half-loaded values.
        IsLoad = True

        ' Only these four exact caption texts trigger the automatic unit switch. Other temperature
        ' captions open in °C.
        If Curve_Caption = "可编程传感器1--温度传感器" Then
            ' When this stored flag is 1, Button3 is clicked once at load. That switches the
            ' initial °C display to °F before the user sees it. The four slot indices are 49
            ' apart.
            If (BigConfig_Sensor.ConfigList(109).IndataValue = 1) Then
                ' The click runs with IsLoad already True. Its writes into the Y controls
                ' therefore go through the ValueChanged handlers and rescale the chart, just as a
                ' user click would.
                Button3.PerformClick()
            End If
        ElseIf Curve_Caption = "可编程传感器2--温度传感器" Then
            If (BigConfig_Sensor.ConfigList(158).IndataValue = 1) Then
                Button3.PerformClick()
            End If
        ElseIf Curve_Caption = "可编程传感器3--温度传感器" Then
            If (BigConfig_Sensor.ConfigList(207).IndataValue = 1) Then
                Button3.PerformClick()
            End If
        ElseIf Curve_Caption = "可编程传感器4--温度传感器" Then
            If (BigConfig_Sensor.ConfigList(256).IndataValue = 1) Then
                Button3.PerformClick()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies all eight DisCurve points into the X and Y controls. For each curve type, pressure
    ''' unit and selection, it chooses whether a coordinate is shown in tenths with one decimal
    ''' place. It runs during load while IsLoad is False, so none of these writes reaches the chart.
    ''' Each value must lie inside its control's Minimum..Maximum, which the Load handler sets for Y
    ''' before calling this.
    ''' </summary>
    Private Sub SetNumsPoint_Value()
        Dim tmpIndex As Byte
        ' MPa curves with selection 2 or 3 keep both coordinates in tenths.
        If Curve_Type = CurveType.MPa曲线 And (Curve_CommBox.SelectedIndex = 2 Or Curve_CommBox.SelectedIndex = 3) Then
            For Each tmpYnum As NumericUpDown In YNums
                tmpYnum.DecimalPlaces = 1
                tmpYnum.Increment = 0.1
            Next

            For Each tmpXnum As NumericUpDown In XNums
                tmpXnum.DecimalPlaces = 1
                tmpXnum.Increment = 0.1
            Next
            ' All eight points are loaded, not just the visible ones. The hidden ones are later
            ' overwritten by SetOtherValue.
            For tmpIndex = 0 To 7
                ' Values stored in tenths are divided by 10 for display with one decimal place.
                ' For example, a stored 125 is shown as 12.5.
                XNums(tmpIndex).Value = DisCurve.Points(tmpIndex).X / 10
                YNums(tmpIndex).Value = DisCurve.Points(tmpIndex).Y / 10
            Next
        ElseIf Curve_Type = CurveType.MPa曲线 And Curve_CommBox.SelectedIndex <> 2 Then
            For Each tmpYnum As NumericUpDown In YNums
                tmpYnum.DecimalPlaces = 1
                tmpYnum.Increment = 0.1
            Next

            For tmpIndex = 0 To 7
                XNums(tmpIndex).Value = DisCurve.Points(tmpIndex).X
                ' In this branch only Y is in tenths. X is shown as stored.
                YNums(tmpIndex).Value = DisCurve.Points(tmpIndex).Y / 10
            Next

        ElseIf Curve_Type = CurveType.水压曲线 Then
            If PressureUnit = Pressure_Unit.MPa And (Curve_CommBox.SelectedIndex = 2 Or Curve_CommBox.SelectedIndex = 3) Then
                For Each tmpYnum As NumericUpDown In YNums
                    tmpYnum.DecimalPlaces = 1
                    tmpYnum.Increment = 0.1
                Next

                For Each tmpXnum As NumericUpDown In XNums
                    tmpXnum.DecimalPlaces = 1
                    tmpXnum.Increment = 0.1
                Next
                For tmpIndex = 0 To 7
                    XNums(tmpIndex).Value = DisCurve.Points(tmpIndex).X / 10
                    YNums(tmpIndex).Value = DisCurve.Points(tmpIndex).Y / 10
                Next

            ElseIf PressureUnit = Pressure_Unit.MPa And Curve_CommBox.SelectedIndex <> 2 Then
                For Each tmpYnum As NumericUpDown In YNums
                    tmpYnum.DecimalPlaces = 1
                    tmpYnum.Increment = 0.1
                Next

                For tmpIndex = 0 To 7
                    XNums(tmpIndex).Value = DisCurve.Points(tmpIndex).X
                    YNums(tmpIndex).Value = DisCurve.Points(tmpIndex).Y / 10
                Next
            ElseIf PressureUnit = Pressure_Unit.kPa And (Curve_CommBox.SelectedIndex = 2 Or Curve_CommBox.SelectedIndex = 3) Then
                For Each tmpXnum As NumericUpDown In XNums
                    tmpXnum.DecimalPlaces = 1
                    tmpXnum.Increment = 0.1
                Next
                For tmpIndex = 0 To 7
                    XNums(tmpIndex).Value = DisCurve.Points(tmpIndex).X / 10
                    YNums(tmpIndex).Value = DisCurve.Points(tmpIndex).Y
                Next
            Else
                For tmpIndex = 0 To 7
                    XNums(tmpIndex).Value = DisCurve.Points(tmpIndex).X
                    YNums(tmpIndex).Value = DisCurve.Points(tmpIndex).Y
                Next
            End If
        ElseIf Curve_Type = CurveType.流量曲线_出水压力 Then
            If PressureUnit = Pressure_Unit.MPa Then
                For Each tmpXnum As NumericUpDown In XNums
                    tmpXnum.DecimalPlaces = 1
                    tmpXnum.Increment = 0.1
                Next
                For tmpIndex = 0 To 7
                    XNums(tmpIndex).Value = DisCurve.Points(tmpIndex).X / 10
                    YNums(tmpIndex).Value = DisCurve.Points(tmpIndex).Y
                Next
            Else
                For tmpIndex = 0 To 7
                    XNums(tmpIndex).Value = DisCurve.Points(tmpIndex).X
                    YNums(tmpIndex).Value = DisCurve.Points(tmpIndex).Y
                Next
            End If
        Else
            If Curve_CommBox.SelectedIndex = 2 Then
                For Each tmpXnum As NumericUpDown In XNums
                    tmpXnum.DecimalPlaces = 1
                    tmpXnum.Increment = 0.1
                Next

                For tmpIndex = 0 To 7
                    XNums(tmpIndex).Value = DisCurve.Points(tmpIndex).X / 10
                    YNums(tmpIndex).Value = DisCurve.Points(tmpIndex).Y
                Next
            ElseIf Curve_CommBox.SelectedIndex = 3 Then
                For Each tmpXnum As NumericUpDown In XNums
                    tmpXnum.DecimalPlaces = 1
                    tmpXnum.Increment = 0.1
                Next

                For tmpIndex = 0 To 7
                    XNums(tmpIndex).Value = DisCurve.Points(tmpIndex).X / 10
                    YNums(tmpIndex).Value = DisCurve.Points(tmpIndex).Y
                Next
            Else
                For tmpIndex = 0 To 7
                    XNums(tmpIndex).Value = DisCurve.Points(tmpIndex).X
                    YNums(tmpIndex).Value = DisCurve.Points(tmpIndex).Y
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds chart series 0 from the first XYNums control pairs and sets both axis ranges from
    ''' their extremes. Afterwards chart point k matches control k, which the mouse handlers and the
    ''' ValueChanged handlers rely on when they address points by index.
    ''' ComboBox1_SelectedIndexChanged and Button4_Click call it after the point count or the values
    ''' change.
    ''' </summary>
    Private Sub Refurbish_display()
        Dim tmpIndex As Byte
        AxTChart1.ClipPoints = True
        ' Clearing first means the series holds exactly XYNums points after the loop, with nothing
        ' left over from an earlier, larger point count.
        AxTChart1.Series(0).Clear()
        ' Only the maxima are reset, so MaxX and MaxY are at least 0. If every Y is negative, the
        ' top of the left axis is 0 * 1.2 = 0.
        MaxX = 0
        MaxY = 0

        ' Only the first XYNums points are plotted. Points beyond that live only in the hidden
        ' controls.
        For tmpIndex = 0 To XYNums - 1

            ' Points are appended in control order, so series index tmpIndex is point tmpIndex.
            AxTChart1.Series(0).AddXY(XNums(tmpIndex).Value, YNums(tmpIndex).Value, "", 255)

            ' CDbl turns each control's Decimal value into Double for comparison with the Double
            ' fields.
            If (MaxX < CDbl(XNums(tmpIndex).Value)) Then
                MaxX = CDbl(XNums(tmpIndex).Value)
            End If

            If (MinX > CDbl(XNums(tmpIndex).Value)) Then
                MinX = CDbl(XNums(tmpIndex).Value)
            End If

            If (MaxY < CDbl(YNums(tmpIndex).Value)) Then
                MaxY = CDbl(YNums(tmpIndex).Value)
            End If

            If (MinY > CDbl(YNums(tmpIndex).Value)) Then
                MinY = CDbl(YNums(tmpIndex).Value)
            End If

        Next

        ' MinX and MinY start at 0 and are only ever lowered, so they never exceed 0. Axis
        ' example: X 0..200 gives -5..220, and Y 0..1000 gives -5..1200.
        AxTChart1.Axis.Bottom.SetMinMax(MinX * 0.8 - 5, MaxX * 1.1)
        AxTChart1.Axis.Left.SetMinMax(MinY * 0.8 - 5, MaxY * 1.2)

        ' The series shows a hand cursor over its points to signal that they can be dragged.
        AxTChart1.Series(0).Cursor = TeeChart.CursorConstants.crHandPoint
    End Sub

    Private Sub AxTChart1_OnMouseDown(ByVal sender As Object, ByVal e As AxTeeChart.ITChartEvents_OnMouseDownEvent) Handles AxTChart1.OnMouseDown
        ' Clicked returns the index of the point under the mouse, or -1. Zoom is turned off only
        ' while a point is grabbed, so a drag moves the point instead of zooming.
        CurrentPoint = AxTChart1.Series(0).Clicked(e.x, e.y)
        If (CurrentPoint < 0) Then
            AxTChart1.Zoom.Enable = True
        Else
            AxTChart1.Zoom.Enable = False
        End If
    End Sub
    ''' <summary>
    ''' While a point is grabbed, each mouse move converts the pixel position to chart values. It
    ''' then clamps Y and X, keeps X between the neighbouring points, repaints, and pushes the
    ''' result into the point's X and Y controls. Those control writes run the ValueChanged
    ''' handlers, so drags and typed edits share the same axis and padding logic.
    ''' </summary>
    Private Sub AxTChart1_OnMouseMove(ByVal sender As Object, ByVal e As AxTeeChart.ITChartEvents_OnMouseMoveEvent) Handles AxTChart1.OnMouseMove
        Dim Series As TeeChart.ISeries = AxTChart1.Series(0)

        ' The Y clamps are tested in order, so the first matching limit wins. A value below the
        ' axis minimum but still positive is pulled up to that minimum. Negatives are clamped to 0
        ' for tag-0 pressure and flow curves, to -50 for the tag-0 temperature curve, and to
        ' -32768 for tagged curves.
        If (CurrentPoint > -1) Then 'moves the dragged point to the mouse position
            If (Series.YScreenToValue(e.y) > AxTChart1.Axis.Left.Maximum) Then
                Series.PointValue(CurrentPoint) = AxTChart1.Axis.Left.Maximum
            ElseIf ((Series.YScreenToValue(e.y) < AxTChart1.Axis.Left.Minimum) And (Series.YScreenToValue(e.y) > 0)) Then
                Series.PointValue(CurrentPoint) = AxTChart1.Axis.Left.Minimum
            ElseIf ((Series.YScreenToValue(e.y) < 0) And (Curve_Type = CurveType.油压曲线) And (frmTagStr = 0)) Then
                Series.PointValue(CurrentPoint) = 0
            ElseIf ((Series.YScreenToValue(e.y) < 0) And (Curve_Type = CurveType.流量曲线_出水压力) And (frmTagStr = 0)) Then
                Series.PointValue(CurrentPoint) = 0
            ElseIf Series.YScreenToValue(e.y) < -50 And Curve_Type = CurveType.温度曲线 And frmTagStr = 0 Then
                Series.PointValue(CurrentPoint) = -50
            ElseIf Series.YScreenToValue(e.y) < -32768 And frmTagStr <> 0 Then
                Series.PointValue(CurrentPoint) = -32768
            Else
                ' Tag-0 curves of the remaining types have no lower limit in this chain, so their
                ' raw value is stored.
                Series.PointValue(CurrentPoint) = Series.YScreenToValue(e.y)
            End If

            ' Format returns a string, so VB converts it back to a number for the comparison. The
            ' comparison uses X rounded to a whole number, but the unclamped branch stores the raw
            ' value.
            If Format(Series.XScreenToValue(e.x), "0") > AxTChart1.Axis.Bottom.Maximum Then
                Series.ValueLists.Items(0).Value(CurrentPoint) = AxTChart1.Axis.Bottom.Maximum
            ElseIf Format(Series.XScreenToValue(e.x), "0") < AxTChart1.Axis.Bottom.Minimum And Format(Series.XScreenToValue(e.x), "0") > 0 Then
                Series.ValueLists.Items(0).Value(CurrentPoint) = AxTChart1.Axis.Bottom.Minimum
            ElseIf Format(Series.XScreenToValue(e.x), "0") < 0 Then
                ' Any X that rounds below 0 and was not caught above is set to 0, whatever the
                ' curve type.
                Series.ValueLists.Items(0).Value(CurrentPoint) = 0
            Else
                Series.ValueLists.Items(0).Value(CurrentPoint) = Series.XScreenToValue(e.x)
            End If

            ' The dragged X is held between its neighbours, so X stays non-decreasing across the
            ' curve.
            If CurrentPoint > 0 And Series.ValueLists.Items(0).Value(CurrentPoint - 1) > Format(Series.XScreenToValue(e.x), "0") Then
                Series.ValueLists.Items(0).Value(CurrentPoint) = Series.ValueLists.Items(0).Value(CurrentPoint - 1)
            ElseIf CurrentPoint < XYNums - 1 And Series.ValueLists.Items(0).Value(CurrentPoint + 1) < Format(Series.XScreenToValue(e.x), "0") Then
                Series.ValueLists.Items(0).Value(CurrentPoint) = Series.ValueLists.Items(0).Value(CurrentPoint + 1)
            End If

            ' Repainting here shows the clamped position at once. The ValueChanged handlers
            ' triggered below repaint again.
            AxTChart1.Repaint()
            ' Writing to the controls raises their ValueChanged handlers. A chart value outside a
            ' control's Minimum..Maximum throws.
            XNums(CurrentPoint).Value = Series.ValueLists.Items(0).Value(CurrentPoint)
            ' IsLoad is True during a drag, so each write runs a ValueChanged handler. That
            ' handler copies the value back into the chart, and if the last visible point is
            ' dragged it also calls SetOtherValue.
            YNums(CurrentPoint).Value = Series.PointValue(CurrentPoint)
        End If
        ' Only the local reference is released. The series stays in the chart.
        Series = Nothing
    End Sub
    Private Sub AxTChart1_OnMouseUp(ByVal sender As Object, ByVal e As AxTeeChart.ITChartEvents_OnMouseUpEvent) Handles AxTChart1.OnMouseUp
        ' Resetting to -1 ends the drag, so later mouse moves leave the points alone.
        CurrentPoint = -1
        AxTChart1.Repaint()
    End Sub
    ''' <summary>
    ''' Rebuilds the preset tables, then fills DisCurve.Points 0 to 7 from either a preset column or
    ''' stored BigConfig_Sensor slots, according to curve type, selection and tag. It also sets
    ''' Button3 visibility, the Y unit text in Tools.Items(1), and the X unit text in Tools.Items(2)
    ''' and Label4. It must run before SetNumsPoint_Value, which reads the points it leaves in
    ''' DisCurve.
    ''' </summary>
    Private Sub Initial_Caure()

        Dim mIndex As Byte
        ' Each table has two rows and sixteen columns, so the Curve_CommBox index tmpB can be 0 to
        ' 15. The tables are rebuilt each time this method runs.
        ReDim Edit_TemIn_Curve(1, 15)
        Edit_TemIn_Curve(0, 0) = "    0   21   28   39   56  116  258  300"
        Edit_TemIn_Curve(0, 1) = "    0   21   28   39   56  116  258  300"
        Edit_TemIn_Curve(0, 2) = "    0   21   28   39   56  116  258  300"
        Edit_TemIn_Curve(0, 3) = "    0   21   28   39   56  116  258  300"
        Edit_TemIn_Curve(0, 4) = "    0   32   64   96  128  192  256  480"
        Edit_TemIn_Curve(0, 5) = "    0   47   77  133  246  480  480  480"
        Edit_TemIn_Curve(0, 6) = "   13   18   23   32   41   61  102  220"
        Edit_TemIn_Curve(0, 7) = "   55   76  106  197  426  952  952  952"
        Edit_TemIn_Curve(0, 8) = "    0   21   28   39   56  116  258  300"
        Edit_TemIn_Curve(0, 9) = "    0   17   28   36   64  128  288  732"
        Edit_TemIn_Curve(0, 10) = "   19   32   56   77  106  217  327  508"
        ' This row is shifted within its fields: characters 1 to 5 are "  84 " and 6 to 10 are "
        ' 92". Val ignores the spaces, so the values still read as 84 and 92.
        Edit_TemIn_Curve(0, 11) = "  84    92  100  116  131  139  146  157"
        Edit_TemIn_Curve(0, 12) = "   41   46   50   59   67   71   76   82"
        Edit_TemIn_Curve(0, 13) = " 834  922 1000 1155 1308 1385 1460 1573"
        Edit_TemIn_Curve(0, 14) = "   0   21   28   39   56  116  258  300"
        Edit_TemIn_Curve(0, 15) = "   0   21   28   39   56  116  258  300"


        Edit_TemIn_Curve(1, 0) = "  140  110  100   90   80   60   40   20"
        Edit_TemIn_Curve(1, 1) = "  140  110  100   90   80   60   40   20"
        Edit_TemIn_Curve(1, 2) = "  140  110  100   90   80   60   40   20"
        Edit_TemIn_Curve(1, 3) = "  140  110  100   90   80   60   40   20"
        Edit_TemIn_Curve(1, 4) = "  163  110   85   73   64   53   44   35"
        Edit_TemIn_Curve(1, 5) = "  140  120  100   80   60   35   35   35"
        Edit_TemIn_Curve(1, 6) = "  120  110  100   90   80   70   60   40"
        Edit_TemIn_Curve(1, 7) = "  140  120  100   80   60   40   40   40"
        Edit_TemIn_Curve(1, 8) = "  140  110  100   90   80   60   40   20"
        Edit_TemIn_Curve(1, 9) = "  180  130  110  100   80   60   40   20"
        Edit_TemIn_Curve(1, 10) = "  140  120  100   90   80   60   50   40"
        ' The -40 in these columns fits the -40 Minimum that the Load handler gives tag-0
        ' temperature Y controls. Tagged curves accept values down to -32768.
        Edit_TemIn_Curve(1, 11) = "  -40  -20    0   40   80  100  120  150"
        Edit_TemIn_Curve(1, 12) = "  -40  -20    0   40   80  100  120  150"
        Edit_TemIn_Curve(1, 13) = "  -40  -20    0   40   80  100  120  150"
        Edit_TemIn_Curve(1, 14) = " 140  110  100   90   80   60   40   20"
        Edit_TemIn_Curve(1, 15) = " 140  110  100   90   80   60   40   20"

        ReDim Edit_OilIn_Curve(1, 15)
        Edit_OilIn_Curve(0, 0) = "   15   30   50   86  100  132  168  200"
        Edit_OilIn_Curve(0, 1) = "   15   30   50   86  100  132  168  200"
        Edit_OilIn_Curve(0, 2) = "   15   30   50   86  100  132  168  200"
        Edit_OilIn_Curve(0, 3) = "   15   30   50   86  100  132  168  200"
        Edit_OilIn_Curve(0, 4) = "    0   16   32   48   64   96  128  176"
        Edit_OilIn_Curve(0, 5) = "    0   10   49   88  119  149  178  240"
        Edit_OilIn_Curve(0, 6) = "   12   58   93  124  152  184  250  251"
        Edit_OilIn_Curve(0, 7) = "    0   38   62  101  127  160  206  207"
        Edit_OilIn_Curve(0, 8) = "   15   30   50   86  100  132  168  200"
        Edit_OilIn_Curve(0, 9) = "   15   24   48   88  119  149  177  200"
        Edit_OilIn_Curve(0, 10) = "   25   35   59   98  134  162  192  200"
        Edit_OilIn_Curve(0, 11) = "    5   10   15   20   25   30   35   45"
        Edit_OilIn_Curve(0, 12) = "   15   30   50   86  100  132  168  200"
        Edit_OilIn_Curve(0, 13) = "   15   30   50   86  100  132  168  200"
        Edit_OilIn_Curve(0, 14) = "   15   30   50   86  100  132  168  200"
        Edit_OilIn_Curve(0, 15) = "   15   30   50   86  100  132  168  200"


        Edit_OilIn_Curve(1, 0) = "    0  100  200  400  500  700 1000 1000"
        Edit_OilIn_Curve(1, 1) = "    0  100  200  400  500  700 1000 1000"
        Edit_OilIn_Curve(1, 2) = "    0  100  200  400  500  700 1000 1000"
        Edit_OilIn_Curve(1, 3) = "    0  100  200  400  500  700 1000 1000"
        Edit_OilIn_Curve(1, 4) = "    0    0  179  241  338  503  703 1034"
        Edit_OilIn_Curve(1, 5) = "    0    0  200  400  600  800 1000 1000"
        Edit_OilIn_Curve(1, 6) = "    0  200  400  600  800 1000 1000 1000"
        ' Y may fall along a curve, as in this column. The editing code keeps only X in order.
        Edit_OilIn_Curve(1, 7) = " 1034 1034  758  483  345  207   69    0"
        Edit_OilIn_Curve(1, 8) = "    0  100  200  400  500  700 1000 1000"
        Edit_OilIn_Curve(1, 9) = "    0    0  200  400  600  800 1000 1000"
        Edit_OilIn_Curve(1, 10) = "    0    0  200  400  600  800 1000 1000"
        Edit_OilIn_Curve(1, 11) = "    0  125  250  375  500  625 750  1000"
        Edit_OilIn_Curve(1, 12) = "    0  100  200  400  500  700 1000 1000"
        Edit_OilIn_Curve(1, 13) = "    0  100  200  400  500  700 1000 1000"
        Edit_OilIn_Curve(1, 14) = "    0  100  200  400  500  700 1000 1000"
        Edit_OilIn_Curve(1, 15) = "    0  100  200  400  500  700 1000 1000"

        ReDim Edit_FuelIn_Curve(1, 15)
        Edit_FuelIn_Curve(0, 0) = "    0   20   40   80  100  120  160  200"
        Edit_FuelIn_Curve(0, 1) = "    0   20   40   80  100  120  160  200"
        Edit_FuelIn_Curve(0, 2) = "    0   20   40   80  100  120  160  200"
        Edit_FuelIn_Curve(0, 3) = "    0   20   40   80  100  120  160  200"
        Edit_FuelIn_Curve(0, 4) = "    0   20   40   80  100  120  160  200"
        Edit_FuelIn_Curve(0, 5) = "    0   20   40   80  100  120  160  200"
        ' Repeated trailing values act as padding. In this column points 4 to 7 are each (130,
        ' 100), so GetXYnums reports 5 points when this preset is loaded.
        Edit_FuelIn_Curve(0, 6) = "   10   40   70  100  130  130  130  130"
        Edit_FuelIn_Curve(0, 7) = "   18   25   41   56   72   72   72   72"
        Edit_FuelIn_Curve(0, 8) = "    4   31   67  110  172  172  172  172"
        Edit_FuelIn_Curve(0, 9) = "   13   48   87  125  165  165  165  165"
        Edit_FuelIn_Curve(0, 10) = "    0   20   40   80  100  120  160  200"
        Edit_FuelIn_Curve(0, 11) = "    0   20   40   80  100  120  160  200"
        Edit_FuelIn_Curve(0, 12) = "    0   20   40   80  100  120  160  200"
        Edit_FuelIn_Curve(0, 13) = "    0   20   40   80  100  120  160  200"
        Edit_FuelIn_Curve(0, 14) = "    0   20   40   80  100  120  160  200"
        Edit_FuelIn_Curve(0, 15) = "    0   20   40   80  100  120  160  200"

        Edit_FuelIn_Curve(1, 0) = "    0   10   20   40   50   60   80  100"
        Edit_FuelIn_Curve(1, 1) = "    0   10   20   40   50   60   80  100"
        Edit_FuelIn_Curve(1, 2) = "    0   10   20   40   50   60   80  100"
        Edit_FuelIn_Curve(1, 3) = "    0   10   20   40   50   60   80  100"
        Edit_FuelIn_Curve(1, 4) = "    0   10   20   40   50   60   80  100"
        Edit_FuelIn_Curve(1, 5) = "    0   10   20   40   50   60   80  100"
        Edit_FuelIn_Curve(1, 6) = "    0   25   50   75  100  100  100  100"
        Edit_FuelIn_Curve(1, 7) = "  100   75   50   25    0    0    0    0"
        Edit_FuelIn_Curve(1, 8) = "    0   25   50   75  100  100  100  100"
        Edit_FuelIn_Curve(1, 9) = "    0   25   50   75  100  100  100  100"
        Edit_FuelIn_Curve(1, 10) = "    0   10   20   40   50   60   80  100"
        Edit_FuelIn_Curve(1, 11) = "    0   10   20   40   50   60   80  100"
        Edit_FuelIn_Curve(1, 12) = "    0   10   20   40   50   60   80  100"
        Edit_FuelIn_Curve(1, 13) = "    0   10   20   40   50   60   80  100"
        Edit_FuelIn_Curve(1, 14) = "    0   10   20   40   50   60   80  100"
        Edit_FuelIn_Curve(1, 15) = "    0   10   20   40   50   60   80  100"

        ReDim Edit_MPaIn_Curve(1, 15)
        ' Assigning an array variable copies the reference, not the contents. Edit_MPaIn_Curve and
        ' Edit_OilIn_Curve therefore share one array, and the ReDim just above is discarded.
        Edit_MPaIn_Curve = Edit_OilIn_Curve


        ' This table has only columns 0 and 1. The flow branch below reads it for every selection
        ' except 1, so it relies on the selection index being 0 or 1.
        ReDim Edit_FlowIn_Curve(1, 1)
        Edit_FlowIn_Curve(0, 0) = "   15   30   50   86  100  132  168  200"
        Edit_FlowIn_Curve(0, 1) = "   15   30   50   86  100  132  168  200"
        Edit_FlowIn_Curve(1, 0) = "   15   30   50   86  100  132  168  200"
        Edit_FlowIn_Curve(1, 1) = "    0  100  200  400  500  700 1000 1000"


        ' Every column of this table holds the same curve, so every preset selection of the
        ' general flow curve loads the same eight points.
        ReDim Edit_FlowGeneral_Curve(1, 15)
        Edit_FlowGeneral_Curve(0, 0) = "   15   30   50   86  100  132  168  200"
        Edit_FlowGeneral_Curve(0, 1) = "   15   30   50   86  100  132  168  200"
        Edit_FlowGeneral_Curve(0, 2) = "   15   30   50   86  100  132  168  200"
        Edit_FlowGeneral_Curve(0, 3) = "   15   30   50   86  100  132  168  200"
        Edit_FlowGeneral_Curve(0, 4) = "   15   30   50   86  100  132  168  200"
        Edit_FlowGeneral_Curve(0, 5) = "   15   30   50   86  100  132  168  200"
        Edit_FlowGeneral_Curve(0, 6) = "   15   30   50   86  100  132  168  200"
        Edit_FlowGeneral_Curve(0, 7) = "   15   30   50   86  100  132  168  200"
        Edit_FlowGeneral_Curve(0, 8) = "   15   30   50   86  100  132  168  200"
        Edit_FlowGeneral_Curve(0, 9) = "   15   30   50   86  100  132  168  200"
        Edit_FlowGeneral_Curve(0, 10) = "   15   30   50   86  100  132  168  200"
        Edit_FlowGeneral_Curve(0, 11) = "   15   30   50   86  100  132  168  200"
        Edit_FlowGeneral_Curve(0, 12) = "   15   30   50   86  100  132  168  200"
        Edit_FlowGeneral_Curve(0, 13) = "   15   30   50   86  100  132  168  200"
        Edit_FlowGeneral_Curve(0, 14) = "   15   30   50   86  100  132  168  200"
        Edit_FlowGeneral_Curve(0, 15) = "   15   30   50   86  100  132  168  200"


        Edit_FlowGeneral_Curve(1, 0) = "    0  100  200  400  500  700 1000 1000"
        Edit_FlowGeneral_Curve(1, 1) = "    0  100  200  400  500  700 1000 1000"
        Edit_FlowGeneral_Curve(1, 2) = "    0  100  200  400  500  700 1000 1000"
        Edit_FlowGeneral_Curve(1, 3) = "    0  100  200  400  500  700 1000 1000"
        Edit_FlowGeneral_Curve(1, 4) = "    0  100  200  400  500  700 1000 1000"
        Edit_FlowGeneral_Curve(1, 5) = "    0  100  200  400  500  700 1000 1000"
        Edit_FlowGeneral_Curve(1, 6) = "    0  100  200  400  500  700 1000 1000"
        Edit_FlowGeneral_Curve(1, 7) = "    0  100  200  400  500  700 1000 1000"
        Edit_FlowGeneral_Curve(1, 8) = "    0  100  200  400  500  700 1000 1000"
        Edit_FlowGeneral_Curve(1, 9) = "    0  100  200  400  500  700 1000 1000"
        Edit_FlowGeneral_Curve(1, 10) = "    0  100  200  400  500  700 1000 1000"
        Edit_FlowGeneral_Curve(1, 11) = "    0  100  200  400  500  700 1000 1000"
        Edit_FlowGeneral_Curve(1, 12) = "    0  100  200  400  500  700 1000 1000"
        Edit_FlowGeneral_Curve(1, 13) = "    0  100  200  400  500  700 1000 1000"
        Edit_FlowGeneral_Curve(1, 14) = "    0  100  200  400  500  700 1000 1000"
        Edit_FlowGeneral_Curve(1, 15) = "    0  100  200  400  500  700 1000 1000"


        Dim tmpB As Byte
        ' SelectedIndex is -1 when nothing is selected, and converting -1 to Byte throws
        ' OverflowException. A selection must therefore exist before this runs.
        tmpB = Curve_CommBox.SelectedIndex
        Dim m_flag As Boolean
        Dim tmpConfig_Sensor As Config_Sensor
        Dim tmpXConfig_Sensor As String
        Dim tmpYConfig_Sensor As String
        Dim tmpConfig_Sensor1 As Config_Sensor
        Dim parmVal As Double

        ' Selections 1, 2 and 3 show the curve stored in BigConfig_Sensor. Any other selection
        ' loads a preset column from the tables above.
        If Curve_CommBox.SelectedIndex = 1 Or Curve_CommBox.SelectedIndex = 2 Or Curve_CommBox.SelectedIndex = 3 Then
            m_flag = True
        Else
            m_flag = False
        End If
        ' ReDim allocates eight fresh points, indices 0 to 7, and discards whatever DisCurve held.
        ' Each branch below then fills all eight.
        ReDim DisCurve.Points(7)
        ' Oil pressure and water pressure share the oil preset table and the sensor lookup. They
        ' differ in the default sensor and the unit text.
        If (Curve_Type = CurveType.油压曲线 Or Curve_Type = CurveType.水压曲线) Then
            ' Button3 is shown only for curve types whose unit text Button3_Click can cycle.
            Button3.Visible = True
            If m_flag = False Then
                For mIndex = 0 To 7
                    ' Preset strings hold eight fixed five-character fields, and Mid picks field k
                    ' at offset k*5+1. For example, in "    0   21   28 ..." point 1 is characters
                    ' 6 to 10, "   21", and Val gives 21. If a field drifts out of its five
                    ' columns, it is read with its neighbour's digits.
                    DisCurve.Points(mIndex).X = Val(Mid(Edit_OilIn_Curve(0, tmpB), mIndex * 5 + 1, 5))
                    DisCurve.Points(mIndex).Y = Val(Mid(Edit_OilIn_Curve(1, tmpB), mIndex * 5 + 1, 5))
                Next
            Else

                ' Tags "1" to "6" select the enum names for sensor tag+2. For example, tag "3"
                ' gives the names built with 5. Enum.Parse throws ArgumentException if a built
                ' name is not a Config_Sensor member.
                If frmTagStr = "1" Then
                    tmpXConfig_Sensor = "传感器3第1个点X电阻"
                    tmpYConfig_Sensor = "传感器3第1个点Y值"
                ElseIf frmTagStr = "2" Then
                    tmpXConfig_Sensor = "传感器4第1个点X电阻"
                    tmpYConfig_Sensor = "传感器4第1个点Y值"
                ElseIf frmTagStr = "3" Then
                    tmpXConfig_Sensor = "传感器5第1个点X电阻"
                    tmpYConfig_Sensor = "传感器5第1个点Y值"

                ElseIf frmTagStr = "4" Then
                    tmpXConfig_Sensor = "传感器6第1个点X电阻"
                    tmpYConfig_Sensor = "传感器6第1个点Y值"
                ElseIf frmTagStr = "5" Then
                    tmpXConfig_Sensor = "传感器7第1个点X电阻"
                    tmpYConfig_Sensor = "传感器7第1个点Y值"
                ElseIf frmTagStr = "6" Then
                    tmpXConfig_Sensor = "传感器8第1个点X电阻"
                    tmpYConfig_Sensor = "传感器8第1个点Y值"
                ElseIf Curve_Type = CurveType.油压曲线 Or PressureUnit <> Pressure_Unit.MPa Then
                    tmpXConfig_Sensor = "传感器2第1个点X电阻"
                    tmpYConfig_Sensor = "传感器2第1个点Y值"
                Else
                    ' A water pressure curve in MPa is saved to sensor 3 (Button1_Click), so it is
                    ' read from there.
                    tmpXConfig_Sensor = "传感器3第1个点X电阻"
                    tmpYConfig_Sensor = "传感器3第1个点Y值"
                End If
                tmpConfig_Sensor = CType([Enum].Parse(GetType(Config_Sensor), tmpXConfig_Sensor), Config_Sensor)
                tmpConfig_Sensor1 = CType([Enum].Parse(GetType(Config_Sensor), tmpYConfig_Sensor), Config_Sensor)
                For mIndex = 0 To 7
                    ' Each curve occupies eight consecutive ConfigList slots starting at the
                    ' parsed enum value, so point k is read from base + k. Both the X block and
                    ' the Y block depend on that layout. Y goes through Cint16 here, and
                    ' Button1_Click writes it back through Cuint16(CShort(...)), so the two
                    ' conversions must be changed together.
                    DisCurve.Points(mIndex).X = BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue
                    DisCurve.Points(mIndex).Y = Cint16(BigConfig_Sensor.ConfigList(tmpConfig_Sensor1 + mIndex).IndataValue)
                Next
            End If
            If Curve_Type = CurveType.水压曲线 And PressureUnit = Pressure_Unit.MPa Then
                ' Tools.Items(1) carries the Y unit. Button1_Click and Button3_Click branch on
                ' this exact text.
                AxTChart1.Tools.Items(1).asAnnotation.Text = "MPa"
            Else
                AxTChart1.Tools.Items(1).asAnnotation.Text = "kPa"
            End If

        ElseIf Curve_Type = CurveType.温度曲线 Then
            Button3.Visible = True

            If m_flag = False Then
                For mIndex = 0 To 7
                    DisCurve.Points(mIndex).X = Val(Mid(Edit_TemIn_Curve(0, tmpB), mIndex * 5 + 1, 5))
                    DisCurve.Points(mIndex).Y = Val(Mid(Edit_TemIn_Curve(1, tmpB), mIndex * 5 + 1, 5))
                Next
            Else

                If frmTagStr = "1" Then
                    tmpXConfig_Sensor = "传感器3第1个点X电阻"
                    tmpYConfig_Sensor = "传感器3第1个点Y值"
                ElseIf frmTagStr = "2" Then
                    tmpXConfig_Sensor = "传感器4第1个点X电阻"
                    tmpYConfig_Sensor = "传感器4第1个点Y值"
                ElseIf frmTagStr = "3" Then
                    tmpXConfig_Sensor = "传感器5第1个点X电阻"
                    tmpYConfig_Sensor = "传感器5第1个点Y值"

                ElseIf frmTagStr = "4" Then
                    tmpXConfig_Sensor = "传感器6第1个点X电阻"
                    tmpYConfig_Sensor = "传感器6第1个点Y值"
                ElseIf frmTagStr = "5" Then
                    tmpXConfig_Sensor = "传感器7第1个点X电阻"
                    tmpYConfig_Sensor = "传感器7第1个点Y值"
                ElseIf frmTagStr = "6" Then
                    tmpXConfig_Sensor = "传感器8第1个点X电阻"
                    tmpYConfig_Sensor = "传感器8第1个点Y值"
                Else
                    tmpXConfig_Sensor = "传感器1第1个点X电阻"
                    tmpYConfig_Sensor = "传感器1第1个点Y值"
                End If
                tmpConfig_Sensor = CType([Enum].Parse(GetType(Config_Sensor), tmpXConfig_Sensor), Config_Sensor)
                tmpConfig_Sensor1 = CType([Enum].Parse(GetType(Config_Sensor), tmpYConfig_Sensor), Config_Sensor)
                For mIndex = 0 To 7
                    DisCurve.Points(mIndex).X = BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue
                    DisCurve.Points(mIndex).Y = Cint16(BigConfig_Sensor.ConfigList(tmpConfig_Sensor1 + mIndex).IndataValue)
                Next
            End If
            AxTChart1.Tools.Items(1).asAnnotation.Text = "°C"

        ElseIf Curve_Type = CurveType.液位曲线 Then
            Button3.Visible = False
            If m_flag = False Then
                For mIndex = 0 To 7
                    DisCurve.Points(mIndex).X = Val(Mid(Edit_FuelIn_Curve(0, tmpB), mIndex * 5 + 1, 5))
                    DisCurve.Points(mIndex).Y = Val(Mid(Edit_FuelIn_Curve(1, tmpB), mIndex * 5 + 1, 5))
                Next
            Else

                If frmTagStr = "1" Then
                    tmpXConfig_Sensor = "传感器3第1个点X电阻"
                    tmpYConfig_Sensor = "传感器3第1个点Y值"
                ElseIf frmTagStr = "2" Then
                    tmpXConfig_Sensor = "传感器4第1个点X电阻"
                    tmpYConfig_Sensor = "传感器4第1个点Y值"
                ElseIf frmTagStr = "3" Then
                    tmpXConfig_Sensor = "传感器5第1个点X电阻"
                    tmpYConfig_Sensor = "传感器5第1个点Y值"

                ElseIf frmTagStr = "4" Then
                    tmpXConfig_Sensor = "传感器6第1个点X电阻"
                    tmpYConfig_Sensor = "传感器6第1个点Y值"
                ElseIf frmTagStr = "5" Then
                    tmpXConfig_Sensor = "传感器7第1个点X电阻"
                    tmpYConfig_Sensor = "传感器7第1个点Y值"
                ElseIf frmTagStr = "6" Then
                    tmpXConfig_Sensor = "传感器8第1个点X电阻"
                    tmpYConfig_Sensor = "传感器8第1个点Y值"
                Else
                    tmpXConfig_Sensor = "传感器3第1个点X电阻"
                    tmpYConfig_Sensor = "传感器3第1个点Y值"
                End If
                tmpConfig_Sensor = CType([Enum].Parse(GetType(Config_Sensor), tmpXConfig_Sensor), Config_Sensor)
                tmpConfig_Sensor1 = CType([Enum].Parse(GetType(Config_Sensor), tmpYConfig_Sensor), Config_Sensor)
                For mIndex = 0 To 7
                    DisCurve.Points(mIndex).X = BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue
                    DisCurve.Points(mIndex).Y = Cint16(BigConfig_Sensor.ConfigList(tmpConfig_Sensor1 + mIndex).IndataValue)
                Next
            End If
            ' Button3_Click has no case for this text, and the button is hidden for this type.
            AxTChart1.Tools.Items(1).asAnnotation.Text = "％"


        ElseIf Curve_Type = CurveType.MPa曲线 Then
            Button3.Visible = True
            If m_flag = False Then
                For mIndex = 0 To 7
                    DisCurve.Points(mIndex).X = Val(Mid(Edit_MPaIn_Curve(0, tmpB), mIndex * 5 + 1, 5))
                    DisCurve.Points(mIndex).Y = Val(Mid(Edit_MPaIn_Curve(1, tmpB), mIndex * 5 + 1, 5))
                Next
            Else
                ' Val turns a non-numeric tag into 0. That value falls outside 1..6, so the fixed
                ' default names below are used instead: sensor 3, where Button1_Click saves.
                parmVal = Val(frmTagStr)
                If (parmVal >= 1) And (parmVal <= 6) Then
                    tmpXConfig_Sensor = "传感器" & CStr(Val(frmTagStr) + 2) & "第1个点X电阻"
                    tmpYConfig_Sensor = "传感器" & CStr(Val(frmTagStr) + 2) & "第1个点Y值"
                Else
                    tmpXConfig_Sensor = "传感器3第1个点X电阻"
                    tmpYConfig_Sensor = "传感器3第1个点Y值"
                End If

                tmpConfig_Sensor = CType([Enum].Parse(GetType(Config_Sensor), tmpXConfig_Sensor), Config_Sensor)
                tmpConfig_Sensor1 = CType([Enum].Parse(GetType(Config_Sensor), tmpYConfig_Sensor), Config_Sensor)
                For mIndex = 0 To 7
                    DisCurve.Points(mIndex).X = BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue
                    DisCurve.Points(mIndex).Y = Cint16(BigConfig_Sensor.ConfigList(tmpConfig_Sensor1 + mIndex).IndataValue)
                Next
            End If
            AxTChart1.Tools.Items(1).asAnnotation.Text = "MPa"

        ElseIf Curve_Type = CurveType.流量曲线_出水压力 Then
            Button3.Visible = False
            ' For the flow curve only selection 1 reads stored values, and Y is taken without
            ' Cint16. This matches the 0..65535 range set on the Y controls at load.
            If Curve_CommBox.SelectedIndex = 1 Then

                ' The flow curve uses one fixed pair of enum names, so the caption tag has no
                ' effect on which slots are read.
                tmpXConfig_Sensor = "流量转换曲线第1个点X电阻"
                tmpYConfig_Sensor = "流量转换曲线第1个点Y值"

                tmpConfig_Sensor = CType([Enum].Parse(GetType(Config_Sensor), tmpXConfig_Sensor), Config_Sensor)
                tmpConfig_Sensor1 = CType([Enum].Parse(GetType(Config_Sensor), tmpYConfig_Sensor), Config_Sensor)
                For mIndex = 0 To 7
                    DisCurve.Points(mIndex).X = BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue
                    DisCurve.Points(mIndex).Y = BigConfig_Sensor.ConfigList(tmpConfig_Sensor1 + mIndex).IndataValue
                Next

            Else
                For mIndex = 0 To 7
                    DisCurve.Points(mIndex).X = Val(Mid(Edit_FlowIn_Curve(0, tmpB), mIndex * 5 + 1, 5))
                    DisCurve.Points(mIndex).Y = Val(Mid(Edit_FlowIn_Curve(1, tmpB), mIndex * 5 + 1, 5))
                Next
            End If
            If FlowUnit = FlowType.FlowLmin Then
                AxTChart1.Tools.Items(1).asAnnotation.Text = "mm/s"
            Else
                AxTChart1.Tools.Items(1).asAnnotation.Text = "mm/s"

            End If

        ElseIf Curve_Type = CurveType.流量曲线_常规 Then
            Button3.Visible = False
            If m_flag = False Then
                For mIndex = 0 To 7


                    DisCurve.Points(mIndex).X = Val(Mid(Edit_FlowGeneral_Curve(0, tmpB), mIndex * 5 + 1, 5))
                    DisCurve.Points(mIndex).Y = Val(Mid(Edit_FlowGeneral_Curve(1, tmpB), mIndex * 5 + 1, 5))
                Next
            Else
                ' No range check is done here, so any tag builds a name with tag+2. Tag "0" gives
                ' the names built with 2.
                tmpXConfig_Sensor = "传感器" & CStr(Val(frmTagStr) + 2) & "第1个点X电阻"
                tmpYConfig_Sensor = "传感器" & CStr(Val(frmTagStr) + 2) & "第1个点Y值"

                tmpConfig_Sensor = CType([Enum].Parse(GetType(Config_Sensor), tmpXConfig_Sensor), Config_Sensor)
                tmpConfig_Sensor1 = CType([Enum].Parse(GetType(Config_Sensor), tmpYConfig_Sensor), Config_Sensor)
                For mIndex = 0 To 7


                    DisCurve.Points(mIndex).X = BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue
                    DisCurve.Points(mIndex).Y = Cint16(BigConfig_Sensor.ConfigList(tmpConfig_Sensor1 + mIndex).IndataValue)
                Next
            End If
            If ConfigFlowUnit = FlowType.FlowLmin Then
                AxTChart1.Tools.Items(1).asAnnotation.Text = "mm/s"
            ElseIf ConfigFlowUnit = FlowType.FlowGallonMin Then
                AxTChart1.Tools.Items(1).asAnnotation.Text = "mm/s"
            End If
        End If
        ' Tools.Items(2) and Label4 carry the X unit. Selections 2 and 3 are the inputs whose X
        ' values are shown and edited in tenths, which is why the X controls get one decimal place
        ' for them.
        If Curve_CommBox.SelectedIndex = 2 Then
            AxTChart1.Tools.Items(2).asAnnotation.Text = "mA"
            Label4.Text = "mA"
            Button4.Visible = False
        ElseIf Curve_CommBox.SelectedIndex = 3 Then
            AxTChart1.Tools.Items(2).asAnnotation.Text = "V"
            Label4.Text = "V"
            Button4.Visible = False
        ElseIf Curve_Type = CurveType.流量曲线_出水压力 Then
            If PressureUnit = Pressure_Unit.MPa Then
                AxTChart1.Tools.Items(2).asAnnotation.Text = "MPa"
                Label4.Text = "MPa"
            Else
                AxTChart1.Tools.Items(2).asAnnotation.Text = "kPa"
                Label4.Text = "kPa"
            End If
            Button4.Visible = False
        Else
            AxTChart1.Tools.Items(2).asAnnotation.Text = "Ω"
            Label4.Text = "Ω"
            Button4.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Closes without writing anything back. BigConfig_Sensor and the Curve_CommBox selection are
    ''' left as they were.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves all eight control pairs into the BigConfig_Sensor slots chosen by curve type, tag and
    ''' the current Y unit text. This includes the hidden points that SetOtherValue padded. X goes
    ''' back through the same tenths rule used for display, and Y is converted from the displayed
    ''' unit back to the stored unit. Because hidden points are written as copies of the last
    ''' visible one, GetXYnums recovers the point count the next time the curve is loaded.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim mIndex As Byte
        Dim tmpConfig_Sensor As Config_Sensor
        Dim tmpXConfig_Sensor As String
        Dim tmpYConfig_Sensor As String
        Dim tmpConfig_Sensor1 As Config_Sensor
        Dim tmp As Double
        Dim tmpF As Double
        Dim tmpk As Double
        Dim tmpM As Double
        Dim tmpB As Double
        Dim tmpMP As Double
        Dim tmpa As Double

        If Curve_Type = CurveType.油压曲线 Or (Curve_Type = CurveType.水压曲线 And PressureUnit = Pressure_Unit.kPa) Then
            ' The save path is chosen by the exact text of the Y-unit annotation (Tools.Items(1)).
            ' Button3 rotates that text, so each spelling here must match what Button3_Click sets.
            ' Any other text writes nothing.
            If AxTChart1.Tools.Items(1).asAnnotation.Text = "psi" Then

                ' Tags 1 to 6 write sensor tag+2, so tag 1 writes sensor 3. Any other tag,
                ' including 0, writes sensor 2, which is the sensor Initial_Caure reads for these
                ' curves.
                tmp = Val(frmTagStr)
                If tmp >= 1 And tmp <= 6 Then
                    tmpXConfig_Sensor = "传感器" & CStr(Val(frmTagStr) + 2) & "第1个点X电阻"
                    tmpYConfig_Sensor = "传感器" & CStr(Val(frmTagStr) + 2) & "第1个点Y值"
                ElseIf Curve_Type = CurveType.油压曲线 Then
                    tmpXConfig_Sensor = "传感器2第1个点X电阻"
                    tmpYConfig_Sensor = "传感器2第1个点Y值"
                Else
                    tmpXConfig_Sensor = "传感器2第1个点X电阻"
                    tmpYConfig_Sensor = "传感器2第1个点Y值"
                End If
                tmpConfig_Sensor = CType([Enum].Parse(GetType(Config_Sensor), tmpXConfig_Sensor), Config_Sensor)
                tmpConfig_Sensor1 = CType([Enum].Parse(GetType(Config_Sensor), tmpYConfig_Sensor), Config_Sensor)
                For mIndex = 0 To 7
                    If Curve_CommBox.SelectedIndex = 2 Then
                        ' For selections 2 and 3, X is displayed in tenths and scaled back here.
                        ' For example, a shown value of 12.5 is stored as 125. CUShort rounds
                        ' halves to even and throws on negatives or values above 65535.
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value * 10)
                    ElseIf Curve_CommBox.SelectedIndex = 3 Then
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value * 10)
                    Else
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value)
                    End If
                    ' psi is converted to the stored kPa value as Y * 100 / 14.5. For example, 145
                    ' psi is stored as 1000. CShort throws OverflowException if the result falls
                    ' outside -32768..32767.
                    BigConfig_Sensor.ConfigList(tmpConfig_Sensor1 + mIndex).IndataValue = Cuint16(CShort(YNums(mIndex).Value * 100 / 14.5))
                Next
            ElseIf AxTChart1.Tools.Items(1).asAnnotation.Text = "kPa" Then

                tmpF = Val(frmTagStr)
                If tmpF >= 1 And tmpF <= 6 Then
                    tmpXConfig_Sensor = "传感器" & CStr(Val(frmTagStr) + 2) & "第1个点X电阻"
                    tmpYConfig_Sensor = "传感器" & CStr(Val(frmTagStr) + 2) & "第1个点Y值"
                ElseIf Curve_Type = CurveType.油压曲线 Then
                    tmpXConfig_Sensor = "传感器2第1个点X电阻"
                    tmpYConfig_Sensor = "传感器2第1个点Y值"
                Else
                    tmpXConfig_Sensor = "传感器2第1个点X电阻"
                    tmpYConfig_Sensor = "传感器2第1个点Y值"
                End If
                tmpConfig_Sensor = CType([Enum].Parse(GetType(Config_Sensor), tmpXConfig_Sensor), Config_Sensor)
                tmpConfig_Sensor1 = CType([Enum].Parse(GetType(Config_Sensor), tmpYConfig_Sensor), Config_Sensor)
                For mIndex = 0 To 7
                    If Curve_CommBox.SelectedIndex = 2 Then
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value * 10)
                    ElseIf Curve_CommBox.SelectedIndex = 3 Then
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value * 10)
                    Else
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value)
                    End If

                    ' CShort rounds a value ending in .5 to the even neighbour, so 12.5 kPa is
                    ' stored as 12 and 13.5 as 14.
                    BigConfig_Sensor.ConfigList(tmpConfig_Sensor1 + mIndex).IndataValue = Cuint16(CShort(YNums(mIndex).Value))
                Next
            ElseIf AxTChart1.Tools.Items(1).asAnnotation.Text = "bar" Then

                tmpk = Val(frmTagStr)
                If tmpk >= 1 And tmpk <= 6 Then
                    tmpXConfig_Sensor = "传感器" & CStr(Val(frmTagStr) + 2) & "第1个点X电阻"
                    tmpYConfig_Sensor = "传感器" & CStr(Val(frmTagStr) + 2) & "第1个点Y值"
                ElseIf Curve_Type = CurveType.油压曲线 Then
                    tmpXConfig_Sensor = "传感器2第1个点X电阻"
                    tmpYConfig_Sensor = "传感器2第1个点Y值"

                Else
                    tmpXConfig_Sensor = "传感器2第1个点X电阻"
                    tmpYConfig_Sensor = "传感器2第1个点Y值"

                End If
                tmpConfig_Sensor = CType([Enum].Parse(GetType(Config_Sensor), tmpXConfig_Sensor), Config_Sensor)
                tmpConfig_Sensor1 = CType([Enum].Parse(GetType(Config_Sensor), tmpYConfig_Sensor), Config_Sensor)
                For mIndex = 0 To 7
                    If Curve_CommBox.SelectedIndex = 2 Then
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value * 10)
                    ElseIf Curve_CommBox.SelectedIndex = 3 Then
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value * 10)
                    Else
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value)
                    End If
                    ' bar is stored in kPa as Y * 100. For example, 2.5 bar is stored as 250.
                    BigConfig_Sensor.ConfigList(tmpConfig_Sensor1 + mIndex).IndataValue = Cuint16(CShort(YNums(mIndex).Value * 100))
                Next
            End If
        ElseIf Curve_Type = CurveType.温度曲线 Then

            ' Untagged curves use sensor 1 on the °F path too, so both temperature paths write the
            ' slots Initial_Caure reads.
            If AxTChart1.Tools.Items(1).asAnnotation.Text = "°F" Then
                tmpM = Val(frmTagStr)
                If tmpM >= 1 And tmpM <= 6 Then
                    tmpXConfig_Sensor = "传感器" & CStr(Val(frmTagStr) + 2) & "第1个点X电阻"
                    tmpYConfig_Sensor = "传感器" & CStr(Val(frmTagStr) + 2) & "第1个点Y值"
                Else
                    tmpXConfig_Sensor = "传感器1第1个点X电阻"
                    tmpYConfig_Sensor = "传感器1第1个点Y值"
                End If
                tmpConfig_Sensor = CType([Enum].Parse(GetType(Config_Sensor), tmpXConfig_Sensor), Config_Sensor)
                tmpConfig_Sensor1 = CType([Enum].Parse(GetType(Config_Sensor), tmpYConfig_Sensor), Config_Sensor)
                For mIndex = 0 To 7
                    If Curve_CommBox.SelectedIndex = 2 Then
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value * 10)
                    ElseIf Curve_CommBox.SelectedIndex = 3 Then
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value * 10)
                    Else
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value)
                    End If
                    ' °F is converted back to °C before storing. For example, 212 °F becomes (212
                    ' - 32) / 1.8 = 100.
                    BigConfig_Sensor.ConfigList(tmpConfig_Sensor1 + mIndex).IndataValue = Cuint16(CShort((YNums(mIndex).Value - 32) / 1.8))
                Next
            Else

                tmpB = Val(frmTagStr)
                If tmpB >= 1 And tmpB <= 6 Then
                    tmpXConfig_Sensor = "传感器" & CStr(Val(frmTagStr) + 2) & "第1个点X电阻"
                    tmpYConfig_Sensor = "传感器" & CStr(Val(frmTagStr) + 2) & "第1个点Y值"
                Else
                    tmpXConfig_Sensor = "传感器1第1个点X电阻"
                    tmpYConfig_Sensor = "传感器1第1个点Y值"
                End If
                tmpConfig_Sensor = CType([Enum].Parse(GetType(Config_Sensor), tmpXConfig_Sensor), Config_Sensor)
                tmpConfig_Sensor1 = CType([Enum].Parse(GetType(Config_Sensor), tmpYConfig_Sensor), Config_Sensor)
                For mIndex = 0 To 7
                    If Curve_CommBox.SelectedIndex = 2 Then
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value * 10)
                    ElseIf Curve_CommBox.SelectedIndex = 3 Then
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value * 10)
                    Else
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value)
                    End If

                    BigConfig_Sensor.ConfigList(tmpConfig_Sensor1 + mIndex).IndataValue = Cuint16(CShort(YNums(mIndex).Value))
                Next
            End If
        ElseIf Curve_Type = CurveType.液位曲线 Then
            tmpM = Val(frmTagStr)
            If tmpM >= 1 And tmpM <= 6 Then
                tmpXConfig_Sensor = "传感器" & CStr(Val(frmTagStr) + 2) & "第1个点X电阻"
                tmpYConfig_Sensor = "传感器" & CStr(Val(frmTagStr) + 2) & "第1个点Y值"
            Else
                tmpXConfig_Sensor = "传感器3第1个点X电阻"
                tmpYConfig_Sensor = "传感器3第1个点Y值"
            End If
            tmpConfig_Sensor = CType([Enum].Parse(GetType(Config_Sensor), tmpXConfig_Sensor), Config_Sensor)
            tmpConfig_Sensor1 = CType([Enum].Parse(GetType(Config_Sensor), tmpYConfig_Sensor), Config_Sensor)
            For mIndex = 0 To 7
                If Curve_CommBox.SelectedIndex = 2 Then
                    BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value * 10)
                ElseIf Curve_CommBox.SelectedIndex = 3 Then
                    BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value * 10)
                Else
                    BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value)
                End If
                BigConfig_Sensor.ConfigList(tmpConfig_Sensor1 + mIndex).IndataValue = Cuint16(CShort(YNums(mIndex).Value))
            Next
        ElseIf Curve_Type = CurveType.MPa曲线 Or (Curve_Type = CurveType.水压曲线 And PressureUnit = Pressure_Unit.MPa) Then
            If AxTChart1.Tools.Items(1).asAnnotation.Text = "psi" Then

                tmpMP = Val(frmTagStr)
                If tmpMP >= 1 And tmpMP <= 6 Then
                    tmpXConfig_Sensor = "传感器" & CStr(Val(frmTagStr) + 2) & "第1个点X电阻"
                    tmpYConfig_Sensor = "传感器" & CStr(Val(frmTagStr) + 2) & "第1个点Y值"
                Else
                    tmpXConfig_Sensor = "传感器3第1个点X电阻"
                    tmpYConfig_Sensor = "传感器3第1个点Y值"
                End If
                tmpConfig_Sensor = CType([Enum].Parse(GetType(Config_Sensor), tmpXConfig_Sensor), Config_Sensor)
                tmpConfig_Sensor1 = CType([Enum].Parse(GetType(Config_Sensor), tmpYConfig_Sensor), Config_Sensor)
                For mIndex = 0 To 7
                    If Curve_CommBox.SelectedIndex = 2 Then
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value * 10)
                    ElseIf Curve_CommBox.SelectedIndex = 3 Then
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value * 10)
                    Else
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value)
                    End If
                    ' The sign check reads the chart point, not the control, and stores 0 for
                    ' negatives. CUShort below would throw on a negative result.
                    If AxTChart1.Series(0).PointValue(mIndex) < 0 Then
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor1 + mIndex).IndataValue = 0
                    Else
                        ' psi is converted to the stored tenths of MPa. For example, 145 psi gives
                        ' 145 * 100 / 14.5 = 1000 kPa, and 10 * 1000 / 1000 = 10, which represents
                        ' 1.0 MPa.
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor1 + mIndex).IndataValue = CUShort(10 * (YNums(mIndex).Value * 100 / 14.5) / 1000)
                    End If
                Next
            ElseIf AxTChart1.Tools.Items(1).asAnnotation.Text = "MPa" Then

                tmpa = Val(frmTagStr)
                If tmpa >= 1 And tmpa <= 6 Then
                    tmpXConfig_Sensor = "传感器" & CStr(Val(frmTagStr) + 2) & "第1个点X电阻"
                    tmpYConfig_Sensor = "传感器" & CStr(Val(frmTagStr) + 2) & "第1个点Y值"
                Else
                    tmpXConfig_Sensor = "传感器3第1个点X电阻"
                    tmpYConfig_Sensor = "传感器3第1个点Y值"
                End If
                tmpConfig_Sensor = CType([Enum].Parse(GetType(Config_Sensor), tmpXConfig_Sensor), Config_Sensor)
                tmpConfig_Sensor1 = CType([Enum].Parse(GetType(Config_Sensor), tmpYConfig_Sensor), Config_Sensor)
                For mIndex = 0 To 7
                    If Curve_CommBox.SelectedIndex = 2 Then
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value * 10)
                    ElseIf Curve_CommBox.SelectedIndex = 3 Then
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value * 10)
                    Else
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value)
                    End If
                    If AxTChart1.Series(0).PointValue(mIndex) < 0 Then
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor1 + mIndex).IndataValue = 0
                    Else
                        ' MPa is stored in tenths. For example, 1.5 MPa is stored as 15.
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor1 + mIndex).IndataValue = CUShort(10 * YNums(mIndex).Value)
                    End If

                Next
            ElseIf AxTChart1.Tools.Items(1).asAnnotation.Text = "bar" Then

                tmpB = Val(frmTagStr)
                If tmpB >= 1 And tmpB <= 6 Then
                    tmpXConfig_Sensor = "传感器" & CStr(Val(frmTagStr) + 2) & "第1个点X电阻"
                    tmpYConfig_Sensor = "传感器" & CStr(Val(frmTagStr) + 2) & "第1个点Y值"
                Else
                    tmpXConfig_Sensor = "传感器3第1个点X电阻"
                    tmpYConfig_Sensor = "传感器3第1个点Y值"
                End If
                tmpConfig_Sensor = CType([Enum].Parse(GetType(Config_Sensor), tmpXConfig_Sensor), Config_Sensor)
                tmpConfig_Sensor1 = CType([Enum].Parse(GetType(Config_Sensor), tmpYConfig_Sensor), Config_Sensor)
                For mIndex = 0 To 7
                    If Curve_CommBox.SelectedIndex = 2 Then
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value * 10)
                    ElseIf Curve_CommBox.SelectedIndex = 3 Then
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value * 10)
                    Else
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value)
                    End If
                    If AxTChart1.Series(0).PointValue(mIndex) < 0 Then
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor1 + mIndex).IndataValue = 0
                    Else
                        ' The formula 10 * Y * 100 / 1000 reduces to Y, so 10 bar is stored as 10,
                        ' the same tenths-of-MPa value as 1.0 MPa.
                        BigConfig_Sensor.ConfigList(tmpConfig_Sensor1 + mIndex).IndataValue = CUShort(10 * YNums(mIndex).Value * 100 / 1000)
                    End If
                Next
            End If
        ElseIf Curve_Type = CurveType.流量曲线_出水压力 Then
            tmpXConfig_Sensor = "流量转换曲线第1个点X电阻"
            tmpYConfig_Sensor = "流量转换曲线第1个点Y值"

            tmpConfig_Sensor = CType([Enum].Parse(GetType(Config_Sensor), tmpXConfig_Sensor), Config_Sensor)
            tmpConfig_Sensor1 = CType([Enum].Parse(GetType(Config_Sensor), tmpYConfig_Sensor), Config_Sensor)
            For mIndex = 0 To 7
                ' The flow curve scales X by the pressure unit, not by the selection index. This
                ' matches how SetNumsPoint_Value displays it.
                If PressureUnit = Pressure_Unit.MPa Then
                    BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value * 10)
                Else
                    BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value)
                End If
                If AxTChart1.Series(0).PointValue(mIndex) < 0 Then
                    BigConfig_Sensor.ConfigList(tmpConfig_Sensor1 + mIndex).IndataValue = 0
                Else
                    BigConfig_Sensor.ConfigList(tmpConfig_Sensor1 + mIndex).IndataValue = CUShort(YNums(mIndex).Value)
                End If
            Next
        ElseIf Curve_Type = CurveType.流量曲线_常规 Then
            tmpXConfig_Sensor = "传感器" & CStr(Val(frmTagStr) + 2) & "第1个点X电阻"
            tmpYConfig_Sensor = "传感器" & CStr(Val(frmTagStr) + 2) & "第1个点Y值"

            tmpConfig_Sensor = CType([Enum].Parse(GetType(Config_Sensor), tmpXConfig_Sensor), Config_Sensor)
            tmpConfig_Sensor1 = CType([Enum].Parse(GetType(Config_Sensor), tmpYConfig_Sensor), Config_Sensor)
            For mIndex = 0 To 7
                If Curve_CommBox.SelectedIndex = 2 Then
                    BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value * 10)
                ElseIf Curve_CommBox.SelectedIndex = 3 Then
                    BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value * 10)
                Else
                    BigConfig_Sensor.ConfigList(tmpConfig_Sensor + mIndex).IndataValue = CUShort(XNums(mIndex).Value)
                End If
                BigConfig_Sensor.ConfigList(tmpConfig_Sensor1 + mIndex).IndataValue = Cuint16(CShort(YNums(mIndex).Value))
            Next
        End If
        ' After saving, any selection other than 2 or 3 is moved to 1. All three are stored-curve
        ' selections, so reopening the dialog reads back what was just written rather than a
        ' preset.
        If Curve_Type = CurveType.流量曲线_出水压力 Then
            ' Only selection 1 reads stored values for the flow curve, so it is always selected
            ' after saving.
            Curve_CommBox.SelectedIndex = 1
        Else
            Select Case Curve_CommBox.SelectedIndex
                Case 2
                    Curve_CommBox.SelectedIndex = 2
                Case 3
                    Curve_CommBox.SelectedIndex = 3
                Case Else
                    Curve_CommBox.SelectedIndex = 1
            End Select
        End If

        ' Close is reached only after every slot write above has succeeded. If a conversion
        ' throws, the dialog stays open, and the slots written before it keep their new values.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Each press advances the Y unit text one step and converts the first XYNums chart Y values
    ''' and the left-axis limits to the new unit. The converted values are then copied into the X
    ''' and Y controls, and SetOtherValue re-pads the hidden points. Only the displayed values
    ''' change. BigConfig_Sensor is untouched until Button1_Click saves through the branch that
    ''' matches the new unit text.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Try


            ' Units cycle MPa -> bar -> psi -> MPa for this branch. They cycle psi -> kPa -> bar
            ' -> psi, or °C <-> °F, in the other branch. Each press converts every chart Y value
            ' and the left-axis limits in place.
            If Curve_Type = CurveType.MPa曲线 Or (Curve_Type = CurveType.水压曲线 And PressureUnit = Pressure_Unit.MPa) Then
                ' Each branch changes the unit text first. Because the texts are tested in an
                ' If/ElseIf chain, one click advances exactly one step.
                If AxTChart1.Tools.Items(1).asAnnotation.Text = "psi" Then
                    AxTChart1.Tools.Items(1).asAnnotation.Text = "MPa"
                    For k = 0 To XYNums - 1
                        AxTChart1.Series(0).ValueLists.Items(0).Value(k) = AxTChart1.Series(0).ValueLists.Items(0).Value(k)
                        ' The value is rounded to one decimal before converting psi to MPa. For
                        ' example, 145.0 psi / 14.5 * 100 / 1000 gives 1.0 MPa.
                        AxTChart1.Series(0).PointValue(k) = Val(Format(AxTChart1.Series(0).PointValue(k), "0.0")) / 14.5 * 100 / 1000
                    Next k

                    ' Adding 5 before converting undoes the -5 margin applied to the axis minimum,
                    ' and the margin is then reapplied in the new unit.
                    AxTChart1.Axis.Left.SetMinMax((AxTChart1.Axis.Left.Minimum + 5) / 14.5 * 100 / 1000 - 5, AxTChart1.Axis.Left.Maximum / 14.5 * 100 / 1000)
                    AxTChart1.Series(0).ValueFormat = "##0.0"
                    ' The Y controls switch to one decimal to match MPa values such as 1.0.
                    For Each tmpYnum As NumericUpDown In YNums
                        tmpYnum.DecimalPlaces = 1
                        tmpYnum.Increment = 0.1
                    Next

                ElseIf AxTChart1.Tools.Items(1).asAnnotation.Text = "MPa" Then
                    AxTChart1.Tools.Items(1).asAnnotation.Text = "bar"
                    For j = 0 To XYNums - 1
                        AxTChart1.Series(0).ValueLists.Items(0).Value(j) = AxTChart1.Series(0).ValueLists.Items(0).Value(j)
                        ' MPa to bar is a factor of 10. For example, 1.0 MPa becomes 10 bar. The
                        ' axis margin is then 1 rather than 5.
                        AxTChart1.Series(0).PointValue(j) = 1000 * Val(Format(AxTChart1.Series(0).PointValue(j), "0.0")) / 100
                    Next j

                    ' For example, an MPa axis of -5..8.28 becomes -1..82.8 bar: 1000 * 0 / 100 -
                    ' 1 = -1, and 1000 * 8.28 / 100 = 82.8.
                    AxTChart1.Axis.Left.SetMinMax(1000 * (AxTChart1.Axis.Left.Minimum + 5) / 100 - 1, 1000 * AxTChart1.Axis.Left.Maximum / 100)

                    ' bar values get two decimal places in both the series labels and the Y
                    ' controls.
                    AxTChart1.Series(0).ValueFormat = "##0.00"
                    For Each tmpYnum As NumericUpDown In YNums
                        tmpYnum.DecimalPlaces = 2
                        tmpYnum.Increment = 0.01
                    Next
                ElseIf AxTChart1.Tools.Items(1).asAnnotation.Text = "bar" Then
                    AxTChart1.Tools.Items(1).asAnnotation.Text = "psi"
                    For i = 0 To XYNums - 1
                        AxTChart1.Series(0).ValueLists.Items(0).Value(i) = AxTChart1.Series(0).ValueLists.Items(0).Value(i)
                        ' For example, 10.0 bar becomes 145 psi. The value is rounded to one
                        ' decimal first, as in the other steps of this branch.
                        AxTChart1.Series(0).PointValue(i) = Val(Format(AxTChart1.Series(0).PointValue(i), "0.0")) * 14.5
                    Next i
                    ' Adding 1 undoes the bar margin before scaling, and subtracting 5 restores
                    ' the psi margin. For example, -1 becomes 0 * 14.5 - 5 = -5.
                    AxTChart1.Axis.Left.SetMinMax((AxTChart1.Axis.Left.Minimum + 1) * 14.5 - 5, AxTChart1.Axis.Left.Maximum * 14.5)
                    AxTChart1.Series(0).ValueFormat = "##0.0"

                    For Each tmpYnum As NumericUpDown In YNums
                        tmpYnum.DecimalPlaces = 1
                        tmpYnum.Increment = 0.1
                    Next

                End If

            Else
                ' This branch is reached for oil pressure, kPa water pressure and temperature
                ' curves. Their texts cycle through psi, kPa and bar, or between °C and °F.
                If AxTChart1.Tools.Items(1).asAnnotation.Text = "psi" Then

                    AxTChart1.Tools.Items(1).asAnnotation.Text = "kPa"
                    For i = 0 To XYNums - 1
                        AxTChart1.Series(0).ValueLists.Items(0).Value(i) = AxTChart1.Series(0).ValueLists.Items(0).Value(i)
                        ' psi to kPa is / 14.5 * 100. For example, 145 psi becomes 1000 kPa.
                        AxTChart1.Series(0).PointValue(i) = AxTChart1.Series(0).PointValue(i) / 14.5 * 100
                    Next i
                    ' For example, a psi axis of -5..1200 becomes -5..about 8276 kPa.
                    AxTChart1.Axis.Left.SetMinMax((AxTChart1.Axis.Left.Minimum + 5) / 14.5 * 100 - 5, AxTChart1.Axis.Left.Maximum / 14.5 * 100)

                    AxTChart1.Series(0).ValueFormat = "0"
                    For Each tmpYnum As NumericUpDown In YNums
                        tmpYnum.DecimalPlaces = 0
                        tmpYnum.Increment = 1
                    Next
                ElseIf AxTChart1.Tools.Items(1).asAnnotation.Text = "kPa" Then
                    ' kPa to bar divides by 100, so 1000 kPa becomes 10 bar. The axis margin
                    ' becomes 1.
                    AxTChart1.Tools.Items(1).asAnnotation.Text = "bar"

                    For i = 0 To XYNums - 1
                        AxTChart1.Series(0).ValueLists.Items(0).Value(i) = AxTChart1.Series(0).ValueLists.Items(0).Value(i)
                        AxTChart1.Series(0).PointValue(i) = AxTChart1.Series(0).PointValue(i) / 100
                    Next i
                    ' For example, a kPa axis of -5..1200 becomes -1..12 bar.
                    AxTChart1.Axis.Left.SetMinMax((AxTChart1.Axis.Left.Minimum + 5) / 100 - 1, AxTChart1.Axis.Left.Maximum / 100)

                    AxTChart1.Series(0).ValueFormat = "##0.00"
                    For Each tmpYnum As NumericUpDown In YNums
                        tmpYnum.DecimalPlaces = 2
                        tmpYnum.Increment = 0.01
                    Next
                ElseIf AxTChart1.Tools.Items(1).asAnnotation.Text = "bar" Then

                    ' bar to psi multiplies by 14.5 without rounding first, so 10 bar becomes 145
                    ' psi.
                    AxTChart1.Tools.Items(1).asAnnotation.Text = "psi"

                    For i = 0 To XYNums - 1
                        AxTChart1.Series(0).ValueLists.Items(0).Value(i) = AxTChart1.Series(0).ValueLists.Items(0).Value(i)
                        AxTChart1.Series(0).PointValue(i) = AxTChart1.Series(0).PointValue(i) * 14.5
                    Next i
                    AxTChart1.Axis.Left.SetMinMax((AxTChart1.Axis.Left.Minimum + 1) * 14.5 - 5, AxTChart1.Axis.Left.Maximum * 14.5)
                    AxTChart1.Series(0).ValueFormat = "0.0"
                    For Each tmpYnum As NumericUpDown In YNums
                        tmpYnum.DecimalPlaces = 1
                        tmpYnum.Increment = 0.1
                    Next
                ElseIf AxTChart1.Tools.Items(1).asAnnotation.Text = "°C" Then
                    AxTChart1.Tools.Items(1).asAnnotation.Text = "°F"
                    ' -40 °C converts to -40 °F, so the lowest preset value still fits the -40
                    ' Minimum of tag-0 temperature Y controls after the switch.
                    For i = 0 To XYNums - 1
                        AxTChart1.Series(0).ValueLists.Items(0).Value(i) = AxTChart1.Series(0).ValueLists.Items(0).Value(i)
                        ' °C to °F is * 1.8 + 32. For example, 100 °C becomes 212 °F.
                        AxTChart1.Series(0).PointValue(i) = AxTChart1.Series(0).PointValue(i) * 1.8 + 32
                    Next i
                    ' For example, a °C axis of -5..144 becomes 19.8..291.2 °F, because (-5 + 1) *
                    ' 1.8 + 32 - 5 = 19.8 and 144 * 1.8 + 32 = 291.2.
                    AxTChart1.Axis.Left.SetMinMax((AxTChart1.Axis.Left.Minimum + 1) * 1.8 + 32 - 5, AxTChart1.Axis.Left.Maximum * 1.8 + 32)
                ElseIf AxTChart1.Tools.Items(1).asAnnotation.Text = "°F" Then
                    AxTChart1.Tools.Items(1).asAnnotation.Text = "°C"
                    For i = 0 To XYNums - 1
                        AxTChart1.Series(0).ValueLists.Items(0).Value(i) = AxTChart1.Series(0).ValueLists.Items(0).Value(i)
                        AxTChart1.Series(0).PointValue(i) = (AxTChart1.Series(0).PointValue(i) - 32) / 1.8
                    Next i
                    ' The maximum uses the inverse formula, so 291.2 returns to 144.
                    AxTChart1.Axis.Left.SetMinMax((AxTChart1.Axis.Left.Minimum + 1 - 32) / 1.8 - 5, (AxTChart1.Axis.Left.Maximum - 32) / 1.8)
                End If

            End If
            ' Copying back into the controls raises their ValueChanged handlers, which rewrite the
            ' same chart points and may rescale the axes.
            For k = 0 To XYNums - 1
                XNums(k).Value = AxTChart1.Series(0).ValueLists.Items(0).Value(k)
                YNums(k).Value = AxTChart1.Series(0).PointValue(k)

            Next k
            ' SetOtherValue copies the converted last visible point into the hidden points, so the
            ' padding stays consistent in the new unit.
            SetOtherValue()
        Catch ex As Exception
            ' Any exception during conversion is shown to the user. The chart and controls can be
            ' left partly converted.
            MsgBox(ex.ToString, MsgBoxStyle.Information, ModName)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the curve with a default line and redraws it. DisCurve gets the default points,
    ''' which are copied into all eight control pairs while IsLoad is False. The point count is then
    ''' set to 2, and the chart is rebuilt.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' These cases compare Curve_Type with numbers, not with CurveType members. Changing the enum
        ' order changes which default is applied.
        Select Case Curve_Type
            ' Each case writes point 0 with X 40 and repeats one point for points 1 to 7, so the
            ' default is a two-point line. This case also resets the unit text to °C. A Curve_Type
            ' without a case leaves DisCurve unchanged.
            Case 0
                AxTChart1.Tools.Items(1).asAnnotation.Text = "°C"
                DisCurve.Points(0).X = 40
                DisCurve.Points(1).X = 200
                DisCurve.Points(2).X = 200
                DisCurve.Points(3).X = 200
                DisCurve.Points(4).X = 200
                DisCurve.Points(5).X = 200
                DisCurve.Points(6).X = 200
                DisCurve.Points(7).X = 200

                DisCurve.Points(0).Y = 35
                DisCurve.Points(1).Y = 120
                DisCurve.Points(2).Y = 120
                DisCurve.Points(3).Y = 120
                DisCurve.Points(4).Y = 120
                DisCurve.Points(5).Y = 120
                DisCurve.Points(6).Y = 120
                DisCurve.Points(7).Y = 120

            Case 1
                AxTChart1.Tools.Items(1).asAnnotation.Text = "kPa"
                DisCurve.Points(0).X = 40
                DisCurve.Points(1).X = 200
                DisCurve.Points(2).X = 200
                DisCurve.Points(3).X = 200
                DisCurve.Points(4).X = 200
                DisCurve.Points(5).X = 200
                DisCurve.Points(6).X = 200
                DisCurve.Points(7).X = 200

                DisCurve.Points(0).Y = 0
                DisCurve.Points(1).Y = 1000
                DisCurve.Points(2).Y = 1000
                DisCurve.Points(3).Y = 1000
                DisCurve.Points(4).Y = 1000
                DisCurve.Points(5).Y = 1000
                DisCurve.Points(6).Y = 1000
                DisCurve.Points(7).Y = 1000
            ' This case leaves the Y unit text unchanged.
            Case 2
                DisCurve.Points(0).X = 40
                DisCurve.Points(1).X = 200
                DisCurve.Points(2).X = 200
                DisCurve.Points(3).X = 200
                DisCurve.Points(4).X = 200
                DisCurve.Points(5).X = 200
                DisCurve.Points(6).X = 200
                DisCurve.Points(7).X = 200

                DisCurve.Points(0).Y = 0
                DisCurve.Points(1).Y = 100
                DisCurve.Points(2).Y = 100
                DisCurve.Points(3).Y = 100
                DisCurve.Points(4).Y = 100
                DisCurve.Points(5).Y = 100
                DisCurve.Points(6).Y = 100
                DisCurve.Points(7).Y = 100
            Case 4
                AxTChart1.Tools.Items(1).asAnnotation.Text = "MPa"
                DisCurve.Points(0).X = 40
                DisCurve.Points(1).X = 200
                DisCurve.Points(2).X = 200
                DisCurve.Points(3).X = 200
                DisCurve.Points(4).X = 200
                DisCurve.Points(5).X = 200
                DisCurve.Points(6).X = 200
                DisCurve.Points(7).X = 200

                DisCurve.Points(0).Y = 0
                DisCurve.Points(1).Y = 1000
                DisCurve.Points(2).Y = 1000
                DisCurve.Points(3).Y = 1000
                DisCurve.Points(4).Y = 1000
                DisCurve.Points(5).Y = 1000
                DisCurve.Points(6).Y = 1000
                DisCurve.Points(7).Y = 1000
            ' Here the unit text follows PressureUnit, so it returns to MPa or kPa whatever
            ' Button3 had selected.
            Case 5
                If PressureUnit = Pressure_Unit.MPa Then
                    AxTChart1.Tools.Items(1).asAnnotation.Text = "MPa"
                Else
                    AxTChart1.Tools.Items(1).asAnnotation.Text = "kPa"
                End If
                DisCurve.Points(0).X = 40
                DisCurve.Points(1).X = 200
                DisCurve.Points(2).X = 200
                DisCurve.Points(3).X = 200
                DisCurve.Points(4).X = 200
                DisCurve.Points(5).X = 200
                DisCurve.Points(6).X = 200
                DisCurve.Points(7).X = 200

                DisCurve.Points(0).Y = 0
                DisCurve.Points(1).Y = 1000
                DisCurve.Points(2).Y = 1000
                DisCurve.Points(3).Y = 1000
                DisCurve.Points(4).Y = 1000
                DisCurve.Points(5).Y = 1000
                DisCurve.Points(6).Y = 1000
                DisCurve.Points(7).Y = 1000
            Case 3
                DisCurve.Points(0).X = 40
                DisCurve.Points(1).X = 200
                DisCurve.Points(2).X = 200
                DisCurve.Points(3).X = 200
                DisCurve.Points(4).X = 200
                DisCurve.Points(5).X = 200
                DisCurve.Points(6).X = 200
                DisCurve.Points(7).X = 200

                DisCurve.Points(0).Y = 0
                DisCurve.Points(1).Y = 1000
                DisCurve.Points(2).Y = 1000
                DisCurve.Points(3).Y = 1000
                DisCurve.Points(4).Y = 1000
                DisCurve.Points(5).Y = 1000
                DisCurve.Points(6).Y = 1000
                DisCurve.Points(7).Y = 1000
        End Select
        Dim mIndex As Integer
        ' IsLoad is cleared so that writing the default points does not trigger chart updates
        ' until the redraw below.
        IsLoad = False


        ' This branch matches the MPa display rule for selection 2, where both coordinates are in
        ' tenths, so a default Y of 1000 shows as 100.0.
        If (Curve_Type = CurveType.MPa曲线 And Curve_CommBox.SelectedIndex = 2) Or (Curve_Type = CurveType.水压曲线 And Curve_CommBox.SelectedIndex = 2 And PressureUnit = Pressure_Unit.MPa) Then
            For mIndex = 0 To 7
                ' Default X values are shown divided by 10. For example, 40 and 200 are shown as
                ' 4.0 and 20.0.
                XNums(mIndex).Value = DisCurve.Points(mIndex).X / 10
                YNums(mIndex).Value = DisCurve.Points(mIndex).Y / 10
            Next
        Else

            ' Here X is still divided by 10 but Y is copied as it is, so a default Y of 1000 shows
            ' as 1000.
            For mIndex = 0 To 7
                XNums(mIndex).Value = DisCurve.Points(mIndex).X / 10
                YNums(mIndex).Value = DisCurve.Points(mIndex).Y
            Next
        End If
        ' The handlers are re-enabled before ComboBox1.Text changes. The padding writes made by
        ' SetOtherValue therefore go through the ValueChanged handlers.
        IsLoad = True
        ' The default curve uses two points. Setting the text raises SelectedIndexChanged, which
        ' pads and redraws before the explicit redraw below.
        ComboBox1.Text = 2
        ' This explicit redraw covers the case where the text was already "2". In that case no
        ' SelectedIndexChanged is raised, and the chart would otherwise keep the old points.
        Refurbish_display()
    End Sub

    ''' <summary>
    ''' Handles an edit of any X control. It maps the sender to its point, holds the value between
    ''' its visible neighbours, and writes it into the chart point. It then recomputes the X extent
    ''' and rescales the bottom axis when needed, re-pads hidden points when the last visible one
    ''' changed, and repaints. Any exception is reported in a message box instead of propagating to
    ''' the code that set the Value.
    ''' </summary>
    Private Sub NumericUpDown8_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged, NumericUpDown2.ValueChanged, NumericUpDown3.ValueChanged, NumericUpDown4.ValueChanged, NumericUpDown5.ValueChanged, NumericUpDown6.ValueChanged, NumericUpDown7.ValueChanged, NumericUpDown8.ValueChanged


        If IsLoad = False Then
            Exit Sub
        End If
        Try
            Dim tmpIndex As Byte
            Dim senderIndex As Byte
            ' The point index comes from the last character of the control name, so
            ' NumericUpDown1..8 map to 0..7. This works only because the X controls have one-digit
            ' suffixes. Renaming them, or adding a ninth, breaks the mapping.
            tmpIndex = CByte(Strings.Right(CType(sender, NumericUpDown).Name, 1) - 1)
            senderIndex = tmpIndex

            ' Interior points are limited by both neighbours, and the first and last points by one
            ' neighbour each. Setting Value here re-enters this handler with the corrected value.
            If tmpIndex > 0 And tmpIndex < XYNums - 1 Then
                ' For example, with neighbours at 50 and 80, typing 30 becomes 50 and typing 95
                ' becomes 80.
                If XNums(tmpIndex).Value < XNums(tmpIndex - 1).Value Then
                    XNums(tmpIndex).Value = XNums(tmpIndex - 1).Value
                End If
                If XNums(tmpIndex).Value > XNums(tmpIndex + 1).Value Then
                    XNums(tmpIndex).Value = XNums(tmpIndex + 1).Value
                End If
            End If
            ' The first point has no left neighbour, so only the right bound applies.
            If tmpIndex = 0 Then
                If XNums(tmpIndex).Value > XNums(tmpIndex + 1).Value Then
                    XNums(tmpIndex).Value = XNums(tmpIndex + 1).Value
                End If
            End If

            ' The last visible point has no right neighbour among the visible points, so only the
            ' left bound applies.
            If tmpIndex = XYNums - 1 Then
                If XNums(tmpIndex).Value < XNums(tmpIndex - 1).Value Then
                    XNums(tmpIndex).Value = XNums(tmpIndex - 1).Value
                End If
            End If
            With AxTChart1.Series(0)
                ' Only the X of the chart point changes here. Its Y is handled by the Y controls'
                ' handler.
                .ValueLists.Items(0).Value(tmpIndex) = XNums(tmpIndex).Value
            End With
            ' tmpInt16 tracks the largest X and tmpInt17 the smallest. Both start at 0, so the
            ' maximum is never below 0 and the minimum never above it, as in Refurbish_display.
            Dim tmpInt16 As Integer, tmpInt17 As Integer
            tmpInt16 = 0
            tmpInt17 = 0
            For tmpIndex = 0 To XYNums - 1
                If tmpInt16 < XNums(tmpIndex).Value Then
                    ' Assigning a Decimal to Integer rounds to the nearest whole number, so
                    ' fractional extremes are compared after rounding.
                    tmpInt16 = XNums(tmpIndex).Value
                End If
                If tmpInt17 > XNums(tmpIndex).Value Then
                    tmpInt17 = XNums(tmpIndex).Value
                End If
            Next
            ' MaxX and MinX are updated even when the spread is too small to rescale, so the next
            ' edit compares against these values.
            If MaxX <> tmpInt16 Or MinX <> tmpInt17 Then
                MaxX = tmpInt16
                MinX = tmpInt17

                ' The bottom axis is rescaled only when the X spread exceeds 20. This avoids
                ' collapsing the view on near-identical points.
                If (MaxX - MinX > 20) Then
                    ' For example, X from 0 to 200 gives a bottom axis of -5..220, while X from 0
                    ' to 15 keeps the current axis.
                    AxTChart1.Axis.Bottom.SetMinMax(MinX * 0.8 - 5, MaxX * 1.1)
                End If
            End If

            ' Editing the last visible point also refreshes the padded hidden points, so they stay
            ' equal to it.
            If senderIndex + 1 = XYNums Then
                ' SetOtherValue writes the hidden X controls. This re-enters this handler once for
                ' each hidden index whose value changes.
                SetOtherValue()
            End If

            AxTChart1.Repaint()


        Catch ex As Exception
            ' ex.ToString includes the exception type and stack trace, so the message box shows
            ' more than the message text.
            MsgBox(ex.ToString, MsgBoxStyle.Information, ModName)
        End Try
    End Sub
    ''' <summary>
    ''' Handles an edit of any Y control. It follows the X handler but applies no ordering between
    ''' neighbours and has no Try block. An exception here therefore reaches the code that set the
    ''' Value, such as the mouse-move handler or Button3_Click.
    ''' </summary>
    Private Sub NumericUpDown16_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown9.ValueChanged, NumericUpDown10.ValueChanged, NumericUpDown11.ValueChanged, NumericUpDown12.ValueChanged, NumericUpDown13.ValueChanged, NumericUpDown14.ValueChanged, NumericUpDown15.ValueChanged, NumericUpDown16.ValueChanged
        If IsLoad = False Then
            Exit Sub
        End If

        Dim tmpNumericUpDown As NumericUpDown
        Dim tmpIndex As Byte
        Dim senderIndex As Byte

        tmpNumericUpDown = sender
        ' "NumericUpDown" is 13 characters long, so the digits start at position 14. Subtracting 9
        ' maps NumericUpDown9..16 to points 0..7. For example, "NumericUpDown12" gives 12 - 9 = 3.
        tmpIndex = CByte(Mid(tmpNumericUpDown.Name, 14, Len(tmpNumericUpDown.Name) - 13) - 9)
        senderIndex = tmpIndex
        ' Y is written straight into the chart point with no clamping. The control's own
        ' Minimum..Maximum is the only limit.
        AxTChart1.Series(0).PointValue(tmpIndex) = YNums(tmpIndex).Value

        Dim tmpInt16 As Integer, tmpInt17 As Integer
        tmpInt16 = 0
        tmpInt17 = 0
        ' The extremes are recomputed over the visible points only, and each Decimal is rounded to
        ' Integer as in the X handler.
        For tmpIndex = 0 To XYNums - 1
            If tmpInt16 < YNums(tmpIndex).Value Then
                tmpInt16 = YNums(tmpIndex).Value
            End If
            If tmpInt17 > YNums(tmpIndex).Value Then
                tmpInt17 = YNums(tmpIndex).Value
            End If
        Next
        If MaxY <> tmpInt16 Or MinY <> tmpInt17 Then
            MaxY = tmpInt16
            MinY = tmpInt17

            ' The Y axis gets a 1.1 top margin here, compared with 1.2 in Refurbish_display.
            AxTChart1.Axis.Left.SetMinMax(MinY * 0.8 - 5, MaxY * 1.1)

        End If
        ' Editing the last visible Y keeps the hidden points equal to it, as the X handler does.
        If senderIndex + 1 = XYNums Then
            SetOtherValue()
        End If
        AxTChart1.Repaint()
    End Sub
    Private Sub NumericUpDown8_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDown1.KeyUp, NumericUpDown2.KeyUp, NumericUpDown3.KeyUp, NumericUpDown4.KeyUp, NumericUpDown5.KeyUp, NumericUpDown6.KeyUp, NumericUpDown7.KeyUp, NumericUpDown8.KeyUp
        ' Enter (key code 13) moves from a point's X control to its Y control.
        If e.KeyCode = 13 Then
            Dim SetNum As Byte
            ' This uses the same last-digit mapping as the X ValueChanged handler, so
            ' NumericUpDown4 is point 3.
            SetNum = CByte(Strings.Right(CType(sender, NumericUpDown).Name, 1) - 1)
            YNums(SetNum).Focus()
            ' Focusing the Y control and selecting its text lets the user type the Y value
            ' straight away.
            YNums(SetNum).Select(0, Len(YNums(SetNum).Value))
        End If
    End Sub
    Private Sub NumericUpDown16_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDown9.KeyUp, NumericUpDown10.KeyUp, NumericUpDown11.KeyUp, NumericUpDown12.KeyUp, NumericUpDown13.KeyUp, NumericUpDown14.KeyUp, NumericUpDown15.KeyUp, NumericUpDown16.KeyUp
        If e.KeyCode = 13 Then
            Dim SetNum As Byte
            Dim tmpNumericUpDown As NumericUpDown
            tmpNumericUpDown = sender
            ' This uses the same name parsing as the Y ValueChanged handler, so NumericUpDown16
            ' gives 16 - 9 = 7.
            SetNum = CByte(Mid(tmpNumericUpDown.Name, 14, Len(tmpNumericUpDown.Name) - 13) - 9)
            ' Enter on a Y control moves to the next point's X control. The last point (index 7)
            ' has no next control, so focus stays put.
            If SetNum < 7 Then
                XNums(SetNum + 1).Focus()
                XNums(SetNum + 1).Select(0, Len(XNums(SetNum + 1).Value))
            End If
        End If
    End Sub
    ''' <summary>
    ''' Applies a new point count: it shows the first XYNums control pairs, pads and hides the rest,
    ''' and redraws. It is also raised from the Load handler while IsLoad is still False, so the
    ''' padding writes made then do not run the ValueChanged handlers. After load, the same writes
    ''' do run them.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim tmpIndex As Byte

        ' XYNums comes from the selected text, "2" to "8". Every loop bounded by XYNums - 1 relies
        ' on it being at least 1.
        XYNums = CByte(Val(ComboBox1.Text))

        ' Only the first XYNums pairs are made visible here. SetOtherValue hides the rest.
        For tmpIndex = 0 To XYNums - 1
            XNums(tmpIndex).Visible = True
            YNums(tmpIndex).Visible = True
        Next
        ' SetOtherValue must run before the redraw so that the hidden points already hold the
        ' padded values.
        SetOtherValue()
        Refurbish_display()
    End Sub
    ''' <summary>
    ''' Pads points XYNums to 7 with copies of the last visible point, in both the controls and
    ''' DisCurve. For example, with XYNums = 3, points 3 to 7 all become copies of point 2. With
    ''' XYNums = 8 the loop does not run.
    ''' </summary>
    Private Sub SetOtherValue()
        Dim tmpIndex As Byte
        ' Hidden points are overwritten with the last visible point. That trailing repetition is
        ' what GetXYnums later reads back as the point count, so both sides must use the same
        ' padding rule.
        For tmpIndex = XYNums To 7
            XNums(tmpIndex).Visible = False
            YNums(tmpIndex).Visible = False
            XNums(tmpIndex).Value = XNums(XYNums - 1).Value
            YNums(tmpIndex).Value = YNums(XYNums - 1).Value
            ' DisCurve receives the displayed values, which may be in tenths or in a converted
            ' unit. Button1_Click saves from the controls, not from DisCurve.
            DisCurve.Points(tmpIndex).X = XNums(tmpIndex).Value
            DisCurve.Points(tmpIndex).Y = YNums(tmpIndex).Value
        Next
    End Sub

    ''' <summary>
    ''' Infers the point count from the trailing padding in DisCurve, so it must run after
    ''' Initial_Caure has filled all eight points. A point counts as padding only if both its X and
    ''' Y match the point before it. The result lies between 1 and 8.
    ''' </summary>
    Private Function GetXYnums() As Byte
        Dim tmpIndex As Integer
        For tmpIndex = 7 To 1 Step -1
            ' This scans backwards for the last point that differs from its predecessor. For
            ' example, if points 5, 6 and 7 are identical, the loop exits at index 5 and the
            ' function returns 6. If all eight points are equal, the loop runs out at 0 and it
            ' returns 1.
            If DisCurve.Points(tmpIndex).X <> DisCurve.Points(tmpIndex - 1).X Or DisCurve.Points(tmpIndex).Y <> DisCurve.Points(tmpIndex - 1).Y Then
                Exit For
            End If
        Next
        Return tmpIndex + 1
    End Function
    ''' <summary>
    ''' Sets the button and group captions for the current language. The Chinese and Traditional
    ''' Chinese texts mirror the English ones.
    ''' </summary>
    Private Sub Linguister()
        If SmartGenHEM.Common.Language = SmartGenHEM.Common._Language.Chinese Then
            Button1.Text = "确定"
            Button2.Text = "取消"
            Button3.Text = "单位"
            Button4.Text = "默认值"
            GroupBox1.Text = "坐标个数"
            GroupBox2.Text = "坐标值"
            Label1.Text = "注：在曲线界面按下鼠标右键，可拖动显示区域"
        ElseIf SmartGenHEM.Common.Language = SmartGenHEM.Common._Language.TW Then
            Button1.Text = "確定"
            Button2.Text = "取消"
            Button3.Text = "單位"
            Button4.Text = "默認值"
            GroupBox1.Text = "坐標個數"
            GroupBox2.Text = "坐標值"
            Label1.Text = "注：在曲綫界面按下鼠標右鍵，可拖動顯示區域"
        Else
            ' Any language other than the two Chinese variants gets the English texts.
            Button1.Text = "Ok"
            Button2.Text = "Cancel"
            Button3.Text = "Unit"
            Button4.Text = "Default"
            GroupBox1.Text = "Points"
            GroupBox2.Text = "Coordinate"
            Label1.Text = "Remark:Click and drag the right mouse button in the coordinate area enable users to drag the display area."
        End If

    End Sub
End Class
