' Drives communication with a connected controller as a step machine. Main_BigCycle is called
' repeatedly, advances the shared WorkNum by one on each call and runs the Select case for that
' step. Step 2 polls status and real-time registers. When a ComCmd flag is set, step 2 sets
' WorkNum to one below the handler's case, so the next call lands on that handler. Steps 3 to 13
' each return at once unless their own flag is set, so after a handler the cycle walks through the
' remaining steps and Case Else sends it back to polling. Most communication failures set WorkNum
' to 0, so the next call runs step 1, which clears the command flags and queues a character-code
' read.
Imports SmartGenHEM.Common
Imports HEM4300.ParaSet_HEM4300

Module WorkMain_HEM4100
    ''' <summary>
    ''' Count passed to the module group's ReadModValue, ReadConfig and WriteConfig, where the other
    ''' groups pass -1. It starts as the list's Count, but every step-2 poll replaces it with 11
    ''' (MonitorName "HEM4000" from version 14) or 10.
    ''' </summary>
    Dim BigConfig_Module_Size As Integer = BigConfig_Module.ConfigList.Count
    ''' <summary>
    ''' Number of registers read into RealTimeData while polling. Step 1 sets 112, step 2 raises it
    ''' to 134 for MonitorName "HEM4100" from version 35, and it stays there until step 1 runs
    ''' again.
    ''' </summary>
    Dim JianKong长度 As UInt16

    ''' <summary>
    ''' Runs one step per call, so the caller must keep calling it; multi-step operations such as a
    ''' font write finish only over several calls.
    ''' </summary>
    Sub Main_BigCycle()


        ' Because the step advances first, a case that wants step N to run next sets WorkNum to
        ' N-1. For example, step 2 sets 4 for a read-configuration request, so the following call
        ' runs Case 5.
        WorkNum += 1

        ' A non-zero WriteJZData overrides the normal order and runs Case 9 on this very call,
        ' ahead of polling or any other command. Case 9 clears the value, after which the cycle
        ' continues from step 10.
        If ComCmd.WriteJZData > 0 Then WorkNum = 9

        ' Port settings are checked on every call but assigned only when they differ from
        ' _BaudRate and _StopBits, so a changed setting applies from the next step onward.
        If COM.BaudRate <> _BaudRate Then
            COM.BaudRate = _BaudRate
            debugPrint("切换了_BaudRate @@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@", False)
        End If

        If COM.StopBits <> _StopBits Then
            COM.StopBits = _StopBits
            debugPrint("切换了_StopBit @@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@", False)
        End If


        Select Case WorkNum
            Case 1
                ' Step 1 is the start and recovery state reached from WorkNum 0. It drops the
                ' pending commands and the progress bar, then sets ReadUcode and RModeConfig so
                ' the following steps read the character tables and the next dispatch serves
                ' RModeConfig.
                JianKong长度 = 112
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
                ComCmd.WritePicture = False
                AlarmType = _AlarmType.关机
                ProgressBar.Visible = False
                ProgressBar.Value = 0
                ' Com_Refresh is raised only when no communication error is recorded.
                If Com_Err = False Then Com_Refresh = True
                ' Setting 12 means the increment on the next call runs Case 13, which reads the
                ' character-code tables because ReadUcode was just set; Case Else then returns to
                ' polling.
                WorkNum = 12


            Case 2
                ' Reads 48 registers from address 0 with function code 3 and copies them into
                ' BitData. A failed read sends the cycle back through step 1.
                If ReadWriteData(ModAddr, 3, 0, 48, 0) = False Then WorkNum = 0 : Exit Sub '48
                For i = 0 To 47
                    BitData(i) = InData(i)
                Next

                If MonitorName = "HEM4100" And MonitorVerson >= 35 Then JianKong长度 = 134


                ' The real-time read must come after the length choice above; the block covers at
                ' least index 66, which is used next.
                If ReadWriteData(ModAddr, 3, JianKongAddr, JianKong长度, 0) = False Then WorkNum = 0 : Exit Sub

                For i = 0 To JianKong长度 - 1
                    RealTimeData(i) = InData(i)
                Next

                ' Entries 65 and 66 of the freshly read block go to getModTypeAndVersion. Step 5
                ' also uses entry 65 directly to choose ModName.
                getModTypeAndVersion(RealTimeData(65), RealTimeData(66))

                If MonitorName = "HEM4000" And MonitorVerson >= 14 Then
                    BigConfig_Module_Size = 11
                Else
                    BigConfig_Module_Size = 10
                End If

                ' The alarm bits of BitData(0) are checked in priority order 1, 2, 3, 4, and the
                ' first set bit wins. For example, bits 2 and 4 both set give 预警, and no bit set
                ' gives 关机.
                If BitByteN(BitData(0), 1) Then
                    AlarmType = _AlarmType.停机
                ElseIf BitByteN(BitData(0), 2) Then
                    AlarmType = _AlarmType.预警
                ElseIf BitByteN(BitData(0), 3) Then
                    AlarmType = _AlarmType.全关
                ElseIf BitByteN(BitData(0), 4) Then
                    AlarmType = _AlarmType.全停机
                Else
                    AlarmType = _AlarmType.关机
                End If

                ' Only when ReadJZData is set are 25 registers from CompanyJZAddr copied into
                ' JZSJData and the maintenance group values refreshed.
                If ComCmd.ReadJZData = True Then
                    If ReadWriteData(ModAddr, 3, CompanyJZAddr, 25, 0) = False Then WorkNum = 0 : Exit Sub
                    For i = 0 To 24
                        JZSJData(i) = InData(i)
                    Next
                    If BigConfig_Maintenance.ReadModValue(-1) = False Then WorkNum = 0 : Exit Sub
                End If

                ' Without ReadMonitorData the dispatch below is skipped and WorkNum stays 2, so
                ' the next call walks into Case 3 and on through the sequential chain.
                If ComCmd.ReadMonitorData = False Then Exit Sub

                ' Throttles the full group refresh. The counter takes values 0 through 5 over six
                ' passes, and the seventh pass reads every group and resets it, so the groups are
                ' re-read on every seventh poll.
                If ReadModdataCount <= 5 Then
                    ReadModdataCount += 1
                Else
                    ReadModdataCount = 0
                    If BigConfig_Engine.ReadModValue(-1) = False Then WorkNum = 0 : Exit Sub
                    If BigConfig_Module.ReadModValue(BigConfig_Module_Size) = False Then WorkNum = 0 : Exit Sub
                    If BigConfig_Input.ReadModValue(-1) = False Then WorkNum = 0 : Exit Sub
                    If BigConfig_Output.ReadModValue(-1) = False Then WorkNum = 0 : Exit Sub
                    If BigConfig_Sensor.ReadModValue(-1) = False Then WorkNum = 0 : Exit Sub
                    If BigConfig_Maintenance.ReadModValue(-1) = False Then WorkNum = 0 : Exit Sub
                End If

                '*******************判断是否有命令
                If ComCmd.RModeConfig = True Then
                    ' Each target is one below its handler because of the increment at the top.
                    ' The order of the ElseIf chain sets the priority, so a pending RModeConfig is
                    ' served before remote control or configuration reads and writes. With no
                    ' command set, WorkNum becomes 1 and the next call polls again at step 2.
                    WorkNum = 2
                ElseIf ComCmd.RemoteControl <> 0 Then
                    WorkNum = 3
                ElseIf ComCmd.RConfig = True Then
                    WorkNum = 4
                ElseIf ComCmd.WConfig = True Then
                    WorkNum = 5
                ElseIf ComCmd.ReadEventLog = True Then
                    WorkNum = 6
                ElseIf ComCmd.ClrEventLog = True Then
                    WorkNum = 7
                ElseIf ComCmd.WriteJZData = ULong.MaxValue Then
                    WorkNum = 8
                ElseIf ComCmd.WriteClearFlash = True Then
                    WorkNum = 9
                ElseIf ComCmd.WriteChars = True Then
                    WorkNum = 10
                ElseIf ComCmd.WriteLangString = True Then
                    WorkNum = 11
                ElseIf ComCmd.ReadUcode = True Then
                    WorkNum = 12
                Else
                    WorkNum = 1
                End If

            Case 3
                ' Only clears the RModeConfig request; nothing is exchanged with the device here.
                If ComCmd.RModeConfig = False Then Exit Sub
                ComCmd.RModeConfig = False

            Case 4
                If ComCmd.RemoteControl = 0 Then Exit Sub
                ' The first remote command sends data 0, and every later one sends 65280 (0xFF00),
                ' because RemoteContorlFlag is set to 1 afterwards. The target is RemoteControl
                ' minus 1, so a request of 1 sends function code 5 to address 0.
                If RemoteContorlFlag = 0 Then
                    If ReadWriteData(ModAddr, 5, CType(ComCmd.RemoteControl - 1, UInt16), 0, 0) = False Then WorkNum = 0 : Exit Sub
                Else
                    If ReadWriteData(ModAddr, 5, CType(ComCmd.RemoteControl - 1, UInt16), 65280, 0) = False Then WorkNum = 0 : Exit Sub
                End If

                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 0

            Case 5
                If ComCmd.RConfig = False Then Exit Sub
                ' Waits while a character-code read is pending or Com_Hold is set. RConfig stays
                ' true in both cases, so a later dispatch returns here.
                If ComCmd.ReadUcode = True Then Exit Sub

                If Com_Hold Then Exit Sub

                ProgressBar.Value = 20

                ' Groups are read one at a time in a fixed order, with the progress bar advanced
                ' between them. Any failure clears RConfig, hides the bar, shows the read-failure
                ' message and resets through step 1.
                If BigConfig_Timer.ReadConfig(-1) = False Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    RestoreInitPassword()
                    MsgBox(Info(info_Text.读取数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If

                ProgressBar.Value = 35

                If BigConfig_Engine.ReadConfig(-1) = False Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(info_Text.读取数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If

                ProgressBar.Value = 50

                If BigConfig_Module.ReadConfig(BigConfig_Module_Size) = False Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(info_Text.读取数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If
                ' Called after the module group is read, so module entry 3 ends up holding its
                ' InitValue rather than the value just read.
                RestoreInitPassword()
                ProgressBar.Value = 60


                If BigConfig_Sensor.ReadConfig(-1) = False Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(info_Text.读取数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If

                ProgressBar.Value = 70

                If BigConfig_Input.ReadConfig(-1) = False Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(info_Text.读取数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If

                ProgressBar.Value = 75

                If BigConfig_Output.ReadConfig(-1) = False Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(info_Text.读取数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If
                ProgressBar.Value = 80
                If BigConfig_AdjSpeed.ReadConfig(-1) = False Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(info_Text.读取数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If
                If ModName = "HEM4100" Then
                    ' For ModName "HEM4100", speed-adjust entries outside their ranges fall back
                    ' to InitValue. Entry 1 must lie in 100..300 and entry 2 in 1000..4000, so 350
                    ' in entry 1 or 800 in entry 2 would be replaced.
                    If BigConfig_AdjSpeed.ConfigList(1).IndataValue > 300 Or BigConfig_AdjSpeed.ConfigList(1).IndataValue < 100 Then
                        BigConfig_AdjSpeed.ConfigList(1).IndataValue = BigConfig_AdjSpeed.ConfigList(1).InitValue
                    End If
                    If BigConfig_AdjSpeed.ConfigList(2).IndataValue > 4000 Or BigConfig_AdjSpeed.ConfigList(2).IndataValue < 1000 Then
                        BigConfig_AdjSpeed.ConfigList(2).IndataValue = BigConfig_AdjSpeed.ConfigList(2).InitValue
                    End If
                End If
                ProgressBar.Value = 85

                If BigConfig_Maintenance.ReadConfig(-1) = False Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(info_Text.读取数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If

                ' The backup group is used only for MonitorName "HEM4000" from version 41; the
                ' same condition guards its read-back and its write in step 6.
                If MonitorVerson >= 41 And MonitorName = "HEM4000" Then
                    If BigConfig_BackUp.ReadConfig(-1) = False Then
                        WorkNum = 0
                        ComCmd.RConfig = False
                        ProgressBar.Visible = False
                        MsgBox(Info(info_Text.读取数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                        Exit Sub
                    End If
                End If


                ProgressBar.Value = 95

                Get_Config_string()

                ProgressBar.Value = 100

                ProgressBar.Visible = False
                ProgressBar.Value = 0

                ComCmd.RConfig = False

                ' Entry 65 of the real-time block decides ModName. For the 4100 value with a
                ' version from 1 to 19, a module entry 2 of 2 or more is shown as 3, while step 6
                ' caps it at 2 before writing; a device value of 2 is therefore shown as 3 and
                ' written back as 2.
                If RealTimeData(65) = 4100 Then
                    ModName = "HEM4100"
                    If MonitorVerson > 0 And MonitorVerson < 20 And BigConfig_Module.ConfigList(2).IndataValue >= 2 Then BigConfig_Module.ConfigList(2).IndataValue = 3
                Else
                    ModName = "HEM4000"
                End If

                ' ReadValueFlag is held true only across the disable/enable toggle of fr; step 6
                ' does the same toggle with the flag false.
                ReadValueFlag = True
                fr.Enabled = False
                fr.Enabled = True
                ReadValueFlag = False
                frmMain.Text = ModName & "  V" & Application.ProductVersion
                ' ReadOrNot is set only after every group has been read and applied.
                ReadOrNot = True
                MsgBox(Info(info_Text.读取配置完成), MsgBoxStyle.Information, Info(info_Text.提示))

            Case 6
                If ComCmd.WConfig = False Then Exit Sub
                ' Like step 5, a write waits while a character-code read is pending, and WConfig
                ' is kept so a later dispatch returns here.
                If ComCmd.ReadUcode = True Then Exit Sub

                ' A wrong password cancels the write with a message, and a communication failure
                ' cancels it silently; any other result continues.
                Select Case ReadModulePassword()
                    Case ReadPWResult.密码错误
                        ComCmd.WConfig = False
                        MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                        Exit Sub
                    Case ReadPWResult.通讯失败
                        ComCmd.WConfig = False
                        ProgressBar.Visible = False
                        Exit Sub
                End Select

                ReadValueFlag = False
                fr.Enabled = False
                fr.Enabled = True
                If Com_Hold Then Exit Sub
                ' A pending WriteZKFlag is handed to ZK.WriteZiKuFlag and consumed, so the font
                ' decision below sees it only once.
                If WriteZKFlag Then ZK.WriteZiKuFlag = True : WriteZKFlag = False
                Set_Config_string_Position()            '设置参数变量 设置
                ' Font data goes out only when ZK.ByteNum is non-empty and WriteZiKuFlag is set;
                ' otherwise ByteNum is emptied. Unless MonitorName is "HEM4100" from version 79,
                ' StrWord plus LabelStrWord may hold at most 341 characters: 300 + 50 = 350 aborts
                ' the write and queues a fresh character-code read.
                If Len(ZK.ByteNum) = 0 Or ZK.WriteZiKuFlag = False Then
                    ZK.ByteNum = ""
                    '字库数据未改变 传输数据
                ElseIf Len(ZK.ByteNum) <> 0 And ZK.WriteZiKuFlag = True Then
                    If MonitorVerson >= 79 And MonitorName = "HEM4100" Then
                    Else
                        If Len(ZK.StrWord) + Len(ZK.LabelStrWord) > 341 Then
                            MsgBox(Info(info_Text.自定义新字过多请使用控制器中的字), MsgBoxStyle.Information, Info(info_Text.提示))
                            ComCmd.WConfig = False
                            ComCmd.ReadUcode = True
                            Exit Sub
                        End If
                    End If
                    ComCmd.WriteClearFlash = True
                    ComCmd.WriteChars = True
                End If

                ' With a font write pending, the configuration write is deferred. WConfig stays
                ' set, the chain runs Case 10 (clear), 11 (characters) and 12 (strings), and the
                ' next dispatch returns here with WriteZiKuFlag cleared, so the groups are then
                ' written. If the character write fails, step 1 cancels the whole request.
                If ComCmd.WriteChars = True Then Exit Sub

                ProgressBar.Visible = True
                ProgressBar.Value = 5
                BtnCancel.Visible = True
                '**************写配置****************
                ProgressBar.Visible = True
                ProgressBar.Value = 5

                ' Before writing, ReadModValue is called on every group in order, with progress
                ' from 5 to 30. Any failure cancels the write, calls RestoreInitPassword and shows
                ' the write-failure message.
                If BigConfig_Timer.ReadModValue(-1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    RestoreInitPassword()
                    MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If

                ProgressBar.Value = 8

                If BigConfig_Engine.ReadModValue(-1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False

                    RestoreInitPassword()
                    MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If

                ProgressBar.Value = 11

                If BigConfig_Module.ReadModValue(BigConfig_Module_Size) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False

                    RestoreInitPassword()
                    MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If

                ProgressBar.Value = 15

                If BigConfig_Sensor.ReadModValue(-1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False

                    RestoreInitPassword()
                    MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If

                ProgressBar.Value = 20

                If BigConfig_Input.ReadModValue(-1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False

                    RestoreInitPassword()
                    MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If

                ProgressBar.Value = 25


                If BigConfig_Output.ReadModValue(-1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    RestoreInitPassword()
                    MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If

                ProgressBar.Value = 28

                If BigConfig_AdjSpeed.ReadModValue(-1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    RestoreInitPassword()
                    MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If

                ProgressBar.Value = 30

                If BigConfig_Maintenance.ReadModValue(-1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    RestoreInitPassword()
                    MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If
                ' Version limits are applied to the values about to be written. For MonitorName
                ' "HEM4100" between versions 1 and 19, module entry 2 is capped at 2; below
                ' version 38, entry 4 is forced to 0.
                If MonitorName = "HEM4100" And MonitorVerson > 0 And MonitorVerson < 20 And BigConfig_Module.ConfigList(2).IndataValue > 2 Then BigConfig_Module.ConfigList(2).IndataValue = 2
                If MonitorName = "HEM4100" And MonitorVerson < 38 Then BigConfig_Module.ConfigList(4).IndataValue = 0

                If MonitorVerson >= 41 And MonitorName = "HEM4000" Then
                    If BigConfig_BackUp.ReadModValue(-1) = False Then
                        WorkNum = 0
                        ComCmd.WConfig = False
                        ProgressBar.Visible = False
                        BtnCancel.Visible = False
                        RestoreInitPassword()
                        MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                        Exit Sub
                    End If
                End If

                ' Groups are written in the same order in which step 5 reads them. A failure stops
                ' the remaining groups, and nothing here undoes the groups already written.
                If BigConfig_Timer.WriteConfig(30, 5, -1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    RestoreInitPassword()
                    MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If

                If BigConfig_Engine.WriteConfig(35, 5, -1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    RestoreInitPassword()
                    MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If

                If BigConfig_Module.WriteConfig(40, 5, BigConfig_Module_Size) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    RestoreInitPassword()
                    MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If
                ' Below version 27 of "HEM4100", sensors 3 to 6 with type 8 and display unit 3 get
                ' unit 0. The enum member names are built from the sensor number, and Enum.Parse
                ' throws if a built name is not a member.
                If MonitorName = "HEM4100" And MonitorVerson < 27 Then
                    For i = 3 To 6
                        Dim s1, s2 As Mod_Enum_HEM4100.Config_Sensor
                        s1 = System.Enum.Parse(GetType(Mod_Enum_HEM4100.Config_Sensor), "传感器" & i & "类型")
                        s2 = System.Enum.Parse(GetType(Mod_Enum_HEM4100.Config_Sensor), "传感器" & i & "显示单位")
                        If BigConfig_Sensor.ConfigList(s1).IndataValue = 8 And BigConfig_Sensor.ConfigList(s2).IndataValue = 3 Then
                            BigConfig_Sensor.ConfigList(s2).IndataValue = 0
                        End If
                    Next
                End If

                If BigConfig_Sensor.WriteConfig(45, 5, -1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    RestoreInitPassword()
                    MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If


                If BigConfig_Input.WriteConfig(50, 5, -1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    RestoreInitPassword()
                    MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If


                If BigConfig_Output.WriteConfig(55, 5, -1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    RestoreInitPassword()
                    MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If


                If BigConfig_AdjSpeed.WriteConfig(60, 5, -1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    RestoreInitPassword()
                    MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If


                If MonitorName = "HEM4100" And MonitorVerson >= 65 And MonitorVerson < 84 Then
                    ' Maintenance entry 116 mirrors bit 15 of BitData(0) from the last step-2
                    ' poll: for "HEM4100" versions 65 to 83 here, and for "HEM4000" from version
                    ' 24 below.
                    If BitDataN(BitData(0), 15) Then
                        BigConfig_Maintenance.ConfigList(116).IndataValue = 1
                    Else
                        BigConfig_Maintenance.ConfigList(116).IndataValue = 0
                    End If
                End If
                '双电源停机使能
                If MonitorName = "HEM4000" And MonitorVerson >= 24 Then
                    If BitDataN(BitData(0), 15) Then
                        BigConfig_Maintenance.ConfigList(116).IndataValue = 1
                    Else
                        BigConfig_Maintenance.ConfigList(116).IndataValue = 0
                    End If
                End If


                If BigConfig_Maintenance.WriteConfig(65, 5, -1) = False Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    RestoreInitPassword()
                    MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If

                If MonitorVerson >= 41 And MonitorName = "HEM4000" Then
                    If BigConfig_BackUp.WriteConfig(70, 0, -1) = False Then
                        WorkNum = 0
                        ComCmd.WConfig = False
                        ProgressBar.Visible = False
                        BtnCancel.Visible = False
                        RestoreInitPassword()
                        MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                        Exit Sub
                    End If
                End If

                '设置图片
                If ComCmd.WritePicture = True Then
                    ' The picture flag is cleared before the transfer, so a failed picture write
                    ' is not retried on its own.
                    ComCmd.WritePicture = False
                    If WritePicture(70, 100) = False Then
                        WorkNum = 0
                        ComCmd.WConfig = False
                        ProgressBar.Visible = False
                        BtnCancel.Visible = False
                        RestoreInitPassword()
                        MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                        Exit Sub
                    End If
                End If

                ' Reached only when every group, and the picture if requested, was written.
                ComCmd.WConfig = False
                ProgressBar.Visible = False
                BtnCancel.Visible = False

                MsgBox(Info(info_Text.模块配置写入完成), MsgBoxStyle.Information, Info(info_Text.提示))

            Case 7
                If ComCmd.ReadEventLog = False Then Exit Sub

                ' Success and failure both clear the request; only a failure also resets the cycle
                ' through step 1.
                If ReadEventlog() = True Then

                    ProgressBar.Visible = False
                    ComCmd.ReadEventLog = False

                    MsgBox(Info(info_Text.读历史记录成功), MsgBoxStyle.Information, ModName)

                Else
                    WorkNum = 0


                    ComCmd.ReadEventLog = False

                    ProgressBar.Visible = False

                    MsgBox(Info(info_Text.读历史记录失败), MsgBoxStyle.Information, ModName)

                End If

            Case 8
                If ComCmd.ClrEventLog = False Then Exit Sub

                ' This is the same password gate as in step 6. ClearEvent's result only chooses
                ' the message, and the request is cleared either way.
                Select Case ReadModulePassword()
                    Case ReadPWResult.密码错误
                        ComCmd.ClrEventLog = False
                        MsgBox(Info(info_Text.清除历史记录失败), MsgBoxStyle.Information, Info(info_Text.提示))
                        Exit Sub
                    Case ReadPWResult.通讯失败
                        ComCmd.ClrEventLog = False
                        ProgressBar.Visible = False
                        Exit Sub
                End Select

                If ClearEvent() = False Then
                    MsgBox(Info(info_Text.清除历史记录失败), MsgBoxStyle.Information, Info(info_Text.提示))
                    ComCmd.ClrEventLog = False
                Else
                    MsgBox(Info(info_Text.清除历史记录成功), MsgBoxStyle.Information, Info(info_Text.提示))
                End If

                ComCmd.ClrEventLog = False

            Case 9
                If ComCmd.WriteJZData = 0 Then Exit Sub
                Select Case ReadModulePassword()
                    Case ReadPWResult.密码错误
                        ComCmd.WriteJZData = 0
                        MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                        Exit Sub
                    Case ReadPWResult.通讯失败
                        ComCmd.WriteJZData = 0
                        ProgressBar.Visible = False
                        Exit Sub
                End Select

                ' Each JZDataBuf entry goes to its own register with function code 6, at the low
                ' 16 bits of WriteJZData plus the index, sent to device 0 rather than ModAddr.
                ' Entries equal to 65535 are skipped: a base of 4096 with buffer {10, 65535, 20}
                ' writes 10 to 4096 and 20 to 4098 and leaves 4097 alone.
                For i As Int32 = 0 To JZDataBuf.Length - 1
                    If JZDataBuf(i) <> 65535 Then
                        If ReadWriteData(0, 6, CType((ComCmd.WriteJZData And 65535) + i, UInt16), CType(JZDataBuf(i), UInt16), 0) = False Then WorkNum = 0 : ComCmd.WriteJZData = 0 : Exit Sub
                    End If
                Next
                ComCmd.WriteJZData = 0

            Case 10
                If ComCmd.WriteClearFlash = False Then Exit Sub

                ' Flash clearing must come before the character write, because Case 11 waits while
                ' WriteClearFlash is set.
                ClrFlashZK()
                ComCmd.WriteClearFlash = False

            Case 11
                If ComCmd.WriteChars = False Then Exit Sub
                If ComCmd.WriteClearFlash = True Then Exit Sub
                ' If WriteFlashZK reports a failure, the font flags are cleared and step 1 cancels
                ' everything, including the pending configuration write. Otherwise the codes are
                ' written and the string write is queued for Case 12.
                WriteFlashZK()
                If ZK.WriteChineseFail = True Then
                    ZK.WriteChineseFail = False
                    ZK.WriteZiKuFlag = False
                    WorkNum = 0
                    Exit Sub
                End If
                WriteUcode()
                ComCmd.WriteChars = False
                ComCmd.WriteLangString = True
                ZK.WriteZiKuFlag = False

            Case 12
                ' Runs only after flash clearing and character writing have both finished and
                ' WriteLangString is set.
                If ComCmd.WriteClearFlash = True Then Exit Sub
                If ComCmd.WriteChars = True Then Exit Sub
                If ComCmd.WriteLangString = False Then Exit Sub

                WriteFlashString()
                ComCmd.WriteLangString = False

            Case 13

                If ComCmd.ReadUcode = False Then Exit Sub
                ComCmd.ReadUcode = False

                ' Four header registers at 20000 hold the table counts. A first count above 1000
                ' sets WStrWordUcodeFlag and skips the tables.
                If ReadWriteData(ModAddr, 3, 20000, 4, 0) = False Then WorkNum = 0 : Exit Sub
                If InData(0) > 1000 Then ZK.WStrWordUcodeFlag = True : Exit Sub
                ZK.ZK_Num_HZ = InData(0)
                ZK.ZK_Num_OHZ = InData(1)
                ZK.ZK_Num_OASC = InData(2)
                ZK.ZK_Num_Label = InData(3)

                ' The tables follow from 20004 as one block whose length is the sum of the counts,
                ' laid out as HZ, OHZ, OASC and Label. With counts 3, 2, 1 and 0, the OHZ entries
                ' start at index 3 and OASC at index 5.
                If ReadWriteData(ModAddr, 3, 20004, CType(ZK.ZK_Num_HZ + ZK.ZK_Num_OHZ + ZK.ZK_Num_OASC + ZK.ZK_Num_Label, UInt16), 0) = False Then WorkNum = 0 : Exit Sub
                Dim tempstr As String
                ZK.StrWord = ""
                ZK.StrWordUcode = ""
                ZK.OtherStrWord = ""
                ZK.OtherStrWordUcode = ""
                ZK.OtherStrAsc = ""
                ZK.OtherStrAscUcode = ""
                ZK.LabelStrWord = ""
                ZK.LabelStrWordUcode = ""

                For i = 0 To ZK.ZK_Num_HZ - 1
                    ' Adding 65536 before Hex forces five hex digits, and Mid keeps the last four,
                    ' giving a zero-padded code. For example, 65 becomes 10041 and then 0041,
                    ' which ChrW turns into A.
                    tempstr = Mid(Hex(InData(i) + 65536), 2, 4)
                    ZK.StrWordUcode = ZK.StrWordUcode & tempstr
                    ZK.StrWord = ZK.StrWord & ChrW(CInt("&h" & tempstr))
                Next


                For i = 0 To ZK.ZK_Num_OHZ - 1
                    tempstr = Mid(Hex(InData(i + ZK.ZK_Num_HZ) + 65536), 2, 4)
                    ZK.OtherStrWordUcode = ZK.OtherStrWordUcode & tempstr
                    ZK.OtherStrWord = ZK.OtherStrWord & ChrW(CInt("&h" & tempstr))
                Next

                For i = 0 To ZK.ZK_Num_OASC - 1
                    tempstr = Mid(Hex(InData(i + ZK.ZK_Num_HZ + ZK.ZK_Num_OHZ) + 65536), 2, 4)
                    ZK.OtherStrAscUcode = ZK.OtherStrAscUcode & tempstr
                    ZK.OtherStrAsc = ZK.OtherStrAsc & ChrW(CInt("&h" & tempstr))
                Next

                For i = 0 To ZK.ZK_Num_Label - 1
                    tempstr = Mid(Hex(InData(i + ZK.ZK_Num_HZ + ZK.ZK_Num_OHZ + ZK.ZK_Num_OASC) + 65536), 2, 4)
                    ZK.LabelStrWordUcode = ZK.LabelStrWordUcode & tempstr
                    ZK.LabelStrWord = ZK.LabelStrWord & ChrW(CInt("&h" & tempstr))
                Next
                ComCmd.ReadUcode = False


            Case Else
                ' After step 13 the cycle sets 1, so the next call polls at step 2.
                WorkNum = 1

        End Select

    End Sub

    ''' <summary>
    ''' Clears IFWriteContrPassword and puts module entry 3 back to its InitValue. Steps 5 and 6
    ''' call it on failures, and step 5 also calls it after the module read, so entry 3 holds
    ''' InitValue after a completed configuration read.
    ''' </summary>
    Sub RestoreInitPassword()
        IFWriteContrPassword = False
        BigConfig_Module.ConfigList(3).IndataValue = BigConfig_Module.ConfigList(3).InitValue
    End Sub

End Module
