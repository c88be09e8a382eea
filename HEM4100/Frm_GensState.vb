''' <summary>
''' Live view of the HEM4100/HEM4000 monitor block and status bits, with the remote commands.
''' Nothing here is stored: the page only reads RealTimeData and BitData, which WorkMain polls.
''' </summary>
Public Class Frm_GensState

    ''' <summary>
    ''' Remote command codes. Each is its coil number plus one, as WorkMain Case 4 writes coil
    ''' RemoteControl - 1. Stop and start come first, as in the remote keys of the other parts,
    ''' then the manual and auto modes; 35 to 38 raise and drop the speed by 1 and by 10.
    ''' </summary>
    Private Enum RemoteCom
        StopMachine = 1
        Start = 2
        ManualMode = 3
        AutoMode = 4
        RaiseSpeed1 = 35
        DropSpeed1 = 36
        RaiseSpeed10 = 37
        DropSpeed10 = 38
    End Enum

    ' Caption of each alarm list, with its count appended by the timer.
    Private AlarmLbl(1) As String

    Private Sub Frm_GensState_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Linguister()
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' The monitor groups are only reread while this page asks for them.
    ''' </summary>
    Private Sub Frm_GensState_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Timer1.Enabled = False
        ComCmd.ReadMonitorData = False
    End Sub

    ''' <summary>
    ''' 7FFF and 7FFE are the controller's over-range and sensor-fault codes, shown as "++++" and
    ''' "####" the way Frm_SpeedAdjust_4000 shows them. Other values are scaled and formatted.
    ''' </summary>
    Private Function ShowValue(ByVal Value As UShort, ByVal Unit As String, Optional ByVal Scale As Double = 1, Optional ByVal Fmt As String = "0") As String
        If Value = &H7FFF Then
            Return "++++ " & Unit
        ElseIf Value = &H7FFE Then
            Return "#### " & Unit
        Else
            Return Format(Value * Scale, Fmt) & " " & Unit
        End If
    End Function

    ''' <summary>
    ''' Lists the texts of the set bits of six status words, 96 codes from word First on. Each text
    ''' goes through UserConfiguredStr, so the labels the user gave sensors, inputs and
    ''' maintenance items (Monitor_string) replace the default texts.
    ''' </summary>
    Private Function AlarmList(ByVal First As Integer, ByVal AlarmKind As Integer, ByVal Str_C() As String, ByVal Str_TW() As String, ByVal Str_E() As String) As List(Of String)
        Dim List As New List(Of String)
        For i As Integer = 0 To 5
            For j As Integer = 0 To 15
                If BitDataN(BitData(First + i), j) Then
                    List.Add(UserConfiguredStr(AlarmKind, 16 * i + j, GetLanString(16 * i + j, Str_C, Str_TW, Str_E, "")))
                End If
            Next
        Next
        Return List
    End Function

    Private Sub ShowAlarms(ByVal List As List(Of String), ByVal Box As ListBox, ByVal Lbl As Label, ByVal Caption As String)
        Lbl.Text = Caption & "(" & List.Count & ")"
        ' The list is refilled only when it changed, so a selection survives the ticks.
        Dim Key As String = String.Join(vbLf, List)
        If Box.Tag = Key Then Exit Sub
        Box.Tag = Key
        Box.Items.Clear()
        Box.Items.AddRange(List.ToArray)
    End Sub

    ''' <summary>
    ''' Input n shows its user label when one is set, else its number.
    ''' </summary>
    Private Function InputName(ByVal Label As String, ByVal Def As String) As String
        If Trim(Label) = "" Then Return Def
        Return Label
    End Function

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' While a configuration is written the monitor groups are not reread.
        ComCmd.ReadMonitorData = Not ComCmd.WConfig

        If ComData_Err Or Com_Err Then
            For Each Lbl As Label In {LblV_11, LblV_21, LblV_22, LblV_23, LblV_24, LblV_25, LblV_26, LblV_27, LblV_31, LblV_32}
                Lbl.Text = "- - -"
            Next
            GroupBox7.Enabled = False
            Exit Sub
        End If
        GroupBox7.Enabled = True

        ' Engine state with the countdown of the states that have one.
        Dim State As UShort = RealTimeData(REALTIME_Data.发动机状态)
        LblV_11.Text = GetLanString(State, GensState4100_C, GensState4100_TW, GensState4100_E, CStr(State))
        Select Case State
            Case 0, 8, 9, 14
            Case Else
                LblV_11.Text &= "  " & DisTime(RealTimeData(REALTIME_Data.状态延时))
        End Select

        LblV_21.Text = ShowValue(RealTimeData(REALTIME_Data.发动机转速), "r/min")
        LblV_22.Text = ShowValue(RealTimeData(REALTIME_Data.电池电压), "V", 0.1, "0.0")
        LblV_23.Text = ShowValue(RealTimeData(REALTIME_Data.充电机电压), "V", 0.1, "0.0")
        If RealTimeData(REALTIME_Data.发动机温度) = &H7FFF Or RealTimeData(REALTIME_Data.发动机温度) = &H7FFE Then
            LblV_24.Text = ShowValue(RealTimeData(REALTIME_Data.发动机温度), "℃")
        Else
            LblV_24.Text = Cint16(RealTimeData(REALTIME_Data.发动机温度)) & " ℃"
        End If
        LblV_25.Text = ShowValue(RealTimeData(REALTIME_Data.发动机油压), "kPa")
        LblV_26.Text = ShowValue(RealTimeData(REALTIME_Data.出水压力), "kPa")
        LblV_27.Text = ShowValue(RealTimeData(REALTIME_Data.进水压力), "kPa")

        ' Total run is kept as hours, minutes and seconds.
        LblV_31.Text = DisTime(CUInt(RealTimeData(REALTIME_Data.累计运行时)) * 3600 + CUInt(RealTimeData(REALTIME_Data.累计运行分)) * 60 + RealTimeData(REALTIME_Data.累计运行秒))
        LblV_32.Text = CStr(RealTimeData(REALTIME_Data.累计开机次数))

        ' BitData(30): bit 0 the emergency stop, bits 1 to 5 inputs 1 to 5.
        DigitalDisplayN(Pic_Stop, BitData(30), 0)
        DigitalDisplayN(Pic_Input1, BitData(30), 1)
        DigitalDisplayN(Pic_Input2, BitData(30), 2)
        DigitalDisplayN(Pic_Input3, BitData(30), 3)
        DigitalDisplayN(Pic_Input4, BitData(30), 4)
        DigitalDisplayN(Pic_Input5, BitData(30), 5)
        LblC_41.Text = InputName(Monitor_string.开关量输入口1显示字符串, LblC_41.Tag)
        LblC_42.Text = InputName(Monitor_string.开关量输入口2显示字符串, LblC_42.Tag)
        LblC_43.Text = InputName(Monitor_string.开关量输入口3显示字符串, LblC_43.Tag)
        LblC_44.Text = InputName(Monitor_string.开关量输入口4显示字符串, LblC_44.Tag)
        LblC_45.Text = InputName(Monitor_string.开关量输入口5显示字符串, LblC_45.Tag)

        ' BitData(34): bits 0 to 5 relay outputs 1 to 6.
        LedDisplayN1(Pic_Output1, BitData(34), 0)
        LedDisplayN1(Pic_Output2, BitData(34), 1)
        LedDisplayN1(Pic_Output3, BitData(34), 2)
        LedDisplayN1(Pic_Output4, BitData(34), 3)
        LedDisplayN1(Pic_Output5, BitData(34), 4)
        LedDisplayN1(Pic_Output6, BitData(34), 5)

        ' Shutdowns in BitData(1) to (6), warnings in BitData(13) to (18), 96 codes each, the same
        ' codes the event log and UserConfiguredStr use.
        ShowAlarms(AlarmList(1, 1, ShutDown_C, ShutDown_TW, ShutDown_E), ListBox1, Lbl_Alarm1, AlarmLbl(0))
        ShowAlarms(AlarmList(13, 4, Warn_C, Warn_TW, Warn_E), ListBox2, Lbl_Alarm2, AlarmLbl(1))
    End Sub

    Private Sub Btn_Stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Stop.Click
        ComCmd.RemoteControl = RemoteCom.StopMachine
    End Sub

    Private Sub Btn_Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Start.Click
        ComCmd.RemoteControl = RemoteCom.Start
    End Sub

    Private Sub Btn_Manual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Manual.Click
        ComCmd.RemoteControl = RemoteCom.ManualMode
    End Sub

    Private Sub Btn_Auto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Auto.Click
        ComCmd.RemoteControl = RemoteCom.AutoMode
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ComCmd.RemoteControl = RemoteCom.RaiseSpeed1
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ComCmd.RemoteControl = RemoteCom.RaiseSpeed10
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ComCmd.RemoteControl = RemoteCom.DropSpeed1
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ComCmd.RemoteControl = RemoteCom.DropSpeed10
    End Sub

    ''' <summary>
    ''' The input captions keep their default text in Tag; the timer shows a user label instead
    ''' when one is set.
    ''' </summary>
    Private Sub Linguister()

        If Language = _Language.Chinese Then
            GroupBox1.Text = "发动机状态"
            LblC_11.Text = "发动机状态"
            GroupBox2.Text = "发动机信息"
            LblC_21.Text = "发动机转速"
            LblC_22.Text = "电池电压"
            LblC_23.Text = "充电机电压"
            LblC_24.Text = "发动机温度"
            LblC_25.Text = "发动机油压"
            LblC_26.Text = "出水压力"
            LblC_27.Text = "进水压力"
            GroupBox3.Text = "运行"
            LblC_31.Text = "累计运行"
            LblC_32.Text = "累计开机次数"
            GroupBox4.Text = "输入口"
            LblC_40.Text = "紧急停机"
            LblC_41.Tag = "输入口 1"
            LblC_42.Tag = "输入口 2"
            LblC_43.Tag = "输入口 3"
            LblC_44.Tag = "输入口 4"
            LblC_45.Tag = "输入口 5"
            GroupBox5.Text = "输出口"
            LblC_51.Text = "输出口 1"
            LblC_52.Text = "输出口 2"
            LblC_53.Text = "输出口 3"
            LblC_54.Text = "输出口 4"
            LblC_55.Text = "输出口 5"
            LblC_56.Text = "输出口 6"
            GroupBox6.Text = "报警"
            AlarmLbl(0) = "停机报警"
            AlarmLbl(1) = "警告"
            GroupBox7.Text = "远程控制"
            Btn_Stop.Text = "停机"
            Btn_Start.Text = "开机"
            Btn_Manual.Text = "手动模式"
            Btn_Auto.Text = "自动模式"
            Button1.Text = "升速*1"
            Button2.Text = "升速*10"
            Button3.Text = "降速*1"
            Button4.Text = "降速*10"
        ElseIf Language = _Language.TW Then
            GroupBox1.Text = "發動機狀態"
            LblC_11.Text = "發動機狀態"
            GroupBox2.Text = "發動機信息"
            LblC_21.Text = "發動機轉速"
            LblC_22.Text = "電池電壓"
            LblC_23.Text = "充電機電壓"
            LblC_24.Text = "發動機溫度"
            LblC_25.Text = "發動機油壓"
            LblC_26.Text = "出水壓力"
            LblC_27.Text = "進水壓力"
            GroupBox3.Text = "運行"
            LblC_31.Text = "累計運行"
            LblC_32.Text = "累計開機次數"
            GroupBox4.Text = "輸入口"
            LblC_40.Text = "緊急停機"
            LblC_41.Tag = "輸入口 1"
            LblC_42.Tag = "輸入口 2"
            LblC_43.Tag = "輸入口 3"
            LblC_44.Tag = "輸入口 4"
            LblC_45.Tag = "輸入口 5"
            GroupBox5.Text = "輸出口"
            LblC_51.Text = "輸出口 1"
            LblC_52.Text = "輸出口 2"
            LblC_53.Text = "輸出口 3"
            LblC_54.Text = "輸出口 4"
            LblC_55.Text = "輸出口 5"
            LblC_56.Text = "輸出口 6"
            GroupBox6.Text = "報警"
            AlarmLbl(0) = "停機報警"
            AlarmLbl(1) = "警告"
            GroupBox7.Text = "遠程控制"
            Btn_Stop.Text = "停機"
            Btn_Start.Text = "開機"
            Btn_Manual.Text = "手動模式"
            Btn_Auto.Text = "自動模式"
            Button1.Text = "升速*1"
            Button2.Text = "升速*10"
            Button3.Text = "降速*1"
            Button4.Text = "降速*10"
        Else
            GroupBox1.Text = "Engine Status"
            LblC_11.Text = "Engine Status"
            GroupBox2.Text = "Engine Info"
            LblC_21.Text = "Engine Speed"
            LblC_22.Text = "Battery Volt"
            LblC_23.Text = "Charger Volt"
            LblC_24.Text = "Engine Temp"
            LblC_25.Text = "Oil Pressure"
            LblC_26.Text = "Outlet Pressure"
            LblC_27.Text = "Inlet Pressure"
            GroupBox3.Text = "Run"
            LblC_31.Text = "Total Run"
            LblC_32.Text = "Total Starts"
            GroupBox4.Text = "Inputs"
            LblC_40.Text = "Emergency Stop"
            LblC_41.Tag = "Input 1"
            LblC_42.Tag = "Input 2"
            LblC_43.Tag = "Input 3"
            LblC_44.Tag = "Input 4"
            LblC_45.Tag = "Input 5"
            GroupBox5.Text = "Outputs"
            LblC_51.Text = "Output 1"
            LblC_52.Text = "Output 2"
            LblC_53.Text = "Output 3"
            LblC_54.Text = "Output 4"
            LblC_55.Text = "Output 5"
            LblC_56.Text = "Output 6"
            GroupBox6.Text = "Alarms"
            AlarmLbl(0) = "Shutdown"
            AlarmLbl(1) = "Warn"
            GroupBox7.Text = "Remote Control"
            Btn_Stop.Text = "Stop"
            Btn_Start.Text = "Start"
            Btn_Manual.Text = "Manual Mode"
            Btn_Auto.Text = "Auto Mode"
            Button1.Text = "Raise Speed*1"
            Button2.Text = "Raise Speed*10"
            Button3.Text = "Drop Speed*1"
            Button4.Text = "Drop Speed*10"
        End If
        LblC_41.Text = LblC_41.Tag
        LblC_42.Text = LblC_42.Tag
        LblC_43.Text = LblC_43.Tag
        LblC_44.Text = LblC_44.Tag
        LblC_45.Text = LblC_45.Tag
        Lbl_Alarm1.Text = AlarmLbl(0)
        Lbl_Alarm2.Text = AlarmLbl(1)

    End Sub
End Class
