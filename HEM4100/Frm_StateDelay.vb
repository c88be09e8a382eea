Imports SmartGenHEM
''' <summary>
''' Timer settings: the delays of the engine states, BigConfig_Timer 0-13, in the order the
''' states run (GensState4100): start and stop delay, then pre-heat to warming up, then cooling
''' to after stop. Words 14 and 15 are kept as they are.
''' </summary>
Public Class Frm_StateDelay

    Protected Overrides Sub AddRows()
        Dim Body As Panel = AddSection("定时器设置", "定時器設置", "Timers Set")
        AddEdit(Body, BigConfig_Timer, 0, "开机延时", "開機延時", "Start Delay", "s", 0, 3600)
        AddEdit(Body, BigConfig_Timer, 1, "停机延时", "停機延時", "Stop Delay", "s", 0, 3600)
        AddEdit(Body, BigConfig_Timer, 2, "预热延时", "預熱延時", "Pre-heat Delay", "s", 0, 3600)
        AddEdit(Body, BigConfig_Timer, 3, "燃油输出时间", "燃油輸出時間", "Fuel On Time", "s", 0, 3600)
        AddEdit(Body, BigConfig_Timer, 4, "起动延时", "起動延時", "Crank Time", "s", 0, 60)
        AddEdit(Body, BigConfig_Timer, 5, "起动间隔", "起動間隔", "Crank Rest Time", "s", 0, 60)
        AddEdit(Body, BigConfig_Timer, 6, "安全延时", "安全延時", "Safety On Delay", "s", 0, 3600)
        AddEdit(Body, BigConfig_Timer, 7, "开机怠速", "開機怠速", "Start Idle Time", "s", 0, 3600)
        AddEdit(Body, BigConfig_Timer, 8, "高速暖机", "高速暖機", "Warming Up Time", "s", 0, 3600)
        AddEdit(Body, BigConfig_Timer, 9, "高速散热", "高速散熱", "Cooling Time", "s", 0, 3600)
        AddEdit(Body, BigConfig_Timer, 10, "停机怠速", "停機怠速", "Stop Idle Time", "s", 0, 3600)
        AddEdit(Body, BigConfig_Timer, 11, "得电停机", "得電停機", "ETS Solenoid Hold", "s", 0, 3600)
        AddEdit(Body, BigConfig_Timer, 12, "等待停稳", "等待停穩", "Wait Stop Time", "s", 0, 3600)
        AddEdit(Body, BigConfig_Timer, 13, "停稳后延时", "停穩後延時", "After Stop Time", "s", 0, 3600)
    End Sub

End Class
