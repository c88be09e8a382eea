Imports SmartGenHEM
''' <summary>
''' Scheduled run: BigConfig_Maintenance 100-106, seven words: enable, cycle (monthly, weekly,
''' daily), day of the month, day of the week, start hour, start minute, and how long it runs.
''' Frm_Stop, the scheduled not run, has the same seven words from 107.
''' </summary>
Public Class Frm_Start

    ''' <summary>
    ''' First word of the schedule.
    ''' </summary>
    Protected Overridable ReadOnly Property First() As Integer
        Get
            Return 100
        End Get
    End Property

    ''' <summary>
    ''' The enable's caption in Chinese, TW and English.
    ''' </summary>
    Protected Overridable ReadOnly Property EnableText() As String()
        Get
            Return New String() {"定时开机", "定時開機", "Scheduled Run"}
        End Get
    End Property

    Protected Overrides Sub AddRows()
        Dim B As Integer = First
        Dim Body As Panel = AddSection(EnableText(0), EnableText(1), EnableText(2), BigConfig_Maintenance, B)
        AddCombo(Body, BigConfig_Maintenance, B + 1, "周期", "周期", "Cycle", CycleMode_C, CycleMode_TW, CycleMode_E)
        AddEdit(Body, BigConfig_Maintenance, B + 2, "日期", "日期", "Day", "", 1, 31)
        AddCombo(Body, BigConfig_Maintenance, B + 3, "星期", "星期", "Weekday", WeekList_C, WeekList_TW, WeekList_E)
        AddEdit(Body, BigConfig_Maintenance, B + 4, "开始时间(时)", "開始時間(時)", "Start Time (Hour)", "h", 0, 23)
        AddEdit(Body, BigConfig_Maintenance, B + 5, "开始时间(分)", "開始時間(分)", "Start Time (Minute)", "min", 0, 59)
        AddEdit(Body, BigConfig_Maintenance, B + 6, "持续时间", "持續時間", "Duration", "min", 0, 1440)
    End Sub

End Class
