''' <summary>
''' Register addresses of the HEM4100/HEM4000 controller and the names of the settings that pages
''' read by name. Each configuration group takes as many registers as InitValue_HEM4100 hands its
''' BigConfig, and no two blocks overlap:
'''   0-47        status bits (BitData)
'''   100-233     monitor block, 112 registers, 134 for HEM4100 from version 35 (RealTimeData)
'''   300-324     calibration block (JZSJData)
'''   1000-2209   the configuration groups below
'''   10000-      event log (count, position, records)
'''   20000-      character table (four counts, then the codes)
''' </summary>
Module Mod_Enum_HEM4100

    Public Const JianKongAddr As UInt16 = 100
    Public Const CompanyJZAddr As UInt16 = 300

    Public Const Addr_Config_Timer As UInt16 = 1000          '16
    Public Const Addr_Config_Engine As UInt16 = 1100         '60
    Public Const Addr_Config_Module As UInt16 = 1200         '11, item 3 is the password
    Public Const Addr_Config_Sensor As UInt16 = 1300         '396
    Public Const Addr_Config_Input As UInt16 = 1700          '75
    Public Const Addr_Config_Output As UInt16 = 1800         '86
    Public Const Addr_Config_AdjSpeed As UInt16 = 1900       '36
    Public Const Addr_Config_Maintenance As UInt16 = 2000     '130
    Public Const Addr_Config_BackUp As UInt16 = 2200         '10

    ''' <summary>
    ''' Indexes into RealTimeData, the monitor block.
    ''' </summary>
    Public Enum REALTIME_Data
        发动机状态 = 0                       'index into GensState4100
        状态延时 = 1                         'countdown of the state, s
        发动机转速 = 2
        电池电压 = 3                         'x 0.1 V
        充电机电压 = 4                       'x 0.1 V
        发动机温度 = 10                      'signed, degC
        发动机油压 = 12                      'kPa
        出水压力 = 16
        进水压力 = 18
        累计运行时 = 57                      'total run: hours, minutes, seconds
        累计运行分 = 58
        累计运行秒 = 59
        累计开机次数 = 60
        模块型号 = 65
        软件版本 = 66
        年 = 87                              'module clock: two-digit year, month, day, weekday,
        月 = 88                              'hour, minute, second
        日 = 89
        星期 = 90
        时 = 91
        分 = 92
        秒 = 93
    End Enum

    ''' <summary>
    ''' Indexes into BigConfig_Engine, the same ones Frm_Engine4100 reads by number.
    ''' </summary>
    Public Enum Config_Engine
        发动机型号 = 0
        速度信号来源 = 1
        发动机额定频率 = 2                   'W/L ratio x 100
        发动机唯一参数 = 3                   'flywheel teeth x 10
        发动机额定转速 = 4
        起动限制次数 = 34
        起动成功逻辑 = 35                     '0 speed, 1 oil pressure, 2 both
        传感器辅助安全检测 = 36               'inlet pressure check
        转速比较_参数 = 37
        油压比较_参数 = 38
        发动机ECU报警停机 = 41
        柴驱吸水泵起动输出时间 = 49
        柴驱吸水泵停机输出时间 = 50
        自吸泵类型 = 53
        故障停机_报警延时 = 54
        暖机前电控吸水泵停机出水压力 = 55
        发动机怠速 = 56
    End Enum

    ''' <summary>
    ''' Indexes into BigConfig_AdjSpeed, the same ones Frm_SpeedAdjust_4100 reads by number.
    ''' </summary>
    Public Enum Config_AdjSpeed
        发动机怠速时调速使能 = 0
        上限调速上限额速百分比 = 1
        上限调速上限值 = 2
        调速算法 = 6
        调速步进 = 12
        低怠速不工作区 = 22
        低怠速增益 = 23
        低怠速稳定度 = 24
        低怠速响应 = 25
    End Enum

    ''' <summary>
    ''' Indexes into BigConfig_BackUp (HEM4000 from version 41). Its defaults repeat Maintenance
    ''' 117 on, where Frm_Engine4100 keeps the clutch delays at 117 and 118.
    ''' </summary>
    Public Enum Config_BackUp
        电磁离合闭合延时 = 0
        电磁离合断开延时 = 1
        出水停机数值 = 2
    End Enum

    ''' <summary>
    ''' Indexes into BigConfig_Sensor. Sensor 1 is the temperature sensor (block at 0), sensor 2 the
    ''' oil pressure sensor (block at 52), sensors 3 to 8 the flexible sensors 1 to 6 (blocks at 96,
    ''' 140, 184, 228, 308 and 352). Each block starts with the type, the curve type, the open-circuit
    ''' action and the display unit (0 kPa, 1 bar, 2 psi, 3 MPa), as Frm_Sensor_Oil reads 53 to 55;
    ''' its curve points lie at +18 and +26 and its label at +34. WorkMain and Frm_Engine build the
    ''' names 传感器n类型 and 传感器n显示单位 at run time.
    ''' </summary>
    Public Enum Config_Sensor
        传感器1类型 = 0
        传感器1曲线类型 = 1
        传感器1显示单位 = 3
        传感器2类型 = 52
        传感器2曲线类型 = 53
        传感器2显示单位 = 55
        传感器3类型 = 96
        传感器3曲线类型 = 97
        传感器3显示单位 = 99
        传感器4类型 = 140
        传感器4曲线类型 = 141
        传感器4显示单位 = 143
        传感器5类型 = 184
        传感器5曲线类型 = 185
        传感器5显示单位 = 187
        传感器6类型 = 228
        传感器6曲线类型 = 229
        传感器6显示单位 = 231
        ' The outlet pressure correlation: 0 not used, n flexible sensor n, that is sensor n + 2,
        ' whose display unit the outlet pressure settings follow.
        传感器1显示格式 = 279
        传感器7类型 = 308
        传感器7曲线类型 = 309
        传感器7显示单位 = 311
        传感器8类型 = 352
        传感器8曲线类型 = 353
        传感器8显示单位 = 355
    End Enum

End Module
