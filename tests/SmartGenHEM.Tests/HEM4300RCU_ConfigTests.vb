Imports System.Windows.Forms
Imports HEM4300
Imports HEM4300RCU

''' <summary>
''' The configuration jobs of HEM4300RCU on the controller stand-in (stubs/HEM4300RCU.settings,
''' firmware 28, password 318): read, edit and write, the password, characters, start-up pictures
''' and sensor curves, each started as the main window, the tree and the pages start it.
''' </summary>
Public Class HEM4300RCU_ConfigTests
    Implements IDisposable

    ' The main window's parts the cycle uses (progress bar, Cancel button, title, MDI area), the
    ' model and its tree.
    Private ReadOnly Window As New Frm_Main
    Private ReadOnly Model As Global.HEM4300RCU.HEM4300RCU
    Private ReadOnly Tree As New TreeView

    Public Sub New()
        ' Made while the link is closed, the model loads the defaults, so each test starts afresh.
        Model = New Global.HEM4300RCU.HEM4300RCU("HEM4300RCU")
        Model.LoadTree(Tree)
        ' Shown, as the program's: a page opens in it and loads.
        Window.Show()
        WorkNum = 0
        Common.CancelFlag = False
        Common.CurVersion = 0
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Common.fr IsNot Nothing Then Common.fr.Close()
        Common.fr = Nothing
        Window.Dispose()
    End Sub

    ''' <summary>Opens the page of a tree node as the main window's tree does.</summary>
    Private Function Open(ByVal Key As String) As Form
        Model.TreeViewEvents(New TreeViewEventArgs(Tree.Nodes.Find(Key, True)(0)))
        Return Common.fr
    End Function

    ''' <summary>Runs the model's cycle as the main window's timer does, until Done.</summary>
    Private Sub Serve(ByVal Done As Func(Of Boolean))
        Dim Deadline As Date = Date.Now.AddSeconds(60)
        Do Until Done()
            Assert.True(Date.Now < Deadline, "the cycle did not serve the request")
            Model.Main_Cycle()
            Application.DoEvents()
        Loop
    End Sub

    ''' <summary>
    ''' Runs the cycle until it polls: a new link starts with the reset (WorkMain Case 1), which
    ''' drops every request, as the program's cycle has long done when the user asks for one.
    ''' </summary>
    Private Sub Poll()
        Serve(Function() WorkNum = 2)
    End Sub

    ''' <summary>The main window's Controller menu: read or write the configuration.</summary>
    Private Sub ReadConfiguration()
        Poll()
        Common.ComCmd.RConfig = True
        Serve(Function() Not Common.ComCmd.RConfig)
    End Sub

    Private Sub WriteConfiguration()
        Poll()
        Common.ComCmd.WConfig = True
        Serve(Function() Not Common.ComCmd.WConfig)
    End Sub

    ''' <summary>The registers the controller holds, read through the part's own read.</summary>
    Private Shared Function Held(ByVal Address As Integer, ByVal Count As Integer) As UShort()
        Assert.True(ReadWriteData(Common.ModAddr, 3, Address, Count, 0))
        Return InData.Take(Count).ToArray()
    End Function

    Private Shared Function Find(Of T As Control)(ByVal Page As Form, ByVal Name As String) As T
        Return CType(Page.Controls.Find(Name, True)(0), T)
    End Function

    Private Shared Function Snapshot(ByVal Link As Controller) As String
        SyncLock Link.Log
            Return Link.Log.ToString()
        End SyncLock
    End Function

    Private Shared Sub ClearLog(ByVal Link As Controller)
        SyncLock Link.Log
            Link.Log.Clear()
        End SyncLock
    End Sub

    ''' <summary>
    ''' The stand-in's request log so far. Its lines come a little after its replies, so a last
    ''' read of a register nothing else reads marks the end.
    ''' </summary>
    Private Shared Function LogNow(ByVal Link As Controller) As String
        Static Mark As Integer
        Mark += 1
        Dim Address As Integer = 9000 + Mark Mod 1000
        Assert.True(ReadWriteData(Common.ModAddr, 3, Address, 1, 0))
        Dim Deadline As Date = Date.Now.AddSeconds(5)
        Do Until Snapshot(Link).Contains("read at " & Address & ", count 1") OrElse Date.Now > Deadline
            Threading.Thread.Sleep(10)
        Loop
        Return Snapshot(Link)
    End Function

    ''' <summary>The single-register writes in the log, as "register = value".</summary>
    Private Shared Function Writes(ByVal Log As String) As String()
        Return Log.Split({vbLf, vbCr}, StringSplitOptions.RemoveEmptyEntries).
            Where(Function(L) L.Contains("fn6: register")).
            Select(Function(L) L.Substring(L.IndexOf("register ") + 9)).ToArray()
    End Function

    <Fact>
    Public Sub Reading_fills_every_page_with_the_controllers_values()
        Using Link As New Controller("HEM4300RCU.settings"), Answers As New Dialogs
            Dim Page As Form = Open("AdjSpeed")
            ReadConfiguration()
            Assert.Equal({Info(ParaSet_HEM4300.info_Text.读取配置完成)}, Answers.Messages)
            Assert.StartsWith("HEM4300RCU", Common.frmMain.Text)
            ' The open page reloads; the others show the values when they open.
            Assert.Equal(1234L, Find(Of EditConfig_)(Page, "EditConfig_1").CValue)
            Assert.Equal(1500L, Find(Of EditConfig_)(Open("XZX"), "EditConfig_1").CValue)
            Assert.True(Find(Of CheckBox)(Open("ECUinfoDisplay"), "CheckBox22").Checked)
            Assert.Equal(500L, Find(Of EditConfig_)(Open("Sensor Correlate"), "EditConfig_8").CValue)
            Assert.Equal(1, Find(Of ComboBox)(Open("Sensor Curve"), "ComboBox1").SelectedIndex)
            Page = Open("Maintenance 1-3")
            Assert.Equal(250L, Find(Of EditConfig_)(Page, "EditConfig_1").CValue)
            Assert.Equal("Oil filter", Find(Of TextBox)(Page, "TextBox1").Text)
            ' The password read is hidden again; the proportional valve is read from version 12.
            Assert.Equal(BigConfig_Module.ConfigList(3).InitValue, BigConfig_Module.ConfigList(3).IndataValue)
            Assert.Equal(CUShort(250), BigConfig_BiLiFa.ConfigList(1).IndataValue)
        End Using
    End Sub

    <Fact>
    Public Sub Edits_on_the_pages_are_written_alone_and_read_back()
        Using Link As New Controller("HEM4300RCU.settings"), Answers As New Dialogs
            Open("XZX")
            ReadConfiguration()
            Find(Of EditConfig_)(Common.fr, "EditConfig_1").CValue = 1750
            ' Opening another page stores the one that closes.
            Find(Of EditConfig_)(Open("AdjSpeed"), "EditConfig_1").CValue = 2000
            Find(Of CheckBox)(Open("Maintenance 13-15"), "CheckBox1").Checked = True
            ClearLog(Link)
            WriteConfiguration()
            Assert.Equal(0, Answers.Prompts)
            Assert.Equal(Info(ParaSet_HEM4300.info_Text.模块配置写入完成), Answers.Messages.Last)
            ' Only the changed settings are written, to slave 0.
            Assert.Equal({"1101 = 1750", "3404 = 2000", "4346 = 1"}, Writes(LogNow(Link)))
            Assert.Equal(CUShort(1750), Held(1101, 1)(0))
            Assert.Equal(CUShort(2000), Held(3404, 1)(0))
            Assert.Equal(CUShort(1), Held(4346, 1)(0))
        End Using
    End Sub

    <Fact>
    Public Sub A_maintenance_page_that_cannot_load_leaves_the_table_as_it_was()
        ' Reminder 1 holds no month, so the page cannot show its date.
        BigConfig_Maintenance.ConfigList(11).IndataValue = 777
        BigConfig_Maintenance.ConfigList(20).IndataValue = 0
        Open("Maintenance 1-3")
        Open("AdjSpeed")
        Assert.Equal(CUShort(777), BigConfig_Maintenance.ConfigList(11).IndataValue)
        Assert.Equal(CUShort(0), BigConfig_Maintenance.ConfigList(20).IndataValue)
    End Sub

    <Fact>
    Public Sub The_password_is_asked_only_for_a_controllers_own_and_guards_the_write()
        Using Link As New Controller("HEM4300RCU.settings"), Answers As New Dialogs
            Open("AdjSpeed")
            ReadConfiguration()
            Assert.True(ReadWriteData(0, 6, Addr_Config_Module + 3, 1234, 0))
            Find(Of EditConfig_)(Common.fr, "EditConfig_1").CValue = 2000
            For Each Typed As String In {Nothing, "4321", "1234"}
                Answers.Messages.Clear()
                ClearLog(Link)
                Answers.Password = Typed
                WriteConfiguration()
                If Typed = "1234" Then
                    Assert.Equal({"3404 = 2000"}, Writes(LogNow(Link)))
                    Assert.Equal(Info(ParaSet_HEM4300.info_Text.模块配置写入完成), Answers.Messages.Last)
                Else
                    ' Cancelled, or cancelled after a refused password: nothing is written.
                    Assert.Empty(Writes(LogNow(Link)))
                    Assert.Equal(Info(ParaSet_HEM4300.info_Text.写入数据失败), Answers.Messages.Last)
                End If
            Next
            Assert.Equal(3, Answers.Prompts)
        End Using
    End Sub

    <Fact>
    Public Sub A_cancelled_write_or_a_failed_read_during_a_write_stops_it()
        Using Link As New Controller("HEM4300RCU.settings"), Answers As New Dialogs
            Open("AdjSpeed")
            ' Unread, every default that differs from the controller is due: the main window's
            ' Cancel button stops the write after a few of them.
            Dim Canceller As New Threading.Thread(Sub()
                                                      Dim Deadline As Date = Date.Now.AddSeconds(30)
                                                      Do Until Writes(Snapshot(Link)).Length >= 10 OrElse Date.Now > Deadline
                                                          Threading.Thread.Sleep(5)
                                                      Loop
                                                      Window.BeginInvoke(New Action(Sub() CType(Common.BtnCancel, Button).PerformClick()))
                                                  End Sub)
            Canceller.Start()
            WriteConfiguration()
            Canceller.Join()
            Dim Written As Integer = Writes(LogNow(Link)).Length
            Assert.InRange(Written, 10, 300)
            Assert.Equal(Info(ParaSet_HEM4300.info_Text.写入数据失败), Answers.Messages.Last)
            Assert.False(Common.CancelFlag)
            ' A proportional valve block that cannot be read ends the write as a failed write.
            BigConfig_BiLiFa.Addr = 70000
            WriteConfiguration()
            Assert.False(Common.BtnCancel.Visible)
            Assert.Equal(Info(ParaSet_HEM4300.info_Text.写入数据失败), Answers.Messages.Last)
            Assert.Equal(Written, Writes(LogNow(Link)).Length)
        End Using
    End Sub

    <Fact>
    Public Sub The_firmware_version_sets_the_engine_block_and_the_string_table_area()
        Using Link As New Controller("HEM4300RCU.settings"), Answers As New Dialogs
            For Each V As Integer In {17, 18, 19}
                RealTimeData(69) = V
                Assert.True(BigConfig_Engine.ReadConfig(-1))
                Assert.Contains("read at 1200, count " & {70, 90, 92}(V - 17), LogNow(Link))
            Next
            ' Engine settings from 70 on are written from version 18, 74-78 from 32, 90 from 19 to 30.
            For Each V As Integer In {17, 20, 32}
                For Each i As Integer In {70, 72, 75, 90}
                    BigConfig_Engine.ConfigList(i).IndataValue = BigConfig_Engine.ConfigList(i).ModValue + V
                Next
                ClearLog(Link)
                RealTimeData(69) = V
                Assert.True(BigConfig_Engine.WriteConfig(35, 5, -1))
                Dim Expected As String() = If(V = 17, New String() {}, If(V = 20, {"1270", "1272", "1290"}, {"1270", "1272", "1275"}))
                Assert.Equal(Expected, Writes(LogNow(Link)).Select(Function(W) W.Split(" "c)(0)).ToArray())
                For Each i As Integer In {70, 72, 75, 90}
                    BigConfig_Engine.ConfigList(i).ModValue = BigConfig_Engine.ConfigList(i).IndataValue
                Next
            Next
            ' The string table (WorkMain Case 12; nothing in the program requests it) goes to the
            ' older area below version 30 and to the newer one from 30.
            For Each V As Integer In {28, 30}
                Assert.True(ReadWriteData(0, 6, JianKongAddr + 69, V, 0))
                WorkNum = 0
                Serve(Function() Common.CurVersion = V AndAlso Not Common.ComCmd.ReadUcode)
                Common.ComCmd.WriteLangString = True
                Serve(Function() Not Common.ComCmd.WriteLangString)
                Assert.Contains(If(V < 30, "flash 0x08160000 step 2", "flash 0x90780000 step 2"), LogNow(Link))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub A_label_with_new_characters_is_written_with_its_glyphs_to_the_tables()
        Using Link As New Controller("HEM4300RCU.settings"), Answers As New Dialogs
            Dim Page As Form = Open("Maintenance 1-3")
            ReadConfiguration()
            ' 机 is in the controller's table; the other three are not.
            Find(Of TextBox)(Page, "TextBox1").Text = "机油滤清"
            WriteConfiguration()
            ' The write asks for the tables to be read again (WorkMain Case 13).
            Serve(Function() Not Common.ComCmd.ReadUcode)
            Assert.Equal("机油滤清", Text.Encoding.UTF8.GetString(Held(4023, 6).SelectMany(Function(W) {CByte(W And &HFF), CByte(W >> 8)}).ToArray()).TrimEnd(ChrW(0)))
            Dim NewCodes() As UShort = {AscW("油"c), AscW("滤"c), AscW("清"c)}
            Assert.Equal(CUShort(3), Held(30001, 1)(0))
            Assert.Equal(NewCodes, Held(30004, 3))
            Assert.Equal(NewCodes, Unicode_Contr_New.ToArray())
            Dim Glyphs As Integer = FontUtil.generate(FontUtil.findFontChar(NewCodes.OrderBy(Function(C) C).ToList()), &H8140000).Length
            Assert.Contains("flash 0x08140000 step 2, " & (Glyphs + 32 - Glyphs Mod 32) & " bytes stored", LogNow(Link))
        End Using
    End Sub

    <Fact>
    Public Sub Only_characters_the_controller_lacks_are_sent_and_only_before_version_30()
        Using Link As New Controller("HEM4300RCU.settings")
            Assert.True(ReadAllUnicode())
            Common.CurVersion = 28
            ' Latin, Cyrillic and the characters of the controller's table are never sent.
            Config_string.维护1标签 = "机 Привет"
            Assert.True(WriteFont(False))
            Assert.DoesNotContain("fn9", LogNow(Link))
            ' A new one is sent, once: the controller holds it afterwards.
            Config_string.维护2标签 = "油"
            Assert.True(WriteFont(False))
            Assert.True(ReadAllUnicode())
            Assert.Equal({CUShort(AscW("油"c))}, Unicode_Contr_New.ToArray())
            ClearLog(Link)
            Assert.True(WriteFont(False))
            ' From version 30 the program sends no characters.
            Common.CurVersion = 30
            Config_string.维护3标签 = "滤"
            Assert.True(WriteFont(False))
            Assert.DoesNotContain("fn9", LogNow(Link))
        End Using
    End Sub

    <Fact>
    Public Sub The_start_up_pictures_are_sent_with_the_next_write()
        Using Link As New Controller("HEM4300RCU.settings"), Answers As New Dialogs, Picture As New Drawing.Bitmap(48, 27)
            Open("AdjSpeed")
            ReadConfiguration()
            ' As the main window's picture menus do.
            Frm_Main.LoadPicture(Picture, Common.PicData4300)
            Common.ComCmd.WritePicture = True
            Frm_Main.LoadPicture(Picture, Common.PicData4300PIC)
            Common.ComCmd.WritePicturePIC = True
            ' Hidden while the 2 x 2720 frames go out: here each step of a visible progress bar
            ' is painted at once, which makes the upload take a minute instead of a second.
            Window.Hide()
            WriteConfiguration()
            Dim Log As String = LogNow(Link)
            Assert.Contains("flash 0x081A0000 step 2, 261120 bytes stored", Log)
            Assert.Contains("flash 0x08100000 step 2, 261120 bytes stored", Log)
            Assert.False(Common.ComCmd.WritePicture Or Common.ComCmd.WritePicturePIC)
        End Using
    End Sub

    <Fact>
    Public Sub A_curve_edited_in_its_dialog_is_written_and_read_back()
        Using Link As New Controller("HEM4300RCU.settings"), Answers As New Dialogs
            Dim Page As Form = Open("Sensor Curve")
            ReadConfiguration()
            ' Programmable sensor 1 (sensor 3): its second point goes from 15 % to 20 %.
            Answers.OnCurve = Sub(Dialog)
                                  Find(Of NumericUpDown)(Dialog, "NumericUpDown10").Value = 20
                                  Find(Of Button)(Dialog, "Button1").PerformClick()
                              End Sub
            Find(Of Button)(Page, "Button1").PerformClick()
            WriteConfiguration()
            Assert.Equal(New UShort() {10, 30, 50, 80, 100, 130, 160, 190, 0, 20, 30, 45, 60, 75, 90, 100}, Held(2124, 16))
            Assert.Equal(CUShort(1), Held(2107, 1)(0))
        End Using
    End Sub

    <Fact>
    Public Sub A_curve_without_a_sensor_number_is_saved_where_it_was_read()
        Dim Answers As New Dialogs
        Curve_CommBox = New ComboBox
        Curve_CommBox.Items.AddRange({"00", "01", "02", "03"})
        Curve_CommBox.SelectedIndex = 1
        Curve_Caption = "MPa"
        Try
            ' Selection 3, the voltage curve, keeps X in tenths of a volt, as the save stores it.
            For Each Kind_ As Integer() In {New Integer() {CurveType.MPa曲线, 1}, New Integer() {CurveType.水压曲线, 1}, New Integer() {CurveType.MPa曲线, 3}, New Integer() {CurveType.水压曲线, 3}}
                Curve_Type = CType(Kind_(0), CurveType)
                Curve_CommBox.SelectedIndex = Kind_(1)
                PressureUnit = Pressure_Unit.MPa
                ' Sensor 2, 3 and 4 hold different curves; sensor 3 is the one these save to.
                For Each N As Integer In {2, 3, 4}
                    For i As Integer = 0 To 7
                        BigConfig_Sensor.ConfigList(57 + 49 * (N - 2) + 18 + i).IndataValue = 10 * i + 5
                        BigConfig_Sensor.ConfigList(57 + 49 * (N - 2) + 26 + i).IndataValue = 10 * N + i
                    Next
                Next
                Answers.OnCurve = Sub(Dialog) Find(Of Button)(Dialog, "Button1").PerformClick()
                Using Dialog As New Frm_curve
                    Dialog.ShowDialog()
                End Using
                Assert.Equal(Enumerable.Range(0, 8).Select(Function(i) CUShort(10 * i + 5)), BigConfig_Sensor.ConfigList.Skip(124).Take(8).Select(Function(C) C.IndataValue))
                Assert.Equal(Enumerable.Range(30, 8).Select(Function(Y) CUShort(Y)), BigConfig_Sensor.ConfigList.Skip(132).Take(8).Select(Function(C) C.IndataValue))
            Next
        Finally
            PressureUnit = Pressure_Unit.kPa
            Answers.Dispose()
        End Try
    End Sub

End Class
