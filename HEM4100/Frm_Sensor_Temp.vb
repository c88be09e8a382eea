Imports SmartGenHEM
''' <summary>
''' Temperature sensor: the block of sensor 1, BigConfig_Sensor 0-51. Like every sensor block it
''' holds the type (0), curve type (1), open-circuit action (2) and display unit (3), high and low
''' shutdown (4-6, 7-9: enable, set, delay), high and low warning (10-13, 14-17: enable, set,
''' return, delay), the curve (18-33, Frm_curve) and ten label words (34-43); this block adds the
''' heater (44-47) and cooler (48-51) control: enable, on, off, longest on time. The type and the
''' unused low shutdown are kept as they are, as the oil pressure page keeps its unused words.
''' </summary>
Public Class Frm_Sensor_Temp
    Private CmbCurve As ComboBox

    Protected Overrides Sub AddRows()
        Dim Body As Panel = AddSection("温度传感器设置", "溫度傳感器設置", "Temperature Sensor Set")
        CmbCurve = AddCombo(Body, BigConfig_Sensor, 1, "曲线类型", "曲綫類型", "Curve Type", TemperatureCureType_C, TemperatureCureType_TW, TemperatureCureType_E)
        AddCombo(Body, BigConfig_Sensor, 2, "开路动作", "開路動作", "Open Action", SensorAction_C, SensorAction_TW, SensorAction_E)
        AddCombo(Body, BigConfig_Sensor, 3, "显示单位", "顯示單位", "Display Unit", TempUnit_C, TempUnit_TW, TempUnit_E)
        CmbCurve.Parent.Controls.Add(Button1)
        Button1.Location = New Point(CmbCurve.Right + 4, 2)
        AddHandler CmbCurve.SelectedIndexChanged, Sub() Button1.Enabled = (CmbCurve.SelectedIndex > 0)

        Body = AddSection("过高停机设置", "過高停機設置", "High Shutdown", BigConfig_Sensor, 4)
        AddEdit(Body, BigConfig_Sensor, 5, "设置值", "設置值", "Set Value", "℃", -40, 300, 0, True)
        AddEdit(Body, BigConfig_Sensor, 6, "延时值", "延時值", "Delay", "s", 0, 3600)

        Body = AddSection("过高警告设置", "過高警告設置", "High Warn", BigConfig_Sensor, 10)
        AddEdit(Body, BigConfig_Sensor, 11, "设置值", "設置值", "Set Value", "℃", -40, 300, 0, True)
        AddEdit(Body, BigConfig_Sensor, 12, "返回值", "返回值", "Return", "℃", -40, 300, 0, True)
        AddEdit(Body, BigConfig_Sensor, 13, "延时值", "延時值", "Delay", "s", 0, 3600)

        Body = AddSection("过低警告设置", "過低警告設置", "Low Warn", BigConfig_Sensor, 14)
        AddEdit(Body, BigConfig_Sensor, 15, "设置值", "設置值", "Set Value", "℃", -40, 300, 0, True)
        AddEdit(Body, BigConfig_Sensor, 16, "返回值", "返回值", "Return", "℃", -40, 300, 0, True)
        AddEdit(Body, BigConfig_Sensor, 17, "延时值", "延時值", "Delay", "s", 0, 3600)

        Body = AddSection("加热器控制", "加熱器控制", "Heater Control", BigConfig_Sensor, 44)
        AddEdit(Body, BigConfig_Sensor, 45, "打开", "打開", "On", "℃", -40, 300, 0, True)
        AddEdit(Body, BigConfig_Sensor, 46, "关闭", "關閉", "Off", "℃", -40, 300, 0, True)
        AddEdit(Body, BigConfig_Sensor, 47, "最长打开时间", "最長打開時間", "Max On Time", "s", 0, 3600)

        Body = AddSection("冷却器控制", "冷卻器控制", "Cooler Control", BigConfig_Sensor, 48)
        AddEdit(Body, BigConfig_Sensor, 49, "打开", "打開", "On", "℃", -40, 300, 0, True)
        AddEdit(Body, BigConfig_Sensor, 50, "关闭", "關閉", "Off", "℃", -40, 300, 0, True)
        AddEdit(Body, BigConfig_Sensor, 51, "最长打开时间", "最長打開時間", "Max On Time", "s", 0, 3600)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim dlgcurve As New Frm_curve

        ' Frm_curve finds the block from these shared fields: no number in the caption and the
        ' temperature curve type give sensor 1.
        Curve_Caption = Me.Text
        Curve_Type = CurveType.温度曲线
        Curve_CommBox = CmbCurve

        dlgcurve.ShowDialog()
        dlgcurve.Close()
    End Sub

End Class
