' Lets the user read and set a module's clock, accumulated run time, start count and fuel total. A
' timer polls the shared RealTimeData array, formats its words into labels, and enables or
' disables the set buttons according to the communication error flags. Each set button fills the
' shared JZDataBuf and then stores a target address, JianKongAddr plus an offset, in
' ComCmd.WriteJZData. Those offsets match the RealTimeData indices the timer displays. The buffer
' is always filled before WriteJZData is assigned, and a nonzero WriteJZData blocks further
' clicks.
Imports SmartGenHEM
Imports HEM4300RCU.Mod_Enum_HEM4300RCU

Public Class Frm_Calibrate_DateTime
    ''' <summary>
    ''' Stops the polling timer that Load started, so no tick updates the form after it has closed.
    ''' </summary>
    Private Sub Frm_Calibrate_DateTime_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        Timer1.Enabled = False
    End Sub

    Private Sub Frm_Calibrate_DateTime_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The pickers default to the PC's current time, and the labels are translated before the
        ' timer starts filling in values.
        DateTimePicker1.Value = Now
        DateTimePicker2.Value = Now
        Linguister()
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim dt As String

        ' While either error flag is set, every value label shows a placeholder and every set
        ' button is disabled, so no write can be queued from stale data. The next good tick
        ' restores them.
        If (ComData_Err Or Com_Err) Then
            LblV_11.Text = "XX-XX-XX"
            LblV_12.Text = "XX:XX:XX"

            LblV_21.Text = "XX:XX:XX"
            LblV_22.Text = "---"
            LblV_23.Text = "---"
            LblV_33.Text = "---"

            TimeSet_Command.Enabled = False
            PCTime_Command.Enabled = False
            RuntimeSet_Command.Enabled = False
            RunNumSet_Command.Enabled = False
            RunFlowSet_Command.Enabled = False
            RunFailNumSet_Command.Enabled = False

            Exit Sub
        End If

        ' Date words are at indices 129 to 131 and time words at 133 to 135; 132 is not shown. Mod
        ' 100 keeps two digits and the year gets a literal 20 prefix, so the words 24, 3 and 9
        ' display as 2024-03-09.
        dt = Format(RealTimeData(129) Mod 100, "00")
        dt = dt & "-" & Format(RealTimeData(130) Mod 100, "00")
        dt = dt & "-" & Format(RealTimeData(131) Mod 100, "00")
        LblV_11.Text = "20" & dt

        dt = Format(RealTimeData(133) Mod 100, "00")
        dt = dt & ":" & Format(RealTimeData(134) Mod 100, "00")
        dt = dt & ":" & Format(RealTimeData(135) Mod 100, "00")
        LblV_12.Text = dt

        ' In the run time, hours use #0 so they can exceed two digits, while minutes and seconds
        ' are zero-padded. The words 5, 3 and 7 display as 5:03:07.
        dt = Format(RealTimeData(60), "#0")
        dt = dt & ":" & Format(RealTimeData(61), "00")
        dt = dt & ":" & Format(RealTimeData(62), "00")
        LblV_21.Text = dt

        LblV_22.Text = CStr(CUInt(RealTimeData(63)))

        ' The fuel total is built from two 16-bit words: index 44 as the first argument and 43 as
        ' the second. This is the same pair that RunFlowSet writes.
        LblV_33.Text = CU16toInt32(RealTimeData(44), RealTimeData(43), False) & " L"

        TimeSet_Command.Enabled = True
        PCTime_Command.Enabled = True
        RuntimeSet_Command.Enabled = True
        RunNumSet_Command.Enabled = True
        RunFlowSet_Command.Enabled = True
        RunFailNumSet_Command.Enabled = True
    End Sub

    Private Sub TimeSet_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimeSet_Command.Click
        ' A nonzero WriteJZData means a write is still queued, so the click is ignored rather than
        ' overwriting JZDataBuf.
        If ComCmd.WriteJZData <> 0 Then   '按键锁定
            Exit Sub
        End If
        JZDataBuf = New Int64(6) {}
        ' Only the last two digits of the year are sent. 2024 becomes "24", and Val gives 24,
        ' matching the two-digit year the timer reads back.
        JZDataBuf(0) = Val(DateTimePicker1.Value.Year.ToString.Substring(2))
        JZDataBuf(1) = DateTimePicker1.Value.Month
        JZDataBuf(2) = DateTimePicker1.Value.Day
        JZDataBuf(3) = DateTimePicker1.Value.DayOfWeek
        JZDataBuf(4) = DateTimePicker2.Value.Hour
        JZDataBuf(5) = DateTimePicker2.Value.Minute
        JZDataBuf(6) = DateTimePicker2.Value.Second
        ' This is assigned last so the buffer is complete when the write is requested. Offset 129
        ' is the index the timer reads the year from.
        ComCmd.WriteJZData = JianKongAddr + 129
    End Sub

    Private Sub PCTime_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PCTime_Command.Click
        If ComCmd.WriteJZData <> 0 Then   '按键锁定
            Exit Sub
        End If
        JZDataBuf = New Int64(6) {}
        ' Same layout as TimeSet, but every field comes from Now at click time instead of from the
        ' pickers.
        JZDataBuf(0) = Val(Now.Year.ToString.Substring(2))
        JZDataBuf(1) = Now.Month
        JZDataBuf(2) = Now.Day
        JZDataBuf(3) = Now.DayOfWeek
        JZDataBuf(4) = Now.Hour
        JZDataBuf(5) = Now.Minute
        JZDataBuf(6) = Now.Second
        ComCmd.WriteJZData = JianKongAddr + 129
    End Sub

    Private Sub RuntimeSet_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RuntimeSet_Command.Click
        If ComCmd.WriteJZData <> 0 Then   '按键锁定
            Exit Sub
        End If
        JZDataBuf = New Int64(2) {}
        ' Hours are reduced Mod 65536 and minutes Mod 60, so 75 minutes are sent as 15. The third
        ' word, at offset 62 where the timer reads seconds, is written as zero.
        JZDataBuf(0) = NumericUpDown5.Value Mod 65536
        JZDataBuf(1) = NumericUpDown6.Value Mod 60
        JZDataBuf(2) = 0
        ComCmd.WriteJZData = JianKongAddr + 60
    End Sub

    Private Sub RunNumSet_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunNumSet_Command.Click
        If ComCmd.WriteJZData <> 0 Then   '按键锁定
            Exit Sub
        End If
        JZDataBuf = New Int64(0) {}
        ' The start count goes to offset 63, the word the timer shows in LblV_22, and is reduced
        ' Mod 65536 to fit one word.
        JZDataBuf(0) = NumericUpDown1.Value Mod 65536
        ComCmd.WriteJZData = JianKongAddr + 63
    End Sub

    Private Sub RunFailNumSet_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunFailNumSet_Command.Click

    End Sub

    Private Sub RunFlowSet_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunFlowSet_Command.Click
        If ComCmd.WriteJZData <> 0 Then   '按键锁定
            Exit Sub
        End If
        JZDataBuf = New Int64(2) {}
        ' The clamp writes back into the control, so the user sees the capped value that is
        ' actually sent.
        If NumericUpDown2.Value > 4294836225 Then
            NumericUpDown2.Value = 4294836225
        End If
        ' Splits the total into low and high words. 100000 gives low 34464 and high 1, and the cap
        ' 4294836225 gives low 1 and high 65534. Written at offset 43, the low word lands at the
        ' index the timer passes as the second argument to CU16toInt32.
        JZDataBuf(0) = NumericUpDown2.Value Mod 65536
        JZDataBuf(1) = CLng(NumericUpDown2.Value) \ 65536
        ComCmd.WriteJZData = JianKongAddr + 43
    End Sub

    Private Sub Linguister()
        ' Only Chinese and TW have their own branches. Any other language value falls through to
        ' the last branch.
        If (Common.Language = _Language.Chinese) Then
            Groupbox11.Text = "日期/时间"
            Groupbox12.Text = "设置模块日期/时间"
            Groupbox13.Text = "当前模块"
            LblC_11.Text = "日期"
            LblC_12.Text = "时间"
            LblC_13.Text = "模块日期(yyyy-mm-dd)"
            LblC_14.Text = "模块时间(hh:mm:ss)"
            TimeSet_Command.Text = "设置"
            PCTime_Command.Text = "与电脑时间同步"
            Groupbox21.Text = "累计开机"
            GroupBox22.Text = "时间"
            GroupBox23.Text = "当前模块"
            LblC_21.Text = "小时"
            LblC_22.Text = "分钟"
            LblC_23.Text = "累计开机次数"
            LblC_24.Text = "累计运行时间"
            LblC_25.Text = "累计开机次数"
            LblC_26.Text = "自起动失败次数"
            LblC_27.Text = "自起动失败次数"
            RunFailNumSet_Command.Text = "设置"
            RuntimeSet_Command.Text = "设置"
            RunNumSet_Command.Text = "设置"
            Groupbox31.Text = "累计燃油消耗"
            Groupbox32.Text = "当前模块"
            LblC_31.Text = "累计燃油消耗"
            LblC_32.Text = "累计燃油消耗"
            RunFlowSet_Command.Text = "设置"

        ElseIf (Common.Language = _Language.TW) Then
            Groupbox11.Text = "日期/時間"
            Groupbox12.Text = "設置模塊日期/時間"
            Groupbox13.Text = "當前模塊"
            LblC_11.Text = "日期"
            LblC_12.Text = "時間"
            LblC_13.Text = "模塊日期(yyyy-mm-dd)"
            LblC_14.Text = "模塊時間(hh:mm:ss)"
            TimeSet_Command.Text = "設置"
            PCTime_Command.Text = "與電腦時間同步"
            Groupbox21.Text = "累計開機"
            GroupBox22.Text = "時間"
            GroupBox23.Text = "當前模塊"
            LblC_21.Text = "小時"
            LblC_22.Text = "分鐘"
            LblC_23.Text = "累計開機次數"
            LblC_24.Text = "累計運行時間"
            LblC_25.Text = "累計開機次數"
            LblC_26.Text = "自起動失敗次數"
            LblC_27.Text = "自起動失敗次數"
            RunFailNumSet_Command.Text = "設置"
            RuntimeSet_Command.Text = "設置"
            RunNumSet_Command.Text = "設置"
            Groupbox31.Text = "累計燃油消耗"
            Groupbox32.Text = "當前模塊"
            LblC_31.Text = "累計燃油消耗"
            LblC_32.Text = "累計燃油消耗"
            RunFlowSet_Command.Text = "設置"

        Else
            Groupbox11.Text = "Date/Time"
            Groupbox12.Text = "Set Value"
            Groupbox13.Text = "Current Module"
            LblC_11.Text = "Date"
            LblC_12.Text = "Time"
            LblC_13.Text = "Module Date(yyyy-mm-dd)"
            LblC_14.Text = "Module Time(hh:mm:ss)"
            TimeSet_Command.Text = "Set"
            PCTime_Command.Text = "Use PC Time"
            Groupbox21.Text = "Accumulation Run"
            GroupBox22.Text = "Time"
            GroupBox23.Text = "Current Module"
            LblC_21.Text = "hours"
            LblC_22.Text = "mins"
            LblC_23.Text = "Total Starts"
            LblC_24.Text = "Total Run Time"
            LblC_25.Text = "Total Start Times"
            LblC_26.Text = "Self-starts Fail"
            LblC_27.Text = "Self-starts Fail"
            RunFailNumSet_Command.Text = "Set"
            RuntimeSet_Command.Text = "Set"
            RunNumSet_Command.Text = "Set"

            Groupbox31.Text = "累計燃油消耗"
            Groupbox32.Text = "Current Module"
            LblC_31.Text = "燃油消耗"
            LblC_32.Text = "燃油消耗"
            RunFlowSet_Command.Text = "Set"
        End If
    End Sub
End Class
