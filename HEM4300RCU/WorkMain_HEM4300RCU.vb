' Runs the serial exchange with a connected module as a state machine that advances one step per
' call of Main_BigCycle, with WorkNum as the step counter kept between calls. Each step reads or
' writes device registers through ReadWriteData or the BigConfig_* blocks, and is gated by a
' request flag in ComCmd that the step clears when it finishes. Step 2 polls live data and then
' routes to the highest-priority pending request, while a pending calibration write takes over
' whichever step is due. Most failing transfers set WorkNum to 0, which brings the next call to
' step 1, where requests are reset before polling resumes.
Option Strict Off
Option Explicit On
Imports System.IO.Ports
Imports SmartGenHEM
Imports SmartGenHEM.Common

''' <summary>
''' Keeps no state of its own apart from the module block size; WorkNum, ComCmd, the data arrays,
''' the serial port and the controls it drives are declared outside this module.
''' </summary>
Module WorkMain_HEM4300RCU

    ''' <summary>
    ''' Number of module-block entries passed to BigConfig_Module reads and writes. It starts as
    ''' ConfigList.Count, taken when this module's fields are initialized, and step 2 narrows it to
    ''' 49, so a configuration read done before any poll covers the whole list.
    ''' </summary>
    Private BigConfig_Module_Size As Integer = BigConfig_Module.ConfigList.Count
    ''' <summary>
    ''' Performs one step per call. WorkNum is incremented before the Select, so assigning n inside
    ''' a case makes the next call run case n+1. For example, the dispatcher in case 2 sets 4 for a
    ''' pending RConfig, and the next call runs case 5. A case that returns without touching WorkNum
    ''' lets the next call move to the following case. Once a request routes the cycle forward,
    ''' later cases are therefore visited one per call in ascending order, each returning at once
    ''' when its own flag is clear, until Case Else sends the cycle back to polling.
    ''' </summary>
    Public Sub Main_BigCycle()
        WorkNum = WorkNum + 1

        ' Tested after the increment, so step 9 runs in this same call whatever step was due.
        ' Every exit from step 9 sets WriteJZData to 0, which stops this test from forcing step 9
        ' again on the next call.
        If ComCmd.WriteJZData > 0 Then WorkNum = 9    '写校准值记录比较重要，优先处理 2016.7.30

        ' The serial settings are compared on every call, so a change to _BaudRate or _StopBits
        ' takes effect before this step's transfers. The properties are assigned in place, with no
        ' close and reopen here.
        If (COM.BaudRate <> _BaudRate) Then     '如果串口速率不一致则切换
            COM.BaudRate = _BaudRate
            debugPrint("切换了_BaudRate @@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@", False)
        End If
        If (COM.StopBits <> _StopBits) Then
            COM.StopBits = _StopBits
            debugPrint("切换了_StopBit @@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@", False)
        End If

        Select Case WorkNum
            ' Reset step, reached when a call starts with WorkNum at 0. It clears the pending
            ' write, log and remote-control requests and hides the progress bar. It re-arms the
            ' LCD, monitor-config and font-code reads, so RModeConfig makes the first dispatch
            ' after polling go to step 3.
            Case 1
                ComCmd.RConfig = False
                ComCmd.WConfig = False

                ComCmd.RData = 0
                ComCmd.WriteClearFlash = False
                ComCmd.WriteChars = False
                ComCmd.RLCDDisPlay = True
                ComCmd.RModeConfig = True
                ComCmd.ReadUcode = True
                ComCmd.WriteJZData = 0
                ComCmd.RemoteControl = 0
                ComCmd.ReadEventLog = False
                ComCmd.ClrEventLog = False
                ComCmd.WriteLangString = False
                ComCmd.WritePicture = False
                ComCmd.WritePicturePIC = False
                AlarmType = _AlarmType.关机   '读取前初始化'
                ProgressBar.Visible = False   '读取前初始化'
                ProgressBar.Value = 0 '读取前初始化'

                ' Com_Refresh is raised only when no communication error is flagged; with Com_Err
                ' set, it is left as it was.
                If Com_Err = False Then Com_Refresh = True
                ' 12 makes the next call run step 13, so the font-code read armed above comes
                ' first after a reset. If that read fails, WorkNum returns to 0 and this step arms
                ' it again.
                WorkNum = 12

            ' Poll step. It reads three register ranges into the shared arrays, derives the alarm
            ' state, and optionally refreshes calibration and configuration values. It then
            ' chooses the next step from the pending requests.
            Case 2
                Dim i As Integer

                ' Function code 3 reads holding registers: here 45 registers from address 0. The
                ' result is taken from InData, which the following ReadWriteData call reuses, so
                ' it is copied into BitData first.
                If ReadWriteData(ModAddr, 3, 0, 45, 0) = False Then
                    WorkNum = 0
                    Exit Sub
                End If
                For i = 0 To 44
                    BitData(i) = InData(i)
                Next

                ' 155 registers from JianKongAddr fill RealTimeData(0..154). Index 69 of this
                ' block is the same register that step 13 reads as CurVersion at JianKongAddr +
                ' 69.
                If ReadWriteData(ModAddr, 3, Mod_Enum_HEM4300RCU.JianKongAddr, 155, 0) = False Then
                    WorkNum = 0
                    Exit Sub
                End If
                For i = 0 To 154
                    RealTimeData(i) = InData(i)
                Next
                ' A second live-data window of 11 registers at JianKongAddr270, copied out of
                ' InData the same way.
                If ReadWriteData(ModAddr, 3, Mod_Enum_HEM4300RCU.JianKongAddr270, 11, 0) = False Then
                    WorkNum = 0
                    Exit Sub
                End If
                For i = 0 To 10
                    RealTimeData270(i) = InData(i)
                Next

                ' Entries 68 and 69 of the live block are passed on. Entry 69 is also the value
                ' the configuration read and write steps compare with 12 to decide whether the
                ' BiLiFa block is included.
                getModTypeAndVersion(RealTimeData(68), RealTimeData(69))

                ' From here on, the module block is read and written with 49 entries instead of
                ' the initial list count.
                BigConfig_Module_Size = 49

                ' Bit 1 of the first status word is tested before bit 2, so with both set the
                ' result is still 停机. With neither set the result is 关机, the same value the reset
                ' step uses as its default.
                If BitByteN(BitData(0), 1) Then
                    AlarmType = _AlarmType.停机
                ElseIf BitByteN(BitData(0), 2) Then
                    AlarmType = _AlarmType.预警
                Else
                    AlarmType = _AlarmType.关机
                End If

                ' Calibration read on request: 50 registers from CompanyJZAddr go into JZSJData.
                ' Then the sensor entries at offsets 107, 156 and 205, which are 49 apart, are
                ' re-read one register each.
                If ComCmd.ReadJZData = True Then

                    If ReadWriteData(ModAddr, 3, Mod_Enum_HEM4300RCU.CompanyJZAddr, 50, 0) = False Then
                        WorkNum = 0
                        Exit Sub
                    End If

                    For i = 0 To 49
                        JZSJData(i) = InData(i)
                    Next
                    ' Each single read stores its value only on success. A failure here is
                    ' ignored: the old ModValue is kept and the poll continues.
                    If ReadWriteData(ModAddr, 3, Mod_Enum_HEM4300RCU.Addr_Config_Sensor + 107, 1, 0) = True Then BigConfig_Sensor.ConfigList(107).ModValue = InData(0)
                    If ReadWriteData(ModAddr, 3, Mod_Enum_HEM4300RCU.Addr_Config_Sensor + 156, 1, 0) = True Then BigConfig_Sensor.ConfigList(156).ModValue = InData(0)
                    If ReadWriteData(ModAddr, 3, Mod_Enum_HEM4300RCU.Addr_Config_Sensor + 205, 1, 0) = True Then BigConfig_Sensor.ConfigList(205).ModValue = InData(0)

                End If

                ' Without ReadMonitorData the dispatcher below is skipped. WorkNum stays 2, so the
                ' next call moves on to step 3 and the later steps in turn.
                If ComCmd.ReadMonitorData = False Then Exit Sub
                ' Throttles the full refresh of configuration values. Starting from 0, the counter
                ' climbs to 21 over 21 passes; on the 22nd pass it is reset and the blocks are
                ' reloaded, so one poll in 22 does the refresh.
                If ReadModdataCount <= 20 Then
                    ReadModdataCount = ReadModdataCount + 1
                Else
                    ReadModdataCount = 0
                    ' Every block gets -1 as its size except Module, which gets
                    ' BigConfig_Module_Size. Any failure abandons the remaining blocks and resets
                    ' the cycle.
                    If BigConfig_Engine.ReadModValue(-1) = False Then
                        WorkNum = 0
                        Exit Sub
                    End If
                    If BigConfig_Module.ReadModValue(BigConfig_Module_Size) = False Then
                        WorkNum = 0
                        Exit Sub
                    End If
                    If BigConfig_Input.ReadModValue(-1) = False Then
                        WorkNum = 0
                        Exit Sub
                    End If
                    If BigConfig_Output.ReadModValue(-1) = False Then
                        WorkNum = 0
                        Exit Sub
                    End If
                    If BigConfig_Sensor.ReadModValue(-1) = False Then
                        WorkNum = 0
                        Exit Sub
                    End If

                    If BigConfig_Maintenance.ReadModValue(-1) = False Then
                        WorkNum = 0
                        Exit Sub
                    End If
                End If
                ' Routes to the first pending request in this order of priority. Each value is one
                ' less than the case that handles it because of the increment at the top: for
                ' example, RemoteControl sets 3 and case 4 sends the command. With nothing
                ' pending, WorkNum becomes 1, so the next call polls again in case 2.
                If ComCmd.RModeConfig = True Then  '  读Mod监控数据
                    WorkNum = 2
                Else
                    '处理远程控制
                    If ComCmd.RemoteControl <> 0 Then
                        WorkNum = 3
                    Else
                        If ComCmd.RConfig = True Then
                            WorkNum = 4
                        Else
                            If ComCmd.WConfig = True Then
                                WorkNum = 5
                            Else
                                If ComCmd.ReadEventLog = True Then
                                    WorkNum = 6
                                Else
                                    If ComCmd.ClrEventLog = True Then
                                        WorkNum = 7
                                    Else
                                        ' Only ULong.MaxValue is matched here; any nonzero
                                        ' WriteJZData has already been sent to step 9 by the test
                                        ' at the top of the method.
                                        If ComCmd.WriteJZData = ULong.MaxValue Then
                                            WorkNum = 8
                                        Else
                                            If ComCmd.WriteClearFlash = True Then
                                                WorkNum = 9
                                            Else
                                                If ComCmd.WriteChars = True Then
                                                    WorkNum = 10
                                                Else
                                                    If ComCmd.WriteLangString = True Then
                                                        WorkNum = 11
                                                    Else
                                                        If ComCmd.ReadUcode = True Then
                                                            WorkNum = 12
                                                        Else
                                                            WorkNum = 1
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If

            ' Clears the RModeConfig request. WorkNum stays 3, so the next call proceeds to step
            ' 4.
            Case 3  ' 处理Mod监控数据
                If ComCmd.RModeConfig = False Then
                    Exit Sub
                Else
                    ComCmd.RModeConfig = False
                End If
            Case 4  '处理远程控制
                ' RemoteControl holds the coil address plus one, with 0 meaning no request. For
                ' example, a value of 3 sends the command to coil address 2.
                If ComCmd.RemoteControl = 0 Then
                    Exit Sub
                End If

                ' Function code 5 writes a single coil with 0 (off) or &HFF00 (on), chosen by
                ' RemoteContorlFlag. Because the flag is set to 1 below, later commands from this
                ' step send &HFF00 while it stays 1.
                If RemoteContorlFlag = 0 Then
                    If ReadWriteData(ModAddr, 5, (ComCmd.RemoteControl - 1), 0, 0) = False Then
                        WorkNum = 0
                        Exit Sub
                    End If
                Else
                    If ReadWriteData(ModAddr, 5, (ComCmd.RemoteControl - 1), &HFF00, 0) = False Then
                        WorkNum = 0
                        Exit Sub
                    End If
                End If

                RemoteContorlFlag = 1
                ' Clearing the request stops the command from being sent twice. A failed write
                ' above leaves the request set, and the reset step clears it instead.
                ComCmd.RemoteControl = 0


            ' Full configuration read. Returning without touching WorkNum while ReadUcode or
            ' Com_Hold is set leaves RConfig pending. The cycle therefore continues to step 13 for
            ' the font-code read, then comes back here through the dispatcher in case 2.
            Case 5  ' 处理读Mod配置数据
                If ComCmd.RConfig = False Then
                    Exit Sub
                End If
                '如果读字库文件为真，先退出
                If ComCmd.ReadUcode = True Then
                    Exit Sub
                End If

                If Com_Hold = True Then
                    Exit Sub
                End If
                ' Each block read moves the bar to a fixed value, from 20 up to 100. A failure
                ' hides the bar, clears RConfig and shows the read-failed message.
                ProgressBar.Value = 20
                If BigConfig_Timer.ReadConfig(-1) = False Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    Call RestoreInitPassword()
                    MsgBox(Info(ParaSet_HEM4300.info_Text.读取数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    Exit Sub
                End If
                ProgressBar.Value = 27
                If BigConfig_XZX.ReadConfig(-1) = False Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    Call RestoreInitPassword()
                    MsgBox(Info(ParaSet_HEM4300.info_Text.读取数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    Exit Sub
                End If
                ProgressBar.Value = 35
                If BigConfig_Engine.ReadConfig(-1) = False Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(ParaSet_HEM4300.info_Text.读取数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    Exit Sub
                End If
                ProgressBar.Value = 50
                If BigConfig_Module.ReadConfig(BigConfig_Module_Size) = False Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(ParaSet_HEM4300.info_Text.读取数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    Exit Sub
                End If
                ' Runs once the module block has loaded. It replaces module entry 3's IndataValue
                ' with its InitValue and clears IFWriteContrPassword.
                Call RestoreInitPassword()
                ProgressBar.Value = 60
                If BigConfig_Sensor.ReadConfig(-1) = False Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(ParaSet_HEM4300.info_Text.读取数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    Exit Sub
                End If
                ProgressBar.Value = 70
                If BigConfig_Input.ReadConfig(-1) = False Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(ParaSet_HEM4300.info_Text.读取数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    Exit Sub
                End If
                ProgressBar.Value = 75
                If BigConfig_Output.ReadConfig(-1) = False Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(ParaSet_HEM4300.info_Text.读取数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    Exit Sub
                End If
                ProgressBar.Value = 80
                If BigConfig_AdjSpeed.ReadConfig(-1) = False Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(ParaSet_HEM4300.info_Text.读取数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    Exit Sub
                End If
                ProgressBar.Value = 85
                If BigConfig_Maintenance.ReadConfig(-1) = False Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(ParaSet_HEM4300.info_Text.读取数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    Exit Sub
                End If
                ' The BiLiFa block is read only when the version register from the last poll,
                ' RealTimeData(69), is 12 or more. For example, 11 skips it and 12 reads it.
                If RealTimeData(69) >= 12 Then
                    If BigConfig_BiLiFa.ReadConfig(-1) = False Then
                        WorkNum = 0
                        ComCmd.RConfig = False
                        ProgressBar.Visible = False
                        MsgBox(Info(ParaSet_HEM4300.info_Text.读取数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                        Exit Sub
                    End If
                End If
                ProgressBar.Value = 95
                ' Get_Config_string runs after every block has loaded, at the 95 mark of the bar.
                Call Get_Config_string()
                ProgressBar.Value = 100

                ProgressBar.Visible = False
                ProgressBar.Value = 0

                ComCmd.RConfig = False
                ModName = "HEM4300RCU"
                ' ReadValueFlag is True only while fr is disabled and re-enabled, and goes back to
                ' False straight after.
                ReadValueFlag = True
                fr.Enabled = False
                fr.Enabled = True
                ReadValueFlag = False
                ' The window title is rebuilt from ModName, set just above, and the application's
                ' product version.
                frmMain.Text = ModName + "  " + "V" + Application.ProductVersion
                ' ReadOrNot is set only here, at the end of a complete, successful read.
                ReadOrNot = True
                MsgBox(Info(ParaSet_HEM4300.info_Text.读取配置完成), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))

            ' Configuration write. It first requires the password check, then reads every block's
            ' device values back before any WriteConfig call. A failure in that read-back phase
            ' therefore stops before anything is written.
            Case 6  '写Mod配置数据
                If ComCmd.WConfig = False Then Exit Sub
                '如果读字库文件为真，先退出
                If ComCmd.ReadUcode = True Then
                    Exit Sub
                End If

                ' A cancelled password reports a failed write, a failed read stops without a
                ' message, and any other result continues with the write.
                Dim pw As ReadPWResult = ReadModulePassword()

                Select Case pw
                    Case ReadPWResult.密码错误
                        ComCmd.WConfig = False
                        MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                        Exit Sub
                    Case ReadPWResult.通讯失败
                        ComCmd.WConfig = False
                        ProgressBar.Visible = False
                        Exit Sub
                End Select
                ' Here ReadValueFlag is cleared before fr is toggled, the reverse of the read
                ' step.
                ReadValueFlag = False
                fr.Enabled = False
                fr.Enabled = True
                ' With Com_Hold set, as with ReadUcode above, WConfig stays pending, so the write
                ' is tried again when case 2 next routes here.
                If Com_Hold = True Then Exit Sub
                ProgressBar.Visible = True
                ProgressBar.Value = 5
                BtnCancel.Visible = True

                ProgressBar.Visible = True
                ProgressBar.Value = 5

                ' Failures from here on clear WConfig, reset WorkNum and report a failed write.
                ' Most of them also hide the cancel button and call RestoreInitPassword.
                If BigConfig_Timer.ReadModValue(-1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    Call RestoreInitPassword()
                    MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    Exit Sub
                End If
                If BigConfig_XZX.ReadModValue(-1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    Call RestoreInitPassword()
                    MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    Exit Sub
                End If
                ProgressBar.Value = 8
                If BigConfig_Engine.ReadModValue(-1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    Call RestoreInitPassword()
                    MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    Exit Sub
                End If
                ProgressBar.Value = 11
                If BigConfig_Module.ReadModValue(BigConfig_Module_Size) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    Call RestoreInitPassword()
                    MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    Exit Sub
                End If
                ProgressBar.Value = 15
                If BigConfig_Sensor.ReadModValue(-1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    Call RestoreInitPassword()
                    MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    Exit Sub
                End If
                ProgressBar.Value = 20
                If BigConfig_Input.ReadModValue(-1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    Call RestoreInitPassword()
                    MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    Exit Sub
                End If
                ProgressBar.Value = 25
                If BigConfig_Output.ReadModValue(-1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    Call RestoreInitPassword()
                    MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    Exit Sub
                End If
                ProgressBar.Value = 28
                If BigConfig_AdjSpeed.ReadModValue(-1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    Call RestoreInitPassword()
                    MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    Exit Sub
                End If
                ProgressBar.Value = 30
                If BigConfig_Maintenance.ReadModValue(-1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    Call RestoreInitPassword()
                    MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    Exit Sub
                End If

                ' BiLiFa is included only for version 12 and up, the same test the read step uses;
                ' the write phase below repeats it.
                If RealTimeData(69) >= 12 Then
                    If BigConfig_BiLiFa.ReadModValue(-1) = False Then
                        WorkNum = 0
                        ComCmd.WConfig = False
                        ProgressBar.Visible = False
                        BtnCancel.Visible = False
                        Call RestoreInitPassword()
                        MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                        Exit Sub
                    End If
                End If

                ' Blocks are written in the order they were read back, Timer first and BiLiFa
                ' last. The module block again uses BigConfig_Module_Size.
                If BigConfig_Timer.WriteConfig(30, 5, -1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    Call RestoreInitPassword()
                    MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    Exit Sub
                End If

                If BigConfig_XZX.WriteConfig(35, 0, -1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    Call RestoreInitPassword()
                    MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    Exit Sub
                End If
                If BigConfig_Engine.WriteConfig(35, 5, -1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    Call RestoreInitPassword()
                    MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    Exit Sub
                End If
                If BigConfig_Module.WriteConfig(40, 5, BigConfig_Module_Size) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    Call RestoreInitPassword()
                    MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    Exit Sub
                End If
                If BigConfig_Sensor.WriteConfig(45, 5, -1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    Call RestoreInitPassword()
                    MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    Exit Sub
                End If
                If BigConfig_Input.WriteConfig(50, 5, -1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    Call RestoreInitPassword()
                    MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    Exit Sub
                End If
                If BigConfig_Output.WriteConfig(55, 5, -1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    Call RestoreInitPassword()
                    MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    Exit Sub
                End If

                If BigConfig_AdjSpeed.WriteConfig(60, 5, -1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    Call RestoreInitPassword()
                    MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    Exit Sub
                End If
                If BigConfig_Maintenance.WriteConfig(65, 5, -1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    Call RestoreInitPassword()
                    MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    Exit Sub
                End If

                If RealTimeData(69) >= 12 Then
                    If BigConfig_BiLiFa.WriteConfig(70, 5, -1) = False Then
                        WorkNum = 0
                        ComCmd.WConfig = False
                        ProgressBar.Visible = False
                        BtnCancel.Visible = False
                        Call RestoreInitPassword()
                        MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                        Exit Sub
                    End If
                End If

                ' WriteFont(False) runs only after every configuration block has been written.
                If WriteFont(False) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    BtnCancel.Visible = False
                    Exit Sub
                End If

                ' Each picture flag is cleared before its write, so a failed picture write is
                ' reported once and is not retried by a later cycle.
                If ComCmd.WritePicture = True Then  '如果写图片
                    ComCmd.WritePicture = False
                    If WritePicture() = False Then
                        WorkNum = 0
                        ComCmd.WConfig = False
                        ProgressBar.Visible = False
                        BtnCancel.Visible = False
                        Call RestoreInitPassword()
                        MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                        Exit Sub
                    End If
                End If

                If ComCmd.WritePicturePIC = True Then
                    ComCmd.WritePicturePIC = False
                    If WritePicturePIC() = False Then
                        WorkNum = 0
                        ComCmd.WConfig = False
                        ProgressBar.Visible = False
                        BtnCancel.Visible = False
                        Call RestoreInitPassword()
                        MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                        Exit Sub
                    End If
                End If
                ' Reaching here means every block, the font and any requested pictures were
                ' written. WorkNum stays 6, so the next call moves to step 7.
                ComCmd.WConfig = False
                ProgressBar.Visible = False
                BtnCancel.Visible = False
                MsgBox(Info(ParaSet_HEM4300.info_Text.模块配置写入完成), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))

            ' Event-log read. On success WorkNum stays 7 and the cycle continues with step 8; on
            ' failure it is set to 0 and the reset step runs next. The flag is cleared either way,
            ' so a failed read is not repeated without a new request.
            Case 7  ' 读历史记录
                If ComCmd.ReadEventLog = False Then
                    Exit Sub
                End If
                If ReadEventlog() = True Then
                    ProgressBar.Visible = False
                    ComCmd.ReadEventLog = False
                    MsgBox(Info(ParaSet_HEM4300.info_Text.读历史记录成功), MsgBoxStyle.Information, ModName)
                    Exit Sub
                Else
                    WorkNum = 0
                    ComCmd.ReadEventLog = False
                    ProgressBar.Visible = False
                    MsgBox(Info(ParaSet_HEM4300.info_Text.读历史记录失败), MsgBoxStyle.Information, ModName)
                    Exit Sub
                End If

            ' Event-log clear, guarded by the same password check as the write step. A failed
            ' ClearEvent only shows a message and clears the flag, leaving WorkNum at 8 so the
            ' cycle goes on to step 9.
            Case 8

                If ComCmd.ClrEventLog = False Then
                    Exit Sub
                End If

                Dim pw As ReadPWResult = ReadModulePassword()

                Select Case pw
                    Case ReadPWResult.密码错误
                        ComCmd.ClrEventLog = False
                        MsgBox(Info(ParaSet_HEM4300.info_Text.清除历史记录失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                        Exit Sub
                    Case ReadPWResult.通讯失败
                        ComCmd.ClrEventLog = False
                        ProgressBar.Visible = False
                        Exit Sub
                End Select

                If ClearEvent() = False Then
                    MsgBox(Info(ParaSet_HEM4300.info_Text.清除历史记录失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    ComCmd.ClrEventLog = False
                    Exit Sub
                Else
                    MsgBox(Info(ParaSet_HEM4300.info_Text.清除历史记录成功), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                End If
                ComCmd.ClrEventLog = False

            Case 9  'Add 2016.7.30 写校准数据
                If ComCmd.WriteJZData = 0 Then Exit Sub

                ' Both failure outcomes clear WriteJZData. Without that, the test at the top of
                ' the method would keep sending every call into this step.
                Dim pw As ReadPWResult = ReadModulePassword()

                Select Case pw
                    Case ReadPWResult.密码错误
                        ComCmd.WriteJZData = 0
                        MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                        Exit Sub
                    Case ReadPWResult.通讯失败
                        ComCmd.WriteJZData = 0
                        ProgressBar.Visible = False
                        Exit Sub
                End Select

                ' Copy of the requested address, used for the range test after the writes.
                Dim TempJZHouAddr As UInteger = ComCmd.WriteJZData
                Dim i As Integer
                If JZAddrUsed = True Then   '若校准值//校准后的值已存在Dictionary里，即该地址的校准值与校准后的值一样，省略写auxReg
                    For i = 0 To JZDataBuf.Length - 1
                        If JZDataBuf(i) <> &HFFFFL Then           '无效值
                            ' Each value goes to its own address from JZAddrDataBuf, using
                            ' function code 6 (write single register) to unit address 0. A failure
                            ' also clears JZAddrUsed, so the next request uses the consecutive
                            ' mode.
                            If ReadWriteData(0, 6, JZAddrDataBuf(i) And &HFFFF, JZDataBuf(i), 0) = False Then
                                WorkNum = 0
                                ComCmd.WriteJZData = 0
                                JZAddrUsed = False
                                Exit Sub
                            End If
                        End If
                    Next
                    JZAddrUsed = False
                Else                                        '若校准值/校准后的值没有用过，即该地址的校准值与校准后的值不一样，需要写auxReg
                    ' Consecutive mode: entry i goes to the low 16 bits of WriteJZData plus i. For
                    ' example, with base address A and JZDataBuf = {100, &HFFFF, 200}, A receives
                    ' 100, A+1 is skipped and A+2 receives 200.
                    For i = 0 To JZDataBuf.Length - 1
                        If JZDataBuf(i) <> &HFFFFL Then      '无效值
                            If ReadWriteData(0, 6, (ComCmd.WriteJZData And &HFFFF) + i, JZDataBuf(i), 0) = False Then  '写auxReg（校准前）和reg（校准后）
                                WorkNum = 0
                                ComCmd.WriteJZData = 0
                                Exit Sub
                            End If
                        End If
                    Next
                End If
                ' Only the sensor entries 107, 156 and 205 have an IndataValue updated here, each
                ' taking JZDataBuf(0). An address inside the range that matches none of the three,
                ' such as Addr_Config_Sensor + 120, changes nothing.
                If TempJZHouAddr >= (107 + Mod_Enum_HEM4300RCU.Addr_Config_Sensor) And TempJZHouAddr <= (205 + Mod_Enum_HEM4300RCU.Addr_Config_Sensor) Then
                    '如果此时写的已经保持的默认的校准地址,则更新默认校准地址(系统中使用012)的变量
                    If ComCmd.WriteJZData = 107 + Mod_Enum_HEM4300RCU.Addr_Config_Sensor Then
                        BigConfig_Sensor.ConfigList(107).IndataValue = JZDataBuf(0)
                    ElseIf ComCmd.WriteJZData = 156 + Mod_Enum_HEM4300RCU.Addr_Config_Sensor Then
                        BigConfig_Sensor.ConfigList(156).IndataValue = JZDataBuf(0)
                    ElseIf ComCmd.WriteJZData = 205 + Mod_Enum_HEM4300RCU.Addr_Config_Sensor Then
                        BigConfig_Sensor.ConfigList(205).IndataValue = JZDataBuf(0)
                    End If
                End If
                ' Clearing the request ends the takeover by the test at the top of the method.
                ComCmd.WriteJZData = 0

            Case 10
            Case 11
            ' Language font write, reached through WriteLangString. On success or failure the flag
            ' is cleared. After a success WorkNum stays 12, so step 13 follows.
            Case 12
                If ComCmd.WriteLangString = False Then
                    Exit Sub
                End If

                If True Then
                    ProgressBar.Value = 0
                    ProgressBar.Visible = True
                    ' CurVersion, loaded in step 13, picks the routine. For example, 30 uses
                    ' WriteLongZiKuNew and 29 uses WriteLongZiKu.
                    If CurVersion >= 30 Then
                        If WriteLongZiKuNew() = False Then
                            WorkNum = 0
                            ComCmd.WriteLangString = False
                            ProgressBar.Visible = False
                            MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                            Exit Sub
                        Else
                            ComCmd.WriteLangString = False
                            ProgressBar.Visible = False
                            MsgBox(Info(ParaSet_HEM4300.info_Text.模块配置写入完成), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                        End If
                    Else
                        If WriteLongZiKu() = False Then
                            WorkNum = 0
                            ComCmd.WriteLangString = False
                            ProgressBar.Visible = False
                            MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                            Exit Sub
                        Else
                            ComCmd.WriteLangString = False
                            ProgressBar.Visible = False
                            MsgBox(Info(ParaSet_HEM4300.info_Text.模块配置写入完成), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                        End If
                    End If
                Else
                    ComCmd.WriteLangString = False
                    MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HEM4300.info_Text.提示))
                    Exit Sub
                End If
                '==========读字库字符信息==============
            Case 13
                ' Font-code read. The flag is cleared before reading, but a failure sets WorkNum
                ' to 0. The reset step then re-arms ReadUcode and jumps back here, so the read is
                ' retried after every reset.
                If ComCmd.ReadUcode = False Then Exit Sub
                ComCmd.ReadUcode = False

                ' Reads only the version register, the same one step 2 stores in RealTimeData(69).
                ' This step runs before any poll after a reset, so it cannot rely on RealTimeData.
                If ReadWriteData(ModAddr, 3, Mod_Enum_HEM4300RCU.JianKongAddr + 69, 1, 0) = False Then
                    WorkNum = 0
                    Exit Sub
                End If
                CurVersion = InData(0)

                If CurVersion >= 30 Then    '30版本以后的不自动读取字库，需要手动点击读取字库
                    ComCmd.ReadUcode = False
                    Exit Sub
                End If

                ' ReadAllUnicode runs for versions below 30. Its failure resets the cycle, which
                ' arms this read again.
                If ReadAllUnicode() = False Then
                    WorkNum = 0
                    Exit Sub
                End If
                ComCmd.ReadUcode = False
            ' Reached with WorkNum at 14 or more, after step 13. Setting 1 makes the next call
            ' poll in case 2, so case 1 runs only when a call starts with WorkNum at 0.
            Case Else
                WorkNum = 1
        End Select
    End Sub
    ''' <summary>
    ''' Puts module entry 3's IndataValue back to its InitValue and clears IFWriteContrPassword. The
    ''' read and write steps call it on most of their failure paths, and the read step also calls it
    ''' once the module block has loaded.
    ''' </summary>
    Public Sub RestoreInitPassword()
        IFWriteContrPassword = False
        BigConfig_Module.ConfigList(3).IndataValue = BigConfig_Module.ConfigList(3).InitValue
    End Sub
End Module
