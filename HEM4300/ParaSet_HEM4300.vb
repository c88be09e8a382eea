''' <summary>
''' Holds the display text for the controller's parameter options, run states, events, alarms and
''' program messages as public string arrays. Each list comes as three parallel sets: simplified
''' Chinese (_C), traditional Chinese (_TW) and English (_E), and one index names the same option in
''' every set. Field initializers run in declaration order. The HEM4100 engine lists are copied from
''' EngineType, while GensState and EventAlarmStr start empty for other code to fill. The enum
''' info_Text names positions in the message sets, and AlarmShutDown names positions in the 96-entry
''' Alarm_ShutDown sets. Every field is shared and writable by the whole program.
''' </summary>
Public Module ParaSet_HEM4300

    ''' <summary>
    ''' Run mode names: index 0 is stop, 1 manual and 2 auto. Because the three sets are parallel, a
    ''' new mode must go into SDModule_C, SDModule_TW and SDModule_E at the same position. Otherwise
    ''' a stored index would show a different option in another language, or run past the end of a
    ''' shorter set.
    ''' </summary>
    Public SDModule_C() As String = {"停机模式", "手动模式", "自动模式"}
    Public SDModule_TW() As String = {"停機模式", "手動模式", "自動模式"}
    Public SDModule_E() As String = {"Stop Mode", "Manual Mode", "Auto Mode"}

    ''' <summary>
    ''' Start and stop control source: 0 is the controller keys, 1 an external key and 2 both. The
    ''' text carries no leading number, so the position alone is the code, and sorting or reordering
    ''' the entries would change what every stored index means.
    ''' </summary>
    Public ContrlType_C() As String = {"按键起停控制", "外部钥匙起停控制", "按键+钥匙起停控制"}
    Public ContrlType_TW() As String = {"按鍵起停控制", "外部鑰匙起停控制", "按鍵+鑰匙起停控制"}
    Public ContrlType_E() As String = {"Controller Start Stop", "External Key Start Stop", "Controller + Key"}

    ''' <summary>
    ''' Language choice of three entries: 0 is simplified Chinese, 1 English and 2 other.
    ''' Language_TW writes the first entry in traditional characters but with the same meaning, so
    ''' index 0 stands for simplified Chinese in all three sets.
    ''' </summary>
    Public Language_C() As String = {"简体中文", "英文", "其它"}
    Public Language_TW() As String = {"簡體中文", "英文", "其它"}
    Public Language_E() As String = {"Simplified Chinese", "English", "Other"}

    ''' <summary>
    ''' Four-entry language list. The first three positions match Language, and index 3 adds
    ''' Russian, written in English even in the two Chinese sets. An index taken from Language stays
    ''' valid here, but index 3 from this list has no entry in Language and would raise
    ''' IndexOutOfRangeException there.
    ''' </summary>
    Public Language_4100_C() As String = {"简体中文", "英文", "其它", "Russian"}
    Public Language_4100_TW() As String = {"簡體中文", "英文", "其它", "Russian"}
    Public Language_4100_E() As String = {"Simplified Chinese", "English", "Other", "Russian"}


    ''' <summary>
    ''' Serial rate choices in a single set with no _TW or _E counterpart, so every language shows
    ''' this text. Index 0 is 2400 bps and each step doubles it, so index i is 2400 × 2^i. For
    ''' example, index 2 gives 2400 × 4 = 9600 bps, and index 3 gives 19200 bps.
    ''' </summary>
    Public Bit_C() As String = {"2400bps", "4800bps", "9600bps", "19200bps"}

    ''' <summary>
    ''' Stop bit count, where index 0 means one stop bit and index 1 means two. StopBit further down
    ''' lists "2" before "1", so the two lists give opposite meanings to the same index. A value
    ''' chosen in one list must not be shown through the other.
    ''' </summary>
    Public StopBit_4100_C() As String = {"1个停止位", "2个停止位"}
    Public StopBit_4100_TW() As String = {"1個停止位", "2個停止位"}
    Public StopBit_4100_E() As String = {"1 StopBits", "2 StopBits"}

    ''' <summary>
    ''' Parity choice: 0 is none, 1 odd and 2 even, in the same order in all three sets.
    ''' </summary>
    Public JY_C() As String = {"无校验", "奇校验", "偶校验"}
    Public JY_TW() As String = {"無校驗", "奇校驗", "偶校驗"}
    Public JY_E() As String = {"None Parity", "Odd Parity", "Even Parity"}


    ''' <summary>
    ''' Two display themes: index 0 is the default and 1 the alternative. Any index above 1 has no
    ''' text and would raise IndexOutOfRangeException when looked up.
    ''' </summary>
    Public Theme_C() As String = {"默认主题", "主题1"}
    Public Theme_TW() As String = {"默認主題", "主題1"}
    Public Theme_E() As String = {"Default Theme", "Theme 1"}

    ''' <summary>
    ''' Module location: 0 is local and 1 is remote. In this list the leading digit in each text
    ''' equals the entry's index.
    ''' </summary>
    Public ModuleType_C() As String = {"0 本地模块", "1 远程模块"}
    Public ModuleType_TW() As String = {"0 本地模塊", "1 遠程模塊"}
    Public ModuleType_E() As String = {"0 Local Module", "1 Remote Module"}

    ''' <summary>
    ''' Quantity to display, 18 entries numbered 0 to 17, with the leading number equal to the
    ''' index. Entries 9 to 14 are flexible sensors 1 to 6, so flexible sensor n sits at index n +
    ''' 8; for example, sensor 3 is index 11. Entries 15 and 16 are instantaneous and accumulated
    ''' fuel consumption, and 17 is engine load ratio.
    ''' </summary>
    Public FuelShow_C() As String = {"0 默认", "1 DPF出口温度", "2 尿素液位", "3 发动机温度", "4 发动机油压", "5 燃油位", "6 液压温度",
    "7 排气温度", "8 电池电压", "9 可编程传感器1", "10 可编程传感器2", "11 可编程传感器3", "12 可编程传感器4", "13 可编程传感器5", "14 可编程传感器6", "15 瞬时油耗", "16 累计油耗", "17 发动机负载率"}
    Public FuelShow_TW() As String = {"0 默認", "1 DPF出口溫度", "2 尿素液位", "3 發動機溫度", "4 發動機油壓", "5 燃油位", "6 液壓溫度",
    "7 排氣溫度", "8 電池電壓", "9 可編程感測器1", "10 可編程感測器2", "11 可編程感測器3", "12 可編程感測器4", "13 可編程感測器5", "14 可編程感測器6", "15 瞬時油耗", "16 累計油耗", "17 發動機負載率"}
    ''' <summary>
    ''' English set of the same 18 choices. Entry 0 ends with a space ("0 Default "). That space is
    ''' part of the string and counts in any text comparison or lookup.
    ''' </summary>
    Public FuelShow_E() As String = {"0 Default ", "1 DPF Outlet Temp", "2 DEF Level", "3 Engine Temp", "4 Engine OP", "5 Fuel Level", "6 Hydraulic Temp.",
                                     "7 Discharge Temp.", "8 Battery Voltage", "9 Flexible Sensor 1", "10 Flexible Sensor 2", "11 Flexible Sensor 3", "12 Flexible Sensor 4",
                                     "13 Flexible Sensor 5", "14 Flexible Sensor 6", "15 FuelCons", "16 TotalFuel", "17 Load Ratio"}

    ''' <summary>
    ''' Stop bit text in reverse order: index 0 reads "2" and index 1 reads "1", so the shown number
    ''' is 2 − index; for example, index 1 shows "1". All three sets hold the same two digits, so
    ''' language makes no difference here.
    ''' </summary>
    Public StopBit_C() As String = {"2", "1"}
    Public StopBit_TW() As String = {"2", "1"}
    Public StopBit_E() As String = {"2", "1"}


    ''' <summary>
    ''' CAN bus rate, in a single set for every language. Index 0 is 125 kbps and each step doubles
    ''' it, so index i gives 125 × 2^i kbps; for example, index 2 gives 500 kbps.
    ''' </summary>
    Public Can_C() As String = {"0 125kbps", "1 250kbps", "2 500kbps"}

    ''' <summary>
    ''' Controller role: 0 is instrument mode and 1 control mode. The leading digit equals the
    ''' index.
    ''' </summary>
    Public ControlType_C() As String = {"0 仪表模式", "1 控制模式"}
    Public ControlType_TW() As String = {"0 儀錶模式", "1 控制模式"}
    Public ControlType_E() As String = {"0 Instrument Mode", "1 Control Mode"}
    ''' <summary>
    ''' Load control choice. The English set is declared first here, but the positions agree across
    ''' all three sets. Index 0 is plain load control and n from 1 to 3 is load control n. These
    ''' carry the same names as Output_C entries 026 and 076 to 078, so load control n matches
    ''' output code 075 + n by name.
    ''' </summary>
    Public LoadSelect_E() As String = {"0 Load Control", "1 Load Control 1", "2 Load Control 2", "3 Load Control 3"}
    Public LoadSelect_TW() As String = {"0 加載控制", "1 加載控制1", "2 加載控制2", "3 加載控制3"}
    Public LoadSelect_C() As String = {"0 加载控制", "1 加载控制1", "2 加载控制2", "3 加载控制3"}

    ''' <summary>
    ''' Speed signal source: 0 is a speed sensor and 1 is W/L. Index 1 has the same text in every
    ''' set.
    ''' </summary>
    Public SpeedSignal_C() As String = {"0 转速传感器", "1 W/L"}
    Public SpeedSignal_TW() As String = {"0 轉速傳感器", "1 W/L"}
    Public SpeedSignal_E() As String = {"0 Speed Sensor", "1 W/L"}

    ''' <summary>
    ''' Speed adjustment interface: 0 is not used, 1 relay and 2 CAN. The same text appears, with
    ''' English wording changed, in AdjustSpeedInterface.
    ''' </summary>
    Public AdjSpeedType_C() As String = {"0 未使用", "1 继电器调速", "2 CAN调速"}
    Public AdjSpeedType_TW() As String = {"0 未使用", "1 繼電器調速", "2 CAN調速"}
    Public AdjSpeedType_E() As String = {"0 Not Used", "1 Relay AdjSpeed", "2 CAN AdjSpeed"}
    ''' <summary>
    ''' Agrees with AdjSpeedType at indexes 0 and 1, but index 2 here is GOV adjustment instead of
    ''' CAN. A stored 2 therefore reads differently depending on which of the two lists shows it.
    ''' </summary>
    Public AdjSpeedType4000_C() As String = {"0 未使用", "1 继电器调速", "2 GOV调速"}
    Public AdjSpeedType4000_TW() As String = {"0 未使用", "1 繼電器調速", "2 GOV調速"}
    Public AdjSpeedType4000_E() As String = {"0 Not Used", "1 Relay AdjSpeed", "2 GOV AdjSpeed"}

    ''' <summary>
    ''' Three entries: 0 is not used, 1 manual and 2 automatic adjustment. Only index 0 matches
    ''' AdjSpeedType and AdjSpeedType4000. Indexes 1 and 2 describe how the speed is set rather than
    ''' the interface used. TCSelect has the same three-step order.
    ''' </summary>
    Public AdjSpeedType4300_C() As String = {"0 未使用", "1 手动调速", "2 自动调速"}
    Public AdjSpeedType4300_TW() As String = {"0 未使用", "1 手動調速", "2 自動調速"}
    Public AdjSpeedType4300_E() As String = {"0 Not Used", "1 Manual AdjSpeed", "2 Auto AdjSpeed"}

    ''' <summary>
    ''' Ten mode names without numbers, at indexes 0 to 9. Stop mode is index 6 and manual mode
    ''' index 7, while SDModule puts them at 0 and 1, so indexes from the two lists cannot be
    ''' swapped. Entries 1, 2, 5 and 9 carry the same names as Input_C entries 21, 06, 24 and 11.
    ''' </summary>
    Public Mode4300_C() As String = {"锁机模式", "报警停机禁止", "面板按键禁止", "仪表模式", "调速模式", "遥控模式", "停机模式",
                                         "手动模式", "远程CAN控制", "空挡开关输入"}
    Public Mode4300_TW() As String = {"鎖機模式", "報警停機禁止", "面板按鍵禁止", "儀錶模式", "調速模式", "遙控模式", "停機模式",
                                 "手動模式", "遠程CAN控制", "空擋開關輸入"}
    Public Mode4300_E() As String = {"Lock Mode", "Alarm Stop Inhibit", "Panel Lock", "Instrument Mode", "AdjSpeed Mode", "Remote Mode", "Stop Mode",
                                         "Manual Mode", "Remote Control CAN", "Neutral Switch Input"}


    ''' <summary>
    ''' Engine type list of 40 entries, 00 to 39, with the number equal to the index. For example,
    ''' code 12 is EngineType_C(12), "12 CAT". The reserved entries at 02, 04, 05, 06, 13 and 17
    ''' hold their places so later codes keep their numbers. Removing one would shift every later
    ''' engine down by one.
    ''' </summary>
    Public EngineType_C() As String = {"00 非电喷机组", "01 通用电喷机组", "02 保留", "03 CUMMINS-CM850", "04 保留", "05 保留", "06 保留", "07 CUMMINS-CM570",
        "08 CUMMINS-PCC13XX", "09 CUMMINS-QSZ13", "10 CUMMINS-CM2350A", "11 PERKINS-1100", "12 CAT", "13 保留", "14 VOLVO", "15 VOLVO-EMS2", "16 VOLVO-EMS2b",
        "17 保留", "18 DEUTZ-EMR2", "19 DEUTZ-EMR3", "20 SCANIA-S8", "21 SCANIA-KW2000", "22 SCANIA-S8(5)", "23 DEUTZ-EMR4", "24 KUBOTA", "25 KUBOTA-V5009", "26 MTU-ADEC",
        "27 MTU-ADEC-SAM", "28 YUCHAI-TIER4", "29 NEW-WIND", "30 CUMMINS-QSG12", "31 WISE13-TIER4", "32 BOSCH", "33 YANMAR", "34 GTSC1", "35 KOHLER", "36 YUCHAI",
        "37 DEUTZ", "38 CUMMINS-CM2880", "39 GTSC1-PLUS"}
    ''' <summary>
    ''' Traditional Chinese set of the same 40 codes. Only the two generic entries and the reserved
    ''' entries differ in text from EngineType_C. The brand and model names are identical in all
    ''' three sets.
    ''' </summary>
    Public EngineType_TW() As String = {"00 非電噴機組", "01 通用電噴機組", "02 保留", "03 CUMMINS-CM850", "04 保留", "05 保留", "06 保留", "07 CUMMINS-CM570",
    "08 CUMMINS-PCC13XX", "09 CUMMINS-QSZ13", "10 CUMMINS-CM2350A", "11 PERKINS-1100", "12 CAT", "13 保留", "14 VOLVO", "15 VOLVO-EMS2", "16 VOLVO-EMS2b",
    "17 保留", "18 DEUTZ-EMR2", "19 DEUTZ-EMR3", "20 SCANIA-S8", "21 SCANIA-KW2000", "22 SCANIA-S8(5)", "23 DEUTZ-EMR4", "24 KUBOTA", "25 KUBOTA-V5009", "26 MTU-ADEC",
    "27 MTU-ADEC-SAM", "28 YUCHAI-TIER4", "29 NEW-WIND", "30 CUMMINS-QSG12", "31 WISE13-TIER4", "32 BOSCH", "33 YANMAR", "34 GTSC1", "35 KOHLER", "36 YUCHAI",
    "37 DEUTZ", "38 CUMMINS-CM2880", "39 GTSC1-PLUS"}

    Public EngineType_E() As String = {"00 Non-ECU", "01 General ECU", "02 Reserved", "03 CUMMINS-CM850", "04 Reserved", "05 Reserved", "06 Reserved", "07 CUMMINS-CM570",
    "08 CUMMINS-PCC13XX", "09 CUMMINS-QSZ13", "10 CUMMINS-CM2350A", "11 PERKINS-1100", "12 CAT", "13 Reserved", "14 VOLVO", "15 VOLVO-EMS2", "16 VOLVO-EMS2b",
    "17 Reserved", "18 DEUTZ-EMR2", "19 DEUTZ-EMR3", "20 SCANIA-S8", "21 SCANIA-KW2000", "22 SCANIA-S8(5)", "23 DEUTZ-EMR4", "24 KUBOTA", "25 KUBOTA-V5009", "26 MTU-ADEC",
    "27 MTU-ADEC-SAM", "28 YUCHAI-TIER4", "29 NEW-WIND", "30 CUMMINS-QSG12", "31 WISE13-TIER4", "32 BOSCH", "33 YANMAR", "34 GTSC1", "35 KOHLER", "36 YUCHAI",
    "37 DEUTZ", "38 CUMMINS-CM2880", "39 GTSC1-PLUS"}

    ''' <summary>
    ''' The HEM4100 engine list: the same forty codes as EngineType, kept as its own arrays so the
    ''' two can differ. Codes 10, 12, 22, 28 and 39 are the ones for which the engine page shows the
    ''' ECU address.
    ''' </summary>
    Public EngineType_4100_C() As String = CType(EngineType_C.Clone(), String())
    ''' <summary>
    ''' Array.Clone runs while the module's fields are initialized, in declaration order, so
    ''' EngineType_TW must stay declared above this line. If it were moved below, it would still be
    ''' Nothing here and Clone would raise NullReferenceException. Clone builds a new array, so
    ''' replacing an element here leaves EngineType_TW unchanged.
    ''' </summary>
    Public EngineType_4100_TW() As String = CType(EngineType_TW.Clone(), String())
    ''' <summary>
    ''' Same copy for the English set. Being a separate array, it can be edited element by element
    ''' without affecting EngineType_E.
    ''' </summary>
    Public EngineType_4100_E() As String = CType(EngineType_E.Clone(), String())

    ''' <summary>
    ''' ECU fault action: 0 is shutdown, 1 warning and 2 no action. ActionType, InputAT and
    ''' SensorAction put warning at 0 and shutdown at 1. An action index is therefore only
    ''' meaningful together with the list it came from.
    ''' </summary>
    Public ECUAction_C() As String = {"报警停机", "警告", "无动作"}
    Public ECUAction_TW() As String = {"報警停機", "警告", "無動作"}
    Public ECUAction_E() As String = {"Shutdown", "Warning", "No Action"}
    ''' <summary>
    ''' Priming pump kind: 0 is not used, and per the English text 1 is a D-driven and 2 an E-driven
    ''' suction pump. The leading digit equals the index.
    ''' </summary>
    Public SelfprimingPumpType_C() As String = {"0 未使用", "1 柴驱吸水泵", "2 电控吸水泵"}
    Public SelfprimingPumpType_TW() As String = {"0 未使用", "1 柴驅吸水泵", "2 電控吸水泵"}
    Public SelfprimingPumpType_E() As String = {"0 Not Used", "1 D-driven Suction Pump", "2 E-driven Suction Pump"}

    ''' <summary>
    ''' Inlet pressure check: the flexible sensor that measures the inlet pressure. Index 0 is not
    ''' used and index n from 1 to 6 is flexible sensor n, as in CorrelateSensorSet.
    ''' </summary>
    Public InuputPresserCheck_C() As String = {"0 未使用", "1 可编程传感器1", "2 可编程传感器2",
                                              "3 可编程传感器3", "4 可编程传感器4", "5 可编程传感器5", "6 可编程传感器6"}
    Public InuputPresserCheck_TW() As String = {"0 未使用", "1 可編程傳感器1", "2 可編程傳感器2",
                                               "3 可編程傳感器3", "4 可編程傳感器4", "5 可編程傳感器5", "6 可編程傳感器6"}
    Public InuputPresserCheck_E() As String = {"0 Not Used", "1 Flexible Sensor 1", "2 Flexible Sensor 2",
                                              "3 Flexible Sensor 3", "4 Flexible Sensor 4", "5 Flexible Sensor 5", "6 Flexible Sensor 6"}

    ''' <summary>
    ''' Idle run setting: 0 is disabled, 1 enabled, and 2 enabled only while automatic speed
    ''' adjustment is in use. It has no leading numbers, so the position is the code.
    ''' </summary>
    Public UloadIdleRunEnable_C() As String = {"不使能", "使能", "仅自动调速时使能"}
    Public UloadIdleRunEnable_TW() As String = {"不使能", "使能", "僅自動調速時使能"}
    Public UloadIdleRunEnable_E() As String = {"Disable", "Enable", "Enable Only Auto Adjust Speed"}

    ''' <summary>
    ''' Two-entry action: 0 is warning and 1 is shutdown, with no "no action" choice. InputAT adds
    ''' that choice as index 2, so the two lists agree at 0 and 1.
    ''' </summary>
    Public ActionType_C() As String = {"警告", "报警停机"}
    Public ActionType_TW() As String = {"警告", "報警停機"}
    Public ActionType_E() As String = {"Warning", "Shutdown"}


    '开关量输入量程  空开不报警
    Public InputAV_C() As String = {"闭合有效", "断开有效"}
    ''' <summary>
    ''' Same two contact senses as InputAV_C: index 0 activates on a closed contact and index 1 on
    ''' an open contact.
    ''' </summary>
    Public InputAV_TW() As String = {"閉合有效", "斷開有效"}
    Public InputAV_E() As String = {"Close to Activate", "Open to Activate"}


    ''' <summary>
    ''' Input action: 0 is warning, 1 shutdown and 2 no action. SensorAction uses this same order,
    ''' but ECUAction does not.
    ''' </summary>
    Public InputAT_C() As String = {"警告", "报警停机", "无动作"}
    Public InputAT_TW() As String = {"警告", "報警停機", "無動作"}
    Public InputAT_E() As String = {"Warning", "Shutdown", "No Action"}


    ''' <summary>
    ''' When an input is checked: 0 from the end of the safety-on delay, 1 from the start of
    ''' cranking, 2 always and 3 never. GensState4100 names the safety-on delay as state 5 and crank
    ''' delay as state 3.
    ''' </summary>
    Public InputRanage_C() As String = {"安全延时后有效", "起动开始有效", "一直有效", "无效"}
    Public InputRanage_TW() As String = {"安全延時後有效", "起動開始有效", "一直有效", "無效"}
    Public InputRanage_E() As String = {"From Safety on", "From Crank", "Always", "Never"}
    ''' <summary>
    ''' Active level: 0 is low and 1 is high. The leading digit equals the index.
    ''' </summary>
    Public InputDP_C() As String = {"0 低电平", "1 高电平"}
    Public InputDP_TW() As String = {"0 低電平", "1 高電平"}
    Public InputDP_E() As String = {"0 Low Level", "1 High Level"}

    ''' <summary>
    ''' Input function list of 60 entries, 00 to 59, with the number equal to the index. The
    ''' reserved entries at 19, 20, 23, 31, 45, 46, 48 and 55 to 59 keep later functions at fixed
    ''' codes; for example, load input must stay at 47. Entries 32 to 41 simulate panel keys, with
    ''' F1 to F6 at 35 + n. Entries 42 to 44 select alternative config n at 41 + n.
    ''' </summary>
    Public Input_C() As String = {"00 未使用", "01 用户自定义", "02 报警静音", "03 报警复位", "04 紧急停机输入", "05 灯测试", "06 面板按键禁止",
                                        "07 起动成功输入", "08 液晶背光关闭输入", "09 本地/远程控制(CAN)", "10 禁止本地调速输入", "11 空挡开关输入",
                                        "12 按键/输入口调速", "13 怠速/高速(记忆)", "14 怠速/高速", "15 强制怠速输入", "16 DPF手动再生请求", "17 DPF再生禁止",
                                        "18 DPF再生测试模式", "19 保留", "20 保留", "21 报警停机禁止", "22 本地/远程油门通道", "23 保留", "24 遥控模式",
                                        "25 外部充电器充电失败", "26 温度高停机输入", "27 油压低停机输入", "28 远程开停机输入",
                                        "29 升速输入", "30 降速输入", "31 保留", "32 模拟停机按键", "33 模拟起动按键", "34 模拟加载按键", "35 模拟复位按键",
                                        "36 模拟F1按键", "37 模拟F2按键", "38 模拟F3按键", "39 模拟F4按键", "40 模拟F5按键", "41 模拟F6按键",
                                        "42 选择性配置1有效", "43 选择性配置2有效", "44 选择性配置3有效", "45 保留", "46 保留", "47 加载输入",
                                        "48 保留", "49 空滤堵塞输入", "50 正转输入", "51 反转输入", "52 轻夹输入", "53 正转限位输入", "54 反转限位输入",
                                        "55 保留", "56 保留", "57 保留", "58 保留", "59 保留"}

    ''' <summary>
    ''' Traditional Chinese set, the same 60 positions as Input_C.
    ''' </summary>
    Public Input_TW() As String = {"00 未使用", "01 用戶自定義", "02 報警靜音", "03 報警複位", "04 緊急停機輸入", "05 燈測試", "06 面板按鍵禁止",
                                       "07 起動成功輸入", "08 液晶背光關閉輸入", "09 本地/遠程控制(CAN)", "10 禁止本地調速輸入", "11 空擋開關輸入",
                                       "12 按鍵/輸入口調速", "13 怠速/高速(記憶)", "14 怠速/高速", "15 強製怠速輸入", "16 DPF手動再生請求", "17 DPF再生禁止",
                                       "18 DPF再生測試模式", "19 保留", "20 保留", "21 報警停機禁止", "22 本地/遠程油門通道", "23 保留", "24 遙控模式",
                                       "25 外部充電器充電失敗", "26 溫度高停機輸入", "27 油壓低停機輸入", "28 遠程開停機輸入",
                                       "29 升速輸入", "30 降速輸入", "31 保留", "32 模擬停機按鍵", "33 模擬起動按鍵", "34 模擬加載按鍵", "35 模擬複位按鍵",
                                       "36 模擬F1按鍵", "37 模擬F2按鍵", "38 模擬F3按鍵", "39 模擬F4按鍵", "40 模擬F5按鍵", "41 模擬F6按鍵",
                                       "42 選擇性配置1有效", "43 選擇性配置2有效", "44 選擇性配置3有效", "45 保留", "46 保留", "47 加載輸入",
                                       "48 保留", "49 空濾堵塞輸入", "50 正轉輸入", "51 反轉輸入", "52 輕夾輸入", "53 正轉限位輸入", "54 反轉限位輸入",
                                       "55 保留", "56 保留", "57 保留", "58 保留", "59 保留"}

    ''' <summary>
    ''' English set of the 60 input functions. Entry 13 ends with a space ("13 Idle/High(Memory) "),
    ''' and that space is part of the text in any comparison.
    ''' </summary>
    Public Input_E() As String = {"00 Not Used", "01 User Configured", "02 Alarm Mute", "03 Alarm Reset", "04 Emergency Stop Input", "05 Lamp Test", "06 Panel Lock",
                                        "07 Crank Success Input", "08 Backlight Off", "09 Local/Remote(CAN)", "10 LocalAdjSpeedInhibit", "11 Neutral Switch Input",
                                        "12 Key/Input AdjSpeed", "13 Idle/High(Memory) ", "14 Idle/High Speed", "15 Forced Idle Input", "16 DPF Manual Request", "17 DPF Inhibit",
                                        "18 DPF Test Mode", "19 Reserved", "20 Reserved", "21 Alarm Stop Inhibit", "22 Local/RemoteThrottle", "23 Reserved", "24 Remote Control",
                                        "25 External ChargeFail", "26 High Temp Shutdown", "27 Low OP Shutdown", "28 Remote Start Stop", "29 Raise Speed", "30 Drop Speed", "31 Reserved",
                                        "32 Simulate Stop Key", "33 Simulate Start Key", "34 Simulate Load Key", "35 Simulate ResetKey", "36 Simulate F1 Key", "37 Simulate F2 Key",
                                        "38 Simulate F3 Key", "39 Simulate F4 Key", "40 Simulate F5 Key", "41 Simulate F6 Key", "42 Alt.Config 1 Active", "43 Alt.Config 2 Active",
                                        "44 Alt.Config 3 Active", "45 Reserved", "46 Reserved", "47 Load Input", "48 Reserved", "49 AirFilter Blocked", "50 Forward Input",
                                        "51 Backward Input", "52 Light Clamp Input", "53 Forward Limit", "54 Backward Limit", "55 Reserved",
                                        "56 Reserved", "57 Reserved", "58 Reserved", "59 Reserved"}

    ''' <summary>
    ''' Relay contact type: 0 is normally open and 1 normally closed.
    ''' </summary>
    Public OutputAV_C() As String = {"常开输出", "常闭输出"}
    Public OutputAV_TW() As String = {"常開輸出", "常閉輸出"}
    Public OutputAV_E() As String = {"Output(N/O)", "Output(N/C)"}
    ''' <summary>
    ''' Contact state: 0 means the contact closes while the function is inactive, and 1 means it
    ''' closes while active. The English set shortens these to "Deactivated" and "Active".
    ''' </summary>
    Public OutputAndAV_C() As String = {"无效时闭合", "有效时闭合"}
    Public OutputAndAV_TW() As String = {"無效時閉合", "有效時閉合"}
    Public OutputAndAV_E() As String = {"Deactivated", "Active"}

    ''' <summary>
    ''' Output function list of 140 entries, 000 to 139, with the three-digit number equal to the
    ''' index. Timed outputs 1 to 6 sit at n, combined outputs n at 6 + n and "input n active" at 58
    ''' + n. Reserved codes 086 to 100 push the sensor block to 101. There, flexible sensor n
    ''' occupies 97 + 4n to 100 + 4n in the order high warn, low warn, high shutdown, low shutdown.
    ''' For example, sensor 3 runs from 109 to 112.
    ''' </summary>
    Public Output_C() As String = {"000 未使用", "001 自定义时间段输出1", _
    "002 自定义时间段输出2", _
    "003 自定义时间段输出3", _
    "004 自定义时间段输出4", _
    "005 自定义时间段输出5", _
    "006 自定义时间段输出6", _
    "007 自定义组合输出1", _
    "008 自定义组合输出2", _
    "009 自定义组合输出3", _
    "010 自定义组合输出4", _
    "011 自定义组合输出5", _
    "012 自定义组合输出6", _
    "013 过载输出控制", _
    "014 保留", _
    "015 风门控制", _
    "016 音响报警", _
    "017 百叶窗控制", _
    "018 燃油泵控制", _
    "019 加热器控制", _
    "020 冷却器控制", _
    "021 预供燃油输出", _
    "022 预热输出", _
    "023 机油预润滑输出", _
    "024 远程控制", _
    "025 比例阀控制输出", _
    "026 加载控制", _
    "027 保留", _
    "028 起动继电器输出", _
    "029 燃油继电器输出", _
    "030 怠速控制", _
    "031 升速输出", _
    "032 降速输出", _
    "033 得电停机控制", _
    "034 运行钥匙开关控制", _
    "035 ECU停机", _
    "036 ECU电源", _
    "037 后处理电源", _
    "038 起动成功输出", _
    "039 正常运行输出", _
    "040 钥匙开关起动保护", _
    "041 保留", _
    "042 公共报警", _
    "043 公共停机报警", _
    "044 公共警告报警", _
    "045 保留", _
    "046 电池电压过高", _
    "047 电池电压过低", _
    "048 充电失败", _
    "049 保留", _
    "050 ECU警告报警", _
    "051 ECU停机报警", _
    "052 ECU通信失败", _
    "053 保留", _
    "054 NCD灯输出", _
    "055 再生请求灯输出", _
    "056 再生禁止灯输出", _
    "057 排气温度灯输出", _
    "058 再生应答灯输出", _
    "059 输入口1有效", _
    "060 输入口2有效", _
    "061 输入口3有效", _
    "062 输入口4有效", _
    "063 输入口5有效", _
    "064 输入口6有效", _
    "065 输入口7有效", _
    "066 输入口8有效", _
    "067 紧急停机报警", _
    "068 起动失败报警", _
    "069 停机失败警告", _
    "070 保留", _
    "071 保留", _
    "072 发动机超速警告", _
    "073 发动机超速停机", _
    "074 发动机欠速警告", _
    "075 保留", _
    "076 加载控制1", _
    "077 加载控制2", _
    "078 加载控制3", _
    "079 发动机温度高警告", _
    "080 发动机温度低警告", _
    "081 发动机温度高停机", _
    "082 保留", _
    "083 发动机油压低警告", _
    "084 发动机油压低停机", _
    "085 发动机油压开路", _
    "086 保留", _
    "087 保留", _
    "088 保留", _
    "089 保留", _
    "090 保留", _
    "091 保留", _
    "092 保留", _
    "093 保留", _
    "094 保留", _
    "095 保留", _
    "096 保留", _
    "097 保留", _
    "098 保留", _
    "099 保留", _
    "100 保留", _
    "101 传感器1高警告", _
    "102 传感器1低警告", _
    "103 传感器1高停机", _
    "104 传感器1低停机", _
    "105 传感器2高警告", _
    "106 传感器2低警告", _
    "107 传感器2高停机", _
    "108 传感器2低停机", _
    "109 传感器3高警告", _
    "110 传感器3低警告", _
    "111 传感器3高停机", _
    "112 传感器3低停机", _
    "113 传感器4高警告", _
    "114 传感器4低警告", _
    "115 传感器4高停机", _
    "116 传感器4低停机", _
    "117 传感器5高警告", _
    "118 传感器5低警告", _
    "119 传感器5高停机", _
    "120 传感器5低停机", _
    "121 传感器6高警告", _
    "122 传感器6低警告", _
    "123 传感器6高停机", _
    "124 传感器6低停机", _
    "125 尿素液位低警告", _
    "126 尿素液位低停机", _
    "127 负载率过高警告", _
    "128 扭矩过高警告", _
    "129 保留", _
    "130 正转输出", _
    "131 反转输出", _
    "132 轻夹输出", _
    "133 保留", _
    "134 保留", _
    "135 保留", _
    "136 保留", _
    "137 保留", _
    "138 保留", _
    "139 保留"}

    ''' <summary>
    ''' Traditional Chinese set with the same 140 positions, so an output code indexes all three
    ''' sets alike.
    ''' </summary>
    Public Output_TW() As String = {"000 未使用", "001 自定義時間段輸出1", _
    "002 自定義時間段輸出2", _
    "003 自定義時間段輸出3", _
    "004 自定義時間段輸出4", _
    "005 自定義時間段輸出5", _
    "006 自定義時間段輸出6", _
    "007 自定義組合輸出1", _
    "008 自定義組合輸出2", _
    "009 自定義組合輸出3", _
    "010 自定義組合輸出4", _
    "011 自定義組合輸出5", _
    "012 自定義組合輸出6", _
    "013 過載輸出控制", _
    "014 保留", _
    "015 風門控制", _
    "016 音響報警", _
    "017 百葉窗控制", _
    "018 燃油泵控制", _
    "019 加熱器控制", _
    "020 冷却器控制", _
    "021 預供燃油輸出", _
    "022 預熱輸出", _
    "023 機油預潤滑輸出", _
    "024 遠程控制", _
    "025 比例閥控制輸出", _
    "026 加載控制", _
    "027 保留", _
    "028 起動繼電器輸出", _
    "029 燃油繼電器輸出", _
    "030 怠速控制", _
    "031 升速輸出", _
    "032 降速輸出", _
    "033 得電停機控制", _
    "034 運行鑰匙開關控制", _
    "035 ECU停機", _
    "036 ECU電源", _
    "037 後處理電源", _
    "038 起動成功輸出", _
    "039 正常運行輸出", _
    "040 鑰匙開關起動保護", _
    "041 保留", _
    "042 公共報警", _
    "043 公共停機報警", _
    "044 公共警告報警", _
    "045 保留", _
    "046 電池電壓過高", _
    "047 電池電壓過低", _
    "048 充電失敗", _
    "049 保留", _
    "050 ECU警告報警", _
    "051 ECU停機報警", _
    "052 ECU通信失敗", _
    "053 保留", _
    "054 NCD燈輸出", _
    "055 再生請求燈輸出", _
    "056 再生禁止燈輸出", _
    "057 排氣溫度燈輸出", _
    "058 再生應答燈輸出", _
    "059 輸入口1有效", _
    "060 輸入口2有效", _
    "061 輸入口3有效", _
    "062 輸入口4有效", _
    "063 輸入口5有效", _
    "064 輸入口6有效", _
    "065 輸入口7有效", _
    "066 輸入口8有效", _
    "067 緊急停機報警", _
    "068 起動失敗報警", _
    "069 停機失敗警告", _
    "070 保留", _
    "071 保留", _
    "072 發動機超速警告", _
    "073 發動機超速停機", _
    "074 發動機欠速警告", _
    "075 保留", _
    "076 加載控制1", _
    "077 加載控制2", _
    "078 加載控制3", _
    "079 發動機溫度高警告", _
    "080 發動機溫度低警告", _
    "081 發動機溫度高停機", _
    "082 保留", _
    "083 發動機油壓低警告", _
    "084 發動機油壓低停機", _
    "085 發動機油壓開路", _
    "086 保留", _
    "087 保留", _
    "088 保留", _
    "089 保留", _
    "090 保留", _
    "091 保留", _
    "092 保留", _
    "093 保留", _
    "094 保留", _
    "095 保留", _
    "096 保留", _
    "097 保留", _
    "098 保留", _
    "099 保留", _
    "100 保留", _
    "101 傳感器1高警告", _
    "102 傳感器1低警告", _
    "103 傳感器1高停機", _
    "104 傳感器1低停機", _
    "105 傳感器2高警告", _
    "106 傳感器2低警告", _
    "107 傳感器2高停機", _
    "108 傳感器2低停機", _
    "109 傳感器3高警告", _
    "110 傳感器3低警告", _
    "111 傳感器3高停機", _
    "112 傳感器3低停機", _
    "113 傳感器4高警告", _
    "114 傳感器4低警告", _
    "115 傳感器4高停機", _
    "116 傳感器4低停機", _
    "117 傳感器5高警告", _
    "118 傳感器5低警告", _
    "119 傳感器5高停機", _
    "120 傳感器5低停機", _
    "121 傳感器6高警告", _
    "122 傳感器6低警告", _
    "123 傳感器6高停機", _
    "124 傳感器6低停機", _
    "125 尿素液位低警告", _
    "126 尿素液位低停機", _
    "127 負載率過高警告", _
    "128 扭矩過高警告", _
    "129 保留", _
    "130 正轉輸出", _
    "131 反轉輸出", _
    "132 輕夾輸出", _
    "133 保留", _
    "134 保留", _
    "135 保留", _
    "136 保留", _
    "137 保留", _
    "138 保留", _
    "139 保留"}

    ''' <summary>
    ''' English set of the 140 outputs. Entry 068 ends with a space ("068 Failed to Start "), while
    ''' the 068 entry of Output4000_E does not. The two English strings therefore differ for the
    ''' same code.
    ''' </summary>
    Public Output_E() As String = {"000 Not Used", "001 Custom Period 1", _
    "002 Custom Period 2", _
    "003 Custom Period 3", _
    "004 Custom Period 4", _
    "005 Custom Period 5", _
    "006 Custom Period 6", _
    "007 Custom Combined 1", _
    "008 Custom Combined 2", _
    "009 Custom Combined 3", _
    "010 Custom Combined 4", _
    "011 Custom Combined 5", _
    "012 Custom Combined 6", _
    "013 Overload Output", _
    "014 Reserved", _
    "015 Air Flap Control", _
    "016 Audible Alarm", _
    "017 Louver Control", _
    "018 Fuel Pump Control", _
    "019 Heater Control", _
    "020 Cooler Control", _
    "021 Fuel Pre-supply", _
    "022 PreHeat Output", _
    "023 Pre-lubricate", _
    "024 Remote Control", _
    "025 Proportional Value", _
    "026 Load Control", _
    "027 Reserved", _
    "028 Start Relay", _
    "029 Fuel Relay", _
    "030 Idle Control", _
    "031 Speed Raise Output", _
    "032 Speed Drop Output", _
    "033 Energise to Stop", _
    "034 RunKeySwitchControl", _
    "035 ECU Stop", _
    "036 ECU Power Supply", _
    "037 Aftertreat Power", _
    "038 Crank Success", _
    "039 Normal Running", _
    "040 KeyStart Protect", _
    "041 Reserved", _
    "042 Common Alarm", _
    "043 Common Shutdown", _
    "044 Common Warning", _
    "045 Reserved", _
    "046 Battery Overvolt", _
    "047 Battery Undervolt", _
    "048 Failed to Charge", _
    "049 Reserved", _
    "050 ECU Warning", _
    "051 ECU Shutdown", _
    "052 ECU Comm.Fail", _
    "053 Reserved", _
    "054 NCD Lamp Output", _
    "055 Regen Req Lamp", _
    "056 Regen Inhibit Lamp", _
    "057 Exhaust Temp Lamp", _
    "058 Regen Ack Lamp", _
    "059 Input 1 Active", _
    "060 Input 2 Active", _
    "061 Input 3 Active", _
    "062 Input 4 Active", _
    "063 Input 5 Active", _
    "064 Input 6 Active", _
    "065 Input 7 Active", _
    "066 Input 8 Active", _
    "067 Emergency Stop", _
    "068 Failed to Start ", _
    "069 Failed to Stop", _
    "070 Reserved", _
    "071 Reserved", _
    "072 Over Speed Warn", _
    "073 OverSpeedShutdown", _
    "074 Under Speed Warn", _
    "075 Reserved", _
    "076 Load Control 1", _
    "077 Load Control 2", _
    "078 Load Control 3", _
    "079 High Temp Warning", _
    "080 Low Temp Warning", _
    "081 High Temp Shutdown", _
    "082 Reserved", _
    "083 Engine Low OP Warn", _
    "084 Engine Low OP Shut", _
    "085 Engine OP Open", _
    "086 Reserved", _
    "087 Reserved", _
    "088 Reserved", _
    "089 Reserved", _
    "090 Reserved", _
    "091 Reserved", _
    "092 Reserved", _
    "093 Reserved", _
    "094 Reserved", _
    "095 Reserved", _
    "096 Reserved", _
    "097 Reserved", _
    "098 Reserved", _
    "099 Reserved", _
    "100 Reserved", _
    "101 Sensor 1 High Warn", _
    "102 Sensor 1 Low Warn", _
    "103 Sensor 1 High Shut", _
    "104 Sensor 1 Low Shut", _
    "105 Sensor 2 High Warn", _
    "106 Sensor 2 Low Warn", _
    "107 Sensor 2 High Shut", _
    "108 Sensor 2 Low Shut", _
    "109 Sensor 3 High Warn", _
    "110 Sensor 3 Low Warn", _
    "111 Sensor 3 High Shut", _
    "112 Sensor 3 Low Shut", _
    "113 Sensor 4 High Warn", _
    "114 Sensor 4 Low Warn", _
    "115 Sensor 4 High Shut", _
    "116 Sensor 4 Low Shut", _
    "117 Sensor 5 High Warn", _
    "118 Sensor 5 Low Warn", _
    "119 Sensor 5 High Shut", _
    "120 Sensor 5 Low Shut", _
    "121 Sensor 6 High Warn", _
    "122 Sensor 6 Low Warn", _
    "123 Sensor 6 High Shut", _
    "124 Sensor 6 Low Shut", _
    "125 DEF Level Low Warn", _
    "126 DEF Level Low Shut", _
    "127 Overload Warn", _
    "128 OverTorque Warn", _
    "129 Reserved", _
    "130 Forward Output", _
    "131 Invert Output", _
    "132 LightClip Output", _
    "133 Reserved", _
    "134 Reserved", _
    "135 Reserved", _
    "136 Reserved", _
    "137 Reserved", _
    "138 Reserved", _
    "139 Reserved"}
    '4000
    Public Output4000_C() As String = {"000 未使用", "001 自定义时间段输出1", _
    "002 自定义时间段输出2", _
    "003 自定义时间段输出3", _
    "004 自定义时间段输出4", _
    "005 自定义时间段输出5", _
    "006 自定义时间段输出6", _
    "007 自定义组合输出1", _
    "008 自定义组合输出2", _
    "009 自定义组合输出3", _
    "010 自定义组合输出4", _
    "011 自定义组合输出5", _
    "012 自定义组合输出6", _
    "013 保留", _
    "014 保留", _
    "015 风门控制", _
    "016 音响报警", _
    "017 百叶窗控制", _
    "018 燃油泵控制", _
    "019 加热器控制", _
    "020 冷却器控制", _
    "021 预供油输出", _
    "022 保留", _
    "023 机油预润滑输出", _
    "024 远程控制", _
    "025 保留", _
    "026 加载控制", _
    "027 保留", _
    "028 起动继电器输出", _
    "029 燃油继电器输出", _
    "030 怠速控制", _
    "031 升速输出", _
    "032 降速输出", _
    "033 得电停机控制", _
    "034 运行钥匙开关控制", _
    "035 ECU停机", _
    "036 ECU电源", _
    "037 保留", _
    "038 起动成功输出", _
    "039 正常运行输出", _
    "040 保留", _
    "041 自动排水阀控制输出", _
    "042 公共报警", _
    "043 公共停机报警", _
    "044 公共警告报警", _
    "045 保留", _
    "046 电池电压过高", _
    "047 电池电压过低", _
    "048 充电失败", _
    "049 保留", _
    "050 ECU警告报警", _
    "051 ECU停机报警", _
    "052 ECU通信失败", _
    "053 保留", _
    "054 NCD灯输出", _
    "055 再生请求灯输出", _
    "056 再生禁止灯输出", _
    "057 排气温度灯输出", _
    "058 再生应答灯输出", _
    "059 输入口1有效", _
    "060 输入口2有效", _
    "061 输入口3有效", _
    "062 输入口4有效", _
    "063 输入口5有效", _
    "064 输入口6有效", _
    "065 保留", _
    "066 保留", _
    "067 紧急停机报警", _
    "068 起动失败报警", _
    "069 停机失败警告", _
    "070 发动机欠速警告", _
    "071 发动机欠速停机", _
    "072 发动机超速警告", _
    "073 发动机超速停机", _
    "074 保留", _
    "075 保留", _
    "076 加载控制1", _
    "077 加载控制2", _
    "078 加载控制3", _
    "079 发动机温度高警告", _
    "080 发动机温度低警告", _
    "081 发动机温度高停机", _
    "082 保留", _
    "083 发动机油压低警告", _
    "084 发动机油压低停机", _
    "085 保留", _
    "086 保留", _
    "087 保留", _
    "088 燃油位低警告", _
    "089 保留", _
    "090 燃油位低停机", _
    "091 保留", _
    "092 保留", _
    "093 排气压力高警告", _
    "094 排气压力低警告", _
    "095 排气压力高停机", _
    "096 排气压力低停机", _
    "097 排气温度高警告", _
    "098 排气温度低警告", _
    "099 排气温度高停机", _
    "100 排气温度低停机", _
    "101 可编程传感器1高警告", _
    "102 可编程传感器1低警告", _
    "103 可编程传感器1高停机", _
    "104 可编程传感器1低停机", _
    "105 可编程传感器2高警告", _
    "106 可编程传感器2低警告", _
    "107 可编程传感器2高停机", _
    "108 可编程传感器2低停机", _
    "109 可编程传感器3高警告", _
    "110 可编程传感器3低警告", _
    "111 可编程传感器3高停机", _
    "112 可编程传感器3低停机", _
    "113 可编程传感器4高警告", _
    "114 可编程传感器4低警告", _
    "115 可编程传感器4高停机", _
    "116 可编程传感器4低停机", _
    "117 可编程传感器5高警告", _
    "118 可编程传感器5低警告", _
    "119 可编程传感器5高停机", _
    "120 可编程传感器5低停机", _
    "121 保留", _
    "122 保留", _
    "123 保留", _
    "124 保留", _
    "125 尿素液位低警告", _
    "126 尿素液位低停机", _
    "127 保留", _
    "128 保留", _
    "129 保留"}

    ''' <summary>
    ''' List of 130 outputs, 000 to 129. The same code does not always name the same function as in
    ''' Output_C. Code 013 is reserved here but is overload output there. Code 041 is the auto drain
    ''' valve here but reserved there. Under-speed warning is 070 here and 074 there. A code must be
    ''' read against the list it was chosen from.
    ''' </summary>
    Public Output4000_TW() As String = {"000 未使用", "001 自定義時間段輸出1", _
    "002 自定義時間段輸出2", _
    "003 自定義時間段輸出3", _
    "004 自定義時間段輸出4", _
    "005 自定義時間段輸出5", _
    "006 自定義時間段輸出6", _
    "007 自定義組合輸出1", _
    "008 自定義組合輸出2", _
    "009 自定義組合輸出3", _
    "010 自定義組合輸出4", _
    "011 自定義組合輸出5", _
    "012 自定義組合輸出6", _
    "013 保留", _
    "014 保留", _
    "015 風門控制", _
    "016 音響報警", _
    "017 百葉窗控制", _
    "018 燃油泵控制", _
    "019 加熱器控制", _
    "020 冷却器控制", _
    "021 預供油輸出", _
    "022 保留", _
    "023 機油預潤滑輸出", _
    "024 遠程控制", _
    "025 保留", _
    "026 加載控制", _
    "027 保留", _
    "028 起動繼電器輸出", _
    "029 燃油繼電器輸出", _
    "030 怠速控制", _
    "031 升速輸出", _
    "032 降速輸出", _
    "033 得電停機控制", _
    "034 運行鑰匙開關控制", _
    "035 ECU停機", _
    "036 ECU電源", _
    "037 保留", _
    "038 起動成功輸出", _
    "039 正常運行輸出", _
    "040 保留", _
    "041 自動排水閥控制輸出", _
    "042 公共報警", _
    "043 公共停機報警", _
    "044 公共警告報警", _
    "045 保留", _
    "046 電池電壓過高", _
    "047 電池電壓過低", _
    "048 充電失敗", _
    "049 保留", _
    "050 ECU警告報警", _
    "051 ECU停機報警", _
    "052 ECU通信失敗", _
    "053 保留", _
    "054 NCD燈輸出", _
    "055 再生請求燈輸出", _
    "056 再生禁止燈輸出", _
    "057 排氣溫度燈輸出", _
    "058 再生應答燈輸出", _
    "059 輸入口1有效", _
    "060 輸入口2有效", _
    "061 輸入口3有效", _
    "062 輸入口4有效", _
    "063 輸入口5有效", _
    "064 輸入口6有效", _
    "065 保留", _
    "066 保留", _
    "067 緊急停機報警", _
    "068 起動失敗報警", _
    "069 停機失敗警告", _
    "070 發動機欠速警告", _
    "071 發動機欠速停機", _
    "072 發動機超速警告", _
    "073 發動機超速停機", _
    "074 保留", _
    "075 保留", _
    "076 加載控制1", _
    "077 加載控制2", _
    "078 加載控制3", _
    "079 發動機溫度高警告", _
    "080 發動機溫度低警告", _
    "081 發動機溫度高停機", _
    "082 保留", _
    "083 發動機油壓低警告", _
    "084 發動機油壓低停機", _
    "085 保留", _
    "086 保留", _
    "087 保留", _
    "088 燃油位低警告", _
    "089 保留", _
    "090 燃油位低停機", _
    "091 保留", _
    "092 保留", _
    "093 排氣壓力高警告", _
    "094 排氣壓力低警告", _
    "095 排氣壓力高停機", _
    "096 排氣壓力低停機", _
    "097 排氣溫度高警告", _
    "098 排氣溫度低警告", _
    "099 排氣溫度高停機", _
    "100 排氣溫度低停機", _
    "101 可編程傳感器1高警告", _
    "102 可編程傳感器1低警告", _
    "103 可編程傳感器1高停機", _
    "104 可編程傳感器1低停機", _
    "105 可編程傳感器2高警告", _
    "106 可編程傳感器2低警告", _
    "107 可編程傳感器2高停機", _
    "108 可編程傳感器2低停機", _
    "109 可編程傳感器3高警告", _
    "110 可編程傳感器3低警告", _
    "111 可編程傳感器3高停機", _
    "112 可編程傳感器3低停機", _
    "113 可編程傳感器4高警告", _
    "114 可編程傳感器4低警告", _
    "115 可編程傳感器4高停機", _
    "116 可編程傳感器4低停機", _
    "117 可編程傳感器5高警告", _
    "118 可編程傳感器5低警告", _
    "119 可編程傳感器5高停機", _
    "120 可編程傳感器5低停機", _
    "121 保留", _
    "122 保留", _
    "123 保留", _
    "124 保留", _
    "125 尿素液位低警告", _
    "126 尿素液位低停機", _
    "127 保留", _
    "128 保留", _
    "129 保留"}

    ''' <summary>
    ''' English set of the 130 outputs. Entries 093 to 100 cover exhaust pressure and then exhaust
    ''' temperature, four each in the order high warn, low warn, high shut, low shut. The 97 + 4n
    ''' rule for flexible sensors covers only sensors 1 to 5 here, for example sensor 5 at 117 to
    ''' 120. Codes 121 to 124 are reserved.
    ''' </summary>
    Public Output4000_E() As String = {"000 Not Used", "001 Custom Period 1", _
    "002 Custom Period 2", _
    "003 Custom Period 3", _
    "004 Custom Period 4", _
    "005 Custom Period 5", _
    "006 Custom Period 6", _
    "007 Custom Combined 1", _
    "008 Custom Combined 2", _
    "009 Custom Combined 3", _
    "010 Custom Combined 4", _
    "011 Custom Combined 5", _
    "012 Custom Combined 6", _
    "013 Reserved", _
    "014 Reserved", _
    "015 Air Flap Control", _
    "016 Audible Alarm", _
    "017 Louver Control", _
    "018 Fuel Pump Control", _
    "019 Heater Control", _
    "020 Cooler Control", _
    "021 Fuel Pre-supply", _
    "022 Reserved", _
    "023 Pre-lubricate", _
    "024 Remote Control", _
    "025 Reserved", _
    "026 Load Control", _
    "027 Reserved", _
    "028 Start Relay", _
    "029 Fuel Relay", _
    "030 Idle Control", _
    "031 Speed Raise Output", _
    "032 Speed Drop Output", _
    "033 Energise to Stop", _
    "034 RunKeySwitchControl", _
    "035 ECU Stop", _
    "036 ECU Power Supply", _
    "037 Reserved", _
    "038 Crank Success", _
    "039 Normal Running", _
    "040 Reserved", _
    "041 Auto Drain Valve", _
    "042 Common Alarm", _
    "043 Common Shutdown", _
    "044 Common Warning", _
    "045 Reserved", _
    "046 Battery Overvolt", _
    "047 Battery Undervolt", _
    "048 Failed to Charge", _
    "049 Reserved", _
    "050 ECU Warning", _
    "051 ECU Shutdown", _
    "052 ECU Comm.Fail", _
    "053 Reserved", _
    "054 NCD Lamp Output", _
    "055 Regen Req Lamp", _
    "056 Regen Inhibit Lamp", _
    "057 Exhaust Temp Lamp", _
    "058 Regen Ack Lamp", _
    "059 Input 1 Active", _
    "060 Input 2 Active", _
    "061 Input 3 Active", _
    "062 Input 4 Active", _
    "063 Input 5 Active", _
    "064 Input 6 Active", _
    "065 Reserved", _
    "066 Reserved", _
    "067 Emergency Stop", _
    "068 Failed to Start", _
    "069 Failed to Stop", _
    "070 Under Speed Warn", _
    "071 UnderSpeedShutdown", _
    "072 Over Speed Warn", _
    "073 OverSpeedShutdown", _
    "074 Reserved", _
    "075 Reserved", _
    "076 Load Control 1", _
    "077 Load Control 2", _
    "078 Load Control 3", _
    "079 High Temp Warning", _
    "080 Low Temp Warning", _
    "081 High Temp Shutdown", _
    "082 Reserved", _
    "083 Engine Low OP Warn", _
    "084 Engine Low OP Shut", _
    "085 Reserved", _
    "086 Reserved", _
    "087 Reserved", _
    "088 Low Fuel Level Warn", _
    "089 Reserved", _
    "090 Low Fuel Level Shut", _
    "091 Reserved", _
    "092 Reserved", _
    "093 High Exhaust Press Warn", _
    "094 Low Exhaust Press Warn", _
    "095 High Exhaust Press Shut", _
    "096 Low Exhaust Press Shut", _
    "097 High Exhaust Temp Warn", _
    "098 Low Exhaust Temp Warn", _
    "099 High Exhaust Temp Shut", _
    "100 Low Exhaust Temp Shut", _
    "101 Flexible Sensor 1 High Warn", _
    "102 Flexible Sensor 1 Low Warn", _
    "103 Flexible Sensor 1 High Shut", _
    "104 Flexible Sensor 1 Low Shut", _
    "105 Flexible Sensor 2 High Warn", _
    "106 Flexible Sensor 2 Low Warn", _
    "107 Flexible Sensor 2 High Shut", _
    "108 Flexible Sensor 2 Low Shut", _
    "109 Flexible Sensor 3 High Warn", _
    "110 Flexible Sensor 3 Low Warn", _
    "111 Flexible Sensor 3 High Shut", _
    "112 Flexible Sensor 3 Low Shut", _
    "113 Flexible Sensor 4 High Warn", _
    "114 Flexible Sensor 4 Low Warn", _
    "115 Flexible Sensor 4 High Shut", _
    "116 Flexible Sensor 4 Low Shut", _
    "117 Flexible Sensor 5 High Warn", _
    "118 Flexible Sensor 5 Low Warn", _
    "119 Flexible Sensor 5 High Shut", _
    "120 Flexible Sensor 5 Low Shut", _
    "121 Reserved", _
    "122 Reserved", _
    "123 Reserved", _
    "124 Reserved", _
    "125 DEF Level Low Warn", _
    "126 DEF Level Low Shut", _
    "127 Reserved", _
    "128 Reserved", _
    "129 Reserved"}

    ''' <summary>
    ''' Same three choices as AdjSpeedType: 0 not used, 1 relay and 2 CAN. The _C and _TW texts are
    ''' identical to AdjSpeedType's, but the English wording differs, so a match on English text
    ''' will not link entries between the two lists.
    ''' </summary>
    Public AdjustSpeedInterface_C() As String = {"0 未使用", "1 继电器调速", "2 CAN调速"}
    Public AdjustSpeedInterface_TW() As String = {"0 未使用", "1 繼電器調速", "2 CAN調速"}
    Public AdjustSpeedInterface_E() As String = {"0 Not Used", "1 Relay Adjust Speed", "2 CAN Adjust Speed"}


    ''' <summary>
    ''' Quantity held by speed adjustment: 0 is outlet pressure, 1 inlet pressure, 2 engine speed
    ''' and 3 manual. The leading digit equals the index.
    ''' </summary>
    Public AdjustSpeedTarget_C() As String = {"0 出水压力", "1 进水压力", "2 发动机转速", "3 手动调速"}
    Public AdjustSpeedTarget_TW() As String = {"0 出水壓力", "1 進水壓力", "2 發動機轉速", "3 手動調速"}
    Public AdjustSpeedTarget_E() As String = {"0 Outlet Pressure", "1 Inlet Pressure", "2 Engine Speed", "3 Manual Adjust Speed"}

    ''' <summary>
    ''' Load mode: 0 is off load and 1 is on load. The text has no leading number.
    ''' </summary>
    Public LoadMode_C() As String = {"不带载", "带载"}
    Public LoadMode_TW() As String = {"不帶載", "帶載"}
    Public LoadMode_E() As String = {"Off Load", "On Load"}

    ''' <summary>
    ''' Schedule period: 0 is monthly, 1 weekly and 2 daily. The same text appears in both Chinese
    ''' sets.
    ''' </summary>
    Public CycleMode_C() As String = {"每月", "每周", "每天"}
    Public CycleMode_TW() As String = {"每月", "每周", "每天"}
    Public CycleMode_E() As String = {"Monthly", "Weekly", "Daily"}

    ''' <summary>
    ''' Days start with Sunday at 0 and end with Saturday at 6, the same numbering as
    ''' System.DayOfWeek. A DayOfWeek value converted to Integer, such as Wednesday = 3, picks the
    ''' matching name.
    ''' </summary>
    Public WeekList_C() As String = {"星期日", "星期一", "星期二", "星期三", "星期四", "星期五", "星期六"}
    Public WeekList_TW() As String = {"星期日", "星期一", "星期二", "星期三", "星期四", "星期五", "星期六"}
    Public WeekList_E() As String = {"Sunday", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday"}


    ''' <summary>
    ''' Time base: 0 is engine running time, 1 the real-time clock and 2 both.
    ''' </summary>
    Public ClockType_C() As String = {"机组运行时间", "实时时钟", "机组运行时间+实时时钟"}
    Public ClockType_TW() As String = {"機組運行時間", "實時時鐘", "機組運行時間+實時時鐘"}
    Public ClockType_E() As String = {"Running Time", "Real Time Clock", "Running Time+Real Time Clock"}

    ''' <summary>
    ''' Maintenance action: 0 is no action, 1 warning, 2 shutdown and 3 indication. DeadlineAction
    ''' holds the first three in the same order, so indexes 0 to 2 agree between the lists, and only
    ''' this list has index 3.
    ''' </summary>
    Public MaintainActionType_C() As String = {"无动作", "警告", "报警停机", "指示"}
    Public MaintainActionType_TW() As String = {"無動作", "警告", "報警停機", "指示"}
    Public MaintainActionType_E() As String = {"No Action", "Warning", "Shutdown", "Indication"}

    ''' <summary>
    ''' Temperature curve codes, 16 entries from 00 to 15, with the number equal to the index. Codes
    ''' 01 to 03 are custom curves for resistance, 4–20 mA and voltage. Codes 04 to 13 are built-in
    ''' curves, and 14 and 15 are reserved. TemperatureCureTypeRes keeps all 16 positions, so a code
    ''' names the same curve in both lists wherever both have one.
    ''' </summary>
    Public TemperatureCureType_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 自定义电压曲线", _
                                                  "04 VDO", _
                                                  "05 CURTIS", _
                                                  "06 VOLVO-EC", _
                                                  "07 DATCON", _
                                                  "08 SGX", _
                                                  "09 SGD", _
                                                  "10 SGH", _
                                                  "11 PT100", _
                                                  "12 Cu50", "13 PT1000", "14 保留", "15 保留"}

    Public TemperatureCureType_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 自定義電壓曲綫", _
                                               "04 VDO", _
                                               "05 CURTIS", _
                                               "06 VOLVO-EC", _
                                               "07 DATCON", _
                                               "08 SGX", _
                                               "09 SGD", _
                                               "10 SGH", _
                                               "11 PT100", _
                                               "12 Cu50", "13 PT1000", "14 保留", "15 保留"}

    Public TemperatureCureType_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Custom 4-20mA Curve", "03 Custom Volt Curve", _
                                                   "04 VDO", _
                                                   "05 CURTIS", _
                                                   "06 VOLVO-EC", _
                                                   "07 DATCON", _
                                                   "08 SGX", _
                                                   "09 SGD", _
                                                   "10 SGH", _
                                                   "11 PT100", _
                                                   "12 Cu50", "13 PT1000", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Resistance-only variant: codes 02 and 03 read as reserved, and every other position matches
    ''' TemperatureCureType. For example, code 11 is PT100 in both.
    ''' </summary>
    Public TemperatureCureTypeRes_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 保留", "03 保留", _
                                                  "04 VDO", _
                                                  "05 CURTIS", _
                                                  "06 VOLVO-EC", _
                                                  "07 DATCON", _
                                                  "08 SGX", _
                                                  "09 SGD", _
                                                  "10 SGH", _
                                                  "11 PT100", _
                                                  "12 Cu50", "13 PT1000", "14 保留", "15 保留"}

    Public TemperatureCureTypeRes_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 保留", "03 保留", _
                                               "04 VDO", _
                                               "05 CURTIS", _
                                               "06 VOLVO-EC", _
                                               "07 DATCON", _
                                               "08 SGX", _
                                               "09 SGD", _
                                               "10 SGH", _
                                               "11 PT100", _
                                               "12 Cu50", "13 PT1000", "14 保留", "15 保留"}

    Public TemperatureCureTypeRes_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Reserved", "03 Reserved", _
                                                   "04 VDO", _
                                                   "05 CURTIS", _
                                                   "06 VOLVO-EC", _
                                                   "07 DATCON", _
                                                   "08 SGX", _
                                                   "09 SGD", _
                                                   "10 SGH", _
                                                   "11 PT100", _
                                                   "12 Cu50", "13 PT1000", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Sensor action: 0 is warning, 1 shutdown and 2 no action, the same order as InputAT.
    ''' ECUAction puts shutdown first.
    ''' </summary>
    Public SensorAction_C() As String = {"警告", "报警停机", "无动作"}

    Public SensorAction_TW() As String = {"警告", "報警停機", "無動作"}

    Public SensorAction_E() As String = {"Warning", "Shutdown", "No Action"}

    ''' <summary>
    ''' Temperature unit symbols, identical in all three sets: 0 is degrees Celsius and 1 is degrees
    ''' Fahrenheit.
    ''' </summary>
    Public TempUnit_C() As String = {"℃", "℉"}
    Public TempUnit_TW() As String = {"℃", "℉"}
    Public TempUnit_E() As String = {"℃", "℉"}

    ''' <summary>
    ''' Level unit: 0 is percent and 1 is litres, with identical text in every set.
    ''' </summary>
    Public LevelUnit_C() As String = {"%", "L"}
    Public LevelUnit_TW() As String = {"%", "L"}
    Public LevelUnit_E() As String = {"%", "L"}

    ''' <summary>
    ''' Three pressure units. PressureUnit below adds MPa at index 3, and the first three positions
    ''' agree. An index from 0 to 2 from either list therefore names the same unit.
    ''' </summary>
    Public PressureUnit1_C() As String = {"kPa", "bar", "psi"}
    Public PressureUnit1_TW() As String = {"kPa", "bar", "psi"}
    Public PressureUnit1_E() As String = {"kPa", "bar", "psi"}

    Public PressureUnit_C() As String = {"kPa", "bar", "psi", "MPa"}
    Public PressureUnit_TW() As String = {"kPa", "bar", "psi", "MPa"}
    Public PressureUnit_E() As String = {"kPa", "bar", "psi", "MPa"}

    ''' <summary>
    ''' Same four units in the same order as PressureUnit. It is a separate array, so editing one
    ''' does not change the other.
    ''' </summary>
    Public WaterPressureUnit_C() As String = {"kPa", "bar", "psi", "MPa"}
    Public WaterPressureUnit_TW() As String = {"kPa", "bar", "psi", "MPa"}
    Public WaterPressureUnit_E() As String = {"kPa", "bar", "psi", "MPa"}

    ''' <summary>
    ''' Flow unit: 0 is cubic metres per hour and 1 is litres per second.
    ''' </summary>
    Public FlowUnit_C() As String = {"m³/h", "L/s"}
    Public FlowUnit_TW() As String = {"m³/h", "L/s"}
    Public FlowUnit_E() As String = {"m³/h", "L/s"}

    ''' <summary>
    ''' Linked sensor: 0 is none and n from 1 to 6 is flexible sensor n. UpCorrelateSensorSet and
    ''' UpCorrelateSensorSet1 share indexes 1 to 6 but give index 0 an ECU reading instead of
    ''' "none".
    ''' </summary>
    Public CorrelateSensorSet_C() As String = {"0 未使用", "1 可编程传感器1", "2 可编程传感器2",
                                              "3 可编程传感器3", "4 可编程传感器4", "5 可编程传感器5", "6 可编程传感器6"}

    Public CorrelateSensorSet_TW() As String = {"0 未使用", "1 可編程傳感器1", "2 可編程傳感器2",
                                             "3 可編程傳感器3", "4 可編程傳感器4", "5 可編程傳感器5", "6 可編程傳感器6"}

    Public CorrelateSensorSet_E() As String = {"0 Not Used", "1 Flexible Sensor 1",
                                               "2 Flexible Sensor 2", "3 Flexible Sensor 3", "4 Flexible Sensor 4",
                                               "5 Flexible Sensor 5", "6 Flexible Sensor 6"}

    ''' <summary>
    ''' Sensor channel of the throttle. The stored code skips 1 and 2 (the temperature and oil
    ''' pressure sensors): index 0 is code 0, not used, and index n from 1 to 6 is code n + 2,
    ''' flexible sensor n. The page converts between index and code.
    ''' </summary>
    Public PT_CorrelateSensorSet_C() As String = {"0 未使用", "1 可编程传感器1", "2 可编程传感器2",
                                                 "3 可编程传感器3", "4 可编程传感器4", "5 可编程传感器5", "6 可编程传感器6"}
    Public PT_CorrelateSensorSet_TW() As String = {"0 未使用", "1 可編程傳感器1", "2 可編程傳感器2",
                                                  "3 可編程傳感器3", "4 可編程傳感器4", "5 可編程傳感器5", "6 可編程傳感器6"}
    Public PT_CorrelateSensorSet_E() As String = {"0 Not Used", "1 Flexible Sensor 1", "2 Flexible Sensor 2",
                                                 "3 Flexible Sensor 3", "4 Flexible Sensor 4", "5 Flexible Sensor 5", "6 Flexible Sensor 6"}

    ''' <summary>
    ''' Throttle type. Index 0 is not used; 1 and 2 both turn throttle speed adjustment on, rising
    ''' or falling from the idle voltage to the rated voltage.
    ''' </summary>
    Public PTType_C() As String = {"0 未使用", "1 正向油门", "2 反向油门"}
    Public PTType_TW() As String = {"0 未使用", "1 正向油門", "2 反向油門"}
    Public PTType_E() As String = {"0 Not Used", "1 Forward Throttle", "2 Reverse Throttle"}

    ''' <summary>
    ''' Index 0 is the ECU coolant temperature rather than "not used", so this list has no off
    ''' choice. Indexes 1 to 6 are flexible sensors 1 to 6, as in CorrelateSensorSet.
    ''' </summary>
    Public UpCorrelateSensorSet_C() As String = {"0 ECU冷却液温度", "1 可编程传感器1", "2 可编程传感器2",
                                                "3 可编程传感器3", "4 可编程传感器4", "5 可编程传感器5", "6 可编程传感器6"}

    Public UpCorrelateSensorSet_TW() As String = {"0 ECU冷却液溫度", "1 可編程傳感器1", "2 可編程傳感器2",
                                            "3 可編程傳感器3", "4 可編程傳感器4", "5 可編程傳感器5", "6 可編程傳感器6"}

    Public UpCorrelateSensorSet_E() As String = {"0 ECU Coolant Temp", "1 Flexible Sensor 1",
                                            "2 Flexible Sensor 2", "3 Flexible Sensor 3", "4 Flexible Sensor 4",
                                            "5 Flexible Sensor 5", "6 Flexible Sensor 6"}

    ''' <summary>
    ''' Same layout as UpCorrelateSensorSet, but index 0 is the ECU oil pressure.
    ''' </summary>
    Public UpCorrelateSensorSet1_C() As String = {"0 ECU机油压力", "1 可编程传感器1", "2 可编程传感器2",
                                                "3 可编程传感器3", "4 可编程传感器4", "5 可编程传感器5", "6 可编程传感器6"}
    Public UpCorrelateSensorSet1_TW() As String = {"0 ECU機油壓力", "1 可編程傳感器1", "2 可編程傳感器2",
                                            "3 可編程傳感器3", "4 可編程傳感器4", "5 可編程傳感器5", "6 可編程傳感器6"}
    Public UpCorrelateSensorSet1_E() As String = {"0 ECU Oil Press", "1 Flexible Sensor 1",
                                            "2 Flexible Sensor 2", "3 Flexible Sensor 3", "4 Flexible Sensor 4",
                                            "5 Flexible Sensor 5", "6 Flexible Sensor 6"}

    ''' <summary>
    ''' Speed regulation: 0 is none, 1 manual and 2 automatic steady speed. The leading digit equals
    ''' the index.
    ''' </summary>
    Public TCSelect_C() As String = {"0 不调速", "1 手动调速", "2 自动稳速"}
    Public TCSelect_TW() As String = {"0 不調速", "1 手動調速", "2 自動穩速"}
    Public TCSelect_E() As String = {"0 No AdjSpeed", "1 Manul AdjSpeed", "2 Auto Stable Speed"}


    ''' <summary>
    ''' A single entry, so index 0 is the only valid index. Any other index raises
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public AutoAdjust_C() As String = {"0 发动机转速"}
    Public AutoAdjust_TW() As String = {"0 發動機轉速"}
    Public AutoAdjust_E() As String = {"0 Engine Speed"}


    ''' <summary>
    ''' Manual adjustment method. The printed number matches the index only for the first three
    ''' entries. Index 3 reads "4", keys plus throttle, and no entry reads 3, so the index and the
    ''' printed number differ for that entry.
    ''' </summary>
    Public HandAdjust_C() As String = {"0 按键调速", "1 电位器调速", "2 油门调速", "4 按键+油门"}
    Public HandAdjust_TW() As String = {"0 按鍵調速", "1 電位器調速", "2 油門調速", "4 按鍵+油門"}
    Public HandAdjust_E() As String = {"0 Key Adjspeed", "1 RP AdjSpeed", "2 Throttle AdjSpeed", "4 Throttle+Key"}

    ''' <summary>
    ''' Output port choice: the index is zero-based while the port names are one-based, so index 0
    ''' is output 1 and index 1 is output 2.
    ''' </summary>
    Public Ctrl_C() As String = {"0 输出口1", "1 输出口2"}
    Public Ctrl_TW() As String = {"0 輸出口1", "1 輸出口2"}
    Public Ctrl_E() As String = {"0 Output 1", "1 Output 2"}

    ''' <summary>
    ''' Pressure curve codes 00 to 15, where 04 and 07 are 10 bar curves and 11 to 15 are reserved.
    ''' Code 11 is PT100 in TemperatureCureType but reserved here, so curve codes only carry meaning
    ''' within their own list.
    ''' </summary>
    Public PressureCureType_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 自定义电压曲线", "04 VDO 10bar", "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10bar", _
                                              "08 SGX", _
                                                  "09 SGD", _
                                                  "10 SGH", _
                                                  "11 保留", _
                                                  "12 保留", _
                                                  "13 保留", "14 保留", "15 保留"}

    Public PressureCureType_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 自定義電壓曲綫", "04 VDO 10bar", "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10bar", _
                                           "08 SGX", _
                                                  "09 SGD", _
                                                  "10 SGH", _
                                                  "11 保留", _
                                                  "12 保留", _
                                                  "13 保留", "14 保留", "15 保留"}

    Public PressureCureType_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Custom 4-20mA Curve", "03 Custom Volt Curve", "04 VDO 10bar", "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10bar", _
                                              "08 SGX", _
                                              "09 SGD", _
                                              "10 SGH", _
                                              "11 Reserved", _
                                              "12 Reserved", _
                                              "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Resistance-only pressure variant: codes 02 and 03 are reserved, and the other positions
    ''' match PressureCureType.
    ''' </summary>
    Public PressureCureTypeRes_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 保留", "03 保留", "04 VDO 10bar", "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10bar", _
                                              "08 SGX", _
                                                  "09 SGD", _
                                                  "10 SGH", _
                                                  "11 保留", _
                                                  "12 保留", _
                                                  "13 保留", "14 保留", "15 保留"}
    Public PressureCureTypeRes_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 保留", "03 保留", "04 VDO 10bar", "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10bar", _
                                           "08 SGX", _
                                                  "09 SGD", _
                                                  "10 SGH", _
                                                  "11 保留", _
                                                  "12 保留", _
                                                  "13 保留", "14 保留", "15 保留"}
    Public PressureCureTypeRes_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Reserved", "03 Reserved", "04 VDO 10bar", "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10bar", _
                                              "08 SGX", _
                                                  "09 SGD", _
                                                  "10 SGH", _
                                                  "11 Reserved", _
                                                  "12 Reserved", _
                                                  "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Level curve codes 00 to 15. Codes 06 to 09 are named by resistance range, and 07 runs from
    ''' 70 to 10 Ω, falling. Entry 09 ends with a space ("09 12-170Ω ") in every set, and that space
    ''' is part of the text.
    ''' </summary>
    Public LevelCureType_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 自定义电压曲线", "04 SGD", "05 SGH", "06 10-130Ω", "07 70-10Ω", "08 4-180Ω", "09 12-170Ω ", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public LevelCureType_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 自定義電壓曲綫", "04 SGD", "05 SGH", "06 10-130Ω", "07 70-10Ω", "08 4-180Ω", "09 12-170Ω ", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public LevelCureType_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Custom 4-20mA Curve", "03 Custom Volt Curve", "04 SGD", "05 SGH", "06 10-130Ω", "07 70-10Ω", "08 4-180Ω", "09 12-170Ω ", "10 Reserved", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Resistance-only level variant: codes 02 and 03 are reserved, and the rest keeps
    ''' LevelCureType's positions.
    ''' </summary>
    Public LevelCureTypeRes_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 保留", "03 保留", "04 SGD", "05 SGH", "06 10-130Ω", "07 70-10Ω", "08 4-180Ω", "09 12-170Ω ", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public LevelCureTypeRes_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 保留", "03 保留", "04 SGD", "05 SGH", "06 10-130Ω", "07 70-10Ω", "08 4-180Ω", "09 12-170Ω ", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public LevelCureTypeRes_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Reserved", "03 Reserved", "04 SGD", "05 SGH", "06 10-130Ω", "07 70-10Ω", "08 4-180Ω", "09 12-170Ω ", "10 Reserved", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Only 00 (not used) and 01 (custom resistance) are named, and 02 to 15 are reserved. Unlike
    ''' the temperature, pressure and level pairs, here the Res variant ZDTypeRes is the one that
    ''' offers 02 and 03.
    ''' </summary>
    Public ZDType_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 保留", "03 保留", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public ZDType_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 保留", "03 保留", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public ZDType_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Reserved", "03 Reserved", "04 Reserved", "05 Reserved", "06 Reserved", "07 Reserved", "08 Reserved", "09 Reserved", "10 Reserved", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Codes 00 to 03 are named and 04 to 15 reserved. The English entry 02 reads "Custom 4-20mA"
    ''' without "Curve", unlike the other lists.
    ''' </summary>
    Public ZDTypeRes_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 自定义电压曲线", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public ZDTypeRes_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 自定義電壓曲綫", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public ZDTypeRes_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Custom 4-20mA", "03 Custom Volt Curve", "04 Reserved", "05 Reserved", "06 Reserved", "07 Reserved", "08 Reserved", "09 Reserved", "10 Reserved", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}


    ''' <summary>
    ''' Flow curve codes: 00 to 03 match the other curve lists, and 04 to 15 are reserved.
    ''' </summary>
    Public FlowTypeCureType_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 自定义电压曲线", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public FlowTypeCureType_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 自定義電壓曲綫", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public FlowTypeCureType_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Custom 4-20mA Curve", "03 Custom Volt Curve", "04 Reserved", "05 Reserved", "06 Reserved", "07 Reserved", "08 Reserved", "09 Reserved", "10 Reserved", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Reserves 02 and 03 but names 04 and 05 (written "SDG" and "SGH"), which FlowTypeCureType
    ''' leaves reserved. The two flow lists therefore disagree at codes 02 to 05.
    ''' </summary>
    Public FlowTypeCureTypeRes_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 保留", "03 保留", "04 SDG", "05 SGH", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public FlowTypeCureTypeRes_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 保留", "03 保留", "04 SDG", "05 SGH", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public FlowTypeCureTypeRes_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Reserved", "03 Reserved", "04 SDG", "05 SGH", "06 Reserved", "07 Reserved", "08 Reserved", "09 Reserved", "10 Reserved", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Sensor kind: 0 is none, 1 temperature, 2 pressure, 3 level and 4 vibration. The text has no
    ''' leading numbers.
    ''' </summary>
    Public SensorType_C() As String = {"不使用", "温度传感器", "压力传感器", "液位传感器", "振动传感器"}
    Public SensorType_TW() As String = {"不使用", "溫度傳感器", "壓力傳感器", "液位傳感器", "振動傳感器"}
    Public SensorType_E() As String = {"Not Used", "Temperature Sensor", "Pressure Sensor", "Level Sensor", "Vibration Sensor"}

    ''' <summary>
    ''' Declared with no size and no initializer, so the field is Nothing. An array must be assigned
    ''' before any read, or Length and indexing raise NullReferenceException. Each of the three sets
    ''' must be assigned on its own.
    ''' </summary>
    Public GensState_C() As String
    Public GensState_TW() As String
    Public GensState_E() As String

    ''' <summary>
    ''' Sixteen run states, 0 to 15, in start-to-stop order: 0 at rest, 1 pre-heat, 2 fuel on, 3
    ''' crank delay, 4 crank rest, 5 safety-on delay, 6 start idle, 7 warming up, 8 waiting for load
    ''' and 9 normal running. States 10 to 15 cover cooling, stop idle, energise to stop, waiting to
    ''' stop, failed to stop and the delay after stopping.
    ''' </summary>
    Public GensState4100_C() As String = {"发动机待机", "预热延时", "燃油输出", "起动延时", "起动间隔", "安全延时", "开机怠速", "高速暖机", "等待帯载", "正常运行", _
                                                  "高速散热", "停机怠速", "得电停机", "等待停稳", "停机失败", "停稳后延时"}
    Public GensState4100_TW() As String = {"發動機待機", "預熱延時", "燃油輸出", "起動延時", "起動間隔", "安全延時", "開機怠速", "高速暖機", "等待帯載", "正常運行", _
                                                 "高速散熱", "停機怠速", "得電停機", "等待停穩", "停機失敗", "停穩後延時"}
    Public GensState4100_E() As String = {"At Rest", "Pre-heat Delay", "Fuel On", "Crank Delay", "Crank Rest", "Safety On Delay", "Start Idle", "Warming Up", "Waiting For Load", "Normal Running", _
                                                  "Cooling Time", "Stop Idle", "Energise to Stop", "Wait Stop Time", "Failed to Stop", "After Stop Time"}

    ''' <summary>
    ''' Remote start state: 0 is at rest, 1 start delay and 2 stop delay.
    ''' </summary>
    Public RemoteStartState_C() As String = {"待机", "开机延时", "停机延时"}
    Public RemoteStartState_TW() As String = {"待機", "開機延時", "停機延時"}
    Public RemoteStartState_E() As String = {"At Rest", "Start Delay", "Stop Delay"}

    ''' <summary>
    ''' Start source: 0 is none ("Wait For" in English), 1 remote, 2 high water level, 3 low pipe
    ''' pressure and 4 scheduled run. StartEvent uses the same names for its events.
    ''' </summary>
    Public RemoteStartType_C() As String = {"无效", "远程开机", "水位高开机", "管网压力低开机", "调度开机"}
    Public RemoteStartType_TW() As String = {"無效", "遠程開機", "水位高開機", "管網壓力低開機", "調度開機"}
    Public RemoteStartType_E() As String = {"Wait For", "Remote Start", "High Level Start", "Low PipePressure", "Scheduled Run"}

    ''' <summary>
    ''' Same order as MaintainActionType at indexes 0 to 2. The English uses "Warn" where
    ''' MaintainActionType uses "Warning", so the English texts do not match between the lists.
    ''' </summary>
    Public DeadlineAction_C() As String = {"无动作", "警告", "报警停机"}
    Public DeadlineAction_TW() As String = {"無動作", "警告", "報警停機"}
    Public DeadlineAction_E() As String = {"No Action", "Warn", "Shutdown"}

    ''' <summary>
    ''' 77 messages. Each position equals the value of the info_Text enum member further down, and
    ''' its last member, 总数 = 77, equals the Length. A new message goes at the end of all three
    ''' sets, with a new enum member before 总数 and 总数 raised by one. Entries 59 and 70 have the same
    ''' Chinese text but keep separate numbers, so neither can be removed. The spaces inside entries
    ''' 15 to 17, 64 and 65 are part of the text.
    ''' </summary>
    Public info_Text_C() As String = {"通讯失败!", "读取数据失败!", "写入数据失败!", "文件类型错误!", "打开文件时出错!", "提示", "警告", "错误", _
    "读取配置完成!", "模块配置写入完成!", "通讯故障!", "已连接", "此次操作将会从模块中彻底删除所有的事件日志,你确信这样做吗?", _
    "字符不存在,请选用其它字符!", "误差太大,不能写入!", " 警 告 报 警 ", " 停 机 报 警 ", " 跳 闸 报 警 ", "关于", _
                                     "同样的设置已经存在输入口", _
                                      "确认将配置写入模块?非专业人员请勿操作!", _
                                      "清除历史记录失败!", _
                                     "清除历史记录成功", _
                                      "读取配置数据错误", _
                                     "初始化配置文件不存在,请与厂家联系!", _
                                     "修改", _
                                     "的默认配置后再重新起动!", _
                                     "初始化错误", _
                                     "保存", _
                                     "文件保存成功!", _
                                     "文件不存在", _
                                     "缺少字库文件,请与厂家联系!", _
                                      "保存历史记录成功", _
                                      "没有要保存的内容", _
                                      "此次操作将新建模块,你确信这样做吗?", _
                                      "密码输入不一致!", _
                                      "密码错误或无权操作!", _
                                      "跳闸不停机!", _
                                      "字库不正确,请与厂家联系!", _
                                     "确定要取消?", _
                                     "读历史记录成功", _
                                      "读历史记录失败", _
                                      "开停机事件", _
                                      "停机报警", _
                                     "跳闸停机报警", _
                                     "网络检测失败!", _
                                       "跳闸不停机报警", _
                                       "输入显示内容", _
                                       "输入站点信息", _
                                       "你确信退出吗?", _
                                        "输入传感器名称", _
                                        "已经打开此程序!", _
                                         "打印完毕!", _
                                         "打印发生错误!", _
                                          "用户自定义标签中存在新的字符,您可以通过USB连接后写入，或者您选择其它字符代替", _
                                        "输入显示内容,如：维护时间到", _
                                          "输入输出备注,如：预热控制", "请选择正确的控制器型号", "仅当端口通过USB连接时可用", _
                                          "该型号控制器的测试软件尚未上传,请通知厂商添加!", _
                                          "您的版本号有误，请通知厂商!", "当前版本：V", "最新版本：", _
    "您确定要更新吗?", "故 障 怠 速", "散 热 停 机", _
    "当前配置模块与连接的模块型号不符，请选择正确的型号！", "故障怠速报警", "散热停机报警", "文件错误,请与厂家联系", _
    "该型号控制器的测试软件尚未上传,请通知厂商添加!", "网络连接超时!", "输入显示内容,如：维护时间到", "通讯已连接，是否读取配置?", _
    "同样的设置已经存在扩展输入口", _
                                          "语言选项将不写入！", _
                                          "自定义新字过多,请使用控制器中的字!"}

    ''' <summary>
    ''' Must hold the same 77 entries in the same order as info_Text_C, so the enum values also
    ''' index this set.
    ''' </summary>
    Public info_Text_TW() As String = {"通訊失敗!", "讀取數據失敗!", "寫入數據失敗!", "文件類型錯誤!", "打開文件時出錯!", "提示", "警告", "錯誤", _
                                     "讀取配置完成!", "模塊配置寫入完成!", "通訊故障!", "已連接", "此次操作將會從模塊中徹底删除所有的事件日志,你確信這樣做嗎?", _
                                     "字符不存在,請選用其它字符!", "誤差太大,不能寫入!", " 警 告 報 警 ", " 停 機 報 警 ", " 跳 閘 報 警 ", "關于", _
                                      "同樣的設置已經存在輸入口", _
                                      "確認將配置寫入模塊?非專業人員請勿操作!", _
                                      "清除歷史記錄失敗!", _
                                     "清除歷史記錄成功", _
                                      "讀取配置數據錯誤", _
                                     "初始化配置文件不存在,請與廠家聯繫!", _
                                     "修改", _
                                     "的默認配置後再重新起動!", _
                                     "初始化錯誤", _
                                     "保存", _
                                     "文件保存成功!", _
                                     "文件不存在", _
                                     "缺少字庫文件,請與廠家聯繫!", _
                                      "保存歷史記錄成功", _
                                      "沒有要保存的內容", _
                                      "此次操作將新建模塊,你確信這樣做嗎?", _
                                      "密碼輸入不一致!", _
                                      "密碼錯誤或無權操作!", _
                                      "跳閘不停機!", _
                                      "字庫不正確,請與廠家聯繫!", _
                                     "確定要取消?", _
                                     "讀歷史記錄成功", _
                                      "讀歷史記錄失敗", _
                                      "開停機事件", _
                                      "停機報警", _
                                     "跳閘停機報警", _
                                     "網絡檢測失敗!", _
                                       "跳閘不停機報警", _
                                       "輸入顯示內容", _
                                       "輸入站點信息", _
                                       "你確信退出嗎?", _
                                        "輸入傳感器名稱", _
                                        "已經打開此程序!", _
                                         "打印完畢!", _
                                         "打印發生錯誤!", "用戶自定義標簽中存在新的字符,您可以通過USB連接後寫入，或者您選擇其它字符代替", _
                                         "輸入顯示內容,如：維護時間到", _
                                          "輸入輸出備注,如：預熱控制", "請選擇正確的控制器型號", "僅當端口通過USB連接時可用", _
                                          "該型號控制器的測試軟件尚未上傳,請通知廠商添加!", _
                                          "您的版本號有誤，請通知廠商!", "當前版本：V", "最新版本：", _
    "您確定要更新嗎?", "故 障 怠 速", "散 熱 停 機", _
    "當前配置模塊與連接的模塊型號不符，請選擇正確的型號！", "故障怠速報警", "散熱停機報警", "文件錯誤,請與廠家聯繫", _
    "該型號控制器的測試軟件尚未上傳,請通知廠商添加!", "網絡連接超時!", "輸入顯示內容,如：維護時間到", "通訊已連接，是否讀取配置?", _
    "同樣的設置已經存在擴展輸入口", _
                                          "語言選項將不寫入！", _
                                          "自定義新字過多,請使用控制器中的字!"}

    ''' <summary>
    ''' English set of the 77 messages, indexed by the same info_Text enum values.
    ''' </summary>
    Public info_Text_E() As String = {"Communication fail!", "Read data fail!", "Download data fail!", "Document type error!", "Open error!", "Info", "Warn", "Error", _
                                      "Reads completely!", "Writes completely!", "COM Error!", "COM OK", "This operation will lead to clearance of all event logs thoroughly in the module.Are you sure to do like this?", _
                                      "Character does NOT exist, please choose other characters!", "The data is out of range!", " WARNING ", " SHUTDOWN ", " TRIP ", "About", _
                                      "The options already exist input:", _
                                      "Are you sure to write the config in the module? Only professional personnel!", _
                                      "Clear eventlog failed!", _
                                    "Clear eventlog completely!", _
                                      "Read config data fail!", _
                                      "The config docunment does not exist,please contact the manufacturer!", _
                                     "After modify", _
                                     "Default config restart!", _
                                     "Initialize error!", _
                                     "Save", _
                                     "Save completely!", _
                                     "The document does not exist!", _
                                     "The word stock document does not exist,please contact the manufacturer!", _
                                      "Save eventlog completely", _
                                      "Nothing to save", _
                                      "This operation will create new file. Are you sure to do like this?", _
                                      "The two passwords you entered did not match!", _
                                      "Incorrect password or you do not have permission to operate!", _
                                      "Trip!", _
                                      "The word stock document is incorrect,please contact the manufacturer!", _
                                    "Are you sure to cancel?", _
                                     "Read eventlog completely.", _
                                      "Read eventlog Fail!", _
                                      "Start/Stop Event", _
                                      "Shutdown Alarm", _
                                      "Trip and Stop", _
                                       "Network is failed!", _
                                       "Trip ", _
                                         "Enter remarks", _
                                        "Enter description", _
                                        "Are you sure to exit?", _
                                        "Enter the sensor name", _
                                        "This application has been opened!", _
                                        "Print completely!", _
                                        "Print fail!", _
                                       "The new characters are included in user defined labels. You can write them via USB port, or you can choose other characters to instead.", _
                                          "Enter display strings. (e.g. Maintenance Due).", _
                                        "Enter output remarks.(e.g. Preheat Control)", "Please select the suitable model", "This port is available only when connect via the USB!", _
                                        "The module's test software has not been upload yet.Please inform the manufacturer to add!", _
                                        "Wrong version! Please inform the manufacturer!", "Current Version:V", "Latest Version:", _
    "Are you sure to update?", "Fault Idle", "Trip and Stop", _
    "Wrong module type! Please select the right one!", "Fault Idle", "Trip and Stop", "File error,please contact the manufacturer", _
    "The module's test software has not been upload yet.", "Network Timeout", "Enter remarks(e.g.Maintenance Due).", "Communication has been connected.Read the configuration or not?", _
    "The options already exist expansion input:", _
     "language option won't be written", _
     "Too many new characters in the labels, please use characters the controller holds!"}

    ''' <summary>
    ''' Start and stop event names, 11 entries. Positions 3 and 4 hold the same text, and so do 7
    ''' and 8, yet each keeps its own index. Deleting one duplicate would move every later event,
    ''' for example low pipe pressure start from 9 to 8. English entries 3, 4, 7 and 8 end with a
    ''' space.
    ''' </summary>
    Public StartEvent_C() As String = {"手动开机", "手动停机", "自动停机", "远程开机", "远程开机", "模拟市电异常开机", "市电异常开机", "调度开机", "调度开机",
                                       "管网压力低开机", "水位高开机"}
    Public StartEvent_TW() As String = {"手動開機", "手動停機", "自動停機", "遠程開機", "遠程開機", "模擬市電异常開機", "市電异常開機", "調度開機", "調度開機",
                                        "管網壓力低開機", "水位高開機"}
    Public StartEvent_E() As String = {"Manual Start", "Manual Stop", "Auto Stop", "Remote Start ", "Remote Start ", "Aux Mains Fail Start", "Mains Fail Start",
                                       "Scheduled Run ", "Scheduled Run ", "Low PipePressure Start", "High Level Start"}

    ''' <summary>
    ''' Shutdown names, 96 entries in 12 rows of eight. Most positions match Alarm_ShutDown and
    ''' AlarmShutDown, such as 0 emergency stop, 11 ECU shutdown and 76 end of mandate time.
    ''' Positions 13, 17, 18, 69 to 71 and 88 to 95 are reserved here. Positions 48 and 49 are
    ''' suction pump faults, and 79 is over-flow shutdown. An AlarmShutDown value names the same
    ''' alarm here only where the two lists agree.
    ''' </summary>
    Public ShutDown_C() As String = {"紧急停机报警", "发动机超速停机", "发动机欠速停机", "速度信号丢失报警", "保留", "保留", "保留", "保留",
                                     "起动失败报警", "保留", "保留", "ECU报警停机", "保留", "保留", "温度高输入报警停机", "油压低输入报警停机",
                                     "ECU通信失败报警停机", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                     "发动机温度开路停机", "发动机温度高停机", "发动机温度低停机", "保留", "发动机油压开路停机", "发动机油压高停机", "发动机油压低停机", "保留",
                                     "可编程传感器1开路停机", "可编程1高报警停机", "可编程1低报警停机", "保留", "可编程传感器2开路停机", "可编程2高报警停机", "可编程2低报警停机", "保留",
                                     "可编程传感器3开路停机", "可编程3高报警停机", "可编程3低报警停机", "保留", "可编程传感器4开路停机", "可编程4高报警停机", "可编程4低报警停机", "保留",
                                     "吸水泵起动失败报警停机", "吸水泵故障报警停机", "保留", "保留", "保留", "保留", "保留", "保留",
                                     "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                     "输入口1停机", "输入口2停机", "输入口3停机", "输入口4停机", "输入口5停机", "保留", "保留", "保留",
                                     "保留", "保留", "保留", "保留", "授权时间到停机", "保留", "保留", "超流量报警停机",
                                     "维护1报警停机", "维护2报警停机", "维护3报警停机", "维护4报警停机", "维护5报警停机", "保留", "保留", "保留",
                                     "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    Public ShutDown_TW() As String = {"緊急停機報警", "發動機超速停機", "發動機欠速停機", "速度信號丟失報警", "保留", "保留", "保留", "保留",
                                      "起動失敗報警", "保留", "保留", "ECU報警停機", "保留", "保留", "溫度高輸入報警停機", "油壓低輸入報警停機",
                                      "ECU通信失敗報警停機", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                      "發動機溫度開路停機", "發動機溫度高停機", "發動機溫度低停機", "保留", "發動機油壓開路停機", "發動機油壓高停機", "發動機油壓低停機", "保留",
                                      "可編程傳感器1開路停機", "可編程1高報警停機", "可編程1低報警停機", "保留", "可編程傳感器2開路停機", "可編程2高報警停機", "可編程2低報警停機", "保留",
                                      "可編程傳感器3開路停機", "可編程3高報警停機", "可編程3低報警停機", "保留", "可編程傳感器4開路停機", "可編程4高報警停機", "可編程4低報警停機", "保留",
                                      "吸水泵起動失敗報警停機", "吸水泵故障報警停機", "保留", "保留", "保留", "保留", "保留", "保留",
                                      "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                      "輸入口1停機", "輸入口2停機", "輸入口3停機", "輸入口4停機", "輸入口5停機", "保留", "保留", "保留",
                                      "保留", "保留", "保留", "保留", "授權時間到停機", "保留", "保留", "超流量報警停機",
                                      "維護1報警停機", "維護2報警停機", "維護3報警停機", "維護4報警停機", "維護5報警停機", "保留", "保留", "保留",
                                      "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    ''' <summary>
    ''' English set of the 96 shutdown names. Entries 24 ("Temp Sensor Open Shut ") and 49 ("Suction
    ''' Pump Fault ") end with a space.
    ''' </summary>
    Public ShutDown_E() As String = {"Emergency Stop", "Engine Overspeed Shut", "Engine Underspeed Shut", "Loss Of Speed Signal", "Reserved", "Reserved", "Reserved", "Reserved",
                                     "Failed to Start", "Reserved", "Reserved", "ECU Shutdown", "Reserved", "Reserved", "High Temp. Shutdown", "Low Oil Press Shutdown",
                                     "ECU COM Fail Shutdown", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                     "Temp Sensor Open Shut ", "High Temp Shutdown", "Low Temp Shutdown", "Reserved", "OP Sensor Open Shut", "High OP Shutdown", "Low OP Shutdown", "Reserved",
                                     "Flexible Sensor 1 Open", "Flexible Sensor 1 High", "Flexible Sensor 1 Low", "Reserved", "Flexible Sensor 2 Open", "Flexible Sensor 2 High", "Flexible Sensor 2 Low", "Reserved",
                                     "Flexible Sensor 3 Open", "Flexible Sensor 3 High", "Flexible Sensor 3 Low", "Reserved", "Flexible Sensor 4 Open", "Flexible Sensor 4 High", "Flexible Sensor 4 Low", "Reserved",
                                     "Suction Pump Crank Fail", "Suction Pump Fault ", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                     "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                     "Input 1 Shutdown", "Input 2 Shutdown", "Input 3 Shutdown", "Input 4 Shutdown", "Input 5 Shutdown", "Reserved", "Reserved", "Reserved",
                                     "Reserved", "Reserved", "Reserved", "Reserved", "End Of Mandate Time", "Reserved", "Reserved", "Over Flow Shutdown",
                                     "Maint.1 Shutdown", "Maint.2 Shutdown", "Maint.3 Shutdown", "Maint.4 Shutdown", "Maint.5 Shutdown", "Reserved", "Reserved", "Reserved",
                                     "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved"}

    ''' <summary>
    ''' Sixty-four entries in eight rows of eight. Only positions 4 to 8 are named, as input n
    ''' cool-down shutdown at 3 + n; for example, input 5 is at 8. Every other position is reserved.
    ''' </summary>
    Public CoolShutdown_C() As String = {"保留", "保留", "保留", "保留", "输入口1散热停机", "输入口2散热停机", "输入口3散热停机", "输入口4散热停机",
                                         "输入口5散热停机", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                         "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                         "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                         "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                         "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                         "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                         "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    Public CoolShutdown_TW() As String = {"保留", "保留", "保留", "保留", "輸入口1散熱停機", "輸入口2散熱停機", "輸入口3散熱停機", "輸入口4散熱停機",
                                          "輸入口5散熱停機", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                          "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                          "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                          "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                          "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                          "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                          "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    Public CoolShutdown_E() As String = {"Reserved", "Reserved", "Reserved", "Reserved", "Digital Input 1", "Digital Input 2", "Digital Input 3", "Digital Input 4",
                                         "Digital Input 5", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                         "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                         "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                         "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                         "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                         "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                         "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved"}

    ''' <summary>
    ''' Sixty-four fault-idle names. Inputs 1 to 5 sit at 3 + n, as in CoolShutdown. Flexible
    ''' sensors 2 to 6 take groups of four (open, high, low, reserved) starting at 24 + 4n; for
    ''' example, sensor 4 starts at 40. Outlet pressure uses 52 to 54. Gearbox over speed, gearbox
    ''' under speed and over flow use 61 to 63.
    ''' </summary>
    Public FaultIdle_C() As String = {"保留", "保留", "保留", "保留", "输入口1故障怠速", "输入口2故障怠速", "输入口3故障怠速", "输入口4故障怠速",
                                      "输入口5故障怠速", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                      "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                      "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                      "可编程传感器2开路故障怠速", "可编程传感器2高故障怠速", "可编程传感器2低故障怠速", "保留", "可编程传感器3开路故障怠速", "可编程传感器3高故障怠速", "可编程传感器3低故障怠速", "保留",
                                      "可编程传感器4开路故障怠速", "可编程传感器4高故障怠速", "可编程传感器4低故障怠速", "保留", "可编程传感器5开路故障怠速", "可编程传感器5高故障怠速", "可编程传感器5低故障怠速", "保留",
                                      "可编程传感器6开路故障怠速", "可编程传感器6高故障怠速", "可编程传感器6低故障怠速", "保留", "出水压力传感器开路故障怠速", "出水压力传感器高故障怠速", "出水压力传感器低故障怠速", "保留",
                                      "保留", "保留", "保留", "保留", "保留", "变速箱超速故障怠速", "变速箱欠速故障怠速", "超流量故障怠速"}
    Public FaultIdle_TW() As String = {"保留", "保留", "保留", "保留", "輸入口1故障怠速", "輸入口2故障怠速", "輸入口3故障怠速", "輸入口4故障怠速",
                                       "輸入口5故障怠速", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                       "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                       "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                       "可編程傳感器2開路故障怠速", "可編程傳感器2高故障怠速", "可編程傳感器2低故障怠速", "保留", "可編程傳感器3開路故障怠速", "可編程傳感器3高故障怠速", "可編程傳感器3低故障怠速", "保留",
                                       "可編程傳感器4開路故障怠速", "可編程傳感器4高故障怠速", "可編程傳感器4低故障怠速", "保留", "可編程傳感器5開路故障怠速", "可編程傳感器5高故障怠速", "可編程傳感器5低故障怠速", "保留",
                                       "可編程傳感器6開路故障怠速", "可編程傳感器6高故障怠速", "可編程傳感器6低故障怠速", "保留", "出水壓力傳感器開路故障怠速", "出水壓力傳感器高故障怠速", "出水壓力傳感器低故障怠速", "保留",
                                       "保留", "保留", "保留", "保留", "保留", "變速箱超速故障怠速", "變速箱欠速故障怠速", "超流量故障怠速"}
    Public FaultIdle_E() As String = {"Reserved", "Reserved", "Reserved", "Reserved", "Digital Input 1", "Digital Input 2", "Digital Input 3", "Digital Input 4",
                                      "Digital Input 5", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                      "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                      "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                      "Flexible Sensor 2 Open", "Flexible Sensor 2 High", "Flexible Sensor 2 Low", "Reserved", "Flexible Sensor 3 Open", "Flexible Sensor 3 High", "Flexible Sensor 3 Low", "Reserved",
                                      "Flexible Sensor 4 Open", "Flexible Sensor 4 High", "Flexible Sensor 4 Low", "Reserved", "Flexible Sensor 5 Open", "Flexible Sensor 5 High", "Flexible Sensor 5 Low", "Reserved",
                                      "Flexible Sensor 6 Open", "Flexible Sensor 6 High", "Flexible Sensor 6 Low", "Reserved", "Outlet Pressure Open", "Outlet Pressure High", "Outlet Pressure Low", "Reserved",
                                      "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Gearbox Over Speed", "Gearbox Under Speed", "Over Flow"}

    ''' <summary>
    ''' Thirty-two indications. Input n is at n − 1 for inputs 1 to 12, and positions 12 to 15 are
    ''' reserved. Maintenance n is at 15 + n, so maintenance 15 is at 30, and 31 is reserved.
    ''' </summary>
    Public Indicate_C() As String = {"输入口1指示", "输入口2指示", "输入口3指示", "输入口4指示", "输入口5指示", "输入口6指示", "输入口7指示", "输入口8指示",
                                     "输入口9指示", "输入口10指示", "输入口11指示", "输入口12指示", "保留", "保留", "保留", "保留",
                                     "维护1指示", "维护2指示", "维护3指示", "维护4指示", "维护5指示", "维护6指示", "维护7指示", "维护8指示",
                                     "维护9指示", "维护10指示", "维护11指示", "维护12指示", "维护13指示", "维护14指示", "维护15指示", "保留"}
    Public Indicate_TW() As String = {"輸入口1指示", "輸入口2指示", "輸入口3指示", "輸入口4指示", "輸入口5指示", "輸入口6指示", "輸入口7指示", "輸入口8指示",
                                      "輸入口9指示", "輸入口10指示", "輸入口11指示", "輸入口12指示", "保留", "保留", "保留", "保留",
                                      "維護1指示", "維護2指示", "維護3指示", "維護4指示", "維護5指示", "維護6指示", "維護7指示", "維護8指示",
                                      "維護9指示", "維護10指示", "維護11指示", "維護12指示", "維護13指示", "維護14指示", "維護15指示", "保留"}
    Public Indicate_E() As String = {"Input 1 Indication", "Input 2 Indication", "Input 3 Indication", "Input 4 Indication", "Input 5 Indication", "Input 6 Indication", "Input 7 Indication", "Input 8 Indication",
                                     "Input 9 Indication", "Input 10 Indication", "Input 11 Indication", "Input 12 Indication", "Reserved", "Reserved", "Reserved", "Reserved",
                                     "Maintenance 1 Indication", "Maintenance 2 Indication", "Maintenance 3 Indication", "Maintenance 4 Indication", "Maintenance 5 Indication", "Maintenance 6 Indication", "Maintenance 7 Indication", "Maintenance 8 Indication",
                                     "Maintenance 9 Indication", "Maintenance 10 Indication", "Maintenance 11 Indication", "Maintenance 12 Indication", "Maintenance 13 Indication", "Maintenance 14 Indication", "Maintenance 15 Indication", "Reserved"}

    ''' <summary>
    ''' Ninety-six warnings in the same row layout as Alarm_ShutDown. Engine temperature uses 24 to
    ''' 27 and oil pressure 28 to 31, each as open, high, low and sensor error. Flexible sensor n
    ''' starts at 28 + 4n, so sensor 2 starts at 36. Inputs use 64 to 71, mandate time is at 76, and
    ''' maintenance n is at 79 + n.
    ''' </summary>
    Public Warn_C() As String = {"发动机超速警告", "发动机欠速警告", "速度信号丢失警告", "请手动再生", "负载率过高警告", "扭矩过高警告", "正在再生", "保留",
                                 "停机失败警告", "充电失败警告", "电池过压警告", "电池欠压警告", "保留", "保留", "尿素液位低警告", "ECU警告",
                                 "ECU通信失败警告", "ECU后处理警告", "保留", "保留", "保留", "保留", "保留", "保留",
                                 "发动机温度开路警告", "发动机温度高警告", "发动机温度低警告", "发动机温度传感器错误", "发动机油压开路警告", "发动机油压高警告", "发动机油压低警告", "发动机油压传感器错误",
                                 "传感器1开路警告", "可编程传感器1高警告", "可编程传感器1低警告", "可编程传感器1错误", "传感器2开路警告", "可编程传感器2高警告", "可编程传感器2低警告", "可编程传感器2错误",
                                 "传感器3开路警告", "可编程传感器3高警告", "可编程传感器3低警告", "可编程传感器3错误", "传感器4开路警告", "可编程传感器4高警告", "可编程传感器4低警告", "可编程传感器4错误",
                                 "传感器5开路警告", "可编程传感器5高警告", "可编程传感器5低警告", "可编程传感器5错误", "传感器6开路警告", "可编程传感器6高警告", "可编程传感器6低警告", "可编程传感器6错误",
                                 "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                 "输入口1警告", "输入口2警告", "输入口3警告", "输入口4警告", "输入口5警告", "输入口6警告", "输入口7警告", "输入口8警告",
                                 "保留", "保留", "保留", "保留", "授权时间到警告", "保留", "保留", "保留",
                                 "维护1警告", "维护2警告", "维护3警告", "维护4警告", "维护5警告", "维护6警告", "维护7警告", "维护8警告",
                                 "维护9警告", "维护10警告", "维护11警告", "维护12警告", "维护13警告", "维护14警告", "维护15警告", "保留"}
    Public Warn_TW() As String = {"發動機超速警告", "發動機欠速警告", "速度信號丟失警告", "請手動再生", "負載率過高警告", "扭矩過高警告", "正在再生", "保留",
                                  "停機失敗警告", "充電失敗警告", "電池過壓警告", "電池欠壓警告", "保留", "保留", "尿素液位低警告", "ECU警告",
                                  "ECU通信失败警告", "ECU後處理警告", "保留", "保留", "保留", "保留", "保留", "保留",
                                  "發動機溫度開路警告", "發動機溫度高警告", "發動機溫度低警告", "發動機溫度傳感器錯誤", "發動機油壓開路警告", "發動機油壓高警告", "發動機油壓低警告", "發動機油壓傳感器錯誤",
                                  "傳感器1開路警告", "可編程傳感器1高警告", "可編程傳感器1低警告", "可編程傳感器1錯誤", "傳感器2開路警告", "可編程傳感器2高警告", "可編程傳感器2低警告", "可編程傳感器2錯誤",
                                  "傳感器3開路警告", "可編程傳感器3高警告", "可編程傳感器3低警告", "可編程傳感器3錯誤", "傳感器4開路警告", "可編程傳感器4高警告", "可編程傳感器4低警告", "可編程傳感器4錯誤",
                                  "傳感器5開路警告", "可編程傳感器5高警告", "可編程傳感器5低警告", "可編程傳感器5錯誤", "傳感器6開路警告", "可編程傳感器6高警告", "可編程傳感器6低警告", "可編程傳感器6錯誤",
                                  "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                  "輸入口1警告", "輸入口2警告", "輸入口3警告", "輸入口4警告", "輸入口5警告", "輸入口6警告", "輸入口7警告", "輸入口8警告",
                                  "保留", "保留", "保留", "保留", "授權時間到警告", "保留", "保留", "保留",
                                  "維護1警告", "維護2警告", "維護3警告", "維護4警告", "維護5警告", "維護6警告", "維護7警告", "維護8警告",
                                  "維護9警告", "維護10警告", "維護11警告", "維護12警告", "維護13警告", "維護14警告", "維護15警告", "保留"}
    ''' <summary>
    ''' English set of the 96 warnings. Entry 13 is "Reserved " with a trailing space, unlike the
    ''' other reserved entries.
    ''' </summary>
    Public Warn_E() As String = {"Over Speed Warn", "Under Speed Warn", "Loss of Speed Signal", "Please Regenerate", "Overload Warn", "OverTorque Warn", "Regenerating", "Reserved",
                                 "Failed to Stop", "Charge Alt Fail", "Battery Overvoltage", "Battery Undervoltage", "Reserved", "Reserved ", "DEF Level Low Warn", "ECU Warn",
                                 "ECU Comm. Failure", "ECU Aftertreatment", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                 "TempSensor Open", "High Temp Warn", "Low Temp Warn", "Temp Sensor Error", "OP Sensor Open Warn", "High OP Warn", "Low OP Warn", "OP Sensor Error",
                                 "Sensor 1 Open", "Sensor 1 High", "Sensor 1 Low", "Sensor 1 Error", "Sensor 2 Open", "Sensor 2 High", "Sensor 2 Low", "Sensor 2 Error",
                                 "Sensor 3 Open", "Sensor 3 High", "Sensor 3 Low", "Sensor 3 Error", "Sensor 4 Open", "Sensor 4 High", "Sensor 4 Low", "Sensor 4 Error",
                                 "Sensor 5 Open", "Sensor 5 High", "Sensor 5 Low", "Sensor 5 Error", "Sensor 6 Open", "Sensor 6 High", "Sensor 6 Low", "Sensor 6 Error",
                                 "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                 "Input 1 Warn", "Input 2 Warn", "Input 3 Warn", "Input 4 Warn", "Input 5 Warn", "Input 6 Warn", "Input 7 Warn", "Input 8 Warn",
                                 "Reserved", "Reserved", "Reserved", "Reserved", "End Of Mandate Time", "Reserved", "Reserved", "Reserved",
                                 "Maintenance 1 Over", "Maintenance 2 Over", "Maintenance 3 Over", "Maintenance 4 Over", "Maintenance 5 Over", "Maintenance 6 Over", "Maintenance 7 Over", "Maintenance 8 Over",
                                 "Maintenance 9 Over", "Maintenance 10 Over", "Maintenance 11 Over", "Maintenance 12 Over", "Maintenance 13 Over", "Maintenance 14 Over", "Maintenance 15 Over", "Reserved"}

    ''' <summary>
    ''' An upper bound of 47 gives 48 elements, indexes 0 to 47, each Nothing until assigned. A read
    ''' before assignment yields Nothing rather than text, and index 48 raises
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public EventAlarmStr_C(47) As String
    Public EventAlarmStr_TW(47) As String
    Public EventAlarmStr_E(47) As String

    ''' <summary>
    ''' Sixteen entries, with only 10, 11 and 12 named: loss of speed, ECU shutdown and ECU
    ''' communication failure. ShutDown holds the same alarms at 3, 11 and 16, so positions in this
    ''' list do not follow ShutDown's layout.
    ''' </summary>
    Public ShutDown1_C() As String = {"保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                      "保留", "保留", "速度信号丢失报警停机", "ECU报警停机", "ECU通信失败报警停机", "保留", "保留", "保留"}
    Public ShutDown1_TW() As String = {"保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                       "保留", "保留", "速度信号丢失报警停机", "ECU报警停机", "ECU通信失败报警停机", "保留", "保留", "保留"}
    Public ShutDown1_E() As String = {"Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                      "Reserved", "Reserved", "Loss Of Speed Shutdown", "ECU Shutdown", "ECU Com Fail Shutdown", "Reserved", "Reserved", "Reserved"}

    ''' <summary>
    ''' Sixteen entries. Sensor n high shutdown is at 2(n − 1) and low shutdown at 2(n − 1) + 1 for
    ''' sensors 1 and 2, and fuel level high and low follow at 4 and 5. Positions 6 to 15 are
    ''' reserved.
    ''' </summary>
    Public ShutDown2_C() As String = {"传感器1高报警停机", "传感器1低报警停机", "传感器2高报警停机", "传感器2低报警停机", "燃油液位高报警停机", "燃油液位低报警停机", "保留", "保留",
                                      "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    Public ShutDown2_TW() As String = {"传感器1高报警停机", "传感器1低报警停机", "传感器2高报警停机", "传感器2低报警停机", "燃油液位高报警停机", "燃油液位低报警停机", "保留", "保留",
                                       "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    Public ShutDown2_E() As String = {"Sensor 1 High Shutdown", "Sensor 1 Low Shutdown", "Sensor 2 High Shutdown", "Sensor 2 Low Shutdown", "Level Sensor High Shutdown", "Level Sensor Low Shutdown", "Reserved", "Reserved",
                                      "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved"}

    ''' <summary>
    ''' Inputs 1 to 5 shutdown at indexes 0 to 4, so input n is at n − 1. The same names appear in
    ''' ShutDown at 63 + n.
    ''' </summary>
    Public ShutDown3_C() As String = {"输入口1停机", "输入口2停机", "输入口3停机", "输入口4停机", "输入口5停机", "保留", "保留", "保留",
                                      "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    Public ShutDown3_TW() As String = {"输入口1停机", "输入口2停机", "输入口3停机", "输入口4停机", "输入口5停机", "保留", "保留", "保留",
                                       "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    Public ShutDown3_E() As String = {"Input 1 Shutdown", "Input 2 Shutdown", "Input 3 Shutdown", "Input 4 Shutdown", "Input 5 Shutdown", "Reserved", "Reserved", "Reserved",
                                      "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved"}

    ''' <summary>
    ''' Fifteen entries, one fewer than the neighbouring 16-entry groups, so index 15 does not exist
    ''' here and raises IndexOutOfRangeException. Index 1 and the last index, 14, are reserved.
    ''' </summary>
    Public Alarm1_C() As String = {"速度信号丢失警告", "保留", "起动失败警告", "停机失败警告", "电池过压警告", "电池欠压警告", "ECU通信失败警告", "ECU警告",
                                   "机油压力低警告", "水温过高报警", "空滤堵塞报警", "尿素液位低警告", "柴滤堵塞警告", "水位过低警告", "保留"}
    Public Alarm1_TW() As String = {"速度信号丢失警告", "保留", "起动失败警告", "停机失败警告", "电池过压警告", "电池欠压警告", "ECU通信失败警告", "ECU警告",
                                    "机油压力报警", "水温过高报警", "空滤堵塞报警", "尿素液位报警", "柴滤报警", "水位过低报警", "保留"}
    Public Alarm1_E() As String = {"Loss Of Speed Warn", "Reserved", "Fail to Start ", "Fail to Stop", "Battery High Voltage ", "Battery Low Voltage", "ECU Com Fail Warn", "ECU Warn",
                                   "Low oil Pressure", "Water Temp. High", "Air Filter Plug", "Low Urea Level", "Fuel Filter Plug", "Water Level Too Low", "Reserved"}

    ''' <summary>
    ''' Three sensors in groups of four (open, high, low, reserved): sensor 1 starts at 0, sensor 2
    ''' at 4 and fuel level at 8. Indexes 12 and 13 are the two maintenance-due entries.
    ''' </summary>
    Public Alarm2_C() As String = {"传感器1开路警告", "传感器1高警告", "传感器1低警告", "保留", "传感器2开路警告", "传感器2高警告", "传感器2低警告", "保留",
                                   "燃油位传感器开路警告", "燃油位传感器高警告", "燃油位传感器低警告", "保留", "机滤保养时间到", "油滤保养时间到", "保留", "保留"}
    Public Alarm2_TW() As String = {"传感器1开路警告", "传感器1高警告", "传感器1低警告", "保留", "传感器2开路警告", "传感器2高警告", "传感器2低警告", "保留",
                                    "燃油位传感器开路警告", "燃油位传感器高警告", "燃油位传感器低警告", "保留", "机滤保养时间到", "油滤保养时间到", "保留", "保留"}
    Public Alarm2_E() As String = {"Sensor 1 Open Circuit", "Sensor 1 High Warn", "Sensor 1 Low Warn", "Reserved", "Sensor 2 Open Circuit", "Sensor 2 High Warn", "Sensor 2 Low Warn", "Reserved",
                                   "Fuel Level Open Circuit", "Fuel Level High Warn", "Fuel Level Low Warn", "Reserved", "Oil Maintenance time out", "Fuel Maintenance time out", "Reserved", "Reserved"}

    ''' <summary>
    ''' Inputs 1 to 5 warnings at indexes 0 to 4, so input n is at n − 1. Indexes 5 to 15 are
    ''' reserved.
    ''' </summary>
    Public Alarm3_C() As String = {"输入口1警告", "输入口2警告", "输入口3警告", "输入口4警告", "输入口5警告", "保留", "保留", "保留",
                                   "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    Public Alarm3_TW() As String = {"输入口1警告", "输入口2警告", "输入口3警告", "输入口4警告", "输入口5警告", "保留", "保留", "保留",
                                    "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    Public Alarm3_E() As String = {"Input 1 Warn", "Input 2 Warn", "Input 3 Warn", "Input 4 Warn", "Input 5 Warn", "Reserved", "Reserved", "Reserved",
                                   "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved"}

    ''' <summary>
    ''' Ninety-six entries whose positions equal the AlarmShutDown values 0 to 95. Flexible sensor n
    ''' starts at 28 + 4n, in the order open, high, low, reserved. For example,
    ''' AlarmShutDown.可编程3高报警停机 = 41 = 28 + 12 + 1. Inputs sit at 63 + n and maintenance n at 79 +
    ''' n.
    ''' </summary>
    Public Alarm_ShutDown_C() As String = {"紧急停机报警", "发动机超速停机", "发动机欠速停机", "速度信号丢失报警", "保留", "保留", "保留", "保留",
                                           "起动失败报警", "保留", "保留", "ECU报警停机", "保留", "尿素液位低停机", "温度高输入报警停机", "油压低输入报警停机",
                                           "ECU通信失败报警停机", "ECU后处理报警停机", "空滤堵塞输入报警停机", "保留", "保留", "保留", "保留", "保留",
                                           "发动机温度开路停机", "发动机温度高停机", "发动机温度低停机", "保留", "发动机油压开路停机", "发动机油压高停机", "发动机油压低停机", "保留",
                                           "传感器1开路停机", "可编程传感器1高停机", "可编程传感器1低停机", "保留", "传感器2开路停机", "可编程传感器2高停机", "可编程传感器2低停机", "保留",
                                           "传感器3开路停机", "可编程传感器3高停机", "可编程传感器3低停机", "保留", "传感器4开路停机", "可编程传感器4高停机", "可编程传感器4低停机", "保留",
                                           "传感器5开路停机", "可编程传感器5高停机", "可编程传感器5低停机", "保留", "传感器6开路停机", "可编程传感器6高停机", "可编程传感器6低停机", "保留",
                                           "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                           "输入口1停机", "输入口2停机", "输入口3停机", "输入口4停机", "输入口5停机", "输入口6停机", "输入口7停机", "输入口8停机",
                                           "保留", "保留", "保留", "保留", "授权时间到停机", "保留", "保留", "保留",
                                           "维护1维护时间到", "维护2维护时间到", "维护3维护时间到", "维护4维护时间到", "维护5维护时间到", "维护6维护时间到", "维护7维护时间到", "维护8维护时间到",
                                           "维护9维护时间到", "维护10维护时间到", "维护11维护时间到", "维护12维护时间到", "维护13维护时间到", "维护14维护时间到", "维护15维护时间到", "保留"}
    Public Alarm_ShutDown_TW() As String = {"緊急停機報警", "發動機超速停機", "發動機欠速停機", "速度信號丟失報警", "保留", "保留", "保留", "保留",
                                            "起動失敗報警", "保留", "保留", "ECU報警停機", "保留", "尿素液位低停機", "溫度高輸入報警停機", "油壓低輸入報警停機",
                                            "ECU通信失敗報警停機", "ECU後處理報警停機", "空濾堵塞輸入報警停機", "保留", "保留", "保留", "保留", "保留",
                                            "發動機溫度開路停機", "發動機溫度高停機", "發動機溫度低停機", "保留", "發動機油壓開路停機", "發動機油壓高停機", "發動機油壓低停機", "保留",
                                            "傳感器1開路停機", "可編程傳感器1高停機", "可編程傳感器1低停機", "保留", "傳感器2開路停機", "可編程傳感器2高停機", "可編程傳感器2低停機", "保留",
                                            "傳感器3開路停機", "可編程傳感器3高停機", "可編程傳感器3低停機", "保留", "傳感器4開路停機", "可編程傳感器4高停機", "可編程傳感器4低停機", "保留",
                                            "傳感器5開路停機", "可編程傳感器5高停機", "可編程傳感器5低停機", "保留", "傳感器6開路停機", "可編程傳感器6高停機", "可編程傳感器6低停機", "保留",
                                            "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留",
                                            "輸入口1停機", "輸入口2停機", "輸入口3停機", "輸入口4停機", "輸入口5停機", "輸入口6停機", "輸入口7停機", "輸入口8停機",
                                            "保留", "保留", "保留", "保留", "授權時間到停機", "保留", "保留", "保留",
                                            "維護1維護時間到", "維護2維護時間到", "維護3維護時間到", "維護4維護時間到", "維護5維護時間到", "維護6維護時間到", "維護7維護時間到", "維護8維護時間到",
                                            "維護9維護時間到", "維護10維護時間到", "維護11維護時間到", "維護12維護時間到", "維護13維護時間到", "維護14維護時間到", "維護15維護時間到", "保留"}
    ''' <summary>
    ''' English set of the 96 entries. Entry 13 ends with a space ("DEF Level Low "), and that space
    ''' is part of the text.
    ''' </summary>
    Public Alarm_ShutDown_E() As String = {"Emergency Stop", "Overspeed Shutdown", "Underspeed Shutdown", "Loss of Speed Signal", "Reserved", "Reserved", "Reserved", "Reserved",
                                           "Start Failure Alarm", "Reserved", "Reserved", "ECU Shutdown", "Reserved", "DEF Level Low ", "High Temp.Input", "Oil Pressure Input",
                                           "ECU Comm. Failure", "ECU Aftertreatment", "AirFilter Blocked", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                           "TempSensor Open Shut", "High Temp Shutdown", "Low Temp Shutdown", "Reserved", "OP Sensor Open Shut", "High OP Shutdown", "Low OP Shutdown", "Reserved",
                                           "Sensor 1 Open", "Sensor 1 High", "Sensor 1 Low", "Reserved", "Sensor 2 Open", "Sensor 2 High", "Sensor 2 Low", "Reserved",
                                           "Sensor 3 Open", "Sensor 3 High", "Sensor 3 Low", "Reserved", "Sensor 4 Open", "Sensor 4 High", "Sensor 4 Low", "Reserved",
                                           "Sensor 5 Open", "Sensor 5 High", "Sensor 5 Low", "Reserved", "Sensor 6 Open", "Sensor 6 High", "Sensor 6 Low", "Reserved",
                                           "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved",
                                           "Input 1 Shutdown", "Input 2 Shutdown", "Input 3 Shutdown", "Input 4 Shutdown", "Input 5 Shutdown", "Input 6 Shutdown", "Input 7 Shutdown", "Input 8 Shutdown",
                                           "Reserved", "Reserved", "Reserved", "Reserved", "End Of Mandate Time", "Reserved", "Reserved", "Reserved",
                                           "Maintenance 1 Over", "Maintenance 2 Over", "Maintenance 3 Over", "Maintenance 4 Over", "Maintenance 5 Over", "Maintenance 6 Over", "Maintenance 7 Over", "Maintenance 8 Over",
                                           "Maintenance 9 Over", "Maintenance 10 Over", "Maintenance 11 Over", "Maintenance 12 Over", "Maintenance 13 Over", "Maintenance 14 Over", "Maintenance 15 Over", "Reserved"}

    '提示信息
    Public Enum info_Text
        通讯失败 = 0
        读取数据失败 = 1
        写入数据失败 = 2
        文件类型错误 = 3
        打开文件时出错 = 4
        提示 = 5
        警告 = 6
        错误 = 7
        读取配置完成 = 8
        模块配置写入完成 = 9
        未连接 = 10
        已连接 = 11
        清除历史记录提示 = 12
        字符不存在_请选用其它字符 = 13
        误差太大_不能写入 = 14
        警告报警 = 15
        停机报警 = 16
        跳闸报警 = 17
        关于 = 18
        同样的设置已经存在输入口 = 19
        确认将配置写入模块_非专业人员请勿操作 = 20
        清除历史记录失败 = 21
        清除历史记录成功 = 22
        读取配置数据错误 = 23
        初始化配置文件不存在_请与厂家联系 = 24
        修改 = 25
        的默认配置后再重新起动 = 26
        初始化错误 = 27
        保存 = 28
        文件保存成功 = 29
        文件不存在 = 30
        缺少字库文件_请与厂家联系 = 31
        保存历史记录成功 = 32
        没有要保存的内容 = 33
        新建 = 34
        密码输入不一致 = 35
        密码错误或无权操作 = 36
        跳闸不停机 = 37
        字库不正确_请与厂家联系 = 38
        确定要取消 = 39
        读历史记录成功 = 40
        读历史记录失败 = 41
        开停机事件 = 42
        停机报警事件 = 43
        跳闸停机报警 = 44
        网络检测失败 = 45
        跳闸不停机报警 = 46
        输入显示内容 = 47
        输入站点信息 = 48
        退出 = 49
        输入传感器名称 = 50
        是否打开此应用程序 = 51
        打印完毕 = 52
        打印发生错误 = 53
        用户自定标签中存在以下新的字符_您可以通过USB连接后写入_或者您选择其它字符代替 = 54
        输入维护报警显示字符串 = 55
        输出口备注显示字符串 = 56
        请选择正确的控制器型号 = 57
        仅当端口通过USB连接时可用 = 58
        该控制器软件尚未上传_请通知厂商 = 59
        您的版本号有误_请通知厂商 = 60
        当前版本 = 61
        最新版本 = 62
        您确定要更新吗 = 63
        公共故障怠速报警 = 64
        公共散热停机报警 = 65
        当前模块与连接模块的型号不符 = 66
        故障怠速报警 = 67
        散热停机报警 = 68
        文件错误请与厂家联系 = 69
        该型号控制器的测试软件尚未上传 = 70
        网络连接超时 = 71
        输入维护标签 = 72
        通讯已连接是否读取配置 = 73
        同样的设置已经存在扩展输入口 = 74
        语言选项将不写入 = 75
        自定义新字过多请使用控制器中的字 = 76
        总数 = 77
    End Enum


    '关机原因
    Public Enum AlarmShutDown


        紧急停机报警 = 0  '< 紧急停机报警
        发动机超速停机 = 1  '< 发动机超速停机
        发动机欠速停机 = 2  '< 发动机欠速停机
        速度信号丢失报警 = 3  '< 速度信号丢失报警
        保留1 = 4
        保留2 = 5
        保留3 = 6
        保留4 = 7
        起动失败报警 = 8  '< 起动失败报警
        保留5 = 9
        保留 = 10
        ''' <summary>
        ''' Value 11 is the position of the ECU shutdown entry in ShutDown, Alarm_ShutDown and
        ''' ShutDown1 alike.
        ''' </summary>
        ECU报警停机 = 11  '< ECU报警停机
        保留6 = 12
        尿素液位低停机 = 13
        温度高输入报警停机 = 14  '< 温度高输入报警停机
        油压低输入报警停机 = 15  '< 油压低输入报警停机
        ''' <summary>
        ''' Value 16 matches ShutDown and Alarm_ShutDown. ShutDown1 holds ECU communication failure
        ''' at 12 instead, so this value does not index ShutDown1.
        ''' </summary>
        ECU通信失败报警停机 = 16  '< ECU通信失败报警停机
        ''' <summary>
        ''' Value 17 is named only in Alarm_ShutDown. Position 17 in ShutDown is reserved, so
        ''' looking this value up there shows the reserved text.
        ''' </summary>
        ECU后处理报警停机 = 17
        保留7 = 18
        保留8 = 19
        保留9 = 20
        保留10 = 21
        保留11 = 22
        保留12 = 23
        发动机温度开路停机 = 24  '< 发动机温度开路停机
        发动机温度高停机 = 25  '< 发动机温度高停机
        发动机温度低停机 = 26  '< 发动机温度低停机
        保留13 = 27
        发动机油压开路停机 = 28  '< 发动机油压开路停机
        发动机油压高停机 = 29  '< 发动机油压高停机
        发动机油压低停机 = 30  '< 发动机油压低停机
        保留14 = 31
        可编程传感器1开路停机 = 32  '< 传感器1开路停机
        可编程1高报警停机 = 33  '< 传感器1高停机
        可编程1低报警停机 = 34  '< 传感器1低停机
        保留15 = 35
        可编程传感器2开路停机 = 36  '< 传感器2开路停机
        可编程2高报警停机 = 37  '< 传感器2高停机
        可编程2低报警停机 = 38  '< 传感器2低停机
        保留16 = 39
        可编程传感器3开路停机 = 40  '< 传感器3开路停机
        可编程3高报警停机 = 41  '< 传感器3高停机
        可编程3低报警停机 = 42  '< 传感器3低停机
        保留17 = 43
        可编程传感器4开路停机 = 44  '< 传感器4开路停机
        可编程4高报警停机 = 45  '< 传感器4高停机
        可编程4低报警停机 = 46  '< 传感器4低停机
        保留18 = 47
        可编程传感器5开路停机 = 48  '< 传感器5开路停机
        可编程5高报警停机 = 49  '< 传感器5高停机
        可编程5低报警停机 = 50  '< 传感器5低停机
        保留19 = 51
        可编程传感器6开路停机 = 52  '< 传感器6开路停机
        可编程6高报警停机 = 53  '< 传感器6高停机
        可编程6低报警停机 = 54  '< 传感器6低停机
        保留20 = 55
        保留21 = 56
        保留22 = 57
        保留23 = 58
        保留24 = 59
        保留25 = 60
        保留26 = 61
        保留27 = 62
        保留28 = 63
        输入口1停机 = 64
        输入口2停机 = 65
        输入口3停机 = 66
        输入口4停机 = 67
        输入口5停机 = 68
        输入口6停机 = 69
        输入口7停机 = 70
        输入口8停机 = 71
        保留29 = 72
        保留30 = 73
        保留31 = 74
        保留32 = 75
        授权时间到停机 = 76  '< 授权时间到停机
        保留33 = 77
        保留34 = 78
        保留35 = 79
        维护1维护时间到 = 80  '< 维护时间到停机
        维护2维护时间到 = 81  '< 维护时间到停机
        维护3维护时间到 = 82  '< 维护时间到停机
        维护4维护时间到 = 83  '< 维护时间到停机
        维护5维护时间到 = 84  '< 维护时间到停机
        维护6维护时间到 = 85  '< 维护时间到停机
        维护7维护时间到 = 86  '< 维护时间到停机
        维护8维护时间到 = 87  '< 维护时间到停机
        维护9维护时间到 = 88  '< 维护时间到停机
        维护10维护时间到 = 89  '< 维护时间到停机
        维护11维护时间到 = 90  '< 维护时间到停机
        维护12维护时间到 = 91  '< 维护时间到停机
        维护13维护时间到 = 92  '< 维护时间到停机
        维护14维护时间到 = 93  '< 维护时间到停机
        维护15维护时间到 = 94  '< 维护时间到停机
        保留36 = 95  '< 保留
    End Enum
End Module
