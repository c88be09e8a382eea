' Holds fixed label and message text as public string arrays, most grouped into parallel sets. In
' each set the _C member holds simplified Chinese, _TW traditional Chinese and _E English, and the
' same zero-based index carries the same meaning in each language. There are no methods: a reader
' picks the array for its language and indexes it with an option or event code. Many labels start
' with a number equal to their own index. ReadOnly fixes only the array reference, and info_Text
' and EventAlarmStr lack even that. Changing one array of a set without its siblings shifts every
' later meaning.
Partial Module ParaSet_HEM4300RCU
#Region "更新"
    ''' <summary>
    ''' Operating-mode labels: index 0 is stop, 1 manual, 2 auto. Mode_C lists auto first, so an
    ''' index taken from one of these sets names a different mode in the other.
    ''' </summary>
    Public ReadOnly SDModule_C() As String = {"停机模式", "手动模式", "自动模式"}
    Public ReadOnly SDModule_TW() As String = {"停機模式", "手動模式", "自動模式"}
    Public ReadOnly SDModule_E() As String = {"Stop Mode", "Manual Mode", "Auto Mode"}


    ''' <summary>
    ''' Start/stop control source: 0 is the controller keys only, 1 communication only, 2 both
    ''' together. ControlType_C, whose name differs by one letter, is a separate two-entry list of
    ''' instrument versus control mode.
    ''' </summary>
    Public ReadOnly ContrlType_C() As String = {"按键起停控制", "通信起停控制", "按键+通信起停控制"}
    Public ReadOnly ContrlType_TW() As String = {"按鍵起停控制", "通信起停控制", "按鍵+通信起停控制"}
    Public ReadOnly ContrlType_E() As String = {"Controller Key Start Stop", "Comm.Start Stop", "Key + Comm.Start Stop"}

    ''' <summary>
    ''' Three language choices: simplified Chinese, English and other. Language_4100 holds only the
    ''' first two, with the same meaning at indices 0 and 1, so only index 2 is unique to this set.
    ''' </summary>
    Public ReadOnly Language_C() As String = {"简体中文", "英文", "其它"}
    Public ReadOnly Language_TW() As String = {"簡體中文", "英文", "其它"}
    Public ReadOnly Language_E() As String = {"Simplified Chinese", "English", "Other"}

    ''' <summary>
    ''' Two-entry language list whose indices 0 and 1 mean the same as in Language.
    ''' </summary>
    Public ReadOnly Language_4100_C() As String = {"简体中文", "英文"}
    Public ReadOnly Language_4100_TW() As String = {"簡體中文", "英文"}
    Public ReadOnly Language_4100_E() As String = {"Simplified Chinese", "English"}

    ''' <summary>
    ''' Baud-rate labels with only a _C array and no _TW or _E sibling, since the text holds no
    ''' words to translate. Each step doubles the rate, so label i is 2400 × 2^i; index 2 gives 2400
    ''' × 4 = 9600bps, and the highest index, 3, gives 19200bps.
    ''' </summary>
    Public ReadOnly Bit_C() As String = {"2400bps", "4800bps", "9600bps", "19200bps"}
    ''' <summary>
    ''' Stop-bit labels where index 0 means one stop bit and index 1 means two, so the count is
    ''' index + 1. The StopBit arrays further down use the reverse order.
    ''' </summary>
    Public ReadOnly StopBit_4100_C() As String = {"1个停止位", "2个停止位"}
    Public ReadOnly StopBit_4100_TW() As String = {"1個停止位", "2個停止位"}
    Public ReadOnly StopBit_4100_E() As String = {"1 StopBits", "2 StopBits"}

    ''' <summary>
    ''' Parity labels: 0 none, 1 odd, 2 even.
    ''' </summary>
    Public ReadOnly JY_C() As String = {"无校验", "奇校验", "偶校验"}
    Public ReadOnly JY_TW() As String = {"無校驗", "奇校驗", "偶校驗"}
    Public ReadOnly JY_E() As String = {"None Parity", "Odd Parity", "Even Parity"}

    ''' <summary>
    ''' Theme labels: 0 is the default theme and 1 the only alternative.
    ''' </summary>
    Public ReadOnly Theme_C() As String = {"默认主题", "主题1"}
    Public ReadOnly Theme_TW() As String = {"默認主題", "主題1"}
    Public ReadOnly Theme_E() As String = {"Default Theme", "Theme 1"}

    ''' <summary>
    ''' Each label carries its own index as a prefix: 0 is a local module and 1 a remote module.
    ''' </summary>
    Public ReadOnly ModuleType_C() As String = {"0 本地模块", "1 远程模块"}
    Public ReadOnly ModuleType_TW() As String = {"0 本地模塊", "1 遠程模塊"}
    Public ReadOnly ModuleType_E() As String = {"0 Local Module", "1 Remote Module"}

    ''' <summary>
    ''' Display-item labels for codes 0 to 17, 18 entries, each starting with its own index;
    ''' FuelShow_C(5), for example, begins "5" and names fuel level. Items 9–14 are programmable
    ''' sensors 1–6 in order, so sensor n sits at index n + 8 (sensor 3 → 11). The _TW and _E arrays
    ''' below keep the same 18 positions.
    ''' </summary>
    Public ReadOnly FuelShow_C() As String = {"0 默认",
                                        "1 DPF出口温度",
                                        "2 尿素液位",
                                        "3 发动机温度",
                                        "4 发动机油压",
                                        "5 燃油位",
                                        "6 液压温度",
                                        "7 排气温度",
                                        "8 电池电压",
                                        "9 可编程传感器1",
                                        "10 可编程传感器2",
                                        "11 可编程传感器3",
                                        "12 可编程传感器4",
                                        "13 可编程传感器5",
                                        "14 可编程传感器6",
                                        "15 瞬时油耗",
                                        "16 累计油耗",
                                        "17 发动机负载率"}
    Public ReadOnly FuelShow_TW() As String = {"0 默認",
                                        "1 DPF出口溫度",
                                        "2 尿素液位",
                                        "3 發動機溫度",
                                        "4 發動機油壓",
                                        "5 燃油位",
                                        "6 液壓溫度",
                                        "7 排氣溫度",
                                        "8 電池電壓",
                                        "9 可編程感測器1",
                                        "10 可編程感測器2",
                                        "11 可編程感測器3",
                                        "12 可編程感測器4",
                                        "13 可編程感測器5",
                                        "14 可編程感測器6",
                                        "15 瞬時油耗",
                                        "16 累計油耗",
                                        "17 發動機負載率"}
    ''' <summary>
    ''' Entry 0 of the English list ends with a space after "Default", so its length and exact text
    ''' differ from the trimmed word.
    ''' </summary>
    Public ReadOnly FuelShow_E() As String = {"0 Default ",
                                        "1 DPF Outlet Temp",
                                        "2 DEF Level",
                                        "3 Engine Temp",
                                        "4 Engine OP",
                                        "5 Fuel Level",
                                        "6 Hydraulic Temp.",
                                        "7 Discharge Temp.",
                                        "8 Battery Voltage",
                                        "9 Flexible Sensor 1",
                                        "10 Flexible Sensor 2",
                                        "11 Flexible Sensor 3",
                                        "12 Flexible Sensor 4",
                                        "13 Flexible Sensor 5",
                                        "14 Flexible Sensor 6",
                                        "15 FuelCons",
                                        "16 TotalFuel",
                                        "17 Load Ratio"}

    ''' <summary>
    ''' Stop-bit labels in reverse order: index 0 reads "2" and index 1 reads "1". Here the index is
    ''' not the count minus one, as it is in StopBit_4100. All three language arrays hold the same
    ''' two digit strings.
    ''' </summary>
    Public ReadOnly StopBit_C() As String = {"2", "1"}
    Public ReadOnly StopBit_TW() As String = {"2", "1"}
    Public ReadOnly StopBit_E() As String = {"2", "1"}

    ''' <summary>
    ''' CAN bus rate labels with only a _C array. Each prefix equals its index and each rate doubles
    ''' the one before, 125 × 2^i kbps, so index 2 gives 125 × 4 = 500kbps.
    ''' </summary>
    Public ReadOnly Can_C() As String = {"0 125kbps", "1 250kbps", "2 500kbps"}

    ''' <summary>
    ''' Two modes with index prefixes: 0 instrument mode, 1 control mode. This set is separate from
    ''' ContrlType, which lists start/stop control sources.
    ''' </summary>
    Public ReadOnly ControlType_C() As String = {"0 仪表模式", "1 控制模式"}
    Public ReadOnly ControlType_TW() As String = {"0 儀錶模式", "1 控制模式"}
    Public ReadOnly ControlType_E() As String = {"0 Instrument Mode", "1 Control Mode"}

    ''' <summary>
    ''' Load control selections 0–3. Index 0 is plain load control and 1–3 are the numbered ones, so
    ''' the number in each text equals its index. This set is declared English first, then
    ''' traditional, then simplified, which has no effect on indexing.
    ''' </summary>
    Public ReadOnly LoadSelect_E() As String = {"0 Load Control", "1 Load Control 1", "2 Load Control 2", "3 Load Control 3"}
    Public ReadOnly LoadSelect_TW() As String = {"0 加載控制", "1 加載控制1", "2 加載控制2", "3 加載控制3"}
    Public ReadOnly LoadSelect_C() As String = {"0 加载控制", "1 加载控制1", "2 加载控制2", "3 加载控制3"}

    ''' <summary>
    ''' Speed signal source with index prefixes: 0 is a speed sensor and 1 the source labelled W/L.
    ''' </summary>
    Public ReadOnly SpeedSignal_C() As String = {"0 转速传感器", "1 W/L"}
    Public ReadOnly SpeedSignal_TW() As String = {"0 轉速傳感器", "1 W/L"}
    Public ReadOnly SpeedSignal_E() As String = {"0 Speed Sensor", "1 W/L"}

    ''' <summary>
    ''' Speed-adjust method with prefixes equal to the index: 0 not used, 1 relay, 2 CAN. The next
    ''' two sets keep index 0 but change what 1 or 2 mean, so an index must be read through the set
    ''' it came from.
    ''' </summary>
    Public ReadOnly AdjSpeedType_C() As String = {"0 未使用", "1 继电器调速", "2 CAN调速"}
    Public ReadOnly AdjSpeedType_TW() As String = {"0 未使用", "1 繼電器調速", "2 CAN調速"}
    Public ReadOnly AdjSpeedType_E() As String = {"0 Not Used", "1 Relay AdjSpeed", "2 CAN AdjSpeed"}

    ''' <summary>
    ''' Same layout as AdjSpeedType, except that index 2 names GOV speed adjustment instead of CAN;
    ''' indices 0 and 1 match it.
    ''' </summary>
    Public ReadOnly AdjSpeedType4000_C() As String = {"0 未使用", "1 继电器调速", "2 GOV调速"}
    Public ReadOnly AdjSpeedType4000_TW() As String = {"0 未使用", "1 繼電器調速", "2 GOV調速"}
    Public ReadOnly AdjSpeedType4000_E() As String = {"0 Not Used", "1 Relay AdjSpeed", "2 GOV AdjSpeed"}

    ''' <summary>
    ''' Third speed-adjust list: index 0 is still not used, but 1 and 2 mean manual and automatic
    ''' adjustment rather than relay and CAN or GOV. TCSelect holds a similar no/manual/auto triple.
    ''' </summary>
    Public ReadOnly AdjSpeedType4300_C() As String = {"0 未使用", "1 手动调速", "2 自动调速"}
    Public ReadOnly AdjSpeedType4300_TW() As String = {"0 未使用", "1 手動調速", "2 自動調速"}
    Public ReadOnly AdjSpeedType4300_E() As String = {"0 Not Used", "1 Manual AdjSpeed", "2 Auto AdjSpeed"}

    ''' <summary>
    ''' Ten mode names without numeric prefixes, at indices 0–9: lock, alarm-stop inhibit, panel key
    ''' inhibit, instrument, speed-adjust, remote control, stop, manual, remote CAN control and
    ''' neutral switch input. With no prefix in the text the index alone identifies each entry, so
    ''' inserting an entry moves every later one.
    ''' </summary>
    Public ReadOnly Mode4300_C() As String = {"锁机模式", "报警停机禁止", "面板按键禁止", "仪表模式", "调速模式", "遥控模式", "停机模式", "手动模式", "远程CAN控制", "空挡开关输入"}
    Public ReadOnly Mode4300_TW() As String = {"鎖機模式", "報警停機禁止", "面板按鍵禁止", "儀錶模式", "調速模式", "遙控模式", "停機模式", "手動模式", "遠程CAN控制", "空擋開關輸入"}
    Public ReadOnly Mode4300_E() As String = {"Lock Mode", "Alarm Stop Inhibit", "Panel Lock", "Instrument Mode", "AdjSpeed Mode", "Remote Mode", "Stop Mode", "Manual Mode", "Remote Control CAN", "Neutral Switch Input"}

    ''' <summary>
    ''' Engine type labels for codes 00 to 39, written over four source lines, 40 entries in all;
    ''' each text begins with a two-digit code equal to its index, so EngineType_C(14) begins "14".
    ''' Eleven codes (02, 04–06, 10, 12, 13, 17, 23–25) hold only the reserved marker, and removing
    ''' any of them would shift every later code. The other language arrays copy the model names
    ''' unchanged and translate only the generic words.
    ''' </summary>
    Public ReadOnly EngineType_C() As String = {"00 非电喷机组", "01 通用电喷机组", "02 保留", "03 CUMMINS-CM850", "04 保留", "05 保留", "06 保留", "07 CUMMINS-CM570", "08 CUMMINS-PCC13XX", "09 CUMMINS-QSZ13", "10 保留",
                                                  "11 PERKINS-1100", "12 保留", "13 保留", "14 VOLVO", "15 VOLVO-EMS2", "16 VOLVO-EMS2b", "17 保留", "18 DEUTZ-EMR2", "19 DEUTZ-EMR3", "20 SCANIA-S8", "21 SCANIA-KW2000",
                                                  "22 SCANIA-S8(5)", "23 保留", "24 保留", "25 保留", "26 MTU-ADEC", "27 MTU-ADEC-SAM", "28 YUCHAI-TIER4", "29 NEW-WIND", "30 CUMMINS-QSG12", "31 WISE13-TIER4",
                                                  "32 BOSCH", "33 YANMAR", "34 GTSC1", "35 KOHLER", "36 YUCHAI", "37 DEUTZ", "38 CUMMINS-CM2880", "39 GTSC1-PLUS"}
    Public ReadOnly EngineType_TW() As String = {"00 非電噴機組", "01 通用電噴機組", "02 保留", "03 CUMMINS-CM850", "04 保留", "05 保留", "06 保留", "07 CUMMINS-CM570", "08 CUMMINS-PCC13XX", "09 CUMMINS-QSZ13", "10 保留",
                                                    "11 PERKINS-1100", "12 保留", "13 保留", "14 VOLVO", "15 VOLVO-EMS2", "16 VOLVO-EMS2b", "17 保留", "18 DEUTZ-EMR2", "19 DEUTZ-EMR3", "20 SCANIA-S8", "21 SCANIA-KW2000",
                                                    "22 SCANIA-S8(5)", "23 保留", "24 保留", "25 保留", "26 MTU-ADEC", "27 MTU-ADEC-SAM", "28 YUCHAI-TIER4", "29 NEW-WIND", "30 CUMMINS-QSG12", "31 WISE13-TIER4",
                                                    "32 BOSCH", "33 YANMAR", "34 GTSC1", "35 KOHLER", "36 YUCHAI", "37 DEUTZ", "38 CUMMINS-CM2880", "39 GTSC1-PLUS"}
    Public ReadOnly EngineType_E() As String = {"00 Non-ECU", "01 General ECU", "02 Reserved", "03 CUMMINS-CM850", "04 Reserved", "05 Reserved", "06 Reserved", "07 CUMMINS-CM570", "08 CUMMINS-PCC13XX", "09 CUMMINS-QSZ13", "10 Reserved",
                                                    "11 PERKINS-1100", "12 Reserved", "13 Reserved", "14 VOLVO", "15 VOLVO-EMS2", "16 VOLVO-EMS2b", "17 Reserved", "18 DEUTZ-EMR2", "19 DEUTZ-EMR3", "20 SCANIA-S8", "21 SCANIA-KW2000",
                                                    "22 SCANIA-S8(5)", "23 Reserved", "24 Reserved", "25 Reserved", "26 MTU-ADEC", "27 MTU-ADEC-SAM", "28 YUCHAI-TIER4", "29 NEW-WIND", "30 CUMMINS-QSG12", "31 WISE13-TIER4",
                                                    "32 BOSCH", "33 YANMAR", "34 GTSC1", "35 KOHLER", "36 YUCHAI", "37 DEUTZ", "38 CUMMINS-CM2880", "39 GTSC1-PLUS"}

    ''' <summary>
    ''' ECU fault action with shutdown first: 0 shutdown, 1 warning, 2 no action. InputAT and
    ''' SensorAction put warning at 0 and shutdown at 1, so the same index means a different action
    ''' in those sets.
    ''' </summary>
    Public ReadOnly ECUAction_C() As String = {"报警停机", "警告", "无动作"}
    Public ReadOnly ECUAction_TW() As String = {"報警停機", "警告", "無動作"}
    Public ReadOnly ECUAction_E() As String = {"Shutdown", "Warning", "No Action"}


    ''' <summary>
    ''' Suction pump choice with prefixes equal to the index: 0 not used, 1 diesel-driven, 2
    ''' electrically driven.
    ''' </summary>
    Public ReadOnly SelfprimingPumpType_C() As String = {"0 未使用", "1 柴驱吸水泵", "2 电控吸水泵"}
    Public ReadOnly SelfprimingPumpType_TW() As String = {"0 未使用", "1 柴驅吸水泵", "2 電控吸水泵"}
    Public ReadOnly SelfprimingPumpType_E() As String = {"0 Not Used", "1 D-driven Suction Pump", "2 E-driven Suction Pump"}

    ''' <summary>
    ''' Three-way enable: 0 disabled, 1 enabled, 2 enabled only while speed is adjusted
    ''' automatically.
    ''' </summary>
    Public ReadOnly UloadIdleRunEnable_C() As String = {"不使能", "使能", "仅自动调速时使能"}
    Public ReadOnly UloadIdleRunEnable_TW() As String = {"不使能", "使能", "僅自動調速時使能"}
    Public ReadOnly UloadIdleRunEnable_E() As String = {"Disable", "Enable", "Enable Only Auto Adjust Speed"}

    ''' <summary>
    ''' Two actions: 0 warning, 1 shutdown. InputAT and SensorAction extend this order with "no
    ''' action" at index 2, so indices 0 and 1 mean the same there.
    ''' </summary>
    Public ReadOnly ActionType_C() As String = {"警告", "报警停机"}
    Public ReadOnly ActionType_TW() As String = {"警告", "報警停機"}
    Public ReadOnly ActionType_E() As String = {"Warning", "Shutdown"}

    ''' <summary>
    ''' Input active sense: 0 is active when closed, 1 active when open.
    ''' </summary>
    Public ReadOnly InputAV_C() As String = {"闭合有效", "断开有效"}
    Public ReadOnly InputAV_TW() As String = {"閉合有效", "斷開有效"}
    Public ReadOnly InputAV_E() As String = {"Close to Activate", "Open to Activate"}

    ''' <summary>
    ''' Input alarm action: 0 warning, 1 shutdown, 2 no action, identical in order and text to
    ''' SensorAction.
    ''' </summary>
    Public ReadOnly InputAT_C() As String = {"警告", "报警停机", "无动作"}
    Public ReadOnly InputAT_TW() As String = {"警告", "報警停機", "無動作"}
    Public ReadOnly InputAT_E() As String = {"Warning", "Shutdown", "No Action"}

    ''' <summary>
    ''' When an input is checked: 0 after the safety delay, 1 from the start of cranking, 2 always,
    ''' 3 never. The English labels keep the same four positions.
    ''' </summary>
    Public ReadOnly InputRanage_C() As String = {"安全延时后有效", "起动开始有效", "一直有效", "无效"}
    Public ReadOnly InputRanage_TW() As String = {"安全延時後有效", "起動開始有效", "一直有效", "無效"}
    Public ReadOnly InputRanage_E() As String = {"From Safety on", "From Crank", "Always", "Never"}

    ''' <summary>
    ''' Signal level labels with index prefixes: 0 low level, 1 high level.
    ''' </summary>
    Public ReadOnly InputDP_C() As String = {"0 低电平", "1 高电平"}
    Public ReadOnly InputDP_TW() As String = {"0 低電平", "1 高電平"}
    Public ReadOnly InputDP_E() As String = {"0 Low Level", "1 High Level"}

    ''' <summary>
    ''' Run mode: 0 auto, 1 manual, 2 pure electric. The English label at index 1 ends with a space.
    ''' </summary>
    Public ReadOnly Mode_C() As String = {"自动模式", "手动模式", "纯电模式"}
    Public ReadOnly Mode_TW() As String = {"自動模式", "手動模式", "純電模式"}
    Public ReadOnly Mode_E() As String = {"Auto Mode", "Manual Mode ", "Pure Electric Mode"}

    ''' <summary>
    ''' Input function labels for codes 00 to 59, 60 entries, each with a two-digit prefix equal to
    ''' its index; Input_C(28), for example, begins "28" and names remote start/stop. Codes 15, 19,
    ''' 20, 23, 31, 45, 46, 48 and 55 and 57–59 hold the reserved marker. Codes 32–41 are simulated
    ''' panel keys: stop, start, load, reset, then F1–F6. Simulated Fn is therefore code 35 + n (F3
    ''' → 38).
    ''' </summary>
    Public ReadOnly Input_C() As String = {"00 未使用",
                                  "01 用户自定义",
                                  "02 报警静音",
                                  "03 报警复位",
                                  "04 紧急停机输入",
                                  "05 灯测试",
                                  "06 面板按键禁止",
                                  "07 起动成功输入",
                                  "08 液晶背光关闭输入",
                                  "09 本地/远程控制(CAN)",
                                  "10 禁止本地调速输入",
                                  "11 空挡开关输入",
                                  "12 按键/输入口调速",
                                  "13 怠速/高速(记忆)",
                                  "14 怠速/高速",
                                  "15 保留",
                                  "16 DPF手动再生请求",
                                  "17 DPF再生禁止",
                                  "18 DPF再生测试模式",
                                  "19 保留",
                                  "20 保留",
                                  "21 报警停机禁止",
                                  "22 本地/远程油门通道",
                                  "23 保留",
                                  "24 遥控模式",
                                  "25 外部充电器充电失败",
                                  "26 温度高停机输入",
                                  "27 油压低停机输入",
                                  "28 远程开停机输入",
                                  "29 升速输入",
                                  "30 降速输入",
                                  "31 保留",
                                  "32 模拟停机按键",
                                  "33 模拟起动按键",
                                  "34 模拟加载按键",
                                  "35 模拟复位按键",
                                  "36 模拟F1按键",
                                  "37 模拟F2按键",
                                  "38 模拟F3按键",
                                  "39 模拟F4按键",
                                  "40 模拟F5按键",
                                  "41 模拟F6按键",
                                  "42 选择性配置1有效",
                                  "43 选择性配置2有效",
                                  "44 选择性配置3有效",
                                  "45 保留",
                                  "46 保留",
                                  "47 加载输入",
                                  "48 保留",
                                  "49 空滤堵塞输入",
                                  "50 正转输入",
                                  "51 反转输入",
                                  "52 轻夹输入",
                                  "53 正转限位输入",
                                  "54 反转限位输入",
                                  "55 保留",
                                  "56 钥匙上电信号输入",
                                  "57 保留",
                                  "58 保留",
                                  "59 保留"}
    Public ReadOnly Input_TW() As String = {"00 未使用",
                                  "01 用戶自定義",
                                  "02 報警靜音",
                                  "03 報警複位",
                                  "04 緊急停機輸入",
                                  "05 燈測試",
                                  "06 面板按鍵禁止",
                                  "07 起動成功輸入",
                                  "08 液晶背光關閉輸入",
                                  "09 本地/遠程控制(CAN)",
                                  "10 禁止本地調速輸入",
                                  "11 空擋開關輸入",
                                  "12 按鍵/輸入口調速",
                                  "13 怠速/高速(記憶)",
                                  "14 怠速/高速",
                                  "15 保留",
                                  "16 DPF手動再生請求",
                                  "17 DPF再生禁止",
                                  "18 DPF再生測試模式",
                                  "19 保留",
                                  "20 保留",
                                  "21 報警停機禁止",
                                  "22 本地/遠程油門通道",
                                  "23 保留",
                                  "24 遙控模式",
                                  "25 外部充電器充電失敗",
                                  "26 溫度高停機輸入",
                                  "27 油壓低停機輸入",
                                  "28 遠程開停機輸入",
                                  "29 升速輸入",
                                  "30 降速輸入",
                                  "31 保留",
                                  "32 模擬停機按鍵",
                                  "33 模擬起動按鍵",
                                  "34 模擬加載按鍵",
                                  "35 模擬複位按鍵",
                                  "36 模擬F1按鍵",
                                  "37 模擬F2按鍵",
                                  "38 模擬F3按鍵",
                                  "39 模擬F4按鍵",
                                  "40 模擬F5按鍵",
                                  "41 模擬F6按鍵",
                                  "42 選擇性配置1有效",
                                  "43 選擇性配置2有效",
                                  "44 選擇性配置3有效",
                                  "45 保留",
                                  "46 保留",
                                  "47 加載輸入",
                                  "48 保留",
                                  "49 空濾堵塞輸入",
                                  "50 正轉輸入",
                                  "51 反轉輸入",
                                  "52 輕夾輸入",
                                  "53 正轉限位輸入",
                                  "54 反轉限位輸入",
                                  "55 保留",
                                  "56 鑰匙上電信號輸入",
                                  "57 保留",
                                  "58 保留",
                                  "59 保留"}
    Public ReadOnly Input_E() As String = {"00 Not Used",
                                  "01 User Configured",
                                  "02 Alarm Mute",
                                  "03 Alarm Reset",
                                  "04 Emergency Stop Input",
                                  "05 Lamp Test",
                                  "06 Panel Lock",
                                  "07 Crank Success Input",
                                  "08 Backlight Off",
                                  "09 Local/Remote(CAN)",
                                  "10 LocalAdjSpeedInhibit",
                                  "11 Neutral Switch Input",
                                  "12 Key/Input AdjSpeed",
                                  "13 Idle/High(Memory) ",
                                  "14 Idle/High Speed",
                                  "15 Reserved",
                                  "16 DPF Manual Request",
                                  "17 DPF Inhibit",
                                  "18 DPF Test Mode",
                                  "19 Reserved",
                                  "20 Reserved",
                                  "21 Alarm Stop Inhibit",
                                  "22 Local/RemoteThrottle",
                                  "23 Reserved",
                                  "24 Remote Control",
                                  "25 External ChargeFail",
                                  "26 High Temp Shutdown",
                                  "27 Low OP Shutdown",
                                  "28 Remote Start Stop",
                                  "29 Raise Speed",
                                  "30 Drop Speed",
                                  "31 Reserved",
                                  "32 Simulate Stop Key",
                                  "33 Simulate Start Key",
                                  "34 Simulate Load Key",
                                  "35 Simulate ResetKey",
                                  "36 Simulate F1 Key",
                                  "37 Simulate F2 Key",
                                  "38 Simulate F3 Key",
                                  "39 Simulate F4 Key",
                                  "40 Simulate F5 Key",
                                  "41 Simulate F6 Key",
                                  "42 Alt.Config 1 Active",
                                  "43 Alt.Config 2 Active",
                                  "44 Alt.Config 3 Active",
                                  "45 Reserved",
                                  "46 Reserved",
                                  "47 Load Input",
                                  "48 Reserved",
                                  "49 AirFilter Blocked",
                                  "50 Forward Input",
                                  "51 Backward Input",
                                  "52 Light Clamp Input",
                                  "53 Forward Limit",
                                  "54 Backward Limit",
                                  "55 Reserved",
                                  "56 KeySwitch Input",
                                  "57 Reserved",
                                  "58 Reserved",
                                  "59 Reserved"}

    ''' <summary>
    ''' Output contact sense: 0 normally open, 1 normally closed.
    ''' </summary>
    Public ReadOnly OutputAV_C() As String = {"常开输出", "常闭输出"}
    Public ReadOnly OutputAV_TW() As String = {"常開輸出", "常閉輸出"}
    Public ReadOnly OutputAV_E() As String = {"Output(N/O)", "Output(N/C)"}

    ''' <summary>
    ''' Output closing condition: 0 closes while the function is inactive, 1 closes while it is
    ''' active. The English texts shorten these to "Deactivated" and "Active".
    ''' </summary>
    Public ReadOnly OutputAndAV_C() As String = {"无效时闭合", "有效时闭合"}
    Public ReadOnly OutputAndAV_TW() As String = {"無效時閉合", "有效時閉合"}
    Public ReadOnly OutputAndAV_E() As String = {"Deactivated", "Active"}

    ''' <summary>
    ''' Output function labels for codes 000 to 139, 140 entries, each prefix the three-digit form
    ''' of its index. Codes 001–006 are custom periods, 007–012 custom combinations and 059–066
    ''' inputs 1–8 active, and 086–100 are all reserved. Codes 101–124 are six programmable sensors
    ''' in runs of four (high warn, low warn, high shutdown, low shutdown), so sensor n's
    ''' low-shutdown code is 100 + 4n (sensor 3 → 112).
    ''' </summary>
    Public ReadOnly Output_C() As String = {"000 未使用",
                                    "001 自定义时间段输出1",
                                    "002 自定义时间段输出2",
                                    "003 自定义时间段输出3",
                                    "004 自定义时间段输出4",
                                    "005 自定义时间段输出5",
                                    "006 自定义时间段输出6",
                                    "007 自定义组合输出1",
                                    "008 自定义组合输出2",
                                    "009 自定义组合输出3",
                                    "010 自定义组合输出4",
                                    "011 自定义组合输出5",
                                    "012 自定义组合输出6",
                                    "013 过载输出控制",
                                    "014 保留",
                                    "015 风门控制",
                                    "016 音响报警",
                                    "017 百叶窗控制",
                                    "018 燃油泵控制",
                                    "019 加热器控制",
                                    "020 冷却器控制",
                                    "021 预供燃油输出",
                                    "022 预热输出",
                                    "023 机油预润滑输出",
                                    "024 远程控制",
                                    "025 比例阀控制输出",
                                    "026 加载控制",
                                    "027 保留",
                                    "028 起动继电器输出",
                                    "029 燃油继电器输出",
                                    "030 怠速控制",
                                    "031 升速输出",
                                    "032 降速输出",
                                    "033 得电停机控制",
                                    "034 运行钥匙开关控制",
                                    "035 ECU停机",
                                    "036 ECU电源",
                                    "037 后处理电源",
                                    "038 起动成功输出",
                                    "039 正常运行输出",
                                    "040 保留",
                                    "041 保留",
                                    "042 公共报警",
                                    "043 公共停机报警",
                                    "044 公共警告报警",
                                    "045 保留",
                                    "046 电池电压过高",
                                    "047 电池电压过低",
                                    "048 充电失败",
                                    "049 保留",
                                    "050 ECU警告报警",
                                    "051 ECU停机报警",
                                    "052 ECU通信失败",
                                    "053 保留",
                                    "054 NCD灯输出",
                                    "055 再生请求灯输出",
                                    "056 再生禁止灯输出",
                                    "057 排气温度灯输出",
                                    "058 再生应答灯输出",
                                    "059 输入口1有效",
                                    "060 输入口2有效",
                                    "061 输入口3有效",
                                    "062 输入口4有效",
                                    "063 输入口5有效",
                                    "064 输入口6有效",
                                    "065 输入口7有效",
                                    "066 输入口8有效",
                                    "067 紧急停机报警",
                                    "068 起动失败报警",
                                    "069 停机失败警告",
                                    "070 保留",
                                    "071 保留",
                                    "072 发动机超速警告",
                                    "073 发动机超速停机",
                                    "074 发动机欠速警告",
                                    "075 保留",
                                    "076 加载控制1",
                                    "077 加载控制2",
                                    "078 加载控制3",
                                    "079 发动机温度高警告",
                                    "080 发动机温度低警告",
                                    "081 发动机温度高停机",
                                    "082 保留",
                                    "083 发动机油压低警告",
                                    "084 发动机油压低停机",
                                    "085 发动机油压开路",
                                    "086 保留",
                                    "087 保留",
                                    "088 保留",
                                    "089 保留",
                                    "090 保留",
                                    "091 保留",
                                    "092 保留",
                                    "093 保留",
                                    "094 保留",
                                    "095 保留",
                                    "096 保留",
                                    "097 保留",
                                    "098 保留",
                                    "099 保留",
                                    "100 保留",
                                    "101 传感器1高警告",
                                    "102 传感器1低警告",
                                    "103 传感器1高停机",
                                    "104 传感器1低停机",
                                    "105 传感器2高警告",
                                    "106 传感器2低警告",
                                    "107 传感器2高停机",
                                    "108 传感器2低停机",
                                    "109 传感器3高警告",
                                    "110 传感器3低警告",
                                    "111 传感器3高停机",
                                    "112 传感器3低停机",
                                    "113 传感器4高警告",
                                    "114 传感器4低警告",
                                    "115 传感器4高停机",
                                    "116 传感器4低停机",
                                    "117 传感器5高警告",
                                    "118 传感器5低警告",
                                    "119 传感器5高停机",
                                    "120 传感器5低停机",
                                    "121 传感器6高警告",
                                    "122 传感器6低警告",
                                    "123 传感器6高停机",
                                    "124 传感器6低停机",
                                    "125 尿素液位低警告",
                                    "126 尿素液位低停机",
                                    "127 负载率过高警告",
                                    "128 扭矩过高警告",
                                    "129 保留",
                                    "130 正转输出",
                                    "131 反转输出",
                                    "132 轻夹输出",
                                    "133 保留",
                                    "134 保留",
                                    "135 钥匙信号自锁控制",
                                    "136 BMS上电控制",
                                    "137 发动机预热状态",
                                    "138 油中有水报警",
                                    "139 保留"}

    Public ReadOnly Output_TW() As String = {"000 未使用",
                                    "001 自定義時間段輸出1",
                                    "002 自定義時間段輸出2",
                                    "003 自定義時間段輸出3",
                                    "004 自定義時間段輸出4",
                                    "005 自定義時間段輸出5",
                                    "006 自定義時間段輸出6",
                                    "007 自定義組合輸出1",
                                    "008 自定義組合輸出2",
                                    "009 自定義組合輸出3",
                                    "010 自定義組合輸出4",
                                    "011 自定義組合輸出5",
                                    "012 自定義組合輸出6",
                                    "013 過載輸出控制",
                                    "014 保留",
                                    "015 風門控制",
                                    "016 音響報警",
                                    "017 百葉窗控制",
                                    "018 燃油泵控制",
                                    "019 加熱器控制",
                                    "020 冷却器控制",
                                    "021 預供燃油輸出",
                                    "022 預熱輸出",
                                    "023 機油預潤滑輸出",
                                    "024 遠程控制",
                                    "025 比例閥控制輸出",
                                    "026 加載控制",
                                    "027 保留",
                                    "028 起動繼電器輸出",
                                    "029 燃油繼電器輸出",
                                    "030 怠速控制",
                                    "031 升速輸出",
                                    "032 降速輸出",
                                    "033 得電停機控制",
                                    "034 運行鑰匙開關控制",
                                    "035 ECU停機",
                                    "036 ECU電源",
                                    "037 後處理電源",
                                    "038 起動成功輸出",
                                    "039 正常運行輸出",
                                    "040 保留",
                                    "041 保留",
                                    "042 公共報警",
                                    "043 公共停機報警",
                                    "044 公共警告報警",
                                    "045 保留",
                                    "046 電池電壓過高",
                                    "047 電池電壓過低",
                                    "048 充電失敗",
                                    "049 保留",
                                    "050 ECU警告報警",
                                    "051 ECU停機報警",
                                    "052 ECU通信失敗",
                                    "053 保留",
                                    "054 NCD燈輸出",
                                    "055 再生請求燈輸出",
                                    "056 再生禁止燈輸出",
                                    "057 排氣溫度燈輸出",
                                    "058 再生應答燈輸出",
                                    "059 輸入口1有效",
                                    "060 輸入口2有效",
                                    "061 輸入口3有效",
                                    "062 輸入口4有效",
                                    "063 輸入口5有效",
                                    "064 輸入口6有效",
                                    "065 輸入口7有效",
                                    "066 輸入口8有效",
                                    "067 緊急停機報警",
                                    "068 起動失敗報警",
                                    "069 停機失敗警告",
                                    "070 保留",
                                    "071 保留",
                                    "072 發動機超速警告",
                                    "073 發動機超速停機",
                                    "074 發動機欠速警告",
                                    "075 保留",
                                    "076 加載控制1",
                                    "077 加載控制2",
                                    "078 加載控制3",
                                    "079 發動機溫度高警告",
                                    "080 發動機溫度低警告",
                                    "081 發動機溫度高停機",
                                    "082 保留",
                                    "083 發動機油壓低警告",
                                    "084 發動機油壓低停機",
                                    "085 發動機油壓開路",
                                    "086 保留",
                                    "087 保留",
                                    "088 保留",
                                    "089 保留",
                                    "090 保留",
                                    "091 保留",
                                    "092 保留",
                                    "093 保留",
                                    "094 保留",
                                    "095 保留",
                                    "096 保留",
                                    "097 保留",
                                    "098 保留",
                                    "099 保留",
                                    "100 保留",
                                    "101 傳感器1高警告",
                                    "102 傳感器1低警告",
                                    "103 傳感器1高停機",
                                    "104 傳感器1低停機",
                                    "105 傳感器2高警告",
                                    "106 傳感器2低警告",
                                    "107 傳感器2高停機",
                                    "108 傳感器2低停機",
                                    "109 傳感器3高警告",
                                    "110 傳感器3低警告",
                                    "111 傳感器3高停機",
                                    "112 傳感器3低停機",
                                    "113 傳感器4高警告",
                                    "114 傳感器4低警告",
                                    "115 傳感器4高停機",
                                    "116 傳感器4低停機",
                                    "117 傳感器5高警告",
                                    "118 傳感器5低警告",
                                    "119 傳感器5高停機",
                                    "120 傳感器5低停機",
                                    "121 傳感器6高警告",
                                    "122 傳感器6低警告",
                                    "123 傳感器6高停機",
                                    "124 傳感器6低停機",
                                    "125 尿素液位低警告",
                                    "126 尿素液位低停機",
                                    "127 負載率過高警告",
                                    "128 扭矩過高警告",
                                    "129 保留",
                                    "130 正轉輸出",
                                    "131 反轉輸出",
                                    "132 輕夾輸出",
                                    "133 保留",
                                    "134 保留",
                                    "135 鑰匙信號自鎖控製",
                                    "136 BMS上電控製",
                                    "137 發動機預熱狀態",
                                    "138 油中有水報警",
                                    "139 保留"}

    Public ReadOnly Output_E() As String = {"000 Not Used",
                                    "001 Custom Period 1",
                                    "002 Custom Period 2",
                                    "003 Custom Period 3",
                                    "004 Custom Period 4",
                                    "005 Custom Period 5",
                                    "006 Custom Period 6",
                                    "007 Custom Combined 1",
                                    "008 Custom Combined 2",
                                    "009 Custom Combined 3",
                                    "010 Custom Combined 4",
                                    "011 Custom Combined 5",
                                    "012 Custom Combined 6",
                                    "013 Overload Output",
                                    "014 Reserved",
                                    "015 Air Flap Control",
                                    "016 Audible Alarm",
                                    "017 Louver Control",
                                    "018 Fuel Pump Control",
                                    "019 Heater Control",
                                    "020 Cooler Control",
                                    "021 Fuel Pre-supply",
                                    "022 PreHeat Output",
                                    "023 Pre-lubricate",
                                    "024 Remote Control",
                                    "025 Proportional Value",
                                    "026 Load Control",
                                    "027 Reserved",
                                    "028 Start Relay",
                                    "029 Fuel Relay",
                                    "030 Idle Control",
                                    "031 Speed Raise Output",
                                    "032 Speed Drop Output",
                                    "033 Energise to Stop",
                                    "034 RunKeySwitchControl",
                                    "035 ECU Stop",
                                    "036 ECU Power Supply",
                                    "037 Aftertreat Power",
                                    "038 Crank Success",
                                    "039 Normal Running",
                                    "040 Reserved",
                                    "041 Reserved",
                                    "042 Common Alarm",
                                    "043 Common Shutdown",
                                    "044 Common Warning",
                                    "045 Reserved",
                                    "046 Battery Overvolt",
                                    "047 Battery Undervolt",
                                    "048 Failed to Charge",
                                    "049 Reserved",
                                    "050 ECU Warning",
                                    "051 ECU Shutdown",
                                    "052 ECU Comm.Fail",
                                    "053 Reserved",
                                    "054 NCD Lamp Output",
                                    "055 Regen Req Lamp",
                                    "056 Regen Inhibit Lamp",
                                    "057 Exhaust Temp Lamp",
                                    "058 Regen Ack Lamp",
                                    "059 Input 1 Active",
                                    "060 Input 2 Active",
                                    "061 Input 3 Active",
                                    "062 Input 4 Active",
                                    "063 Input 5 Active",
                                    "064 Input 6 Active",
                                    "065 Input 7 Active",
                                    "066 Input 8 Active",
                                    "067 Emergency Stop",
                                    "068 Failed to Start ",
                                    "069 Failed to Stop",
                                    "070 Reserved",
                                    "071 Reserved",
                                    "072 Over Speed Warn",
                                    "073 OverSpeedShutdown",
                                    "074 Under Speed Warn",
                                    "075 Reserved",
                                    "076 Load Control 1",
                                    "077 Load Control 2",
                                    "078 Load Control 3",
                                    "079 High Temp Warning",
                                    "080 Low Temp Warning",
                                    "081 High Temp Shutdown",
                                    "082 Reserved",
                                    "083 Engine Low OP Warn",
                                    "084 Engine Low OP Shut",
                                    "085 Engine OP Open",
                                    "086 Reserved",
                                    "087 Reserved",
                                    "088 Reserved",
                                    "089 Reserved",
                                    "090 Reserved",
                                    "091 Reserved",
                                    "092 Reserved",
                                    "093 Reserved",
                                    "094 Reserved",
                                    "095 Reserved",
                                    "096 Reserved",
                                    "097 Reserved",
                                    "098 Reserved",
                                    "099 Reserved",
                                    "100 Reserved",
                                    "101 Sensor 1 High Warn",
                                    "102 Sensor 1 Low Warn",
                                    "103 Sensor 1 High Shut",
                                    "104 Sensor 1 Low Shut",
                                    "105 Sensor 2 High Warn",
                                    "106 Sensor 2 Low Warn",
                                    "107 Sensor 2 High Shut",
                                    "108 Sensor 2 Low Shut",
                                    "109 Sensor 3 High Warn",
                                    "110 Sensor 3 Low Warn",
                                    "111 Sensor 3 High Shut",
                                    "112 Sensor 3 Low Shut",
                                    "113 Sensor 4 High Warn",
                                    "114 Sensor 4 Low Warn",
                                    "115 Sensor 4 High Shut",
                                    "116 Sensor 4 Low Shut",
                                    "117 Sensor 5 High Warn",
                                    "118 Sensor 5 Low Warn",
                                    "119 Sensor 5 High Shut",
                                    "120 Sensor 5 Low Shut",
                                    "121 Sensor 6 High Warn",
                                    "122 Sensor 6 Low Warn",
                                    "123 Sensor 6 High Shut",
                                    "124 Sensor 6 Low Shut",
                                    "125 DEF Level Low Warn",
                                    "126 DEF Level Low Shut",
                                    "127 Overload Warn",
                                    "128 OverTorque Warn",
                                    "129 Reserved",
                                    "130 Forward Output",
                                    "131 Invert Output",
                                    "132 LightClip Output",
                                    "133 Reserved",
                                    "134 Reserved",
                                    "135 Key Lock Output",
                                    "136 BMS Power Output",
                                    "137 Engine PreHeat ",
                                    "138 Water In Fuel",
                                    "139 Reserved"}

    ''' <summary>
    ''' The 4000 variant of the output list: codes 000–129, 130 entries, with prefixes matching the
    ''' index as in Output. Several codes differ from Output at the same number. Under-speed warning
    ''' is 070 here but 074 there, 041 is an automatic drain valve here but reserved there, and
    ''' 065–066 are reserved here but inputs 7–8 there. Codes 088–100 add fuel level and exhaust
    ''' pressure and temperature alarms. Only five programmable sensors appear, with 121–124
    ''' reserved. A code therefore cannot be read through the other list.
    ''' </summary>
    Public ReadOnly Output4000_C() As String = {"000 未使用",
                                    "001 自定义时间段输出1",
                                    "002 自定义时间段输出2",
                                    "003 自定义时间段输出3",
                                    "004 自定义时间段输出4",
                                    "005 自定义时间段输出5",
                                    "006 自定义时间段输出6",
                                    "007 自定义组合输出1",
                                    "008 自定义组合输出2",
                                    "009 自定义组合输出3",
                                    "010 自定义组合输出4",
                                    "011 自定义组合输出5",
                                    "012 自定义组合输出6",
                                    "013 保留",
                                    "014 保留",
                                    "015 风门控制",
                                    "016 音响报警",
                                    "017 百叶窗控制",
                                    "018 燃油泵控制",
                                    "019 加热器控制",
                                    "020 冷却器控制",
                                    "021 预供油输出",
                                    "022 保留",
                                    "023 机油预润滑输出",
                                    "024 远程控制",
                                    "025 保留",
                                    "026 加载控制",
                                    "027 保留",
                                    "028 起动继电器输出",
                                    "029 燃油继电器输出",
                                    "030 怠速控制",
                                    "031 升速输出",
                                    "032 降速输出",
                                    "033 得电停机控制",
                                    "034 运行钥匙开关控制",
                                    "035 ECU停机",
                                    "036 ECU电源",
                                    "037 保留",
                                    "038 起动成功输出",
                                    "039 正常运行输出",
                                    "040 保留",
                                    "041 自动排水阀控制输出",
                                    "042 公共报警",
                                    "043 公共停机报警",
                                    "044 公共警告报警",
                                    "045 保留",
                                    "046 电池电压过高",
                                    "047 电池电压过低",
                                    "048 充电失败",
                                    "049 保留",
                                    "050 ECU警告报警",
                                    "051 ECU停机报警",
                                    "052 ECU通信失败",
                                    "053 保留",
                                    "054 NCD灯输出",
                                    "055 再生请求灯输出",
                                    "056 再生禁止灯输出",
                                    "057 排气温度灯输出",
                                    "058 再生应答灯输出",
                                    "059 输入口1有效",
                                    "060 输入口2有效",
                                    "061 输入口3有效",
                                    "062 输入口4有效",
                                    "063 输入口5有效",
                                    "064 输入口6有效",
                                    "065 保留",
                                    "066 保留",
                                    "067 紧急停机报警",
                                    "068 起动失败报警",
                                    "069 停机失败警告",
                                    "070 发动机欠速警告",
                                    "071 发动机欠速停机",
                                    "072 发动机超速警告",
                                    "073 发动机超速停机",
                                    "074 保留",
                                    "075 保留",
                                    "076 加载控制1",
                                    "077 加载控制2",
                                    "078 加载控制3",
                                    "079 发动机温度高警告",
                                    "080 发动机温度低警告",
                                    "081 发动机温度高停机",
                                    "082 保留",
                                    "083 发动机油压低警告",
                                    "084 发动机油压低停机",
                                    "085 保留",
                                    "086 保留",
                                    "087 保留",
                                    "088 燃油位低警告",
                                    "089 保留",
                                    "090 燃油位低停机",
                                    "091 保留",
                                    "092 保留",
                                    "093 排气压力高警告",
                                    "094 排气压力低警告",
                                    "095 排气压力高停机",
                                    "096 排气压力低停机",
                                    "097 排气温度高警告",
                                    "098 排气温度低警告",
                                    "099 排气温度高停机",
                                    "100 排气温度低停机",
                                    "101 可编程传感器1高警告",
                                    "102 可编程传感器1低警告",
                                    "103 可编程传感器1高停机",
                                    "104 可编程传感器1低停机",
                                    "105 可编程传感器2高警告",
                                    "106 可编程传感器2低警告",
                                    "107 可编程传感器2高停机",
                                    "108 可编程传感器2低停机",
                                    "109 可编程传感器3高警告",
                                    "110 可编程传感器3低警告",
                                    "111 可编程传感器3高停机",
                                    "112 可编程传感器3低停机",
                                    "113 可编程传感器4高警告",
                                    "114 可编程传感器4低警告",
                                    "115 可编程传感器4高停机",
                                    "116 可编程传感器4低停机",
                                    "117 可编程传感器5高警告",
                                    "118 可编程传感器5低警告",
                                    "119 可编程传感器5高停机",
                                    "120 可编程传感器5低停机",
                                    "121 保留",
                                    "122 保留",
                                    "123 保留",
                                    "124 保留",
                                    "125 尿素液位低警告",
                                    "126 尿素液位低停机",
                                    "127 保留",
                                    "128 保留",
                                    "129 保留"}

    Public ReadOnly Output4000_TW() As String = {"000 未使用",
                                    "001 自定義時間段輸出1",
                                    "002 自定義時間段輸出2",
                                    "003 自定義時間段輸出3",
                                    "004 自定義時間段輸出4",
                                    "005 自定義時間段輸出5",
                                    "006 自定義時間段輸出6",
                                    "007 自定義組合輸出1",
                                    "008 自定義組合輸出2",
                                    "009 自定義組合輸出3",
                                    "010 自定義組合輸出4",
                                    "011 自定義組合輸出5",
                                    "012 自定義組合輸出6",
                                    "013 保留",
                                    "014 保留",
                                    "015 風門控制",
                                    "016 音響報警",
                                    "017 百葉窗控制",
                                    "018 燃油泵控制",
                                    "019 加熱器控制",
                                    "020 冷却器控制",
                                    "021 預供油輸出",
                                    "022 保留",
                                    "023 機油預潤滑輸出",
                                    "024 遠程控制",
                                    "025 保留",
                                    "026 加載控制",
                                    "027 保留",
                                    "028 起動繼電器輸出",
                                    "029 燃油繼電器輸出",
                                    "030 怠速控制",
                                    "031 升速輸出",
                                    "032 降速輸出",
                                    "033 得電停機控制",
                                    "034 運行鑰匙開關控制",
                                    "035 ECU停機",
                                    "036 ECU電源",
                                    "037 保留",
                                    "038 起動成功輸出",
                                    "039 正常運行輸出",
                                    "040 保留",
                                    "041 自動排水閥控制輸出",
                                    "042 公共報警",
                                    "043 公共停機報警",
                                    "044 公共警告報警",
                                    "045 保留",
                                    "046 電池電壓過高",
                                    "047 電池電壓過低",
                                    "048 充電失敗",
                                    "049 保留",
                                    "050 ECU警告報警",
                                    "051 ECU停機報警",
                                    "052 ECU通信失敗",
                                    "053 保留",
                                    "054 NCD燈輸出",
                                    "055 再生請求燈輸出",
                                    "056 再生禁止燈輸出",
                                    "057 排氣溫度燈輸出",
                                    "058 再生應答燈輸出",
                                    "059 輸入口1有效",
                                    "060 輸入口2有效",
                                    "061 輸入口3有效",
                                    "062 輸入口4有效",
                                    "063 輸入口5有效",
                                    "064 輸入口6有效",
                                    "065 保留",
                                    "066 保留",
                                    "067 緊急停機報警",
                                    "068 起動失敗報警",
                                    "069 停機失敗警告",
                                    "070 發動機欠速警告",
                                    "071 發動機欠速停機",
                                    "072 發動機超速警告",
                                    "073 發動機超速停機",
                                    "074 保留",
                                    "075 保留",
                                    "076 加載控制1",
                                    "077 加載控制2",
                                    "078 加載控制3",
                                    "079 發動機溫度高警告",
                                    "080 發動機溫度低警告",
                                    "081 發動機溫度高停機",
                                    "082 保留",
                                    "083 發動機油壓低警告",
                                    "084 發動機油壓低停機",
                                    "085 保留",
                                    "086 保留",
                                    "087 保留",
                                    "088 燃油位低警告",
                                    "089 保留",
                                    "090 燃油位低停機",
                                    "091 保留",
                                    "092 保留",
                                    "093 排氣壓力高警告",
                                    "094 排氣壓力低警告",
                                    "095 排氣壓力高停機",
                                    "096 排氣壓力低停機",
                                    "097 排氣溫度高警告",
                                    "098 排氣溫度低警告",
                                    "099 排氣溫度高停機",
                                    "100 排氣溫度低停機",
                                    "101 可編程傳感器1高警告",
                                    "102 可編程傳感器1低警告",
                                    "103 可編程傳感器1高停機",
                                    "104 可編程傳感器1低停機",
                                    "105 可編程傳感器2高警告",
                                    "106 可編程傳感器2低警告",
                                    "107 可編程傳感器2高停機",
                                    "108 可編程傳感器2低停機",
                                    "109 可編程傳感器3高警告",
                                    "110 可編程傳感器3低警告",
                                    "111 可編程傳感器3高停機",
                                    "112 可編程傳感器3低停機",
                                    "113 可編程傳感器4高警告",
                                    "114 可編程傳感器4低警告",
                                    "115 可編程傳感器4高停機",
                                    "116 可編程傳感器4低停機",
                                    "117 可編程傳感器5高警告",
                                    "118 可編程傳感器5低警告",
                                    "119 可編程傳感器5高停機",
                                    "120 可編程傳感器5低停機",
                                    "121 保留",
                                    "122 保留",
                                    "123 保留",
                                    "124 保留",
                                    "125 尿素液位低警告",
                                    "126 尿素液位低停機",
                                    "127 保留",
                                    "128 保留",
                                    "129 保留"}
    Public ReadOnly Output4000_E() As String = {"000 Not Used",
                                    "001 Custom Period 1",
                                    "002 Custom Period 2",
                                    "003 Custom Period 3",
                                    "004 Custom Period 4",
                                    "005 Custom Period 5",
                                    "006 Custom Period 6",
                                    "007 Custom Combined 1",
                                    "008 Custom Combined 2",
                                    "009 Custom Combined 3",
                                    "010 Custom Combined 4",
                                    "011 Custom Combined 5",
                                    "012 Custom Combined 6",
                                    "013 Reserved",
                                    "014 Reserved",
                                    "015 Air Flap Control",
                                    "016 Audible Alarm",
                                    "017 Louver Control",
                                    "018 Fuel Pump Control",
                                    "019 Heater Control",
                                    "020 Cooler Control",
                                    "021 Fuel Pre-supply",
                                    "022 Reserved",
                                    "023 Pre-lubricate",
                                    "024 Remote Control",
                                    "025 Reserved",
                                    "026 Load Control",
                                    "027 Reserved",
                                    "028 Start Relay",
                                    "029 Fuel Relay",
                                    "030 Idle Control",
                                    "031 Speed Raise Output",
                                    "032 Speed Drop Output",
                                    "033 Energise to Stop",
                                    "034 RunKeySwitchControl",
                                    "035 ECU Stop",
                                    "036 ECU Power Supply",
                                    "037 Reserved",
                                    "038 Crank Success",
                                    "039 Normal Running",
                                    "040 Reserved",
                                    "041 Auto Drain Valve",
                                    "042 Common Alarm",
                                    "043 Common Shutdown",
                                    "044 Common Warning",
                                    "045 Reserved",
                                    "046 Battery Overvolt",
                                    "047 Battery Undervolt",
                                    "048 Failed to Charge",
                                    "049 Reserved",
                                    "050 ECU Warning",
                                    "051 ECU Shutdown",
                                    "052 ECU Comm.Fail",
                                    "053 Reserved",
                                    "054 NCD Lamp Output",
                                    "055 Regen Req Lamp",
                                    "056 Regen Inhibit Lamp",
                                    "057 Exhaust Temp Lamp",
                                    "058 Regen Ack Lamp",
                                    "059 Input 1 Active",
                                    "060 Input 2 Active",
                                    "061 Input 3 Active",
                                    "062 Input 4 Active",
                                    "063 Input 5 Active",
                                    "064 Input 6 Active",
                                    "065 Reserved",
                                    "066 Reserved",
                                    "067 Emergency Stop",
                                    "068 Failed to Start",
                                    "069 Failed to Stop",
                                    "070 Under Speed Warn",
                                    "071 UnderSpeedShutdown",
                                    "072 Over Speed Warn",
                                    "073 OverSpeedShutdown",
                                    "074 Reserved",
                                    "075 Reserved",
                                    "076 Load Control 1",
                                    "077 Load Control 2",
                                    "078 Load Control 3",
                                    "079 High Temp Warning",
                                    "080 Low Temp Warning",
                                    "081 High Temp Shutdown",
                                    "082 Reserved",
                                    "083 Engine Low OP Warn",
                                    "084 Engine Low OP Shut",
                                    "085 Reserved",
                                    "086 Reserved",
                                    "087 Reserved",
                                    "088 Low Fuel Level Warn",
                                    "089 Reserved",
                                    "090 Low Fuel Level Shut",
                                    "091 Reserved",
                                    "092 Reserved",
                                    "093 Exhaust Press High Warn",
                                    "094 Exhaust Press Low Warn",
                                    "095 Exhaust Press High Shut",
                                    "096 Exhaust Press Low Shut",
                                    "097 Exhaust Temp High Warn",
                                    "098 Exhaust Temp Low Warn",
                                    "099 Exhaust Temp High Shut",
                                    "100 Exhaust Temp Low Shut",
                                    "101 Sensor 1 High Warn",
                                    "102 Sensor 1 Low Warn",
                                    "103 Sensor 1 High Shut",
                                    "104 Sensor 1 Low Shut",
                                    "105 Sensor 2 High Warn",
                                    "106 Sensor 2 Low Warn",
                                    "107 Sensor 2 High Shut",
                                    "108 Sensor 2 Low Shut",
                                    "109 Sensor 3 High Warn",
                                    "110 Sensor 3 Low Warn",
                                    "111 Sensor 3 High Shut",
                                    "112 Sensor 3 Low Shut",
                                    "113 Sensor 4 High Warn",
                                    "114 Sensor 4 Low Warn",
                                    "115 Sensor 4 High Shut",
                                    "116 Sensor 4 Low Shut",
                                    "117 Sensor 5 High Warn",
                                    "118 Sensor 5 Low Warn",
                                    "119 Sensor 5 High Shut",
                                    "120 Sensor 5 Low Shut",
                                    "121 Reserved",
                                    "122 Reserved",
                                    "123 Reserved",
                                    "124 Reserved",
                                    "125 DEF Level Low Warn",
                                    "126 DEF Level Low Shut",
                                    "127 Reserved",
                                    "128 Reserved",
                                    "129 Reserved"}

    ''' <summary>
    ''' Same three meanings at the same indices as AdjSpeedType, with identical Chinese texts; only
    ''' the English spells out "Adjust Speed" where AdjSpeedType writes "AdjSpeed".
    ''' </summary>
    Public ReadOnly AdjustSpeedInterface_C() As String = {"0 未使用", "1 继电器调速", "2 CAN调速"}
    Public ReadOnly AdjustSpeedInterface_TW() As String = {"0 未使用", "1 繼電器調速", "2 CAN調速"}
    Public ReadOnly AdjustSpeedInterface_E() As String = {"0 Not Used", "1 Relay Adjust Speed", "2 CAN Adjust Speed"}

    ''' <summary>
    ''' Speed-adjust target with prefixes equal to the index: 0 outlet pressure, 1 inlet pressure, 2
    ''' engine speed, 3 manual adjustment.
    ''' </summary>
    Public ReadOnly AdjustSpeedTarget_C() As String = {"0 出水压力", "1 进水压力", "2 发动机转速", "3 手动调速"}
    Public ReadOnly AdjustSpeedTarget_TW() As String = {"0 出水壓力", "1 進水壓力", "2 發動機轉速", "3 手動調速"}
    Public ReadOnly AdjustSpeedTarget_E() As String = {"0 Outlet Pressure", "1 Inlet Pressure", "2 Engine Speed", "3 Manual Adjust Speed"}

    ''' <summary>
    ''' Load state: 0 off load, 1 on load.
    ''' </summary>
    Public ReadOnly LoadMode_C() As String = {"不带载", "带载"}
    Public ReadOnly LoadMode_TW() As String = {"不帶載", "帶載"}
    Public ReadOnly LoadMode_E() As String = {"Off Load", "On Load"}

    ''' <summary>
    ''' Schedule period, from longest to shortest: 0 monthly, 1 weekly, 2 daily.
    ''' </summary>
    Public ReadOnly CycleMode_C() As String = {"每月", "每周", "每天"}
    Public ReadOnly CycleMode_TW() As String = {"每月", "每周", "每天"}
    Public ReadOnly CycleMode_E() As String = {"Monthly", "Weekly", "Daily"}

    ''' <summary>
    ''' Weekday names from Sunday at index 0 through Saturday at 6. This is the same numbering as
    ''' System.DayOfWeek, so CInt of a DayOfWeek value indexes the array directly (Wednesday → 3).
    ''' The traditional and simplified texts are identical.
    ''' </summary>
    Public ReadOnly WeekList_C() As String = {"星期日", "星期一", "星期二", "星期三", "星期四", "星期五", "星期六"}
    Public ReadOnly WeekList_TW() As String = {"星期日", "星期一", "星期二", "星期三", "星期四", "星期五", "星期六"}
    Public ReadOnly WeekList_E() As String = {"Sunday", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday"}

    ''' <summary>
    ''' Clock basis: 0 running hours of the set, 1 real-time clock, 2 both combined.
    ''' </summary>
    Public ReadOnly ClockType_C() As String = {"机组运行时间", "实时时钟", "机组运行时间+实时时钟"}
    Public ReadOnly ClockType_TW() As String = {"機組運行時間", "實時時鐘", "機組運行時間+實時時鐘"}
    Public ReadOnly ClockType_E() As String = {"Running Time", "Real Time Clock", "Running Time+Real Time Clock"}

    ''' <summary>
    ''' Maintenance action, four entries: 0 no action, 1 warning, 2 shutdown, 3 indication only.
    ''' DeadlineAction repeats the first three in the same order, while InputAT and SensorAction use
    ''' the order warning, shutdown, no action.
    ''' </summary>
    Public ReadOnly MaintainActionType_C() As String = {"无动作", "警告", "报警停机", "指示"}
    Public ReadOnly MaintainActionType_TW() As String = {"無動作", "警告", "報警停機", "指示"}
    Public ReadOnly MaintainActionType_E() As String = {"No Action", "Warning", "Shutdown", "Indication"}

    ''' <summary>
    ''' Temperature sensor curve types 00–15, sixteen entries with prefixes equal to the index.
    ''' 01–03 are user-defined curves (resistance, 4–20 mA, voltage), 04–13 are named preset
    ''' sensors, and 14–15 are reserved.
    ''' </summary>
    Public ReadOnly TemperatureCureType_C() As String = {"00 不使用",
                                                   "01 自定义电阻曲线",
                                                   "02 自定义4-20mA曲线",
                                                   "03 自定义电压曲线",
                                                   "04 VDO",
                                                   "05 CURTIS",
                                                   "06 VOLVO-EC",
                                                   "07 DATCON",
                                                   "08 SGX",
                                                   "09 SGD",
                                                   "10 SGH",
                                                   "11 PT100",
                                                   "12 Cu50",
                                                   "13 PT1000",
                                                   "14 保留",
                                                   "15 保留"}
    Public ReadOnly TemperatureCureType_TW() As String = {"00 不使用",
                                                   "01 自定義電阻曲綫",
                                                   "02 自定義4-20mA曲綫",
                                                   "03 自定義電壓曲綫",
                                                   "04 VDO",
                                                   "05 CURTIS",
                                                   "06 VOLVO-EC",
                                                   "07 DATCON",
                                                   "08 SGX",
                                                   "09 SGD",
                                                   "10 SGH",
                                                   "11 PT100",
                                                   "12 Cu50",
                                                   "13 PT1000",
                                                   "14 保留",
                                                   "15 保留"}
    Public ReadOnly TemperatureCureType_E() As String = {"00 Not Used",
                                                   "01 Custom Res Curve",
                                                   "02 Custom 4-20mA Curve",
                                                   "03 Custom Volt Curve",
                                                   "04 VDO",
                                                   "05 CURTIS",
                                                   "06 VOLVO-EC",
                                                   "07 DATCON",
                                                   "08 SGX",
                                                   "09 SGD",
                                                   "10 SGH",
                                                   "11 PT100",
                                                   "12 Cu50",
                                                   "13 PT1000",
                                                   "14 Reserved",
                                                   "15 Reserved"}

    ''' <summary>
    ''' Res variant of the temperature curve list: still sixteen entries at the same codes, but 02
    ''' and 03 (the 4–20 mA and voltage curves) are reserved. It keeps only the custom resistance
    ''' curve of the three custom ones, and every other code keeps the meaning it has in
    ''' TemperatureCureType.
    ''' </summary>
    Public ReadOnly TemperatureCureTypeRes_C() As String = {"00 不使用",
                                                   "01 自定义电阻曲线",
                                                   "02 保留",
                                                   "03 保留",
                                                   "04 VDO",
                                                   "05 CURTIS",
                                                   "06 VOLVO-EC",
                                                   "07 DATCON",
                                                   "08 SGX",
                                                   "09 SGD",
                                                   "10 SGH",
                                                   "11 PT100",
                                                   "12 Cu50",
                                                   "13 PT1000",
                                                   "14 保留",
                                                   "15 保留"}

    Public ReadOnly TemperatureCureTypeRes_TW() As String = {"00 不使用",
                                                   "01 自定義電阻曲綫",
                                                   "02 保留",
                                                   "03 保留",
                                                   "04 VDO",
                                                   "05 CURTIS",
                                                   "06 VOLVO-EC",
                                                   "07 DATCON",
                                                   "08 SGX",
                                                   "09 SGD",
                                                   "10 SGH",
                                                   "11 PT100",
                                                   "12 Cu50",
                                                   "13 PT1000",
                                                   "14 保留",
                                                   "15 保留"}

    Public ReadOnly TemperatureCureTypeRes_E() As String = {"00 Not Used",
                                                   "01 Custom Res Curve",
                                                   "02 Reserved",
                                                   "03 Reserved",
                                                   "04 VDO",
                                                   "05 CURTIS",
                                                   "06 VOLVO-EC",
                                                   "07 DATCON",
                                                   "08 SGX",
                                                   "09 SGD",
                                                   "10 SGH",
                                                   "11 PT100",
                                                   "12 Cu50",
                                                   "13 PT1000",
                                                   "14 Reserved",
                                                   "15 Reserved"}

    ''' <summary>
    ''' Sensor alarm action in the warning-first order shared with InputAT; ECUAction holds the same
    ''' three actions shutdown-first.
    ''' </summary>
    Public ReadOnly SensorAction_C() As String = {"警告", "报警停机", "无动作"}
    Public ReadOnly SensorAction_TW() As String = {"警告", "報警停機", "無動作"}
    Public ReadOnly SensorAction_E() As String = {"Warning", "Shutdown", "No Action"}

    ''' <summary>
    ''' Temperature units, identical in all three languages: 0 Celsius, 1 Fahrenheit.
    ''' </summary>
    Public ReadOnly TempUnit_C() As String = {"℃", "℉"}
    Public ReadOnly TempUnit_TW() As String = {"℃", "℉"}
    Public ReadOnly TempUnit_E() As String = {"℃", "℉"}

    ''' <summary>
    ''' Level units: 0 percent, 1 litres.
    ''' </summary>
    Public ReadOnly LevelUnit_C() As String = {"%", "L"}
    Public ReadOnly LevelUnit_TW() As String = {"%", "L"}
    Public ReadOnly LevelUnit_E() As String = {"%", "L"}

    ''' <summary>
    ''' Three pressure units: 0 kPa, 1 bar, 2 psi. PressureUnit and WaterPressureUnit add MPa at
    ''' index 3 and keep 0–2 unchanged, so any index valid here names the same unit there.
    ''' </summary>
    Public ReadOnly PressureUnit1_C() As String = {"kPa", "bar", "psi"}
    Public ReadOnly PressureUnit1_TW() As String = {"kPa", "bar", "psi"}
    Public ReadOnly PressureUnit1_E() As String = {"kPa", "bar", "psi"}

    ''' <summary>
    ''' Four pressure units, with MPa at index 3 after the three of PressureUnit1.
    ''' </summary>
    Public ReadOnly PressureUnit_C() As String = {"kPa", "bar", "psi", "MPa"}
    Public ReadOnly PressureUnit_TW() As String = {"kPa", "bar", "psi", "MPa"}
    Public ReadOnly PressureUnit_E() As String = {"kPa", "bar", "psi", "MPa"}

    ''' <summary>
    ''' Same four strings in the same order as PressureUnit, but held in separate arrays, so editing
    ''' one set leaves the other unchanged.
    ''' </summary>
    Public ReadOnly WaterPressureUnit_C() As String = {"kPa", "bar", "psi", "MPa"}
    Public ReadOnly WaterPressureUnit_TW() As String = {"kPa", "bar", "psi", "MPa"}
    Public ReadOnly WaterPressureUnit_E() As String = {"kPa", "bar", "psi", "MPa"}

    ''' <summary>
    ''' Flow units: 0 cubic metres per hour, 1 litres per second.
    ''' </summary>
    Public ReadOnly FlowUnit_C() As String = {"m³/h", "L/s"}
    Public ReadOnly FlowUnit_TW() As String = {"m³/h", "L/s"}
    Public ReadOnly FlowUnit_E() As String = {"m³/h", "L/s"}

    ''' <summary>
    ''' Sensor selection: 0 means none, and 1–6 name programmable sensors 1 to 6, so the index
    ''' equals the sensor number.
    ''' </summary>
    Public ReadOnly CorrelateSensorSet_C() As String = {"0 未使用",
                                                  "1 可编程传感器1",
                                                  "2 可编程传感器2",
                                                  "3 可编程传感器3",
                                                  "4 可编程传感器4",
                                                  "5 可编程传感器5",
                                                  "6 可编程传感器6"}
    Public ReadOnly CorrelateSensorSet_TW() As String = {"0 未使用",
                                                  "1 可編程傳感器1",
                                                  "2 可編程傳感器2",
                                                  "3 可編程傳感器3",
                                                  "4 可編程傳感器4",
                                                  "5 可編程傳感器5",
                                                  "6 可編程傳感器6"}
    Public ReadOnly CorrelateSensorSet_E() As String = {"0 Not Used",
                                                           "1 Flexible Sensor 1",
                                                           "2 Flexible Sensor 2",
                                                           "3 Flexible Sensor 3",
                                                           "4 Flexible Sensor 4",
                                                           "5 Flexible Sensor 5",
                                                           "6 Flexible Sensor 6"}

    ''' <summary>
    ''' Same entries as CorrelateSensorSet at 1–6, but index 0 selects ECU coolant temperature
    ''' instead of meaning none.
    ''' </summary>
    Public ReadOnly UpCorrelateSensorSet_C() As String = {"0 ECU冷却液温度",
                                                  "1 可编程传感器1",
                                                  "2 可编程传感器2",
                                                  "3 可编程传感器3",
                                                  "4 可编程传感器4",
                                                  "5 可编程传感器5",
                                                  "6 可编程传感器6"}
    Public ReadOnly UpCorrelateSensorSet_TW() As String = {"0 ECU冷却液溫度",
                                                  "1 可編程傳感器1",
                                                  "2 可編程傳感器2",
                                                  "3 可編程傳感器3",
                                                  "4 可編程傳感器4",
                                                  "5 可編程傳感器5",
                                                  "6 可編程傳感器6"}
    Public ReadOnly UpCorrelateSensorSet_E() As String = {"0 ECU Coolant Temp",
                                                           "1 Flexible Sensor 1",
                                                           "2 Flexible Sensor 2",
                                                           "3 Flexible Sensor 3",
                                                           "4 Flexible Sensor 4",
                                                           "5 Flexible Sensor 5",
                                                           "6 Flexible Sensor 6"}

    ''' <summary>
    ''' Like UpCorrelateSensorSet, except that index 0 selects ECU oil pressure.
    ''' </summary>
    Public ReadOnly UpCorrelateSensorSet1_C() As String = {"0 ECU机油压力",
                                                  "1 可编程传感器1",
                                                  "2 可编程传感器2",
                                                  "3 可编程传感器3",
                                                  "4 可编程传感器4",
                                                  "5 可编程传感器5",
                                                  "6 可编程传感器6"}
    Public ReadOnly UpCorrelateSensorSet1_TW() As String = {"0 ECU機油壓力",
                                                  "1 可編程傳感器1",
                                                  "2 可編程傳感器2",
                                                  "3 可編程傳感器3",
                                                  "4 可編程傳感器4",
                                                  "5 可編程傳感器5",
                                                  "6 可編程傳感器6"}
    Public ReadOnly UpCorrelateSensorSet1_E() As String = {"0 ECU Oil Press",
                                                           "1 Flexible Sensor 1",
                                                           "2 Flexible Sensor 2",
                                                           "3 Flexible Sensor 3",
                                                           "4 Flexible Sensor 4",
                                                           "5 Flexible Sensor 5",
                                                           "6 Flexible Sensor 6"}

    ''' <summary>
    ''' Speed control choice with index prefixes: 0 no adjustment, 1 manual adjustment, 2 automatic
    ''' stable speed.
    ''' </summary>
    Public ReadOnly TCSelect_C() As String = {"0 不调速", "1 手动调速", "2 自动稳速"}
    Public ReadOnly TCSelect_TW() As String = {"0 不調速", "1 手動調速", "2 自動穩速"}
    Public ReadOnly TCSelect_E() As String = {"0 No AdjSpeed", "1 Manul AdjSpeed", "2 Auto Stable Speed"}

    ''' <summary>
    ''' Single-entry list: index 0, engine speed, is its only valid index.
    ''' </summary>
    Public ReadOnly AutoAdjust_C() As String = {"0 发动机转速"}
    Public ReadOnly AutoAdjust_TW() As String = {"0 發動機轉速"}
    Public ReadOnly AutoAdjust_E() As String = {"0 Engine Speed"}

    ''' <summary>
    ''' Manual adjustment method, four entries whose prefixes are 0, 1, 2 and 4. The last entry,
    ''' keys plus throttle, sits at index 3 but is labelled 4, so for this entry the position and
    ''' the printed number are not interchangeable.
    ''' </summary>
    Public ReadOnly HandAdjust_C() As String = {"0 按键调速", "1 电位器调速", "2 油门调速", "4 按键+油门"}
    Public ReadOnly HandAdjust_TW() As String = {"0 按鍵調速", "1 電位器調速", "2 油門調速", "4 按鍵+油門"}
    Public ReadOnly HandAdjust_E() As String = {"0 Key Adjspeed", "1 RP AdjSpeed", "2 Throttle AdjSpeed", "4 Throttle+Key"}

    ''' <summary>
    ''' Output choice: 0 is output 1 and 1 is output 2, so the output number is index + 1.
    ''' </summary>
    Public ReadOnly Ctrl_C() As String = {"0 输出口1", "1 输出口2"}
    Public ReadOnly Ctrl_TW() As String = {"0 輸出口1", "1 輸出口2"}
    Public ReadOnly Ctrl_E() As String = {"0 Output 1", "1 Output 2"}

    ''' <summary>
    ''' Pressure curve types 00–15: the same three custom curves at 01–03 as TemperatureCureType,
    ''' preset sensors at 04–10 and reserved codes at 11–15. Codes 05, 06 and 08–10 carry the same
    ''' preset names as the temperature list, while 04 and 07 add a 10bar range to the name.
    ''' </summary>
    Public ReadOnly PressureCureType_C() As String = {"00 不使用",
                                                   "01 自定义电阻曲线",
                                                   "02 自定义4-20mA曲线",
                                                   "03 自定义电压曲线",
                                                   "04 VDO 10bar",
                                                   "05 CURTIS",
                                                   "06 VOLVO-EC",
                                                   "07 DATCON 10bar",
                                                   "08 SGX",
                                                   "09 SGD",
                                                   "10 SGH",
                                                   "11 保留",
                                                   "12 保留",
                                                   "13 保留",
                                                   "14 保留",
                                                   "15 保留"}
    Public ReadOnly PressureCureType_TW() As String = {"00 不使用",
                                                   "01 自定義電阻曲綫",
                                                   "02 自定義4-20mA曲綫",
                                                   "03 自定義電壓曲綫",
                                                   "04 VDO 10bar",
                                                   "05 CURTIS",
                                                   "06 VOLVO-EC",
                                                   "07 DATCON 10bar",
                                                   "08 SGX",
                                                   "09 SGD",
                                                   "10 SGH",
                                                   "11 保留",
                                                   "12 保留",
                                                   "13 保留",
                                                   "14 保留",
                                                   "15 保留"}
    Public ReadOnly PressureCureType_E() As String = {"00 Not Used",
                                                   "01 Custom Res Curve",
                                                   "02 Custom 4-20mA Curve",
                                                   "03 Custom Volt Curve",
                                                   "04 VDO 10bar",
                                                   "05 CURTIS",
                                                   "06 VOLVO-EC",
                                                   "07 DATCON 10bar",
                                                   "08 SGX",
                                                   "09 SGD",
                                                   "10 SGH",
                                                   "11 Reserved",
                                                   "12 Reserved",
                                                   "13 Reserved",
                                                   "14 Reserved",
                                                   "15 Reserved"}

    ''' <summary>
    ''' As in the temperature Res variant, codes 02 and 03 are reserved and all other codes keep
    ''' their meaning from PressureCureType.
    ''' </summary>
    Public ReadOnly PressureCureTypeRes_C() As String = {"00 不使用",
                                                   "01 自定义电阻曲线",
                                                   "02 保留",
                                                   "03 保留",
                                                   "04 VDO 10bar",
                                                   "05 CURTIS",
                                                   "06 VOLVO-EC",
                                                   "07 DATCON 10bar",
                                                   "08 SGX",
                                                   "09 SGD",
                                                   "10 SGH",
                                                   "11 保留",
                                                   "12 保留",
                                                   "13 保留",
                                                   "14 保留",
                                                   "15 保留"}
    Public ReadOnly PressureCureTypeRes_TW() As String = {"00 不使用",
                                                   "01 自定義電阻曲綫",
                                                   "02 保留",
                                                   "03 保留",
                                                   "04 VDO 10bar",
                                                   "05 CURTIS",
                                                   "06 VOLVO-EC",
                                                   "07 DATCON 10bar",
                                                   "08 SGX",
                                                   "09 SGD",
                                                   "10 SGH",
                                                   "11 保留",
                                                   "12 保留",
                                                   "13 保留",
                                                   "14 保留",
                                                   "15 保留"}
    Public ReadOnly PressureCureTypeRes_E() As String = {"00 Not Used",
                                                   "01 Custom Res Curve",
                                                   "02 Reserved",
                                                   "03 Reserved",
                                                   "04 VDO 10bar",
                                                   "05 CURTIS",
                                                   "06 VOLVO-EC",
                                                   "07 DATCON 10bar",
                                                   "08 SGX",
                                                   "09 SGD",
                                                   "10 SGH",
                                                   "11 Reserved",
                                                   "12 Reserved",
                                                   "13 Reserved",
                                                   "14 Reserved",
                                                   "15 Reserved"}
    ''' <summary>
    ''' Level sensor curves 00–15: three custom curves at 01–03, two named presets at 04–05, four
    ''' fixed resistance ranges in ohms at 06–09, and reserved codes at 10–15. The range at 07 is
    ''' the only one written high to low, from 70 down to 10 Ω.
    ''' </summary>
    Public ReadOnly LevelCureType_C() As String = {"00 不使用",
                                                      "01 自定义电阻曲线",
                                                      "02 自定义4-20mA曲线",
                                                      "03 自定义电压曲线",
                                                      "04 SGD",
                                                      "05 SGH",
                                                      "06 10-130Ω",
                                                      "07 70-10Ω",
                                                      "08 4-180Ω",
                                                      "09 12-170Ω ",
                                                      "10 保留",
                                                      "11 保留",
                                                      "12 保留",
                                                      "13 保留",
                                                      "14 保留",
                                                      "15 保留"}
    Public ReadOnly LevelCureType_TW() As String = {"00 不使用",
                                                      "01 自定義電阻曲綫",
                                                      "02 自定義4-20mA曲綫",
                                                      "03 自定義電壓曲綫",
                                                      "04 SGD",
                                                      "05 SGH",
                                                      "06 10-130Ω",
                                                      "07 70-10Ω",
                                                      "08 4-180Ω",
                                                      "09 12-170Ω ",
                                                      "10 保留",
                                                      "11 保留",
                                                      "12 保留",
                                                      "13 保留",
                                                      "14 保留",
                                                      "15 保留"}
    Public ReadOnly LevelCureType_E() As String = {"00 Not Used",
                                                   "01 Custom Res Curve",
                                                   "02 Custom 4-20mA Curve",
                                                   "03 Custom Volt Curve",
                                                   "04 SGD",
                                                   "05 SGH",
                                                   "06 10-130Ω",
                                                   "07 70-10Ω",
                                                   "08 4-180Ω",
                                                   "09 12-170Ω ",
                                                   "10 Reserved",
                                                   "11 Reserved",
                                                   "12 Reserved",
                                                   "13 Reserved",
                                                   "14 Reserved",
                                                   "15 Reserved"}

    ''' <summary>
    ''' Codes 02 and 03 are reserved; every other code means the same as in LevelCureType.
    ''' </summary>
    Public ReadOnly LevelCureTypeRes_C() As String = {"00 不使用",
                                                      "01 自定义电阻曲线",
                                                      "02 保留",
                                                      "03 保留",
                                                      "04 SGD",
                                                      "05 SGH",
                                                      "06 10-130Ω",
                                                      "07 70-10Ω",
                                                      "08 4-180Ω",
                                                      "09 12-170Ω ",
                                                      "10 保留",
                                                      "11 保留",
                                                      "12 保留",
                                                      "13 保留",
                                                      "14 保留",
                                                      "15 保留"}
    Public ReadOnly LevelCureTypeRes_TW() As String = {"00 不使用",
                                                      "01 自定義電阻曲綫",
                                                      "02 保留",
                                                      "03 保留",
                                                      "04 SGD",
                                                      "05 SGH",
                                                      "06 10-130Ω",
                                                      "07 70-10Ω",
                                                      "08 4-180Ω",
                                                      "09 12-170Ω ",
                                                      "10 保留",
                                                      "11 保留",
                                                      "12 保留",
                                                      "13 保留",
                                                      "14 保留",
                                                      "15 保留"}
    Public ReadOnly LevelCureTypeRes_E() As String = {"00 Not Used",
                                                      "01 Custom Res Curve",
                                                      "02 Reserved",
                                                      "03 Reserved",
                                                      "04 SGD",
                                                      "05 SGH",
                                                      "06 10-130Ω",
                                                      "07 70-10Ω",
                                                      "08 4-180Ω",
                                                      "09 12-170Ω ",
                                                      "10 Reserved",
                                                      "11 Reserved",
                                                      "12 Reserved",
                                                      "13 Reserved",
                                                      "14 Reserved",
                                                      "15 Reserved"}

    ''' <summary>
    ''' Sixteen codes, of which only 00 (not used) and 01 (custom resistance curve) have meaning;
    ''' 02–15 are reserved. Unlike the temperature, pressure and level pairs, the Res variant
    ''' ZDTypeRes offers more curves than this list, not fewer.
    ''' </summary>
    Public ReadOnly ZDType_C() As String = {"00 不使用",
                                                      "01 自定义电阻曲线",
                                                      "02 保留",
                                                      "03 保留",
                                                      "04 保留",
                                                      "05 保留",
                                                      "06 保留",
                                                      "07 保留",
                                                      "08 保留",
                                                      "09 保留",
                                                      "10 保留",
                                                      "11 保留",
                                                      "12 保留",
                                                      "13 保留",
                                                      "14 保留",
                                                      "15 保留"}
    Public ReadOnly ZDType_TW() As String = {"00 不使用",
                                                      "01 自定義電阻曲綫",
                                                      "02 保留",
                                                      "03 保留",
                                                      "04 保留",
                                                      "05 保留",
                                                      "06 保留",
                                                      "07 保留",
                                                      "08 保留",
                                                      "09 保留",
                                                      "10 保留",
                                                      "11 保留",
                                                      "12 保留",
                                                      "13 保留",
                                                      "14 保留",
                                                      "15 保留"}
    Public ReadOnly ZDType_E() As String = {"00 Not Used",
                                                      "01 Custom Res Curve",
                                                      "02 Reserved",
                                                      "03 Reserved",
                                                      "04 Reserved",
                                                      "05 Reserved",
                                                      "06 Reserved",
                                                      "07 Reserved",
                                                      "08 Reserved",
                                                      "09 Reserved",
                                                      "10 Reserved",
                                                      "11 Reserved",
                                                      "12 Reserved",
                                                      "13 Reserved",
                                                      "14 Reserved",
                                                      "15 Reserved"}

    ''' <summary>
    ''' Adds the custom 4–20 mA and voltage curves at 02 and 03 to ZDType's list, with every code
    ''' above 03 reserved. The English label at 02 omits the word "Curve".
    ''' </summary>
    Public ReadOnly ZDTypeRes_C() As String = {"00 不使用",
                                                      "01 自定义电阻曲线",
                                                      "02 自定义4-20mA曲线",
                                                      "03 自定义电压曲线",
                                                      "04 保留",
                                                      "05 保留",
                                                      "06 保留",
                                                      "07 保留",
                                                      "08 保留",
                                                      "09 保留",
                                                      "10 保留",
                                                      "11 保留",
                                                      "12 保留",
                                                      "13 保留",
                                                      "14 保留",
                                                      "15 保留"}
    Public ReadOnly ZDTypeRes_TW() As String = {"00 不使用",
                                                      "01 自定義電阻曲綫",
                                                      "02 自定義4-20mA曲綫",
                                                      "03 自定義電壓曲綫",
                                                      "04 保留",
                                                      "05 保留",
                                                      "06 保留",
                                                      "07 保留",
                                                      "08 保留",
                                                      "09 保留",
                                                      "10 保留",
                                                      "11 保留",
                                                      "12 保留",
                                                      "13 保留",
                                                      "14 保留",
                                                      "15 保留"}
    Public ReadOnly ZDTypeRes_E() As String = {"00 Not Used",
                                                      "01 Custom Res Curve",
                                                      "02 Custom 4-20mA",
                                                      "03 Custom Volt Curve",
                                                      "04 Reserved",
                                                      "05 Reserved",
                                                      "06 Reserved",
                                                      "07 Reserved",
                                                      "08 Reserved",
                                                      "09 Reserved",
                                                      "10 Reserved",
                                                      "11 Reserved",
                                                      "12 Reserved",
                                                      "13 Reserved",
                                                      "14 Reserved",
                                                      "15 Reserved"}

    ''' <summary>
    ''' Flow sensor curves: 00 not used and the three custom curves at 01–03; every code from 04 up
    ''' is reserved.
    ''' </summary>
    Public ReadOnly FlowTypeCureType_C() As String = {"00 不使用",
                                                      "01 自定义电阻曲线",
                                                      "02 自定义4-20mA曲线",
                                                      "03 自定义电压曲线",
                                                      "04 保留",
                                                      "05 保留",
                                                      "06 保留",
                                                      "07 保留",
                                                      "08 保留",
                                                      "09 保留",
                                                      "10 保留",
                                                      "11 保留",
                                                      "12 保留",
                                                      "13 保留",
                                                      "14 保留",
                                                      "15 保留"}
    Public ReadOnly FlowTypeCureType_TW() As String = {"00 不使用",
                                                      "01 自定義電阻曲綫",
                                                      "02 自定義4-20mA曲綫",
                                                      "03 自定義電壓曲綫",
                                                      "04 保留",
                                                      "05 保留",
                                                      "06 保留",
                                                      "07 保留",
                                                      "08 保留",
                                                      "09 保留",
                                                      "10 保留",
                                                      "11 保留",
                                                      "12 保留",
                                                      "13 保留",
                                                      "14 保留",
                                                      "15 保留"}

    Public ReadOnly FlowTypeCureType_E() As String = {"00 Not Used",
                                                      "01 Custom Res Curve",
                                                      "02 Custom 4-20mA Curve",
                                                      "03 Custom Volt Curve",
                                                      "04 Reserved",
                                                      "05 Reserved",
                                                      "06 Reserved",
                                                      "07 Reserved",
                                                      "08 Reserved",
                                                      "09 Reserved",
                                                      "10 Reserved",
                                                      "11 Reserved",
                                                      "12 Reserved",
                                                      "13 Reserved",
                                                      "14 Reserved",
                                                      "15 Reserved"}

    ''' <summary>
    ''' Res variant of the flow list: 02 and 03 are reserved as in the other Res lists, but 04 and
    ''' 05 carry names (SDG, SGH) that are reserved in FlowTypeCureType. Unlike the other Res lists,
    ''' this one is therefore not a subset of its partner.
    ''' </summary>
    Public ReadOnly FlowTypeCureTypeRes_C() As String = {"00 不使用",
                                                      "01 自定义电阻曲线",
                                                      "02 保留",
                                                      "03 保留",
                                                      "04 SDG",
                                                      "05 SGH",
                                                      "06 保留",
                                                      "07 保留",
                                                      "08 保留",
                                                      "09 保留",
                                                      "10 保留",
                                                      "11 保留",
                                                      "12 保留",
                                                      "13 保留",
                                                      "14 保留",
                                                      "15 保留"}
    Public ReadOnly FlowTypeCureTypeRes_TW() As String = {"00 不使用",
                                                      "01 自定義電阻曲綫",
                                                      "02 保留",
                                                      "03 保留",
                                                      "04 SDG",
                                                      "05 SGH",
                                                      "06 保留",
                                                      "07 保留",
                                                      "08 保留",
                                                      "09 保留",
                                                      "10 保留",
                                                      "11 保留",
                                                      "12 保留",
                                                      "13 保留",
                                                      "14 保留",
                                                      "15 保留"}
    Public ReadOnly FlowTypeCureTypeRes_E() As String = {"00 Not Used",
                                                      "01 Custom Res Curve",
                                                      "02 Reserved",
                                                      "03 Reserved",
                                                      "04 SDG",
                                                      "05 SGH",
                                                      "06 Reserved",
                                                      "07 Reserved",
                                                      "08 Reserved",
                                                      "09 Reserved",
                                                      "10 Reserved",
                                                      "11 Reserved",
                                                      "12 Reserved",
                                                      "13 Reserved",
                                                      "14 Reserved",
                                                      "15 Reserved"}
    ''' <summary>
    ''' Sensor kind without numeric prefixes: 0 not used, 1 temperature, 2 pressure, 3 level, 4
    ''' vibration.
    ''' </summary>
    Public ReadOnly SensorType_C() As String = {"不使用", "温度传感器", "压力传感器", "液位传感器", "振动传感器"}
    Public ReadOnly SensorType_TW() As String = {"不使用", "溫度傳感器", "壓力傳感器", "液位傳感器", "振動傳感器"}
    Public ReadOnly SensorType_E() As String = {"Not Used", "Temperature Sensor", "Pressure Sensor", "Level Sensor", "Vibration Sensor"}

    ''' <summary>
    ''' Sixteen engine sequence state names with no prefixes, so only the index identifies each
    ''' state. From 0, at rest, they run through preheat, fuel on, crank delay, crank rest, safety
    ''' delay, start idle, warm-up and waiting for load to normal running at 9. They then continue
    ''' through cooling, stop idle, energise-to-stop, waiting for stop and failed to stop to the
    ''' after-stop delay at 15.
    ''' </summary>
    Public ReadOnly GensState4100_C() As String = {"发动机待机",
                                                   "预热延时",
                                                   "燃油输出",
                                                   "起动延时",
                                                   "起动间隔",
                                                   "安全延时",
                                                   "开机怠速",
                                                   "高速暖机",
                                                   "等待帯载",
                                                   "正常运行",
                                                   "高速散热",
                                                   "停机怠速",
                                                   "得电停机",
                                                   "等待停稳",
                                                   "停机失败",
                                                   "停稳后延时"}

    Public ReadOnly GensState4100_TW() As String = {"發動機待機",
                                                   "預熱延時",
                                                   "燃油輸出",
                                                   "起動延時",
                                                   "起動間隔",
                                                   "安全延時",
                                                   "開機怠速",
                                                   "高速暖機",
                                                   "等待帯載",
                                                   "正常運行",
                                                   "高速散熱",
                                                   "停機怠速",
                                                   "得電停機",
                                                   "等待停穩",
                                                   "停機失敗",
                                                   "停穩後延時"}

    Public ReadOnly GensState4100_E() As String = {"At Rest",
                                                   "Pre-heat Delay",
                                                   "Fuel On",
                                                   "Crank Delay",
                                                   "Crank Rest",
                                                   "Safety On Delay",
                                                   "Start Idle",
                                                   "Warming Up",
                                                   "Waiting For Load",
                                                   "Normal Running",
                                                   "Cooling Time",
                                                   "Stop Idle",
                                                   "Energise to Stop",
                                                   "Wait Stop Time",
                                                   "Failed to Stop",
                                                   "After Stop Time"}

    ''' <summary>
    ''' Remote start state: 0 at rest, 1 start delay, 2 stop delay.
    ''' </summary>
    Public ReadOnly RemoteStartState_C() As String = {"待机",
                                                          "开机延时",
                                                          "停机延时"}
    Public ReadOnly RemoteStartState_TW() As String = {"待機",
                                                          "開機延時",
                                                          "停機延時"}
    Public ReadOnly RemoteStartState_E() As String = {"At Rest",
                                                      "Start Delay",
                                                      "Stop Delay"}

    ''' <summary>
    ''' Start cause: 0 none, 1 remote start, 2 high water level, 3 low pipe-network pressure, 4
    ''' scheduled run.
    ''' </summary>
    Public ReadOnly RemoteStartType_C() As String = {"无效",
                                                         "远程开机",
                                                         "水位高开机",
                                                         "管网压力低开机",
                                                         "调度开机"}
    Public ReadOnly RemoteStartType_TW() As String = {"無效",
                                                         "遠程開機",
                                                         "水位高開機",
                                                         "管網壓力低開機",
                                                         "調度開機"}
    Public ReadOnly RemoteStartType_E() As String = {"Wait For",
                                                     "Remote Start",
                                                     "High Level Start",
                                                     "Low PipePressure",
                                                     "Scheduled Run"}

    ''' <summary>
    ''' Deadline action: 0 no action, 1 warning, 2 shutdown, the same order as the first three
    ''' entries of MaintainActionType.
    ''' </summary>
    Public ReadOnly DeadlineAction_C() As String = {"无动作", "警告", "报警停机"}
    Public ReadOnly DeadlineAction_TW() As String = {"無動作", "警告", "報警停機"}
    Public ReadOnly DeadlineAction_E() As String = {"No Action", "Warn", "Shutdown"}

    ''' <summary>
    ''' Dialog and status messages, 76 entries at indices 0–75. The field is not ReadOnly, so the
    ''' array reference can be replaced as well as its elements. Entries 5–7 are short caption
    ''' words, and 15–17 are banners with spaces between the characters. Entries 25 and 26 are the
    ''' start and end of one sentence with something placed between them, and 61 and 62 end where
    ''' further text follows. The texts at 59 and 70, and at 55 and 72, are identical, so a text
    ''' cannot be mapped back to a single index.
    ''' </summary>
    Public info_Text_C() As String = {"通讯失败!",
                                      "读取数据失败!",
                                      "写入数据失败!",
                                      "文件类型错误!",
                                      "打开文件时出错!",
                                      "提示",
                                      "警告",
                                      "错误",
                                      "读取配置完成!",
                                      "模块配置写入完成!",
                                      "通讯故障!",
                                      "已连接",
                                      "此次操作将会从模块中彻底删除所有的事件日志,你确信这样做吗?",
                                      "字符不存在,请选用其它字符!",
                                      "误差太大,不能写入!",
                                      " 警 告 报 警 ",
                                      " 停 机 报 警 ",
                                      " 跳 闸 报 警 ",
                                      "关于",
                                      "同样的设置已经存在输入口",
                                      "确认将配置写入模块?非专业人员请勿操作!",
                                      "清除历史记录失败!",
                                      "清除历史记录成功",
                                      "读取配置数据错误",
                                      "初始化配置文件不存在,请与厂家联系!",
                                      "修改", "的默认配置后再重新起动!",
                                      "初始化错误",
                                      "保存", "文件保存成功!",
                                      "文件不存在",
                                      "缺少字库文件,请与厂家联系!",
                                      "保存历史记录成功",
                                      "没有要保存的内容",
                                      "此次操作将新建模块,你确信这样做吗?",
                                      "密码输入不一致!",
                                      "密码错误或无权操作!",
                                      "跳闸不停机!",
                                      "字库不正确,请与厂家联系!",
                                      "确定要取消?",
                                      "读历史记录成功",
                                      "读历史记录失败",
                                      "开停机事件",
                                      "停机报警",
                                      "跳闸停机报警",
                                      "网络检测失败!",
                                      "跳闸不停机报警",
                                      "输入显示内容",
                                      "输入站点信息",
                                      "你确信退出吗?",
                                      "输入传感器名称",
                                      "已经打开此程序!",
                                      "打印完毕!",
                                      "打印发生错误!",
                                      "用户自定义标签中存在新的字符,您可以通过USB连接后写入，或者您选择其它字符代替",
                                      "输入显示内容,如：维护时间到",
                                      "输入输出备注,如：预热控制",
                                      "请选择正确的控制器型号",
                                      "仅当端口通过USB连接时可用",
                                      "该型号控制器的测试软件尚未上传,请通知厂商添加!",
                                      "您的版本号有误，请通知厂商!",
                                      "当前版本：V",
                                      "最新版本：",
                                      "您确定要更新吗?",
                                      "故 障 怠 速",
                                      "散 热 停 机",
                                      "当前配置模块与连接的模块型号不符，请选择正确的型号！",
                                      "故障怠速报警",
                                      "散热停机报警",
                                      "文件错误,请与厂家联系",
                                      "该型号控制器的测试软件尚未上传,请通知厂商添加!",
                                      "网络连接超时!",
                                      "输入显示内容,如：维护时间到",
                                      "通讯已连接，是否读取配置?",
                                      "同样的设置已经存在扩展输入口",
                                      "语言选项将不写入！"}
    Public info_Text_TW() As String = {"通訊失敗!",
                                      "讀取數據失敗!",
                                      "寫入數據失敗!",
                                      "文件類型錯誤!",
                                      "打開文件時出錯!",
                                      "提示",
                                      "警告",
                                      "錯誤",
                                      "讀取配置完成!",
                                      "模塊配置寫入完成!",
                                      "通訊故障!",
                                      "已連接",
                                      "此次操作將會從模塊中徹底删除所有的事件日志,你確信這樣做嗎?",
                                      "字符不存在,請選用其它字符!",
                                      "誤差太大,不能寫入!",
                                      " 警 告 報 警 ",
                                      " 停 機 報 警 ",
                                      " 跳 閘 報 警 ",
                                      "關于",
                                      "同樣的設置已經存在輸入口",
                                      "確認將配置寫入模塊?非專業人員請勿操作!",
                                      "清除歷史記錄失敗!",
                                      "清除歷史記錄成功",
                                      "讀取配置數據錯誤",
                                      "初始化配置文件不存在,請與廠家聯繫!",
                                      "修改", "的默認配置後再重新起動!",
                                      "初始化錯誤",
                                      "保存", "文件保存成功!",
                                      "文件不存在",
                                      "缺少字庫文件,請與廠家聯繫!",
                                      "保存歷史記錄成功",
                                      "沒有要保存的內容",
                                      "此次操作將新建模塊,你確信這樣做嗎?",
                                      "密碼輸入不一致!",
                                      "密碼錯誤或無權操作!",
                                      "跳閘不停機!",
                                      "字庫不正確,請與廠家聯繫!",
                                      "確定要取消?",
                                      "讀歷史記錄成功",
                                      "讀歷史記錄失敗",
                                      "開停機事件",
                                      "停機報警",
                                      "跳閘停機報警",
                                      "網絡檢測失敗!",
                                      "跳閘不停機報警",
                                      "輸入顯示內容",
                                      "輸入站點信息",
                                      "你確信退出嗎?",
                                      "輸入傳感器名稱",
                                      "已經打開此程序!",
                                      "打印完畢!",
                                      "打印發生錯誤!",
                                      "用戶自定義標簽中存在新的字符,您可以通過USB連接後寫入，或者您選擇其它字符代替",
                                      "輸入顯示內容,如：維護時間到",
                                      "輸入輸出備注,如：預熱控制",
                                      "請選擇正確的控制器型號",
                                      "僅當端口通過USB連接時可用",
                                      "該型號控制器的測試軟件尚未上傳,請通知廠商添加!",
                                      "您的版本號有誤，請通知廠商!",
                                      "當前版本：V",
                                      "最新版本：",
                                      "您確定要更新嗎?",
                                      "故 障 怠 速",
                                      "散 熱 停 機",
                                      "當前配置模塊與連接的模塊型號不符，請選擇正確的型號！",
                                      "故障怠速報警",
                                      "散熱停機報警",
                                      "文件錯誤,請與廠家聯繫",
                                      "該型號控制器的測試軟件尚未上傳,請通知廠商添加!",
                                      "網絡連接超時!",
                                      "輸入顯示內容,如：維護時間到",
                                      "通訊已連接，是否讀取配置?",
                                      "同樣的設置已經存在擴展輸入口",
                                      "語言選項將不寫入！"}
    ''' <summary>
    ''' English messages at the same 76 positions. Here 44, 65 and 68 all read "Trip and Stop", and
    ''' 64 and 67 both read "Fault Idle", although the Chinese entries at those positions all
    ''' differ.
    ''' </summary>
    Public info_Text_E() As String = {"Communication fail!",
                                      "Read data fail!",
                                      "Download data fail!",
                                      "Document type error!",
                                      "Open error!",
                                      "Info",
                                      "Warn",
                                      "Error",
                                      "Reads completely!",
                                      "Writes completely!",
                                      "COM Error!",
                                      "COM OK",
                                      "This operation will lead to clearance of all event logs thoroughly in the module.Are you sure to do like this?",
                                      "Character does NOT exist, please choose other characters!",
                                      "The data is out of range!",
                                      " WARNING ",
                                      " SHUTDOWN ",
                                      " TRIP ",
                                      "About",
                                      "The options already exist input:",
                                      "Are you sure to write the config in the module? Only professional personnel!",
                                      "Clear eventlog failed!",
                                      "Clear eventlog completely!",
                                      "Read config data fail!",
                                      "The config docunment does not exist,please contact the manufacturer!",
                                      "After modify", "Default config restart!",
                                      "Initialize error!",
                                      "Save", "Save completely!",
                                      "The document does not exist!",
                                      "The word stock document does not exist,please contact the manufacturer!",
                                      "Save eventlog completely",
                                      "Nothing to save",
                                      "This operation will create new file. Are you sure to do like this?",
                                      "The two passwords you entered did not match!",
                                      "Incorrect password or you do not have permission to operate!",
                                      "Trip!",
                                      "The word stock document is incorrect,please contact the manufacturer!",
                                      "Are you sure to cancel?",
                                      "Read eventlog completely.",
                                      "Read eventlog Fail!",
                                      "Start/Stop Event",
                                      "Shutdown Alarm",
                                      "Trip and Stop",
                                      "Network is failed!",
                                      "Trip ",
                                      "Enter remarks",
                                      "Enter description",
                                      "Are you sure to exit?",
                                      "Enter the sensor name",
                                      "This application has been opened!",
                                      "Print completely!",
                                      "Print fail!",
                                      "The new characters are included in user defined labels. You can write them via USB port, or you can choose other characters to instead.",
                                      "Enter display strings. (e.g. Maintenance Due).",
                                      "Enter output remarks.(e.g. Preheat Control)",
                                      "Please select the suitable model",
                                      "This port is available only when connect via the USB!",
                                      "The module's test software has not been upload yet.Please inform the manufacturer to add!",
                                      "Wrong version! Please inform the manufacturer!",
                                      "Current Version:V",
                                      "Latest Version:",
                                      "Are you sure to update?",
                                      "Fault Idle",
                                      "Trip and Stop",
                                      "Wrong module type! Please select the right one!",
                                      "Fault Idle",
                                      "Trip and Stop",
                                      "File error,please contact the manufacturer",
                                      "The module's test software has not been upload yet.",
                                      "Network Timeout",
                                      "Enter remarks(e.g.Maintenance Due).",
                                      "Communication has been connected.Read the configuration or not?",
                                      "The options already exist expansion input:",
                                      "language option won't be written"
                                      }

    ''' <summary>
    ''' Start/stop event names, 11 entries: 0 manual start, 1 manual stop, 2 auto stop, 3 and 4 both
    ''' remote start, 5 simulated mains-failure start, 6 mains-failure start, 7 and 8 both scheduled
    ''' run, 9 low pipe-pressure start, 10 high water level start. Because of the repeats at 3/4 and
    ''' 7/8, two codes share each of those labels.
    ''' </summary>
    Public ReadOnly StartEvent_C() As String = {"手动开机",
                                                "手动停机",
                                                "自动停机",
                                                "远程开机",
                                                "远程开机",
                                                "模拟市电异常开机",
                                                "市电异常开机",
                                                "调度开机",
                                                "调度开机",
                                                "管网压力低开机",
                                                "水位高开机"}
    Public ReadOnly StartEvent_TW() As String = {"手動開機",
                                                "手動停機",
                                                "自動停機",
                                                "遠程開機",
                                                "遠程開機",
                                                "模擬市電异常開機",
                                                "市電异常開機",
                                                "調度開機",
                                                "調度開機",
                                                "管網壓力低開機",
                                                "水位高開機"}
    Public ReadOnly StartEvent_E() As String = {"Manual Start",
                                                "Manual Stop",
                                                "Auto Stop",
                                                "Remote Start ",
                                                "Remote Start ",
                                                "Aux Mains Fail Start",
                                                "Mains Fail Start",
                                                "Scheduled Run ",
                                                "Scheduled Run ",
                                                "Low PipePressure Start",
                                                "High Level Start"}
    ''' <summary>
    ''' Shutdown alarm names, 96 entries at 0–95, with reserved markers filling the unused
    ''' positions. Engine temperature (24), oil pressure (28) and programmable sensors 1–4 come in
    ''' runs of four: open circuit, high, low, reserved. Sensor n's run starts at 28 + 4n, so sensor
    ''' 2 opens at 36 with its high entry at 37. Inputs 1–5 are at 64–68, the mandate-time stop at
    ''' 76 and maintenance 1–5 at 80–84; Warn and Alarm_ShutDown use these same indices.
    ''' </summary>
    Public ReadOnly ShutDown_C() As String = {"紧急停机报警",
                                              "发动机超速停机",
                                              "发动机欠速停机",
                                              "速度信号丢失报警",
                                              "保留", "保留", "保留", "保留",
                                              "起动失败报警",
                                              "保留", "保留",
                                              "ECU报警停机",
                                              "保留", "保留",
                                              "温度高输入报警停机",
                                              "油压低输入报警停机",
                                              "ECU通信失败报警停机",
                                              "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                              "发动机温度开路停机",
                                              "发动机温度高停机",
                                              "发动机温度低停机",
                                              "保留",
                                              "发动机油压开路停机",
                                              "发动机油压高停机",
                                              "发动机油压低停机",
                                              "保留",
                                              "可编程传感器1开路停机",
                                              "可编程1高报警停机",
                                              "可编程1低报警停机",
                                              "保留",
                                              "可编程传感器2开路停机",
                                              "可编程2高报警停机",
                                              "可编程2低报警停机",
                                              "保留",
                                              "可编程传感器3开路停机",
                                              "可编程3高报警停机",
                                              "可编程3低报警停机",
                                              "保留",
                                              "可编程传感器4开路停机",
                                              "可编程4高报警停机",
                                              "可编程4低报警停机",
                                              "保留",
                                              "吸水泵起动失败报警停机",
                                              "吸水泵故障报警停机",
                                              "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                              "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                              "输入口1停机",
                                              "输入口2停机",
                                              "输入口3停机",
                                              "输入口4停机",
                                              "输入口5停机",
                                              "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                              "授权时间到停机",
                                              "保留", "保留",
                                              "超流量报警停机",
                                              "维护1报警停机",
                                              "维护2报警停机",
                                              "维护3报警停机",
                                              "维护4报警停机",
                                              "维护5报警停机",
                                              "保留", "保留", "保留", "保留", "保留", "保留",
                                              "保留", "保留", "保留", "保留", "保留"}
    Public ReadOnly ShutDown_TW() As String = {"緊急停機報警",
                                              "發動機超速停機",
                                              "發動機欠速停機",
                                              "速度信號丟失報警",
                                              "保留", "保留", "保留", "保留",
                                              "起動失敗報警",
                                              "保留", "保留",
                                              "ECU報警停機",
                                              "保留", "保留",
                                              "溫度高輸入報警停機",
                                              "油壓低輸入報警停機",
                                              "ECU通信失敗報警停機",
                                              "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                              "發動機溫度開路停機",
                                              "發動機溫度高停機",
                                              "發動機溫度低停機",
                                              "保留",
                                              "發動機油壓開路停機",
                                              "發動機油壓高停機",
                                              "發動機油壓低停機",
                                              "保留",
                                              "可編程傳感器1開路停機",
                                              "可編程1高報警停機",
                                              "可編程1低報警停機",
                                              "保留",
                                              "可編程傳感器2開路停機",
                                              "可編程2高報警停機",
                                              "可編程2低報警停機",
                                              "保留",
                                              "可編程傳感器3開路停機",
                                              "可編程3高報警停機",
                                              "可編程3低報警停機",
                                              "保留",
                                              "可編程傳感器4開路停機",
                                              "可編程4高報警停機",
                                              "可編程4低報警停機",
                                              "保留",
                                              "吸水泵起動失敗報警停機",
                                              "吸水泵故障報警停機",
                                              "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                              "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                              "輸入口1停機",
                                              "輸入口2停機",
                                              "輸入口3停機",
                                              "輸入口4停機",
                                              "輸入口5停機",
                                              "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                              "授權時間到停機",
                                              "保留", "保留",
                                              "超流量報警停機",
                                              "維護1報警停機",
                                              "維護2報警停機",
                                              "維護3報警停機",
                                              "維護4報警停機",
                                              "維護5報警停機",
                                              "保留", "保留", "保留", "保留", "保留", "保留",
                                              "保留", "保留", "保留", "保留", "保留"}
    Public ReadOnly ShutDown_E() As String = {"Emergency Stop",
                                              "Engine Overspeed Shut",
                                              "Engine Underspeed Shut",
                                              "Loss Of Speed Signal",
                                              "Reserved", "Reserved", "Reserved", "Reserved",
                                              "Failed to Start",
                                              "Reserved", "Reserved",
                                              "ECU Shutdown",
                                              "Reserved", "Reserved",
                                              "High Temp. Shutdown",
                                              "Low Oil Press Shutdown",
                                              "ECU COM Fail Shutdown",
                                              "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                              "Temp Sensor Open Shut ",
                                              "High Temp Shutdown",
                                              "Low Temp Shutdown",
                                              "Reserved",
                                              "OP Sensor Open Shut",
                                              "High OP Shutdown",
                                              "Low OP Shutdown",
                                              "Reserved",
                                              "Flexible Sensor 1 Open",
                                              "Flexible Sensor 1 High",
                                              "Flexible Sensor 1 Low",
                                              "Reserved",
                                              "Flexible Sensor 2 Open",
                                              "Flexible Sensor 2 High",
                                              "Flexible Sensor 2 Low",
                                              "Reserved",
                                              "Flexible Sensor 3 Open",
                                              "Flexible Sensor 3 High",
                                              "Flexible Sensor 3 Low",
                                              "Reserved",
                                              "Flexible Sensor 4 Open",
                                              "Flexible Sensor 4 High",
                                              "Flexible Sensor 4 Low",
                                              "Reserved",
                                              "Suction Pump Crank Fail",
                                              "Suction Pump Fault ",
                                              "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                              "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                              "Input 1 Shutdown",
                                              "Input 2 Shutdown",
                                              "Input 3 Shutdown",
                                              "Input 4 Shutdown",
                                              "Input 5 Shutdown",
                                              "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                              "End Of Mandate Time",
                                              "Reserved", "Reserved",
                                              "Over Flow Shutdown",
                                              "Maint.1 Shutdown",
                                              "Maint.2 Shutdown",
                                              "Maint.3 Shutdown",
                                              "Maint.4 Shutdown",
                                              "Maint.5 Shutdown",
                                              "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                              "Reserved", "Reserved", "Reserved", "Reserved", "Reserved"}

    ''' <summary>
    ''' Cooling-shutdown names, 64 entries, of which only 4–8 (inputs 1–5) have text; all the rest
    ''' are reserved. Input n is at index n + 3, a layout unlike ShutDown, where inputs begin at 64.
    ''' </summary>
    Public ReadOnly CoolShutdown_C() As String = {"保留", "保留", "保留", "保留",
                                                  "输入口1散热停机",
                                                  "输入口2散热停机",
                                                  "输入口3散热停机",
                                                  "输入口4散热停机",
                                                  "输入口5散热停机",
                                                  "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                                  "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                                  "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                                  "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                                  "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                                  "保留", "保留", "保留", "保留", "保留"}
    Public ReadOnly CoolShutdown_TW() As String = {"保留", "保留", "保留", "保留",
                                                   "輸入口1散熱停機",
                                                   "輸入口2散熱停機",
                                                   "輸入口3散熱停機",
                                                   "輸入口4散熱停機",
                                                   "輸入口5散熱停機",
                                                   "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                                   "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                                   "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                                   "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                                   "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                                   "保留", "保留", "保留", "保留", "保留"}
    ''' <summary>
    ''' The English texts name only the input, as "Digital Input n", without the cooling-shutdown
    ''' wording the Chinese texts add.
    ''' </summary>
    Public ReadOnly CoolShutdown_E() As String = {"Reserved", "Reserved", "Reserved", "Reserved",
                                                  "Digital Input 1",
                                                  "Digital Input 2",
                                                  "Digital Input 3",
                                                  "Digital Input 4",
                                                  "Digital Input 5",
                                                  "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                                  "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                                  "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                                  "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                                  "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                                  "Reserved", "Reserved", "Reserved", "Reserved", "Reserved"}
    ''' <summary>
    ''' Fault-idle names, 64 entries, with inputs 1–5 at 4–8 as in CoolShutdown. Programmable
    ''' sensors 2–6 run from 32 in groups of open, high, low, reserved, so sensor n starts at 24 +
    ''' 4n (sensor 4 → 40). Outlet pressure sits at 52–54, and gearbox over-speed, under-speed and
    ''' over-flow at 61–63. Every other position below 32 is reserved.
    ''' </summary>
    Public ReadOnly FaultIdle_C() As String = {"保留", "保留", "保留", "保留",
                                                "输入口1故障怠速",
                                                "输入口2故障怠速",
                                                "输入口3故障怠速",
                                                "输入口4故障怠速",
                                                "输入口5故障怠速",
                                                "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                                "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                                "保留", "保留", "保留",
                                                "可编程传感器2开路故障怠速",
                                                "可编程传感器2高故障怠速",
                                                "可编程传感器2低故障怠速",
                                                "保留",
                                                "可编程传感器3开路故障怠速",
                                                "可编程传感器3高故障怠速",
                                                "可编程传感器3低故障怠速",
                                                "保留",
                                                "可编程传感器4开路故障怠速",
                                                "可编程传感器4高故障怠速",
                                                "可编程传感器4低故障怠速",
                                                "保留",
                                                "可编程传感器5开路故障怠速",
                                                "可编程传感器5高故障怠速",
                                                "可编程传感器5低故障怠速",
                                                "保留",
                                                "可编程传感器6开路故障怠速",
                                                "可编程传感器6高故障怠速",
                                                "可编程传感器6低故障怠速",
                                                "保留",
                                                "出水压力传感器开路故障怠速",
                                                "出水压力传感器高故障怠速",
                                                "出水压力传感器低故障怠速",
                                                "保留", "保留", "保留", "保留", "保留", "保留",
                                                "变速箱超速故障怠速",
                                                "变速箱欠速故障怠速",
                                                "超流量故障怠速"}
    Public ReadOnly FaultIdle_TW() As String = {"保留", "保留", "保留", "保留",
                                                 "輸入口1故障怠速",
                                                 "輸入口2故障怠速",
                                                 "輸入口3故障怠速",
                                                 "輸入口4故障怠速",
                                                 "輸入口5故障怠速",
                                                 "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                                 "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                                 "保留", "保留", "保留",
                                                 "可編程傳感器2開路故障怠速",
                                                 "可編程傳感器2高故障怠速",
                                                 "可編程傳感器2低故障怠速",
                                                 "保留",
                                                 "可編程傳感器3開路故障怠速",
                                                 "可編程傳感器3高故障怠速",
                                                 "可編程傳感器3低故障怠速",
                                                 "保留",
                                                 "可編程傳感器4開路故障怠速",
                                                 "可編程傳感器4高故障怠速",
                                                 "可編程傳感器4低故障怠速",
                                                 "保留",
                                                 "可編程傳感器5開路故障怠速",
                                                 "可編程傳感器5高故障怠速",
                                                 "可編程傳感器5低故障怠速",
                                                 "保留",
                                                 "可編程傳感器6開路故障怠速",
                                                 "可編程傳感器6高故障怠速",
                                                 "可編程傳感器6低故障怠速",
                                                 "保留",
                                                 "出水壓力傳感器開路故障怠速",
                                                 "出水壓力傳感器高故障怠速",
                                                 "出水壓力傳感器低故障怠速",
                                                 "保留", "保留", "保留", "保留", "保留", "保留",
                                                 "變速箱超速故障怠速",
                                                 "變速箱欠速故障怠速",
                                                 "超流量故障怠速"}
    Public ReadOnly FaultIdle_E() As String = {"Reserved", "Reserved", "Reserved", "Reserved",
                                                "Digital Input 1",
                                                "Digital Input 2",
                                                "Digital Input 3",
                                                "Digital Input 4",
                                                "Digital Input 5",
                                                "Reserved", "Reserved", "Reserved", "DReserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                                "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                                "Reserved", "Reserved", "Reserved",
                                                "Flexible Sensor 2 Open",
                                                "Flexible Sensor 2 High",
                                                "Flexible Sensor 2 Low",
                                                "Reserved",
                                                "Flexible Sensor 3 Open",
                                                "Flexible Sensor 3 High",
                                                "Flexible Sensor 3 Low",
                                                "Reserved",
                                                "Flexible Sensor 4 Open",
                                                "Flexible Sensor 4 High",
                                                "Flexible Sensor 4 Low",
                                                "Reserved",
                                                "Flexible Sensor 5 Open",
                                                "Flexible Sensor 5 High",
                                                "Flexible Sensor 5 Low",
                                                "Reserved",
                                                "Flexible Sensor 6 Open",
                                                "Flexible Sensor 6 High",
                                                "Flexible Sensor 6 Low",
                                                "Reserved",
                                                "Outlet Pressure Open",
                                                "Outlet Pressure High",
                                                "Outlet Pressure Low",
                                                "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                                "Gearbox Over Speed",
                                                "Gearbox Under Speed",
                                                "Over Flow"}
    ''' <summary>
    ''' Indication names, 32 entries: inputs 1–12 at 0–11 (input n at n − 1), 12–15 reserved,
    ''' maintenance 1–15 at 16–30 (maintenance n at n + 15), and 31 reserved.
    ''' </summary>
    Public ReadOnly Indicate_C() As String = {"输入口1指示",
                                              "输入口2指示",
                                              "输入口3指示",
                                              "输入口4指示",
                                              "输入口5指示",
                                              "输入口6指示",
                                              "输入口7指示",
                                              "输入口8指示",
                                              "输入口9指示",
                                              "输入口10指示",
                                              "输入口11指示",
                                              "输入口12指示",
                                              "保留",
                                              "保留",
                                              "保留",
                                              "保留",
                                              "维护1指示",
                                              "维护2指示",
                                              "维护3指示",
                                              "维护4指示",
                                              "维护5指示",
                                              "维护6指示",
                                              "维护7指示",
                                              "维护8指示",
                                              "维护9指示",
                                              "维护10指示",
                                              "维护11指示",
                                              "维护12指示",
                                              "维护13指示",
                                              "维护14指示",
                                              "维护15指示",
                                              "保留"}
    Public ReadOnly Indicate_TW() As String = {"輸入口1指示",
                                              "輸入口2指示",
                                              "輸入口3指示",
                                              "輸入口4指示",
                                              "輸入口5指示",
                                              "輸入口6指示",
                                              "輸入口7指示",
                                              "輸入口8指示",
                                              "輸入口9指示",
                                              "輸入口10指示",
                                              "輸入口11指示",
                                              "輸入口12指示",
                                              "保留",
                                              "保留",
                                              "保留",
                                              "保留",
                                              "維護1指示",
                                              "維護2指示",
                                              "維護3指示",
                                              "維護4指示",
                                              "維護5指示",
                                              "維護6指示",
                                              "維護7指示",
                                              "維護8指示",
                                              "維護9指示",
                                              "維護10指示",
                                              "維護11指示",
                                              "維護12指示",
                                              "維護13指示",
                                              "維護14指示",
                                              "維護15指示",
                                              "保留"}
    Public ReadOnly Indicate_E() As String = {"Input 1 Indication",
                                              "Input 2 Indication",
                                              "Input 3 Indication",
                                              "Input 4 Indication",
                                              "Input 5 Indication",
                                              "Input 6 Indication",
                                              "Input 7 Indication",
                                              "Input 8 Indication",
                                              "Input 9 Indication",
                                              "Input 10 Indication",
                                              "Input 11 Indication",
                                              "Input 12 Indication",
                                              "Reserved",
                                              "Reserved",
                                              "Reserved",
                                              "Reserved",
                                              "Maintenance 1 Indication",
                                              "Maintenance 2 Indication",
                                              "Maintenance 3 Indication",
                                              "Maintenance 4 Indication",
                                              "Maintenance 5 Indication",
                                              "Maintenance 6 Indication",
                                              "Maintenance 7 Indication",
                                              "Maintenance 8 Indication",
                                              "Maintenance 9 Indication",
                                              "Maintenance 10 Indication",
                                              "Maintenance 11 Indication",
                                              "Maintenance 12 Indication",
                                              "Maintenance 13 Indication",
                                              "Maintenance 14 Indication",
                                              "Maintenance 15 Indication",
                                              "Reserved"}
    ''' <summary>
    ''' Warning names, 96 entries. Engine temperature and oil pressure groups start at 24 and 28,
    ''' and six programmable sensors run from 32 in groups of open, high, low, error, so sensor n
    ''' starts at 28 + 4n. Positions 56–63 are reserved, inputs 1–8 fill 64–71, mandate time is at
    ''' 76 and maintenance 1–15 at 80–94. Where the shutdown lists keep a reserved fourth slot, each
    ''' group here ends with an error entry.
    ''' </summary>
    Public ReadOnly Warn_C() As String = {"发动机超速警告",
                                          "发动机欠速警告",
                                          "速度信号丢失警告",
                                          "请手动再生",
                                          "负载率过高警告",
                                          "扭矩过高警告",
                                          "BMS通信失败警告",
                                          "IPU通信失败警告",
                                          "停机失败警告",
                                          "充电失败警告",
                                          "电池过压警告",
                                          "电池欠压警告",
                                          "保留",
                                          "保留",
                                          "尿素液位低警告",
                                          "ECU警告",
                                          "ECU通信失败警告",
                                          "ECU后处理警告",
                                          "BMS三级故障",
                                          "BMS二级故障",
                                          "BMS一级故障",
                                          "IPU三级故障",
                                          "IPU二级故障",
                                          "IPU一级故障",
                                          "发动机温度开路警告",
                                          "发动机温度高警告",
                                          "发动机温度低警告",
                                          "发动机温度传感器错误",
                                          "发动机油压开路警告",
                                          "发动机油压高警告",
                                          "发动机油压低警告",
                                          "发动机油压传感器错误",
                                          "传感器1开路警告",
                                          "可编程传感器1高警告",
                                          "可编程传感器1低警告",
                                          "可编程传感器1错误",
                                          "传感器2开路警告",
                                          "可编程传感器2高警告",
                                          "可编程传感器2低警告",
                                          "可编程传感器2错误",
                                          "传感器3开路警告",
                                          "可编程传感器3高警告",
                                          "可编程传感器3低警告",
                                          "可编程传感器3错误",
                                          "传感器4开路警告",
                                          "可编程传感器4高警告",
                                          "可编程传感器4低警告",
                                          "可编程传感器4错误",
                                          "传感器5开路警告",
                                          "可编程传感器5高警告",
                                          "可编程传感器5低警告",
                                          "可编程传感器5错误",
                                          "传感器6开路警告",
                                          "可编程传感器6高警告",
                                          "可编程传感器6低警告",
                                          "可编程传感器6错误",
                                          "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                          "输入口1警告",
                                          "输入口2警告",
                                          "输入口3警告",
                                          "输入口4警告",
                                          "输入口5警告",
                                          "输入口6警告",
                                          "输入口7警告",
                                          "输入口8警告",
                                          "保留", "保留", "保留", "保留",
                                          "授权时间到警告",
                                          "保留", "保留", "保留",
                                          "维护1警告",
                                          "维护2警告",
                                          "维护3警告",
                                          "维护4警告",
                                          "维护5警告",
                                          "维护6警告",
                                          "维护7警告",
                                          "维护8警告",
                                          "维护9警告",
                                          "维护10警告",
                                          "维护11警告",
                                          "维护12警告",
                                          "维护13警告",
                                          "维护14警告",
                                          "维护15警告",
                                          "保留"}
    Public ReadOnly Warn_TW() As String = {"發動機超速警告",
                                          "發動機欠速警告",
                                          "速度信號丟失警告",
                                          "請手動再生",
                                          "負載率過高警告",
                                          "扭矩過高警告",
                                          "BMS通信失敗警告",
                                          "IPU通信失敗警告",
                                          "停機失敗警告",
                                          "充電失敗警告",
                                          "電池過壓警告",
                                          "電池欠壓警告",
                                          "保留",
                                          "保留",
                                          "尿素液位低警告",
                                          "ECU警告",
                                          "ECU通信失败警告",
                                          "ECU後處理警告",
                                          "BMS三級故障",
                                          "BMS二級故障",
                                          "BMS一級故障",
                                          "IPU三級故障",
                                          "IPU二級故障",
                                          "IPU一級故障",
                                          "發動機溫度開路警告",
                                          "發動機溫度高警告",
                                          "發動機溫度低警告",
                                          "發動機溫度傳感器錯誤",
                                          "發動機油壓開路警告",
                                          "發動機油壓高警告",
                                          "發動機油壓低警告",
                                          "發動機油壓傳感器錯誤",
                                          "傳感器1開路警告",
                                          "可編程傳感器1高警告",
                                          "可編程傳感器1低警告",
                                          "可編程傳感器1錯誤",
                                          "傳感器2開路警告",
                                          "可編程傳感器2高警告",
                                          "可編程傳感器2低警告",
                                          "可編程傳感器2錯誤",
                                          "傳感器3開路警告",
                                          "可編程傳感器3高警告",
                                          "可編程傳感器3低警告",
                                          "可編程傳感器3錯誤",
                                          "傳感器4開路警告",
                                          "可編程傳感器4高警告",
                                          "可編程傳感器4低警告",
                                          "可編程傳感器4錯誤",
                                          "傳感器5開路警告",
                                          "可編程傳感器5高警告",
                                          "可編程傳感器5低警告",
                                          "可編程傳感器5錯誤",
                                          "傳感器6開路警告",
                                          "可編程傳感器6高警告",
                                          "可編程傳感器6低警告",
                                          "可編程傳感器6錯誤",
                                          "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                          "輸入口1警告",
                                          "輸入口2警告",
                                          "輸入口3警告",
                                          "輸入口4警告",
                                          "輸入口5警告",
                                          "輸入口6警告",
                                          "輸入口7警告",
                                          "輸入口8警告",
                                          "保留", "保留", "保留", "保留",
                                          "授權時間到警告",
                                          "保留", "保留", "保留",
                                          "維護1警告",
                                          "維護2警告",
                                          "維護3警告",
                                          "維護4警告",
                                          "維護5警告",
                                          "維護6警告",
                                          "維護7警告",
                                          "維護8警告",
                                          "維護9警告",
                                          "維護10警告",
                                          "維護11警告",
                                          "維護12警告",
                                          "維護13警告",
                                          "維護14警告",
                                          "維護15警告",
                                          "保留"}
    Public ReadOnly Warn_E() As String = {"Over Speed Warn",
                                          "Under Speed Warn",
                                          "Loss of Speed Signal",
                                          "Please Regenerate",
                                          "Overload Warn",
                                          "OverTorque Warn",
                                          "BMS Comm. Failure",
                                          "IPU Comm. Failure",
                                          "Failed to Stop",
                                          "Charge Alt Fail",
                                          "Battery Overvoltage",
                                          "Battery Undervoltage",
                                          "Reserved",
                                          "Reserved ",
                                          "DEF Level Low Warn",
                                          "ECU Warn",
                                          "ECU Comm. Failure",
                                          "ECU Aftertreatment",
                                          "BMS Level 3 Fault",
                                          "BMS Level 2 Fault",
                                          "BMS Level 1 Fault",
                                          "IPU Level 3 Fault",
                                          "IPU Level 2 Fault",
                                          "IPU Level 1 Fault",
                                          "TempSensor Open",
                                          "High Temp Warn",
                                          "Low Temp Warn",
                                          "Temp Sensor Error",
                                          "OP Sensor Open Warn",
                                          "High OP Warn",
                                          "Low OP Warn",
                                          "OP Sensor Error",
                                          "Sensor 1 Open",
                                          "Sensor 1 High",
                                          "Sensor 1 Low",
                                          "Sensor 1 Error",
                                          "Sensor 2 Open",
                                          "Sensor 2 High",
                                          "Sensor 2 Low",
                                          "Sensor 2 Error",
                                          "Sensor 3 Open",
                                          "Sensor 3 High",
                                          "Sensor 3 Low",
                                          "Sensor 3 Error",
                                          "Sensor 4 Open",
                                          "Sensor 4 High",
                                          "Sensor 4 Low",
                                          "Sensor 4 Error",
                                          "Sensor 5 Open",
                                          "Sensor 5 High",
                                          "Sensor 5 Low",
                                          "Sensor 5 Error",
                                          "Sensor 6 Open",
                                          "Sensor 6 High",
                                          "Sensor 6 Low",
                                          "Sensor 6 Error",
                                          "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                          "Input 1 Warn",
                                          "Input 2 Warn",
                                          "Input 3 Warn",
                                          "Input 4 Warn",
                                          "Input 5 Warn",
                                          "Input 6 Warn",
                                          "Input 7 Warn",
                                          "Input 8 Warn",
                                          "Reserved", "Reserved", "Reserved", "Reserved",
                                          "End Of Mandate Time",
                                          "Reserved", "Reserved", "Reserved",
                                          "Maintenance 1 Over",
                                          "Maintenance 2 Over",
                                          "Maintenance 3 Over",
                                          "Maintenance 4 Over",
                                          "Maintenance 5 Over",
                                          "Maintenance 6 Over",
                                          "Maintenance 7 Over",
                                          "Maintenance 8 Over",
                                          "Maintenance 9 Over",
                                          "Maintenance 10 Over",
                                          "Maintenance 11 Over",
                                          "Maintenance 12 Over",
                                          "Maintenance 13 Over",
                                          "Maintenance 14 Over",
                                          "Maintenance 15 Over",
                                          "Reserved"}
    ''' <summary>
    ''' Three 48-slot string arrays (upper bound 47), one per language, with no initializer, so
    ''' every element is Nothing until something assigns it. Unlike the tables above, these fields
    ''' are not ReadOnly.
    ''' </summary>
    Public EventAlarmStr_C(47) As String
    Public EventAlarmStr_TW(47) As String
    Public EventAlarmStr_E(47) As String

    ''' <summary>
    ''' Sixteen entries, of which only 10, 11 and 12 have text: speed-signal loss, ECU shutdown and
    ''' ECU communication failure. All the rest are reserved.
    ''' </summary>
    Public ReadOnly ShutDown1_C() As String = {"保留", "保留", "保留", "保留", "保留",
                                               "保留", "保留", "保留", "保留", "保留",
                                               "速度信号丢失报警停机",
                                               "ECU报警停机",
                                               "ECU通信失败报警停机",
                                               "保留",
                                               "保留",
                                               "保留"}
    Public ReadOnly ShutDown1_TW() As String = {"保留", "保留", "保留", "保留", "保留",
                                                "保留", "保留", "保留", "保留", "保留",
                                                "速度信号丢失报警停机",
                                                "ECU报警停机",
                                                "ECU通信失败报警停机",
                                                "保留",
                                                "保留",
                                                "保留"}
    Public ReadOnly ShutDown1_E() As String = {"Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                               "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                               "Loss Of Speed Shutdown",
                                               "ECU Shutdown",
                                               "ECU Com Fail Shutdown",
                                               "Reserved",
                                               "Reserved",
                                               "Reserved"}

    ''' <summary>
    ''' Sixteen entries: 0–3 are the high and low shutdowns for sensors 1 and 2, 4–5 fuel level high
    ''' and low, and 6–15 reserved. Sensor n's high entry is at 2(n − 1), with its low entry
    ''' directly after.
    ''' </summary>
    Public ReadOnly ShutDown2_C() As String = {"传感器1高报警停机",
                                               "传感器1低报警停机",
                                               "传感器2高报警停机",
                                               "传感器2低报警停机",
                                               "燃油液位高报警停机",
                                               "燃油液位低报警停机",
                                               "保留", "保留", "保留", "保留", "保留",
                                               "保留", "保留", "保留", "保留", "保留"}
    Public ReadOnly ShutDown2_TW() As String = {"传感器1高报警停机",
                                                "传感器1低报警停机",
                                                "传感器2高报警停机",
                                                "传感器2低报警停机",
                                                "燃油液位高报警停机",
                                                "燃油液位低报警停机",
                                                "保留", "保留", "保留", "保留", "保留",
                                                "保留", "保留", "保留", "保留", "保留"}
    Public ReadOnly ShutDown2_E() As String = {"Sensor 1 High Shutdown",
                                               "Sensor 1 Low Shutdown",
                                               "Sensor 2 High Shutdown",
                                               "Sensor 2 Low Shutdown",
                                               "Level Sensor High Shutdown",
                                               "Level Sensor Low Shutdown",
                                               "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                               "Reserved", "Reserved", "Reserved", "Reserved", "Reserved"}

    ''' <summary>
    ''' Sixteen entries with inputs 1–5 at 0–4 (input n at n − 1) and 5–15 reserved.
    ''' </summary>
    Public ReadOnly ShutDown3_C() As String = {"输入口1停机",
                                               "输入口2停机",
                                               "输入口3停机",
                                               "输入口4停机",
                                               "输入口5停机",
                                               "保留", "保留", "保留", "保留", "保留", "保留",
                                               "保留", "保留", "保留", "保留", "保留"}
    Public ReadOnly ShutDown3_TW() As String = {"输入口1停机",
                                                "输入口2停机",
                                                "输入口3停机",
                                                "输入口4停机",
                                                "输入口5停机",
                                                "保留", "保留", "保留", "保留", "保留", "保留",
                                                "保留", "保留", "保留", "保留", "保留"}
    Public ReadOnly ShutDown3_E() As String = {"Input 1 Shutdown",
                                               "Input 2 Shutdown",
                                               "Input 3 Shutdown",
                                               "Input 4 Shutdown",
                                               "Input 5 Shutdown",
                                               "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                               "Reserved", "Reserved", "Reserved", "Reserved", "Reserved"}

    ''' <summary>
    ''' Fifteen warning names, one fewer than the sixteen-entry ShutDown1–3 and Alarm2–3 arrays.
    ''' Indices 1 and 14 are reserved, and 8–13 cover oil pressure, water temperature, air filter,
    ''' urea level, fuel filter and water level.
    ''' </summary>
    Public ReadOnly Alarm1_C() As String = {"速度信号丢失警告",
                                            "保留",
                                            "起动失败警告",
                                            "停机失败警告",
                                            "电池过压警告",
                                            "电池欠压警告",
                                            "ECU通信失败警告",
                                            "ECU警告",
                                            "机油压力低警告",
                                            "水温过高报警",
                                            "空滤堵塞报警",
                                            "尿素液位低警告",
                                            "柴滤堵塞警告",
                                            "水位过低警告",
                                            "保留"}
    Public ReadOnly Alarm1_TW() As String = {"速度信号丢失警告",
                                             "保留",
                                             "起动失败警告",
                                             "停机失败警告",
                                             "电池过压警告",
                                             "电池欠压警告",
                                             "ECU通信失败警告",
                                             "ECU警告",
                                             "机油压力报警",
                                             "水温过高报警",
                                             "空滤堵塞报警",
                                             "尿素液位报警",
                                             "柴滤报警",
                                             "水位过低报警",
                                             "保留"}
    Public ReadOnly Alarm1_E() As String = {"Loss Of Speed Warn",
                                            "Reserved",
                                            "Fail to Start ",
                                            "Fail to Stop",
                                            "Battery High Voltage ",
                                            "Battery Low Voltage",
                                            "ECU Com Fail Warn",
                                            "ECU Warn",
                                            "Low oil Pressure",
                                            "Water Temp. High",
                                            "Air Filter Plug",
                                            "Low Urea Level",
                                            "Fuel Filter Plug",
                                            "Water Level Too Low",
                                            "Reserved"}

    ''' <summary>
    ''' Sixteen entries in four runs of four. Sensor 1 (0–3), sensor 2 (4–7) and fuel level (8–11)
    ''' each run open, high, low, reserved. Entries 12 and 13 are the two maintenance-due items, and
    ''' 14–15 are reserved.
    ''' </summary>
    Public ReadOnly Alarm2_C() As String = {"传感器1开路警告",
                                            "传感器1高警告",
                                            "传感器1低警告",
                                            "保留",
                                            "传感器2开路警告",
                                            "传感器2高警告",
                                            "传感器2低警告",
                                            "保留",
                                            "燃油位传感器开路警告",
                                            "燃油位传感器高警告",
                                            "燃油位传感器低警告",
                                            "保留",
                                            "机滤保养时间到",
                                            "油滤保养时间到",
                                            "保留",
                                            "保留"}
    Public ReadOnly Alarm2_TW() As String = {"传感器1开路警告",
                                             "传感器1高警告",
                                             "传感器1低警告",
                                             "保留",
                                             "传感器2开路警告",
                                             "传感器2高警告",
                                             "传感器2低警告",
                                             "保留",
                                             "燃油位传感器开路警告",
                                             "燃油位传感器高警告",
                                             "燃油位传感器低警告",
                                             "保留",
                                             "机滤保养时间到",
                                             "油滤保养时间到",
                                             "保留",
                                             "保留"}
    Public ReadOnly Alarm2_E() As String = {"Sensor 1 Open Circuit",
                                            "Sensor 1 High Warn",
                                            "Sensor 1 Low Warn",
                                            "Reserved",
                                            "Sensor 2 Open Circuit",
                                            "Sensor 2 High Warn",
                                            "Sensor 2 Low Warn",
                                            "Reserved",
                                            "Fuel Level Open Circuit",
                                            "Fuel Level High Warn",
                                            "Fuel Level Low Warn",
                                            "Reserved",
                                            "Oil Maintenance time out",
                                            "Fuel Maintenance time out",
                                            "Reserved",
                                            "Reserved"}

    ''' <summary>
    ''' Sixteen entries with inputs 1–5 at 0–4, the same layout as ShutDown3.
    ''' </summary>
    Public ReadOnly Alarm3_C() As String = {"输入口1警告",
                                            "输入口2警告",
                                            "输入口3警告",
                                            "输入口4警告",
                                            "输入口5警告",
                                            "保留", "保留", "保留", "保留", "保留", "保留",
                                            "保留", "保留", "保留", "保留", "保留"}
    Public ReadOnly Alarm3_TW() As String = {"输入口1警告",
                                             "输入口2警告",
                                             "输入口3警告",
                                             "输入口4警告",
                                             "输入口5警告",
                                             "保留", "保留", "保留", "保留", "保留", "保留",
                                             "保留", "保留", "保留", "保留", "保留"}
    Public ReadOnly Alarm3_E() As String = {"Input 1 Warn",
                                            "Input 2 Warn",
                                            "Input 3 Warn",
                                            "Input 4 Warn",
                                            "Input 5 Warn",
                                            "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                            "Reserved", "Reserved", "Reserved", "Reserved", "Reserved"}
    ''' <summary>
    ''' Shutdown alarm names, 96 entries. From index 16 upward they hold the same subject at the
    ''' same index as Warn: ECU communication at 16, BMS and IPU faults at 18–23, engine temperature
    ''' from 24, sensors from 32, inputs from 64 and maintenance from 80. Below 16 the two layouts
    ''' differ; urea level, for example, is 14 in Warn but 13 here.
    ''' </summary>
    Public ReadOnly Alarm_ShutDown_C() As String = {"紧急停机报警",
                                                    "发动机超速停机",
                                                    "发动机欠速停机",
                                                    "速度信号丢失报警",
                                                    "保留",
                                                    "保留",
                                                    "BMS通信失败报警停机",
                                                    "IPU通信失败报警停机",
                                                    "起动失败报警",
                                                    "保留",
                                                    "保留",
                                                    "ECU报警停机",
                                                    "空滤堵塞输入报警停机",
                                                    "尿素液位低停机",
                                                    "温度高输入报警停机",
                                                    "油压低输入报警停机",
                                                    "ECU通信失败报警停机",
                                                    "ECU后处理报警停机",
                                                    "BMS三级故障",
                                                    "BMS二级故障",
                                                    "BMS一级故障",
                                                    "IPU三级故障",
                                                    "IPU二级故障",
                                                    "IPU一级故障",
                                                    "发动机温度开路停机",
                                                    "发动机温度高停机",
                                                    "发动机温度低停机",
                                                    "保留",
                                                    "发动机油压开路停机",
                                                    "发动机油压高停机",
                                                    "发动机油压低停机",
                                                    "保留",
                                                    "传感器1开路停机",
                                                    "可编程传感器1高停机",
                                                    "可编程传感器1低停机",
                                                    "保留",
                                                    "传感器2开路停机",
                                                    "可编程传感器2高停机",
                                                    "可编程传感器2低停机",
                                                    "保留",
                                                    "传感器3开路停机",
                                                    "可编程传感器3高停机",
                                                    "可编程传感器3低停机",
                                                    "保留",
                                                    "传感器4开路停机",
                                                    "可编程传感器4高停机",
                                                    "可编程传感器4低停机",
                                                    "保留",
                                                    "传感器5开路停机",
                                                    "可编程传感器5高停机",
                                                    "可编程传感器5低停机",
                                                    "保留",
                                                    "传感器6开路停机",
                                                    "可编程传感器6高停机",
                                                    "可编程传感器6低停机",
                                                    "保留",
                                                    "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                                    "输入口1停机",
                                                    "输入口2停机",
                                                    "输入口3停机",
                                                    "输入口4停机",
                                                    "输入口5停机",
                                                    "输入口6停机",
                                                    "输入口7停机",
                                                    "输入口8停机",
                                                    "保留", "保留", "保留", "保留",
                                                    "授权时间到停机",
                                                    "保留", "保留", "保留",
                                                    "维护1维护时间到",
                                                    "维护2维护时间到",
                                                    "维护3维护时间到",
                                                    "维护4维护时间到",
                                                    "维护5维护时间到",
                                                    "维护6维护时间到",
                                                    "维护7维护时间到",
                                                    "维护8维护时间到",
                                                    "维护9维护时间到",
                                                    "维护10维护时间到",
                                                    "维护11维护时间到",
                                                    "维护12维护时间到",
                                                    "维护13维护时间到",
                                                    "维护14维护时间到",
                                                    "维护15维护时间到",
                                                    "保留"}
    Public ReadOnly Alarm_ShutDown_TW() As String = {"緊急停機報警",
                                                     "發動機超速停機",
                                                     "發動機欠速停機",
                                                     "速度信號丟失報警",
                                                     "保留",
                                                     "保留",
                                                     "BMS通信失敗報警停機",
                                                     "IPU通信失敗報警停機",
                                                     "起動失敗報警",
                                                     "保留",
                                                     "保留",
                                                     "ECU報警停機",
                                                     "空濾堵塞輸入報警停機",
                                                     "尿素液位低停機",
                                                     "溫度高輸入報警停機",
                                                     "油壓低輸入報警停機",
                                                     "ECU通信失敗報警停機",
                                                     "ECU後處理報警停機",
                                                     "BMS三級故障",
                                                     "BMS二級故障",
                                                     "BMS一級故障",
                                                     "IPU三級故障",
                                                     "IPU二級故障",
                                                     "IPU一級故障",
                                                     "發動機溫度開路停機",
                                                     "發動機溫度高停機",
                                                     "發動機溫度低停機",
                                                     "保留",
                                                     "發動機油壓開路停機",
                                                     "發動機油壓高停機",
                                                     "發動機油壓低停機",
                                                     "保留",
                                                     "傳感器1開路停機",
                                                     "可編程傳感器1高停機",
                                                     "可編程傳感器1低停機",
                                                     "保留",
                                                     "傳感器2開路停機",
                                                     "可編程傳感器2高停機",
                                                     "可編程傳感器2低停機",
                                                     "保留",
                                                     "傳感器3開路停機",
                                                     "可編程傳感器3高停機",
                                                     "可編程傳感器3低停機",
                                                     "保留",
                                                     "傳感器4開路停機",
                                                     "可編程傳感器4高停機",
                                                     "可編程傳感器4低停機",
                                                     "保留",
                                                     "傳感器5開路停機",
                                                     "可編程傳感器5高停機",
                                                     "可編程傳感器5低停機",
                                                     "保留",
                                                     "傳感器6開路停機",
                                                     "可編程傳感器6高停機",
                                                     "可編程傳感器6低停機",
                                                     "保留",
                                                     "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                                     "輸入口1停機",
                                                     "輸入口2停機",
                                                     "輸入口3停機",
                                                     "輸入口4停機",
                                                     "輸入口5停機",
                                                     "輸入口6停機",
                                                     "輸入口7停機",
                                                     "輸入口8停機",
                                                     "保留", "保留", "保留", "保留",
                                                     "授權時間到停機",
                                                     "保留", "保留", "保留",
                                                     "維護1維護時間到",
                                                     "維護2維護時間到",
                                                     "維護3維護時間到",
                                                     "維護4維護時間到",
                                                     "維護5維護時間到",
                                                     "維護6維護時間到",
                                                     "維護7維護時間到",
                                                     "維護8維護時間到",
                                                     "維護9維護時間到",
                                                     "維護10維護時間到",
                                                     "維護11維護時間到",
                                                     "維護12維護時間到",
                                                     "維護13維護時間到",
                                                     "維護14維護時間到",
                                                     "維護15維護時間到",
                                                     "保留"}
    Public ReadOnly Alarm_ShutDown_E() As String = {"Emergency Stop",
                                                    "Overspeed Shutdown",
                                                    "Underspeed Shutdown",
                                                    "Loss of Speed Signal",
                                                    "Reserved",
                                                    "Reserved",
                                                    "BMS Comm. Failure",
                                                    "IPU Comm. Failure",
                                                    "Start Failure Alarm",
                                                    "Reserved",
                                                    "Reserved",
                                                    "ECU Shutdown",
                                                    "AirFilter Blocked",
                                                    "DEF Level Low ",
                                                    "High Temp.Input",
                                                    "Oil Pressure Input",
                                                    "ECU Comm. Failure",
                                                    "ECU Aftertreatment",
                                                    "BMS Level 3 Fault",
                                                    "BMS Level 2 Fault",
                                                    "BMS Level 1 Fault",
                                                    "IPU Level 3 Fault",
                                                    "IPU Level 2 Fault",
                                                    "IPU Level 1 Fault",
                                                    "TempSensor Open Shut",
                                                    "High Temp Shutdown",
                                                    "Low Temp Shutdown",
                                                    "Reserved",
                                                    "OP Sensor Open Shut",
                                                    "High OP Shutdown",
                                                    "Low OP Shutdown",
                                                    "Reserved",
                                                    "Sensor 1 Open",
                                                    "Sensor 1 High",
                                                    "Sensor 1 Low",
                                                    "Reserved",
                                                    "Sensor 2 Open",
                                                    "Sensor 2 High",
                                                    "Sensor 2 Low",
                                                    "Reserved",
                                                    "Sensor 3 Open",
                                                    "Sensor 3 High",
                                                    "Sensor 3 Low",
                                                    "Reserved",
                                                    "Sensor 4 Open",
                                                    "Sensor 4 High",
                                                    "Sensor 4 Low",
                                                    "Reserved",
                                                    "Sensor 5 Open",
                                                    "Sensor 5 High",
                                                    "Sensor 5 Low",
                                                    "Reserved",
                                                    "Sensor 6 Open",
                                                    "Sensor 6 High",
                                                    "Sensor 6 Low",
                                                    "Reserved",
                                                    "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                                    "Input 1 Shutdown",
                                                    "Input 2 Shutdown",
                                                    "Input 3 Shutdown",
                                                    "Input 4 Shutdown",
                                                    "Input 5 Shutdown",
                                                    "Input 6 Shutdown",
                                                    "Input 7 Shutdown",
                                                    "Input 8 Shutdown",
                                                    "Reserved", "Reserved", "Reserved", "Reserved",
                                                    "End Of Mandate Time",
                                                    "Reserved", "Reserved", "Reserved",
                                                    "Maintenance 1 Over",
                                                    "Maintenance 2 Over",
                                                    "Maintenance 3 Over",
                                                    "Maintenance 4 Over",
                                                    "Maintenance 5 Over",
                                                    "Maintenance 6 Over",
                                                    "Maintenance 7 Over",
                                                    "Maintenance 8 Over",
                                                    "Maintenance 9 Over",
                                                    "Maintenance 10 Over",
                                                    "Maintenance 11 Over",
                                                    "Maintenance 12 Over",
                                                    "Maintenance 13 Over",
                                                    "Maintenance 14 Over",
                                                    "Maintenance 15 Over",
                                                    "Reserved"}
    ''' <summary>
    ''' Drive fault names, 100 entries, with 60–99 all reserved. Entries 37 and 53 have the same
    ''' Chinese text but different English texts. The hall-sensor faults are split: U-phase abnormal
    ''' at 10, U/V/W disconnection at 55–57, and V and W abnormal at 58 and 59.
    ''' </summary>
    Public ReadOnly IPU_C() As String = {"过流保护",
                                         "保留",
                                         "保留",
                                         "过压故障",
                                         "保留",
                                         "保留",
                                         "驱动保护",
                                         "电机参数辨识失败",
                                         "驱动器过载",
                                         "电机过载",
                                         "U 相霍尔异常故障",
                                         "电机输出对地短路",
                                         "高速异常换挡",
                                         "电机输出缺相",
                                         "保留",
                                         "驱动器过热故障",
                                         "电机过热故障",
                                         "驱动器温度断线故障",
                                         "旋变信号异常故障",
                                         "低压过压故障",
                                         "低压欠压故障",
                                         "高压互锁故障",
                                         "上限频率与旋变互斥",
                                         "实际方向与挡位异常",
                                         "保留", "保留", "保留", "保留",
                                         "驱动器参数读写故障",
                                         "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                         "硬件过压基准错误故障",
                                         "驱动板电源超限故障",
                                         "堵转故障",
                                         "模拟量输入超限故障",
                                         "母线欠压故障",
                                         "保留",
                                         "速度偏差过大故障",
                                         "保留",
                                         "保留",
                                         "CAN 通讯异常故障",
                                         "电机超速故障",
                                         "电机温度断线故障",
                                         "硬件过流故障",
                                         "硬件过压故障",
                                         "驱动电源欠压故障",
                                         "旋变接头松动异常故障",
                                         "驱动器驱动异常故障",
                                         "驱动板电源超限故障",
                                         "驱动器低压供电欠压",
                                         "U 相霍尔断线故障",
                                         "V 相霍尔断线故障",
                                         "W 相霍尔断线故障",
                                         "V 相霍尔异常故障",
                                         "W 相霍尔异常故障",
                                         "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                         "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                         "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                         "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    Public ReadOnly IPU_TW() As String = {"過流保護",
                                          "保留",
                                          "保留",
                                          "過壓故障",
                                          "保留",
                                          "保留",
                                          "驅動保護",
                                          "電機參數辨識失敗",
                                          "驅動器過載",
                                          "電機過載",
                                          "U 相霍爾異常故障",
                                          "電機輸出對地短路",
                                          "高速異常換擋",
                                          "電機輸出缺相",
                                          "保留",
                                          "驅動器過熱故障",
                                          "電機過熱故障",
                                          "驅動器溫度斷線故障",
                                          "旋變信號異常故障",
                                          "低壓過壓故障",
                                          "低壓欠壓故障",
                                          "高壓互鎖故障",
                                          "上限頻率與旋變互斥",
                                          "實際方向與擋位異常",
                                          "保留", "保留", "保留", "保留",
                                          "驅動器參數讀寫故障",
                                          "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                          "硬件過壓基準錯誤故障",
                                          "驅動板電源超限故障",
                                          "堵轉故障",
                                          "模擬量輸入超限故障",
                                          "母線欠壓故障",
                                          "保留",
                                          "速度偏差過大故障",
                                          "保留",
                                          "保留",
                                          "CAN 通訊異常故障",
                                          "電機超速故障",
                                          "電機溫度斷線故障",
                                          "硬件過流故障",
                                          "硬件過壓故障",
                                          "驅動電源欠壓故障",
                                          "旋變接頭松動異常故障",
                                          "驅動器驅動異常故障",
                                          "驅動板電源超限故障",
                                          "驅動器低壓供電欠壓",
                                          "U 相霍爾斷線故障",
                                          "V 相霍爾斷線故障",
                                          "W 相霍爾斷線故障",
                                          "V 相霍爾異常故障",
                                          "W 相霍爾異常故障",
                                          "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                          "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                          "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                          "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    Public ReadOnly IPU_E() As String = {"OverCurrent Protect",
                                         "Reserved",
                                         "Reserved",
                                         "OverVoltage Fault",
                                         "Reserved",
                                         "Reserved",
                                         "Drive Protection",
                                         "Motor Para.Failed",
                                         "Drive Overload",
                                         "Motor Overload",
                                         "Abnor Of U-phase ",
                                         "Motor Short To GND",
                                         "High Speed Shifting",
                                         "Motor Phase Loss",
                                         "Reserved",
                                         "Drive Overheating",
                                         "Motor Overheating ",
                                         "Drive Tem. Discon.",
                                         "Abnor Of RotarySignal",
                                         "LowVolt. OverVolt. ",
                                         "LowVolt. UnderVolt. ",
                                         "High Volt Interlock",
                                         "Limit Fre.Mutex",
                                         "Gear Abnormality",
                                         "Reserved", "Reserved", "Reserved", "Reserved",
                                         "Param. R/W Fault",
                                         "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                         "Hardware Basis Err",
                                         "Driveboard OverPower",
                                         "Blockge Fault",
                                         "AnalogOverlimitFault",
                                         "Bus undervol.fault",
                                         "Reserved",
                                         "Large SpeedDeviation",
                                         "Reserved",
                                         "Reserved",
                                         "CAN Commun.Fault",
                                         "MotorOverspeedFault",
                                         "Motor Tem. Disconn.",
                                         "HardwareOverCurrent ",
                                         "HardwareOverVoltage ",
                                         "Driver UnderVoltage ",
                                         "Loose Rotary Joint",
                                         "DriverAbnormal Fault",
                                         "DriverPowerOverlimit",
                                         "Driver Under volt.",
                                         "U-Phase Hall Discon ",
                                         "V-Phase Hall Discon",
                                         "W-Phase Hall Discon ",
                                         "Abnor.Of V-Phase ",
                                         "Abnor.Of W-Phase ",
                                         "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                         "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                         "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                         "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved"}
    ''' <summary>
    ''' Battery management fault names, 100 entries in three level blocks that start at 0, 30 and
    ''' 60. Each block lists the same 22 faults in order, so fault k at level L sits at 30(L − 1) +
    ''' k. "SOC low" is k = 19, so its level-2 entry is 30 + 19 = 49. Offsets 22–29 of the first two
    ''' blocks are reserved. Non-levelled faults follow the third block at 82–92, 98 is "other
    ''' faults", and 93–97 and 99 are reserved.
    ''' </summary>
    Public ReadOnly BMS_C() As String = {"充电总压过压1级",
                                         "充电总压欠压1级",
                                         "充电单体过压1级",
                                         "充电单体欠压1级",
                                         "充电压差大1级",
                                         "充电温度过高1级",
                                         "充电温度过低1级",
                                         "充电温差大1级",
                                         "充电过流1级",
                                         "放电总压过压1级",
                                         "放电总压欠压1级",
                                         "放电单体过压1级",
                                         "放电单体欠压1级",
                                         "放电压差大1级",
                                         "放电温度过高1级",
                                         "放电温度过低1级",
                                         "放电温差大1级",
                                         "放电过流1级",
                                         "SOC高1级",
                                         "SOC低1级",
                                         "绝缘报警1级",
                                         "回馈过流1级",
                                         "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                         "充电总压过压2级",
                                         "充电总压欠压2级",
                                         "充电单体过压2级",
                                         "充电单体欠压2级",
                                         "充电压差大2级",
                                         "充电温度过高2级",
                                         "充电温度过低2级",
                                         "充电温差大2级",
                                         "充电过流2级",
                                         "放电总压过压2级",
                                         "放电总压欠压2级",
                                         "放电单体过压2级",
                                         "放电单体欠压2级",
                                         "放电压差大2级",
                                         "放电温度过高2级",
                                         "放电温度过低2级",
                                         "放电温差大2级",
                                         "放电过流2级",
                                         "SOC高2级",
                                         "SOC低2级",
                                         "绝缘报警2级",
                                         "回馈过流2级",
                                         "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                         "充电总压过压3级",
                                         "充电总压欠压3级",
                                         "充电单体过压3级",
                                         "充电单体欠压3级",
                                         "充电压差大3级",
                                         "充电温度过高3级",
                                         "充电温度过低3级",
                                         "充电温差大3级",
                                         "充电过流3级",
                                         "放电总压过压3级",
                                         "放电总压欠压3级",
                                         "放电单体过压3级",
                                         "放电单体欠压3级",
                                         "放电压差大3级",
                                         "放电温度过高3级",
                                         "放电温度过低3级",
                                         "放电温差大3级",
                                         "放电过流3级",
                                         "SOC高3级",
                                         "SOC低3级",
                                         "绝缘报警3级",
                                         "回馈过流3级",
                                         "电压检测排线",
                                         "温感排线",
                                         "BMS自检故障",
                                         "继电器黏连故障",
                                         "预充失败故障",
                                         "充电机通讯异常",
                                         "整车通讯异常",
                                         "加热故障",
                                         "供电电压过低",
                                         "供电电压过高",
                                         "充电插座温感异常",
                                         "保留", "保留", "保留", "保留", "保留",
                                         "其他故障",
                                         "保留"}
    Public ReadOnly BMS_TW() As String = {"充電總壓過壓1級",
                                          "充電總壓欠壓1級",
                                          "充電單體過壓1級",
                                          "充電單體欠壓1級",
                                          "充電壓差大1級",
                                          "充電溫度過高1級",
                                          "充電溫度過低1級",
                                          "充電溫差大1級",
                                          "充電過流1級",
                                          "放電總壓過壓1級",
                                          "放電總壓欠壓1級",
                                          "放電單體過壓1級",
                                          "放電單體欠壓1級",
                                          "放電壓差大1級",
                                          "放電溫度過高1級",
                                          "放電溫度過低1級",
                                          "放電溫差大1級",
                                          "放電過流1級",
                                          "SOC高1級",
                                          "SOC低1級",
                                          "絕緣報警1級",
                                          "回饋過流1級",
                                          "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                          "充電總壓過壓2級",
                                          "充電總壓欠壓2級",
                                          "充電單體過壓2級",
                                          "充電單體欠壓2級",
                                          "充電壓差大2級",
                                          "充電溫度過高2級",
                                          "充電溫度過低2級",
                                          "充電溫差大2級",
                                          "充電過流2級",
                                          "放電總壓過壓2級",
                                          "放電總壓欠壓2級",
                                          "放電單體過壓2級",
                                          "放電單體欠壓2級",
                                          "放電壓差大2級",
                                          "放電溫度過高2級",
                                          "放電溫度過低2級",
                                          "放電溫差大2級",
                                          "放電過流2級",
                                          "SOC高2級",
                                          "SOC低2級",
                                          "絕緣報警2級",
                                          "回饋過流2級",
                                          "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                          "充電總壓過壓3級",
                                          "充電總壓欠壓3級",
                                          "充電單體過壓3級",
                                          "充電單體欠壓3級",
                                          "充電壓差大3級",
                                          "充電溫度過高3級",
                                          "充電溫度過低3級",
                                          "充電溫差大3級",
                                          "充電過流3級",
                                          "放電總壓過壓3級",
                                          "放電總壓欠壓3級",
                                          "放電單體過壓3級",
                                          "放電單體欠壓3級",
                                          "放電壓差大3級",
                                          "放電溫度過高3級",
                                          "放電溫度過低3級",
                                          "放電溫差大3級",
                                          "放電過流3級",
                                          "SOC高3級",
                                          "SOC低3級",
                                          "絕緣報警3級",
                                          "回饋過流3級",
                                          "電壓檢測排線",
                                          "溫感排線",
                                          "BMS自檢故障",
                                          "繼電器黏連故障",
                                          "預充失敗故障",
                                          "充電機通訊異常",
                                          "整車通訊異常",
                                          "加熱故障",
                                          "供電電壓過低",
                                          "供電電壓過高",
                                          "充電插座溫感異常",
                                          "保留", "保留", "保留", "保留", "保留",
                                          "其他故障",
                                          "保留"}
    Public ReadOnly BMS_E() As String = {"Charge Over Volt.L1",
                                         "Charge Under Volt.L1",
                                         "Single Over Volt.L1",
                                         "Single Under Volt.L1",
                                         "Large Volt.Diff. L1",
                                         "Charge Temp.High L1",
                                         "Charge Temp.Low L1",
                                         "Charge Temp.Diff.L1 ",
                                         "Charge OverCurr. L1",
                                         "DisChargeOverVolt.L1",
                                         "DisChargeUnderV.L1",
                                         "Dis.SingleOverV.L1",
                                         "Dis.SingleUnderV.L1",
                                         "DisLargeVolt.Diff. L1",
                                         "DisChargeTemp.HighL1",
                                         "DisChargeTemp.LowL1",
                                         "Dis.Temp.Diff.L1 ",
                                         "DisChargeOverCurr.L1",
                                         "SOC Higher L1",
                                         "SOC Lower L1",
                                         "Insulation Alarm L1",
                                         "FeedbackOverCurr. L1",
                                         "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                         "Charge Over Volt.L2",
                                         "Charge Under Volt.L2",
                                         "Single Over Volt.L2",
                                         "Single Under Volt.L2",
                                         "Large Volt.Diff. L2",
                                         "Charge Temp.High L2",
                                         "Charge Temp.Low L2",
                                         "Charge Temp.Diff.L2 ",
                                         "Charge OverCurr. L2",
                                         "DisChargeOverVolt.L2",
                                         "DisChargeUnderV.L2",
                                         "Dis.SingleOverV.L2",
                                         "Dis.SingleUnderV.L2",
                                         "DisLargeVolt.Diff. L2",
                                         "DisChargeTemp.HighL2",
                                         "DisChargeTemp.LowL2",
                                         "Dis.Temp.Diff.L2 ",
                                         "DisChargeOverCurr.L2",
                                         "SOC Higher L2",
                                         "SOC Lower L2",
                                         "Insulation Alarm L2",
                                         "FeedbackOverCurr. L2",
                                         "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                         "Charge Over Volt.L3",
                                         "Charge Under Volt.L3",
                                         "Single Over Volt.L3",
                                         "Single Under Volt.L3",
                                         "Large Volt.Diff. L3",
                                         "Charge Temp.High L3",
                                         "Charge Temp.Low L3",
                                         "Charge Temp.Diff.L3 ",
                                         "Charge OverCurr. L3",
                                         "DisChargeOverVolt.L3",
                                         "DisChargeUnderV.L3",
                                         "Dis.SingleOverV.L3",
                                         "Dis.SingleUnderV.L3",
                                         "DisLargeVolt.Diff. L3",
                                         "DisChargeTemp.HighL3",
                                         "DisChargeTemp.LowL3",
                                         "Dis.Temp.Diff.L3 ",
                                         "DisChargeOverCurr.L3",
                                         "SOC Higher L3",
                                         "SOC Lower L3",
                                         "Insulation Alarm L3",
                                         "FeedbackOverCurr. L3",
                                         "Volt.DetectionCable",
                                         "Temp. Sensing Cable",
                                         "BMS Self-test Fault",
                                         "Relay Adhesion Fault",
                                         "PreCharge Failure ",
                                         "Charger Comm. Fault",
                                         "Vehicle Comm.Abnor",
                                         "Heating Malfunction",
                                         "Supply Volt. Low",
                                         "Supply Volt. High",
                                         "Charge Socket Temp.",
                                         "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                         "Other Faults",
                                         "Reserved"}

#End Region
End Module
