Imports SmartGenHEM
''' <summary>
''' Flexible sensor n of 6 (sensor n + 2), n taken from the page's title. Its block in
''' BigConfig_Sensor starts at SensorBlock(n - 1) and has the layout of every sensor block: type
''' (+0), curve type (+1), open-circuit action (+2), display unit (+3), high and low shutdown
''' (+4, +7: enable, set, delay), high and low warning (+10, +14: enable, set, return, delay), the
''' curve (+18 and +26, Frm_curve) and the label (+34, ten words, kept as 传感器(n+2)字符串).
''' The curve and unit lists and the limits' unit follow the type.
''' </summary>
Public Class Frm_Sensor
    ''' <summary>
    ''' First word of flexible sensors 1 to 6; the fuel level and outlet pressure settings lie
    ''' between sensors 4 and 5.
    ''' </summary>
    Friend Shared ReadOnly SensorBlock() As Integer = {96, 140, 184, 228, 308, 352}

    Private Num As Integer
    Private CmbType, CmbCurve, CmbUnit As ComboBox
    Private TxtLabel As TextBox
    Private ReadOnly Limits As New List(Of EditConfig_)

    Protected Overrides Sub AddRows()
        Num = GetsNumber(Me.Text)
        Dim B As Integer = SensorBlock(Num - 1)

        Dim Body As Panel = AddSection("传感器设置", "傳感器設置", "Sensor Set")
        CmbType = AddCombo(Body, BigConfig_Sensor, B, "传感器类型", "傳感器類型", "Sensor Type", SensorType_C, SensorType_TW, SensorType_E)
        CmbCurve = AddCombo(Body, BigConfig_Sensor, B + 1, "曲线类型", "曲綫類型", "Curve Type", TemperatureCureType_C, TemperatureCureType_TW, TemperatureCureType_E)
        AddCombo(Body, BigConfig_Sensor, B + 2, "开路动作", "開路動作", "Open Action", SensorAction_C, SensorAction_TW, SensorAction_E)
        CmbUnit = AddCombo(Body, BigConfig_Sensor, B + 3, "显示单位", "顯示單位", "Display Unit", TempUnit_C, TempUnit_TW, TempUnit_E)
        TxtLabel = AddText(Body, "传感器名称", "傳感器名稱", "Sensor Name")
        CmbCurve.Parent.Controls.Add(Button1)
        Button1.Location = New Point(CmbCurve.Right + 4, 2)

        Body = AddSection("过高停机设置", "過高停機設置", "High Shutdown", BigConfig_Sensor, B + 4)
        Limits.Add(AddEdit(Body, BigConfig_Sensor, B + 5, "设置值", "設置值", "Set Value", "", 0, 0, 0, True))
        AddEdit(Body, BigConfig_Sensor, B + 6, "延时值", "延時值", "Delay", "s", 0, 3600)

        Body = AddSection("过低停机设置", "過低停機設置", "Low Shutdown", BigConfig_Sensor, B + 7)
        Limits.Add(AddEdit(Body, BigConfig_Sensor, B + 8, "设置值", "設置值", "Set Value", "", 0, 0, 0, True))
        AddEdit(Body, BigConfig_Sensor, B + 9, "延时值", "延時值", "Delay", "s", 0, 3600)

        Body = AddSection("过高警告设置", "過高警告設置", "High Warn", BigConfig_Sensor, B + 10)
        Limits.Add(AddEdit(Body, BigConfig_Sensor, B + 11, "设置值", "設置值", "Set Value", "", 0, 0, 0, True))
        Limits.Add(AddEdit(Body, BigConfig_Sensor, B + 12, "返回值", "返回值", "Return", "", 0, 0, 0, True))
        AddEdit(Body, BigConfig_Sensor, B + 13, "延时值", "延時值", "Delay", "s", 0, 3600)

        Body = AddSection("过低警告设置", "過低警告設置", "Low Warn", BigConfig_Sensor, B + 14)
        Limits.Add(AddEdit(Body, BigConfig_Sensor, B + 15, "设置值", "設置值", "Set Value", "", 0, 0, 0, True))
        Limits.Add(AddEdit(Body, BigConfig_Sensor, B + 16, "返回值", "返回值", "Return", "", 0, 0, 0, True))
        AddEdit(Body, BigConfig_Sensor, B + 17, "延时值", "延時值", "Delay", "s", 0, 3600)

        ' The type handler runs before the curve and unit rows are read, as the rows are read in
        ' the order they were added.
        AddHandler CmbType.SelectedIndexChanged, AddressOf TypeChanged
        AddHandler CmbUnit.SelectedIndexChanged, AddressOf UnitChanged
        AddHandler CmbCurve.SelectedIndexChanged, Sub() Button1.Enabled = (CmbCurve.SelectedIndex > 0)
        TypeChanged(Nothing, Nothing)
    End Sub

    Protected Overrides Sub ReadValue()
        MyBase.ReadValue()
        TxtLabel.Text = GetLabel(Num - 1)
    End Sub

    Protected Overrides Sub WriteValue()
        MyBase.WriteValue()
        SetLabelText(Num - 1, TxtLabel.Text)
    End Sub

    ''' <summary>
    ''' Refills the curve and unit lists for the type (0 not used, 1 temperature, 2 pressure,
    ''' 3 level, 4 vibration), keeping the selected codes.
    ''' </summary>
    Private Sub TypeChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim Curve As Integer = CmbCurve.SelectedIndex
        Dim Unit As Integer = CmbUnit.SelectedIndex
        Select Case CmbType.SelectedIndex
            Case 2
                AddComboItem(CmbCurve, PressureCureType_C, PressureCureType_TW, PressureCureType_E)
                AddComboItem(CmbUnit, PressureUnit_C, PressureUnit_TW, PressureUnit_E)
            Case 3
                AddComboItem(CmbCurve, LevelCureType_C, LevelCureType_TW, LevelCureType_E)
                AddComboItem(CmbUnit, LevelUnit_C, LevelUnit_TW, LevelUnit_E)
            Case 4
                AddComboItem(CmbCurve, ZDType_C, ZDType_TW, ZDType_E)
                CmbUnit.Items.Clear()
            Case Else
                AddComboItem(CmbCurve, TemperatureCureType_C, TemperatureCureType_TW, TemperatureCureType_E)
                AddComboItem(CmbUnit, TempUnit_C, TempUnit_TW, TempUnit_E)
        End Select
        If Curve < CmbCurve.Items.Count Then CmbCurve.SelectedIndex = Curve
        If Unit < CmbUnit.Items.Count Then CmbUnit.SelectedIndex = Unit
        UnitChanged(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Gives the set and return values the unit shown and a range for the type.
    ''' </summary>
    Private Sub UnitChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim Unit As String = CmbUnit.Text
        Dim Min As Double = 0, Max As Double = 10000
        Select Case CmbType.SelectedIndex
            Case 0
                Unit = ""
            Case 1
                Min = -40
                Max = 300
            Case 3
                If CmbUnit.SelectedIndex = 0 Then Max = 100
            Case 4
                Unit = "mm/s"
                Max = 1000
        End Select
        For Each Edit As EditConfig_ In Limits
            SetRange(Edit, Unit, Min, Max)
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim dlgcurve As New Frm_curve

        ' The number in the caption picks the flexible sensor's block in Frm_curve.
        Curve_Caption = Me.Text
        Select Case CmbType.SelectedIndex
            Case 1
                Curve_Type = CurveType.温度曲线
            Case 3
                Curve_Type = CurveType.液位曲线
            Case Else
                Curve_Type = CurveType.油压曲线
        End Select
        Curve_CommBox = CmbCurve

        dlgcurve.ShowDialog()
        dlgcurve.Close()
    End Sub

End Class
