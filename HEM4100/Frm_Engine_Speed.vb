Imports SmartGenHEM
''' <summary>
''' Engine speed settings: BigConfig_Engine 5-20. The limits are tenths of a percent of the rated
''' speed (Engine 4), so 1140 is 114.0 %; each alarm is an enable, a set value, for warnings a
''' return value, and a delay, in the order the sensor blocks use: over and under speed shutdown,
''' then over and under speed warning.
''' </summary>
Public Class Frm_Engine_Speed

    Protected Overrides Sub AddRows()
        Dim Body As Panel = AddSection("速度信号丢失", "速度信號丟失", "Loss of Speed Signal")
        AddEdit(Body, BigConfig_Engine, 5, "延时值", "延時值", "Delay", "s", 0, 3600)
        AddCombo(Body, BigConfig_Engine, 6, "动作", "動作", "Action", ActionType_C, ActionType_TW, ActionType_E)

        Body = AddSection("超速停机", "超速停機", "Over Speed Shutdown", BigConfig_Engine, 7)
        AddEdit(Body, BigConfig_Engine, 8, "设置值", "設置值", "Set Value", "%", 0, 200, 1)
        AddEdit(Body, BigConfig_Engine, 9, "延时值", "延時值", "Delay", "s", 0, 3600)

        Body = AddSection("欠速停机", "欠速停機", "Under Speed Shutdown", BigConfig_Engine, 10)
        AddEdit(Body, BigConfig_Engine, 11, "设置值", "設置值", "Set Value", "%", 0, 200, 1)
        AddEdit(Body, BigConfig_Engine, 12, "延时值", "延時值", "Delay", "s", 0, 3600)

        Body = AddSection("超速警告", "超速警告", "Over Speed Warn", BigConfig_Engine, 13)
        AddEdit(Body, BigConfig_Engine, 14, "设置值", "設置值", "Set Value", "%", 0, 200, 1)
        AddEdit(Body, BigConfig_Engine, 15, "返回值", "返回值", "Return", "%", 0, 200, 1)
        AddEdit(Body, BigConfig_Engine, 16, "延时值", "延時值", "Delay", "s", 0, 3600)

        Body = AddSection("欠速警告", "欠速警告", "Under Speed Warn", BigConfig_Engine, 17)
        AddEdit(Body, BigConfig_Engine, 18, "设置值", "設置值", "Set Value", "%", 0, 200, 1)
        AddEdit(Body, BigConfig_Engine, 19, "返回值", "返回值", "Return", "%", 0, 200, 1)
        AddEdit(Body, BigConfig_Engine, 20, "延时值", "延時值", "Delay", "s", 0, 3600)
    End Sub

End Class
