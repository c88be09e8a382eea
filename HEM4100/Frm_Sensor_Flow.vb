Imports SmartGenHEM
''' <summary>
''' Outlet pressure correlation: BigConfig_Sensor 279-307, between the fuel level settings
''' (272-278) and flexible sensor 5 (308). 279 is the flexible sensor that measures the outlet
''' pressure (Config_Sensor.传感器1显示格式, whose unit Frm_Engine follows), 280 the flow unit,
''' 283-284 the rated outlet pressure, 285-288 the high pressure warning and 289-291 the high
''' pressure shutdown (percent of the rated pressure), and 292-307 the eight points of the
''' pressure to flow curve (Frm_curve). 281 and 282 are kept as they are.
''' </summary>
Public Class Frm_Sensor_Flow
    Private CmbSensor As ComboBox

    Protected Overrides Sub AddRows()
        Dim Body As Panel = AddSection("出水压力关联设置", "出水壓力關聯設置", "Outlet Press Correlate")
        CmbSensor = AddCombo(Body, BigConfig_Sensor, 279, "关联传感器设置", "關聯傳感器設置", "Sensor Correlate Set", CorrelateSensorSet_C, CorrelateSensorSet_TW, CorrelateSensorSet_E)
        AddCombo(Body, BigConfig_Sensor, 280, "流量单位", "流量單位", "Flow Unit", FlowUnit_C, FlowUnit_TW, FlowUnit_E)
        CmbSensor.Parent.Controls.Add(Button1)
        Button1.Location = New Point(CmbSensor.Right + 4, 2)

        Body = AddSection("额定出水压力设置", "額定出水壓力設置", "Rated Outlet Pressure Set", BigConfig_Sensor, 283)
        AddEdit(Body, BigConfig_Sensor, 284, "额定出水压力", "額定出水壓力", "Rated Outlet Pressure", "kPa", 0, 10000)

        Body = AddSection("出水压力高警告", "出水壓力高警告", "High Outlet Pressure Warn", BigConfig_Sensor, 285)
        AddEdit(Body, BigConfig_Sensor, 286, "设置值", "設置值", "Set Value", "%", 0, 200)
        AddEdit(Body, BigConfig_Sensor, 287, "返回值", "返回值", "Return", "%", 0, 200)
        AddEdit(Body, BigConfig_Sensor, 288, "延时值", "延時值", "Delay", "s", 0, 3600)

        Body = AddSection("出水压力高停机", "出水壓力高停機", "High Outlet Pressure Shutdown", BigConfig_Sensor, 289)
        AddEdit(Body, BigConfig_Sensor, 290, "设置值", "設置值", "Set Value", "%", 0, 200)
        AddEdit(Body, BigConfig_Sensor, 291, "延时值", "延時值", "Delay", "s", 0, 3600)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim dlgcurve As New Frm_curve

        Curve_Caption = Me.Text
        Curve_Type = CurveType.流量曲线_出水压力
        Curve_CommBox = Nothing

        dlgcurve.ShowDialog()
        dlgcurve.Close()
    End Sub

End Class
