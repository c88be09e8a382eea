Imports System.Windows.Forms
Imports HEM4100
Imports HEM4300

''' <summary>
''' The HEM4100/HEM4000 configuration jobs on the controller stand-in: read, edit and write, the
''' password, new label characters, the start-up picture and Cancel, each started as the main
''' window, the tree and the pages start them.
''' </summary>
Public Class HEM4100_ConfigTests
    Inherits HEM4100_Job

    <Fact>
    Public Sub Reading_fills_the_pages_keeps_the_speed_limits_and_follows_the_controllers_model()
        Choose("HEM4100")
        Using Link As New Controller("HEM4100.settings")
            Dim Page As Form = Open("AdjSpend")
            ReadConfiguration()
            Assert.Equal({Info(ParaSet_HEM4300.info_Text.读取配置完成)}, Answers.Messages)
            Assert.StartsWith("HEM4100", Common.frmMain.Text)
            ' The open page reloads: the limit of 5000 r/min is out of range and takes the default.
            Assert.Equal(120L, Control(Of EditConfig_)(Page, "EditConfig_9").CValue)
            Assert.Equal(150L, Control(Of EditConfig_)(Page, "EditConfig_14").CValue)
            Assert.Equal(CLng(BigConfig_AdjSpeed.ConfigList(2).InitValue), Control(Of EditConfig_)(Page, "EditConfig_15").CValue)
            ' The other pages show the values when they open.
            Assert.Equal(1450L, Control(Of EditConfig_)(Open("EngineSet"), "EditConfig_1").CValue)
            Assert.Equal(120L, Control(Of EditConfig_)(Open("EngineBat"), "EditConfig_1").CValue)
            Assert.False(Control(Of CheckBox)(Open("ECUinfoDisplay"), "CheckBox0").Checked)
            Assert.Equal(2, Control(Of ComboBox)(Open("PressureSensor"), "ComboBox1").SelectedIndex)
            Assert.Equal(500L, Control(Of EditConfig_)(Open("Fuel Level Correlate"), "EditConfig_1").CValue)
            Assert.Equal("消防 pump", Labels(Open("Input"))(0).Text)
            Assert.Equal("Oil filter", Labels(Open("Maintenance"))(0).Text)
            ' The password read is hidden again.
            Assert.Equal(BigConfig_Module.ConfigList(3).InitValue, BigConfig_Module.ConfigList(3).IndataValue)

            ' The controller turns out to be an HEM4000 from version 41: the model follows it, with
            ' the module's eleventh setting and the back-up group.
            Hold(JianKongAddr + 65, 4000)
            Hold(JianKongAddr + 66, 41)
            Poll()
            ClearLog(Link)
            ReadConfiguration()
            Assert.Equal("HEM4000", Common.ModName)
            Assert.StartsWith("HEM4000", Common.frmMain.Text)
            Dim Log As String = LogNow(Link)
            For Each Group As String In {"1000, count 16", "1100, count 60", "1200, count 11", "1300, count 120", "1660, count 36",
                                         "1700, count 75", "1800, count 86", "1900, count 36", "2000, count 120", "2120, count 10", "2200, count 10"}
                Assert.Contains("read at " & Group, Log)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Edits_on_the_pages_and_a_picture_are_written_alone()
        Choose("HEM4100")
        Using Link As New Controller("HEM4100.settings"), Picture As New Drawing.Bitmap(128, 64)
            Dim Page As Form = Open("EngineSet")
            ReadConfiguration()
            Control(Of EditConfig_)(Page, "EditConfig_1").CValue = 1800
            ' Opening another page stores the one that closes.
            Control(Of EditConfig_)(Open("AdjSpend"), "EditConfig_14").CValue = 200
            Control(Of EditConfig_)(Open("EngineBat"), "EditConfig_1").CValue = 240
            Control(Of EditConfig_)(Open("Fuel Level Correlate"), "EditConfig_1").CValue = 600
            Rows(Of EditConfig_)(Open("Timer"))(0).CValue = 15
            ' As the main window's picture menu does: the left half dark.
            Using G As Drawing.Graphics = Drawing.Graphics.FromImage(Picture)
                G.Clear(Drawing.Color.White)
                G.FillRectangle(Drawing.Brushes.Black, 0, 0, 64, 64)
            End Using
            Frm_Main.LoadPicture(Picture, Common.PicData4300)
            Common.ComCmd.WritePicture = True
            ClearLog(Link)
            WriteConfiguration()
            Assert.Equal(0, Answers.Prompts)
            Assert.Equal({Info(ParaSet_HEM4300.info_Text.读取配置完成), Info(ParaSet_HEM4300.info_Text.模块配置写入完成)}, Answers.Messages)
            ' Only the changed settings are written, to slave 0, with the limit the read put
            ' back in range.
            Dim Log As String = LogNow(Link)
            Assert.Equal({"1000 = 15", "1104 = 1800", "1121 = 240", "1578 = 600", "1901 = 200", "1902 = " & BigConfig_AdjSpeed.ConfigList(2).InitValue}, Writes(Log))
            Assert.Equal(New UShort() {200, BigConfig_AdjSpeed.ConfigList(2).InitValue}, Held(1901, 2))
            Assert.Contains("flash 0x0803F000 step 2, 1024 bytes stored from there", Log)
            Assert.False(Common.ComCmd.WritePicture)
        End Using
    End Sub

    <Fact>
    Public Sub The_password_is_asked_only_for_a_controllers_own_and_written_only_when_ticked()
        Choose("HEM4100")
        Using Link As New Controller("HEM4100.settings")
            Dim Page As Form = Open("Module")
            ReadConfiguration()
            ' With its box ticked, a new password is written; the soft one asks for none.
            Rows(Of CheckBox)(Page)(0).Checked = True
            Rows(Of EditConfig_)(Page).Last.CValue = 1234
            WriteConfiguration()
            Assert.Equal(0, Answers.Prompts)
            Assert.Equal(CUShort(1234), Held(Addr_Config_Module + 3, 1)(0))
            ' Now every write asks for it: cancelled, refused or right. Unticked, the password
            ' the page shows is not written back.
            ReadConfiguration()
            Rows(Of EditConfig_)(Open("Timer"))(0).CValue = 15
            For Each Typed As String In {Nothing, "4321", "1234"}
                Answers.Messages.Clear()
                ClearLog(Link)
                Answers.Password = Typed
                WriteConfiguration()
                If Typed = "1234" Then
                    Assert.Equal({"1000 = 15"}, Writes(LogNow(Link)))
                    Assert.Equal(Info(ParaSet_HEM4300.info_Text.模块配置写入完成), Answers.Messages.Last)
                Else
                    Assert.Empty(Writes(LogNow(Link)))
                    Assert.Equal(Info(ParaSet_HEM4300.info_Text.写入数据失败), Answers.Messages.Last)
                End If
            Next
            Assert.Equal(3, Answers.Prompts)
            Assert.Equal(CUShort(1234), Held(Addr_Config_Module + 3, 1)(0))
        End Using
    End Sub

    ''' <summary>The character table the controller holds: its four counts and its codes.</summary>
    Private Shared Function Table() As String
        Dim Counts() As UShort = Held(20000, 4)
        Return String.Join(" ", Counts) & ": " & New String(Held(20004, Counts.Sum(Function(C) CInt(C))).Select(Function(C) ChrW(C)).ToArray())
    End Function

    <Fact>
    Public Sub New_label_characters_are_sent_with_the_write_and_refused_past_341_below_version_79()
        Choose("HEM4100")
        Using Link As New Controller("HEM4100.settings")
            Dim Page As Form = Open("Input")
            ReadConfiguration()
            ' Input 2: 进 and 水 are new to the controller.
            Labels(Page)(1).Text = "进水 pump"
            WriteConfiguration()
            Assert.Equal(Info(ParaSet_HEM4300.info_Text.模块配置写入完成), Answers.Messages.Last)
            Assert.Equal("4 0 0 4: 中文发机消防进水", Table())
            Assert.Equal(New UShort() {&H8006, &H8007, &H2070, &H756D, &H7020}, Held(1720, 5))
            Dim Log As String = LogNow(Link)
            Assert.Contains("flash 0x0803C000 step 2, " & 8 * 24 & " bytes stored", Log)
            Assert.Contains("flash 0x08037800 step 2, " & 16 * 20 & " bytes stored", Log)

            ' A controller with 337 characters of its own: one more label character is too many
            ' below version 79, and nothing is written.
            Dim Codes As String = String.Concat({337, 0, 0, 4}.Select(Function(N) N.ToString("X4"))) &
                String.Concat(Enumerable.Range(&H4E00, 337).Select(Function(C) C.ToString("X4"))) & "6D8896328FDB6C34"
            Assert.True(ReadWritePic(Common.ModAddr, 10, 20000, Codes.Length \ 2, Codes))
            WorkNum = 0
            Labels(Page)(2).Text = "阀"
            ClearLog(Link)
            WriteConfiguration()
            Assert.Equal(Info(ParaSet_HEM4300.info_Text.自定义新字过多请使用控制器中的字), Answers.Messages.Last)
            Log = LogNow(Link)
            Assert.Empty(Writes(Log))
            Assert.DoesNotContain("fn9", Log)
            ' From version 79 they are sent.
            Hold(JianKongAddr + 66, 79)
            Poll()
            WriteConfiguration()
            Assert.Equal(Info(ParaSet_HEM4300.info_Text.模块配置写入完成), Answers.Messages.Last)
            Assert.StartsWith("337 0 0 5: ", Table())
            Assert.EndsWith("消防进水阀", Table())
        End Using
    End Sub

    <Fact>
    Public Sub Cancel_stops_a_write_part_way()
        Choose("HEM4100")
        Using Link As New Controller("HEM4100.settings")
            Open("Timer")
            ReadConfiguration()
            ' As after loading a file that differs everywhere in the sensor group.
            For Each C As Config In BigConfig_Sensor.ConfigList
                C.IndataValue = C.ModValue Xor 1
            Next
            Dim Canceller As New Threading.Thread(Sub()
                                                      Dim Deadline As Date = Date.Now.AddSeconds(30)
                                                      Do
                                                          SyncLock Link.Log
                                                              If Writes(Link.Log.ToString()).Length >= 10 OrElse Date.Now > Deadline Then Exit Do
                                                          End SyncLock
                                                          Threading.Thread.Sleep(5)
                                                      Loop
                                                      Window.BeginInvoke(New Action(Sub() CType(Common.BtnCancel, Button).PerformClick()))
                                                  End Sub)
            ClearLog(Link)
            Canceller.Start()
            WriteConfiguration()
            Canceller.Join()
            Assert.InRange(Writes(LogNow(Link)).Length, 10, 200)
            Assert.Equal(Info(ParaSet_HEM4300.info_Text.写入数据失败), Answers.Messages.Last)
            Assert.False(Common.CancelFlag)
            Assert.False(Common.BtnCancel.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub An_HEM4000_write_takes_the_back_up_group_and_the_dual_power_bit()
        Choose("HEM4000")
        Using Link As New Controller("HEM4000.settings")
            Dim Page As Form = Open("EngineSet")
            ReadConfiguration()
            Assert.Equal(8L, Control(Of EditConfig_)(Page, "EditConfig_16").CValue)
            Control(Of EditConfig_)(Page, "EditConfig_16").CValue = 9
            ClearLog(Link)
            WriteConfiguration()
            ' Maintenance 116 follows bit 15 of status word 0 from version 24.
            Assert.Equal({"2116 = 1", "2200 = 9"}, Writes(LogNow(Link)))
            Assert.Equal(New UShort() {9, 12, 300}, Held(Addr_Config_BackUp, 3))
        End Using
    End Sub

End Class
