Imports System.Windows.Forms
Imports HEM4300RCU.Common_HEM4300RCU
Imports HEM4300RCU.Define_HEM4300RCU
Imports HEM4300RCU.ParaSet_HEM4300RCU

''' <summary>
''' The HEM4300RCU monitoring jobs run as the program joins them: the main window, the model's
''' tree and page, its cycle on the controller stand-in (stubs/HEM4300RCU.settings). Dialogs the
''' cycle opens (InPW, messages) are answered by a timer, as a user would.
''' </summary>
Public Class HEM4300RCU_MonitorTests
    Implements IDisposable

    Private ReadOnly Main As New Frm_Main
    Private ReadOnly Model As HEM4300RCU.HEM4300RCU
    Private ReadOnly Tree As New TreeView
    Private ReadOnly Answerer As New Timer With {.Interval = 100}
    ' Typed into the next password dialogs in turn; Nothing cancels one.
    Private ReadOnly Passwords As New Queue(Of String)
    Private ReadOnly PasswordDialogs As New HashSet(Of Form)
    Private Answering As Boolean

    Public Sub New()
        Common.Language = Common._Language.English
        Main.Show()
        Model = New HEM4300RCU.HEM4300RCU("HEM4300RCU")
        Model.LoadTree(Tree)
        ' The cycle starts as after a reset (Case 1, then the version read of Case 13).
        WorkNum = 0
        AddHandler Answerer.Tick, AddressOf Answer
        Answerer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Answerer.Stop()
        If Common.fr IsNot Nothing Then Common.fr.Close()
        Common.fr = Nothing
        Main.Close()
        Common.Language = Common._Language.Chinese
    End Sub

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        For Each F As Form In Application.OpenForms.Cast(Of Form).ToList()
            If F Is Main OrElse F Is Common.fr Then Continue For
            If TypeOf F Is HEM4300RCU.InPW Then
                If Answering OrElse Passwords.Count = 0 Then Continue For
                PasswordDialogs.Add(F)
                Dim Typed As String = Passwords.Dequeue()
                If Typed Is Nothing Then
                    F.DialogResult = DialogResult.Cancel
                Else
                    F.Controls.OfType(Of TextBox).Single.Text = Typed
                    ' Clicked after this tick: a wrong password opens a message box, which a
                    ' later tick closes (a timer does not tick inside its own handler).
                    Answering = True
                    F.BeginInvoke(New Action(Sub()
                                                 F.AcceptButton.PerformClick()
                                                 Answering = False
                                             End Sub))
                End If
            Else
                F.Close()
            End If
        Next
    End Sub

    Private Function Open(ByVal Node As String) As Form
        Model.TreeViewEvents(New TreeViewEventArgs(Tree.Nodes.Find(Node, True).Single))
        Return Common.fr
    End Function

    ''' <summary>
    ''' Runs the cycle until its first poll after the reset, as it runs once the link is open.
    ''' </summary>
    Private Sub Connect()
        Common.MonitorName = ""
        RunUntil(Function() Common.MonitorName <> "")
    End Sub

    Private Shared Function Logged(ByVal Link As Controller, ByVal Line As String) As Boolean
        SyncLock Link.Log
            Return Link.Log.ToString().Contains(Line)
        End SyncLock
    End Function

    Private Sub RunUntil(ByVal Done As Func(Of Boolean))
        Dim Limit As Date = Date.Now.AddSeconds(20)
        Do Until Done()
            Assert.True(Date.Now < Limit, "the cycle did not get there in time")
            Model.Main_Cycle()
            Application.DoEvents()
        Loop
    End Sub

    ''' <summary>
    ''' Lets the open page's timer run, without the cycle.
    ''' </summary>
    Private Shared Sub Wait(ByVal Done As Func(Of Boolean))
        Dim Limit As Date = Date.Now.AddSeconds(10)
        Do Until Done()
            Assert.True(Date.Now < Limit, "the page did not get there in time")
            Application.DoEvents()
        Loop
    End Sub

    Private Shared Function Find(Of T As Control)(ByVal Page As Control, ByVal Name As String) As T
        Return CType(Page.Controls.Find(Name, True).Single, T)
    End Function

    Private Shared Function Registers(ByVal Address As Integer, ByVal Count As UShort) As UShort()
        Assert.True(ReadWriteData(Common.ModAddr, 3, Address, Count))
        Return InData.Take(Count).ToArray()
    End Function

    <Fact>
    Public Sub Engine_status_shows_the_controllers_live_values_and_alarms()
        Using Link As New Controller("HEM4300RCU.settings")
            Dim Page As Form = Open("Engine Status")
            Dim Shutdowns As ListBox = Find(Of ListBox)(Page, "ListBox1")
            RunUntil(Function() Shutdowns.Items.Count > 0)
            Assert.Equal("1500 r/min ", Find(Of Label)(Page, "LblV_11").Text)
            Assert.Equal("Normal Running", Find(Of Label)(Page, "LblV_111").Text)
            Assert.Equal("66036L", Find(Of Label)(Page, "LblV_310").Text)
            Assert.Equal({"Overspeed Shutdown"}, Shutdowns.Items.Cast(Of String))
            Assert.Equal({"Battery Undervoltage"}, Find(Of ListBox)(Page, "ListBox4").Items.Cast(Of String))
            Assert.Equal({"Input 1 Indication"}, Find(Of ListBox)(Page, "ListBox5").Items.Cast(Of String))

            ' Another page ends the page's monitor reads for good.
            Open("Event Log")
            Dim Later As Date = Date.Now.AddSeconds(2)
            Wait(Function() Date.Now > Later)
            Assert.False(Common.ComCmd.ReadMonitorData)
        End Using
    End Sub

    <Fact>
    Public Sub Remote_buttons_switch_the_controllers_coils()
        Using Link As New Controller("HEM4300RCU.settings")
            Dim Page As Form = Open("Engine Status")
            ' Output 1 is a remote control output (function 24), so its Y/N buttons show once the
            ' page's refresh has read the output settings.
            Dim Yes As Button = Find(Of Button)(Page, "Btn_11")
            RunUntil(Function() Yes.Visible)
            Dim Sent = Sub(Click As Action, Line As String)
                           Click()
                           RunUntil(Function() Logged(Link, Line))
                       End Sub
            Sent(Sub() Yes.PerformClick(), "coil 4 on")
            Sent(Sub() Find(Of Button)(Page, "Btn_12").PerformClick(), "coil 4 off")
            Sent(Sub() Find(Of Button)(Page, "Button1").PerformClick(), "coil 34 on")
            ' The stop picture has no PerformClick; it is clicked as the mouse does.
            Dim Stop_ As PictureBox = Find(Of PictureBox)(Page, "PictureBox10")
            Sent(Sub() GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Stop_, {EventArgs.Empty}), "coil 0 on")
        End Using
    End Sub

    <Fact>
    Public Sub Event_log_read_lists_the_records_and_clear_empties_them()
        Using Link As New Controller("HEM4300RCU.settings")
            Dim Page As Form = Open("Event Log")
            Dim List As ListView = Find(Of ListView)(Page, "ListView1")
            Connect()
            Find(Of Button)(Page, "Btn_Read").PerformClick()
            RunUntil(Function() Not Common.ComCmd.ReadEventLog)
            Dim Rows = List.Items.Cast(Of ListViewItem).Select(Function(R) String.Join("|", R.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(S) S.Text))).ToArray()
            Assert.Equal(String.Join(vbLf, {"1|Start/Stop Event|Manual Stop|2024-05-17|09:20:05|0rpm|70℃|0kPa|0%|0°C|0°C|24.6V|UnLoad|0/0|0/0|0/0",
                          "2|Shutdown Alarm|Overspeed Shutdown|2024-05-17|09:12:40|1850rpm|88℃|320kPa|40%|0°C|0°C|24.1V|Load|65540/1|0/0|0/0",
                          "3|Start/Stop Event|Manual Start|2024-05-17|08:30:15|0rpm|25℃|0kPa|0%|0°C|0°C|24.8V|UnLoad|0/0|0/0|0/0"}), String.Join(vbLf, Rows))

            Find(Of Button)(Page, "Btn_Clear").PerformClick()
            RunUntil(Function() Not Common.ComCmd.ClrEventLog)
            Assert.Equal(0, List.Items.Count)
            Assert.Equal({0US, 0US}, Registers(10000, 2))
            Assert.Empty(PasswordDialogs)
        End Using
    End Sub

    <Fact>
    Public Sub Date_time_Set_writes_the_controllers_clock()
        Using Link As New Controller("HEM4300RCU.settings")
            Dim Page As Form = Open("TimeAdjust")
            Dim Fuel As Label = Find(Of Label)(Page, "LblV_33")
            Connect()
            RunUntil(Function() Fuel.Text.EndsWith(" L"))
            ' The fuel total is a high and a low word: 1 * 65536 + 500.
            Assert.Equal("66036 L", Fuel.Text)
            ' A link error locks the Set buttons until the values come back.
            Dim SetFuel As Button = Find(Of Button)(Page, "RunFlowSet_Command")
            Common.Com_Err = True
            Wait(Function() Not SetFuel.Enabled)
            Common.Com_Err = False
            Wait(Function() SetFuel.Enabled)
            Find(Of DateTimePicker)(Page, "DateTimePicker1").Value = New Date(2025, 3, 4)
            Find(Of DateTimePicker)(Page, "DateTimePicker2").Value = New Date(2025, 3, 4, 13, 14, 15)
            Find(Of Button)(Page, "TimeSet_Command").PerformClick()
            RunUntil(Function() Common.ComCmd.WriteJZData = 0)
            ' Year (two digits), month, day, weekday (Tuesday), hour, minute, second.
            Assert.Equal({25US, 3US, 4US, 2US, 13US, 14US, 15US}, Registers(HEM4300RCU.Mod_Enum_HEM4300RCU.JianKongAddr + 129, 7))
            Dim ShownDate As Label = Find(Of Label)(Page, "LblV_11")
            RunUntil(Function() ShownDate.Text = "2025-03-04")
            Assert.Empty(PasswordDialogs)
        End Using
    End Sub

    ''' <summary>
    ''' The shutdown (words 1-6), warning (13-18) and indication (25-26) bits map bit j of word i
    ''' to text 16 * i + j; shutdowns 18-20 carry the BMS fault text of the motor block's code.
    ''' On a link error the page shows placeholders instead.
    ''' </summary>
    <Fact>
    Public Sub The_alarm_lists_name_each_set_bit_in_the_chosen_language()
        Common.Language = Common._Language.TW
        Common.Com_Err = False
        Common.ComData_Err = False
        Array.Clear(BitData, 0, BitData.Length)
        BitData(1) = &H4
        BitData(2) = &H4
        BitData(14) = &H1
        BitData(26) = &H8000
        RealTimeData270(8) = 2
        Dim Page As Form = Open("Engine Status")
        Dim Shutdowns As ListBox = Find(Of ListBox)(Page, "ListBox1")
        Wait(Function() Shutdowns.Items.Count > 0)
        Assert.Equal({Alarm_ShutDown_TW(2), Alarm_ShutDown_TW(18) & "(" & BMS_TW(1) & ")"}, Shutdowns.Items.Cast(Of String))
        Assert.EndsWith("(2)", Find(Of Label)(Page, "Lbl_Alarm1").Text)
        Assert.Equal({Warn_TW(16)}, Find(Of ListBox)(Page, "ListBox4").Items.Cast(Of String))
        Assert.Equal({Indicate_TW(31)}, Find(Of ListBox)(Page, "ListBox5").Items.Cast(Of String))
        ' Each list holds as many entries as it has bits.
        BitData(1) = &HFFFF
        BitData(2) = &HFFFF
        BitData(13) = &HFFFF
        BitData(14) = &HFFFF
        BitData(25) = &HFFFF
        BitData(26) = &HFFFF
        Wait(Function() Find(Of ListBox)(Page, "ListBox5").Items.Count = 32)
        Assert.Equal(32, Shutdowns.Items.Count)
        Assert.Equal(32, Find(Of ListBox)(Page, "ListBox4").Items.Count)

        Common.Com_Err = True
        Wait(Function() Find(Of Label)(Page, "LblV_101").Text = "XX-XX-XX")
        Assert.False(Find(Of GroupBox)(Page, "GroupBox3").Enabled)
    End Sub

    ''' <summary>
    ''' A log of 99 or more records is a ring: 10001 is where the next record goes, so the newest
    ''' is the one before it and the list runs back through the start and on from the end.
    ''' </summary>
    <Fact>
    Public Sub Event_records_decode_in_the_chosen_language_newest_first_around_the_ring()
        Using Link As New Controller("HEM4300RCU.settings")
            Common.Language = Common._Language.Chinese
            Assert.True(ReadEventlog())
            Dim Shutdown As _EventRecord = EventRecord(1)
            Assert.Equal({"停机报警", Alarm_ShutDown_C(1), "2024-05-17", "09:12:40", "1850rpm", "24.1V", "Load", "65540", "1"},
                         {Shutdown.EventType, Shutdown.EventItem, Shutdown.EventDate, Shutdown.EventTime, Shutdown.EventSpeed, Shutdown.EventBatter, Shutdown.EventLoad, Shutdown.EventSPN, Shutdown.EventFMI})
            Assert.Equal({"手动停机", "手动开机"}, {EventRecord(0).EventItem, EventRecord(2).EventItem})

            ' 99 records, the next at 30: start/stop codes 3-6 mark records 0, 29, 30 and 98.
            Dim Writes(,) As Integer = {{10000, 99}, {10001, 30}, {10002, 3}, {10002 + 29 * 21, 4}, {10002 + 30 * 21, 5}, {10002 + 98 * 21, 6}}
            For i As Integer = 0 To Writes.GetLength(0) - 1
                Assert.True(ReadWriteData(0, 6, Writes(i, 0), CUShort(Writes(i, 1))))
            Next
            Assert.True(ReadEventlog())
            Assert.Equal(99, EventRecord.Length)
            Assert.Equal({"外部钥匙开机", "远程开机", "远程停机", "外部钥匙停机"},
                         {EventRecord(0).EventItem, EventRecord(29).EventItem, EventRecord(30).EventItem, EventRecord(98).EventItem})

            Assert.True(ClearEvent())
            Assert.True(ReadEventlog())
            Assert.Empty(EventRecord)
        End Using
    End Sub

    ''' <summary>
    ''' A controller password other than the soft one (318) is asked for; a cancelled or wrong
    ''' one clears nothing, the right one clears the log.
    ''' </summary>
    <Fact>
    Public Sub Another_password_is_asked_for_and_only_the_right_one_clears_the_log()
        Using Link As New Controller("HEM4300RCU.settings")
            Assert.True(ReadWriteData(0, 6, HEM4300RCU.Mod_Enum_HEM4300RCU.Addr_Config_Module + 3, 1234))
            Connect()
            Dim Clear = Sub()
                            Common.ComCmd.ClrEventLog = True
                            RunUntil(Function() Not Common.ComCmd.ClrEventLog)
                        End Sub
            Passwords.Enqueue(Nothing)
            Clear()
            Passwords.Enqueue("4321")
            Passwords.Enqueue(Nothing)
            Clear()
            Assert.Equal(2, PasswordDialogs.Count)
            Assert.Equal(3US, Registers(10000, 1)(0))
            Assert.False(Logged(Link, "fn6: register 1000"))

            Passwords.Enqueue("1234")
            Clear()
            Assert.Equal(3, PasswordDialogs.Count)
            Assert.Equal({0US, 0US}, Registers(10000, 2))
        End Using
    End Sub

End Class
