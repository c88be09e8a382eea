Imports System.Windows.Forms
Imports HEM4100
Imports HEM4300

''' <summary>
''' The HEM4100/HEM4000 monitoring jobs on the controller stand-in (stubs/HEM4100.settings,
''' firmware 40, and stubs/HEM4000.settings, firmware 45; password 318): the poll, the engine
''' status with its remote commands, the event log, the clock and the speed-adjust Set buttons,
''' each started as the tree and the pages start it.
''' </summary>
Public Class HEM4100_MonitorTests
    Inherits HEM4100_Job

    ''' <summary>
    ''' The model and version held at JianKongAddr + 65 and + 66 are changed for each case, and the
    ''' program is polled twice. The first poll lets the program see the new model. The second poll
    ''' runs after the log is cleared, so the checks see only its read.
    ''' </summary>
    <Fact>
    Public Sub A_poll_reads_the_monitor_block_by_model_and_version_and_takes_the_alarm_type()
        Choose("HEM4100")
        Using Link As New Controller("HEM4100.settings")
            Open("Timer")
            Poll()
            Assert.Equal("HEM4100", Common.MonitorName)
            Assert.Equal(CUShort(40), Common.MonitorVerson)
            Assert.Equal(Common._AlarmType.停机, Common.AlarmType)
            ' A reset (WorkMain Case 1) starts the length at 112; a poll raises it to 134 when the
            ' poll before saw HEM4100 from version 35.
            For Each Case_ As Integer() In {New Integer() {4100, 34, 112}, New Integer() {4100, 35, 134}, New Integer() {4000, 40, 112}}
                Hold(JianKongAddr + 65, Case_(0))
                Hold(JianKongAddr + 66, Case_(1))
                Poll()
                Assert.Equal("HEM" & Case_(0), Common.MonitorName)
                Assert.Equal(CUShort(Case_(1)), Common.MonitorVerson)
                ' WorkNum goes back to 0 before the logged poll, so that poll starts again from
                ' the reset step that sets the block length.
                WorkNum = 0
                ClearLog(Link)
                Poll()
                Dim Log As String = LogNow(Link)
                ' A 134-word block arrives as two reads: 120 words from address 100 and the
                ' remaining 134 − 120 = 14 from address 220. A 112-word block comes in a single
                ' read, and nothing is read at 220.
                If Case_(2) = 134 Then
                    Assert.Contains("read at 100, count 120", Log)
                    Assert.Contains("read at 220, count 14", Log)
                Else
                    Assert.Contains("read at 100, count 112", Log)
                    Assert.DoesNotContain("read at 220", Log)
                End If
            Next
            ' Bits 1 to 4 of status word 0, the first one set counting.
            For Each Case_ As Object() In {New Object() {4, Common._AlarmType.预警}, New Object() {8, Common._AlarmType.全关},
                                           New Object() {16, Common._AlarmType.全停机}, New Object() {1, Common._AlarmType.关机},
                                           New Object() {12, Common._AlarmType.预警}}
                ' Status word 0 takes each value in turn: 4 is bit 2, 8 is bit 3, 16 is bit 4 and
                ' 1 is bit 0. The value 12 sets both bits 2 and 3; the lower bit, 2, decides, so
                ' it gives 预警, as 4 alone does.
                Hold(0, Case_(0))
                Poll()
                Assert.Equal(CType(Case_(1), Common._AlarmType), Common.AlarmType)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Engine_status_shows_the_live_values_and_sends_a_remote_command()
        Choose("HEM4100")
        ' English is chosen before the page opens, so the labels and alarm lists below are
        ' compared with their English texts.
        Common.Language = Common._Language.English
        Using Link As New Controller("HEM4100.settings")
            Dim Page As Form = Open("Engine Status")
            Poll()
            ' The page counts as filled once the speed label shows 1500 r/min; only then are the
            ' other live values compared.
            Serve(Function() Control(Of Label)(Page, "LblV_21").Text = "1500 r/min")
            Assert.Equal("Normal Running", Control(Of Label)(Page, "LblV_11").Text)
            Assert.Equal("24.5 V", Control(Of Label)(Page, "LblV_22").Text)
            Assert.Equal("420 kPa", Control(Of Label)(Page, "LblV_26").Text)
            Assert.Equal("321", Control(Of Label)(Page, "LblV_32").Text)
            Assert.Equal({"Engine Overspeed Shut"}, Control(Of ListBox)(Page, "ListBox1").Items.Cast(Of String))
            Assert.Equal({"Over Speed Warn"}, Control(Of ListBox)(Page, "ListBox2").Items.Cast(Of String))
            ' The page asks for the monitored groups while it is open.
            Assert.True(Common.ComCmd.ReadMonitorData)
            ClearLog(Link)
            Control(Of Button)(Page, "Btn_Start").PerformClick()
            ' Once RemoteControl falls back to 0, the start command has been handled, and only
            ' then is the log checked for the coil write.
            Serve(Function() Common.ComCmd.RemoteControl = 0)
            Assert.Contains("coil 1 on", LogNow(Link))
        End Using
    End Sub

    <Fact>
    Public Sub The_event_log_is_read_newest_first_with_the_labels_and_cleared()
        Choose("HEM4100")
        Common.Language = Common._Language.English
        Using Link As New Controller("HEM4100.settings")
            ' The page is open before the configuration is read, so the input labels used in the
            ' log rows come from that read.
            Dim Page As Form = Open("Event Log and Module Info")
            ' The labels the log shows come with the configuration.
            ReadConfiguration()
            Control(Of Button)(Page, "Btn_Read").PerformClick()
            Serve(Function() Not Common.ComCmd.ReadEventLog)
            Assert.Equal(Info(ParaSet_HEM4300.info_Text.读历史记录成功), Answers.Messages.Last)
            ' Each row drops its first two subitems and joins the rest with "|", so a row reads
            ' label|date|time|value. The value is blank where the event carries none.
            Dim Rows = Control(Of ListView)(Page, "ListView1").Items.Cast(Of ListViewItem).Select(Function(R) String.Join("|", R.SubItems.Cast(Of ListViewItem.ListViewSubItem).Skip(2).Select(Function(S) S.Text))).ToArray()
            ' The times run 09:20:05, 09:12:40, 08:30:15, which shows the newest event is listed
            ' first.
            Assert.Equal({"消防 pump|2024-05-17|09:20:05| ", "Engine Overspeed Shut|2024-05-17|09:12:40|1850", "Manual Start|2024-05-17|08:30:15| "}, Rows)
            Serve(Function() Control(Of Label)(Page, "LblV_11").Text = "HEM4100")
            Assert.Equal("V40", Control(Of Label)(Page, "LblV_12").Text)

            Control(Of Button)(Page, "Btn_Clear").PerformClick()
            Serve(Function() Not Common.ComCmd.ClrEventLog)
            Assert.Equal(Info(ParaSet_HEM4300.info_Text.清除历史记录成功), Answers.Messages.Last)
            Assert.Empty(Control(Of ListView)(Page, "ListView1").Items)
            Assert.Equal(New UShort() {0, 0}, Held(10000, 2))
        End Using
    End Sub

    <Fact>
    Public Sub Date_time_Set_writes_the_controllers_clock_behind_its_password()
        Choose("HEM4100")
        Using Link As New Controller("HEM4100.settings")
            Dim Page As Form = Open("TimeAdjust")
            Hold(Addr_Config_Module + 3, 1234)
            Answers.Password = "1234"
            Poll()
            Serve(Function() Control(Of Label)(Page, "LblV_11").Text = "2024-05-17")
            Assert.Equal("10:30:45", Control(Of Label)(Page, "LblV_12").Text)
            ' The date comes from the first picker and the time of day from the second. 9 March
            ' 2025 is a Sunday, so the weekday written is 0, and the year is held as 25.
            Control(Of DateTimePicker)(Page, "DateTimePicker1").Value = New Date(2025, 3, 9)
            Control(Of DateTimePicker)(Page, "DateTimePicker2").Value = New Date(2025, 3, 9, 14, 5, 30)
            Control(Of Button)(Page, "TimeSet_Command").PerformClick()
            Serve(Function() Common.ComCmd.WriteJZData = 0)
            Assert.Equal(1, Answers.Prompts)
            ' Year, month, day, weekday (a Sunday), hour, minute, second.
            Assert.Equal(New UShort() {25, 3, 9, 0, 14, 5, 30}, Held(JianKongAddr + REALTIME_Data.年, 7))
        End Using
    End Sub

    <Fact>
    Public Sub The_speed_adjust_Set_buttons_write_their_one_setting_at_once()
        Choose("HEM4100")
        Using Link As New Controller("HEM4100.settings")
            Dim Page As Form = Open("AdjSpend")
            Poll()
            ' The relay settings are open to the relay governor type.
            Control(Of ComboBox)(Page, "ComboBox4").SelectedIndex = 1
            Control(Of EditConfig_)(Page, "EditConfig_9").CValue = 135
            ClearLog(Link)
            ' Button3 writes only EditConfig_9, which lands at 1925. The other settings on the
            ' page are not sent.
            Control(Of Button)(Page, "Button3").PerformClick()
            Serve(Function() Common.ComCmd.WriteJZData = 0)
            Assert.Equal({"1925 = 135"}, Writes(LogNow(Link)))
        End Using

        Choose("HEM4000")
        Using Link As New Controller("HEM4000.settings")
            Dim Page As Form = Open("AdjSpend")
            Poll()
            Control(Of EditConfig_)(Page, "EditConfig_1").CValue = 55
            ClearLog(Link)
            Control(Of Button)(Page, "Button1").PerformClick()
            Serve(Function() Common.ComCmd.WriteJZData = 0)
            Assert.Equal({"1907 = 55"}, Writes(LogNow(Link)))
        End Using
    End Sub

End Class
