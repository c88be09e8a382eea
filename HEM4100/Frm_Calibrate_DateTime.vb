''' <summary>
''' The controller's clock and its accumulated run time and starts, all in the monitor block.
''' Each Set fills JZDataBuf and then sets ComCmd.WriteJZData to the register the buffer starts
''' at; WorkMain Case 9 asks for the password and writes one register per entry.
''' </summary>
Public Class Frm_Calibrate_DateTime

    Private Sub Frm_Calibrate_DateTime_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both pickers start at the PC's date and time.
        DateTimePicker1.Value = Now
        DateTimePicker2.Value = Now
        Call Linguister()
        Timer1.Enabled = True
    End Sub

    Private Sub Frm_Calibrate_DateTime_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Timer1.Enabled = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Without data the values show placeholders and no write can be queued.
        If ComData_Err Or Com_Err Then
            LblV_11.Text = "XX-XX-XX"
            LblV_12.Text = "XX:XX:XX"
            LblV_21.Text = "- - -"
            LblV_22.Text = "- - -"
            GroupBox1.Enabled = False
            GroupBox2.Enabled = False
            Exit Sub
        End If
        GroupBox1.Enabled = True
        GroupBox2.Enabled = True

        ' The year is kept as two digits.
        LblV_11.Text = "20" & Format(RealTimeData(REALTIME_Data.年) Mod 100, "00") & "-" & Format(RealTimeData(REALTIME_Data.月) Mod 100, "00") & "-" & Format(RealTimeData(REALTIME_Data.日) Mod 100, "00")
        LblV_12.Text = Format(RealTimeData(REALTIME_Data.时) Mod 100, "00") & ":" & Format(RealTimeData(REALTIME_Data.分) Mod 100, "00") & ":" & Format(RealTimeData(REALTIME_Data.秒) Mod 100, "00")
        LblV_21.Text = RealTimeData(REALTIME_Data.累计运行时) & ":" & Format(RealTimeData(REALTIME_Data.累计运行分), "00") & ":" & Format(RealTimeData(REALTIME_Data.累计运行秒), "00")
        LblV_22.Text = CStr(RealTimeData(REALTIME_Data.累计开机次数))
    End Sub

    ''' <summary>
    ''' Writes year (two digits), month, day, weekday (Sunday 0), hour, minute and second from the
    ''' year register on.
    ''' </summary>
    Private Sub SetClock(ByVal T As Date)
        ' A write still waiting keeps its buffer.
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        JZDataBuf = New Long(6) {}
        JZDataBuf(0) = T.Year Mod 100
        JZDataBuf(1) = T.Month
        JZDataBuf(2) = T.Day
        JZDataBuf(3) = T.DayOfWeek
        JZDataBuf(4) = T.Hour
        JZDataBuf(5) = T.Minute
        JZDataBuf(6) = T.Second
        ComCmd.WriteJZData = JianKongAddr + REALTIME_Data.年
    End Sub

    Private Sub TimeSet_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimeSet_Command.Click
        SetClock(DateTimePicker1.Value.Date + DateTimePicker2.Value.TimeOfDay)
    End Sub

    Private Sub PCTime_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PCTime_Command.Click
        SetClock(Now)
    End Sub

    ''' <summary>
    ''' Run time is written as hours, minutes and seconds; the seconds start again at 0.
    ''' </summary>
    Private Sub RuntimeSet_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RuntimeSet_Command.Click
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        JZDataBuf = New Long(2) {}
        JZDataBuf(0) = NumericUpDown1.Value
        JZDataBuf(1) = NumericUpDown2.Value
        JZDataBuf(2) = 0
        ComCmd.WriteJZData = JianKongAddr + REALTIME_Data.累计运行时
    End Sub

    Private Sub RunNumSet_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunNumSet_Command.Click
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        JZDataBuf = New Long(0) {}
        JZDataBuf(0) = NumericUpDown3.Value
        ComCmd.WriteJZData = JianKongAddr + REALTIME_Data.累计开机次数
    End Sub

    Private Sub Linguister()

        If Language = _Language.Chinese Then
            GroupBox1.Text = "日期/时间"
            LblC_11.Text = "模块日期"
            LblC_12.Text = "模块时间"
            TimeSet_Command.Text = "设置"
            PCTime_Command.Text = "与电脑时间同步"
            GroupBox2.Text = "累计数据"
            LblC_21.Text = "累计运行时间"
            LblC_22.Text = "时"
            LblC_23.Text = "分"
            LblC_24.Text = "累计开机次数"
            RuntimeSet_Command.Text = "设置"
            RunNumSet_Command.Text = "设置"
        ElseIf Language = _Language.TW Then
            GroupBox1.Text = "日期/時間"
            LblC_11.Text = "模塊日期"
            LblC_12.Text = "模塊時間"
            TimeSet_Command.Text = "設置"
            PCTime_Command.Text = "與電腦時間同步"
            GroupBox2.Text = "累計數據"
            LblC_21.Text = "累計運行時間"
            LblC_22.Text = "時"
            LblC_23.Text = "分"
            LblC_24.Text = "累計開機次數"
            RuntimeSet_Command.Text = "設置"
            RunNumSet_Command.Text = "設置"
        Else
            GroupBox1.Text = "Date/Time"
            LblC_11.Text = "Module Date"
            LblC_12.Text = "Module Time"
            TimeSet_Command.Text = "Set"
            PCTime_Command.Text = "Use PC Time"
            GroupBox2.Text = "Accumulation"
            LblC_21.Text = "Total Run Time"
            LblC_22.Text = "h"
            LblC_23.Text = "min"
            LblC_24.Text = "Total Starts"
            RuntimeSet_Command.Text = "Set"
            RunNumSet_Command.Text = "Set"
        End If

    End Sub
End Class
