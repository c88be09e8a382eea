''' <summary>
''' Register addresses of the HEM4300RCU controller and the names of the settings and live values
''' that pages read by name. Each block takes as many registers as the code reads from it, and no
''' two blocks overlap:
'''   0-44        status bits (BitData)
'''   100-254     monitor block, 155 registers (RealTimeData)
'''   370-380     motor block, 11 registers (RealTimeData270)
'''   400-449     calibration block (JZSJData)
'''   1000-4549   the configuration groups below
'''   10000-      event log (count, position, records)
'''   30000-      character tables (counts, new codes), 32000- ZiKu codes, 35000- normal codes
''' </summary>
Module Mod_Enum_HEM4300RCU

    Public Const JianKongAddr As UInt16 = 100
    Public Const JianKongAddr270 As UInt16 = JianKongAddr + 270
    Public Const CompanyJZAddr As UInt16 = 400

    Public Const Addr_Config_Timer As UInt16 = 1000          '17
    Public Const Addr_Config_xzx As UInt16 = 1100            '30
    Public Const Addr_Config_Engine As UInt16 = 1200         '70, 90 or 92 by version
    Public Const Addr_Config_Module As UInt16 = 1400         '49, item 3 is the password
    Public Const Addr_Config_Sensor As UInt16 = 2000         '550
    Public Const Addr_Config_Input As UInt16 = 3000          '210
    Public Const Addr_Config_Output As UInt16 = 3300         '86
    Public Const Addr_Config_AdjSpeed As UInt16 = 3400       '40
    Public Const Addr_Config_Maintenance As UInt16 = 4000    '430
    Public Const Addr_Config_BiLiFa As UInt16 = 4500         '50

    ''' <summary>
    ''' Indexes into BigConfig_Sensor. Sensor 1 takes 0-56 and sensors 2-10 take 49 words each from
    ''' 57 on; in each block the kind is at +0, the curve type at +1, the display unit at +3, and
    ''' the eight curve points at +18 (X) and +26 (Y). Frm_curve builds the point names at run time.
    ''' </summary>
    Public Enum Config_Sensor
        传感器1第1个点X电阻 = 18
        传感器1第1个点Y值 = 26
        传感器2第1个点X电阻 = 75
        传感器2第1个点Y值 = 83
        传感器3类型 = 106
        传感器3曲线类型 = 107
        传感器3显示单位 = 109
        传感器3第1个点X电阻 = 124
        传感器3第1个点Y值 = 132
        传感器4类型 = 155
        传感器4曲线类型 = 156
        传感器4显示单位 = 158
        传感器4第1个点X电阻 = 173
        传感器4第1个点Y值 = 181
        传感器5类型 = 204
        传感器5曲线类型 = 205
        传感器5显示单位 = 207
        传感器5第1个点X电阻 = 222
        传感器5第1个点Y值 = 230
        传感器6类型 = 253
        传感器6曲线类型 = 254
        传感器6显示单位 = 256
        传感器6第1个点X电阻 = 271
        传感器6第1个点Y值 = 279
        传感器7类型 = 302
        传感器7曲线类型 = 303
        传感器7显示单位 = 305
        传感器7第1个点X电阻 = 320
        传感器7第1个点Y值 = 328
        传感器8类型 = 351
        传感器8曲线类型 = 352
        传感器8显示单位 = 354
        传感器8第1个点X电阻 = 369
        传感器8第1个点Y值 = 377
        流量转换曲线第1个点X电阻 = 522             'eight points after the correlations
        流量转换曲线第1个点Y值 = 530
    End Enum

    ''' <summary>
    ''' Indexes into BigConfig_Input: the function of each input, first word of its 21-word block.
    ''' </summary>
    Public Enum Config_Input
        开关量输入口1设置 = 0
        开关量输入口2设置 = 21
        开关量输入口3设置 = 42
        开关量输入口4设置 = 63
        开关量输入口5设置 = 84
        开关量输入口6设置 = 105
        开关量输入口7设置 = 126
        开关量输入口8设置 = 147
    End Enum

    ''' <summary>
    ''' Indexes into BigConfig_Output: the function of each output, the odd word of its pair.
    ''' </summary>
    Public Enum Config_Output
        开关量输出口1设置 = 1
        开关量输出口2设置 = 3
        开关量输出口3设置 = 5
        开关量输出口4设置 = 7
        开关量输出口5设置 = 9
        开关量输出口6设置 = 11
        开关量输出口7设置 = 13
        开关量输出口8设置 = 15
    End Enum

    ''' <summary>
    ''' Indexes into RealTimeData: the flexible sensors follow sensor 1 (11) and sensor 2 (13).
    ''' </summary>
    Public Enum JianKong
        传感器3数值 = 15
        传感器4数值 = 17
        传感器5数值 = 19
        传感器6数值 = 21
        传感器7数值 = 23
        传感器8数值 = 25
    End Enum

    ''' <summary>
    ''' Remote commands: coil number plus one (Case 4 writes coil RemoteControl - 1). Coils 34-37
    ''' are the speed raise/drop commands Frm_GensState sends as 35-38.
    ''' </summary>
    Public Enum RemoteCom
        StopMachine = 1
        Start = 2
        LiangHeFuHe = 3
        StopAlarm = 4
        FuHe1Tai1Tai = 5
        FuHe2Tai1Tai = 6
        FuHe1Tai2Tai = 7
        FuHe2Tai2Tai = 8
        LiangHeFuHe1WeMei = 9
        LiangHeFuHe2WeMei = 10
        LiangHeFuHe1WeNoMei = 11
        LiangHeFuHe2WeNoMei = 12
    End Enum

    ''' <summary>
    ''' Flow units, the values of FlowUnit and ConfigFlowUnit.
    ''' </summary>
    Public Enum FlowType
        FlowLmin = 0
        FlowGallonMin = 1
    End Enum

End Module
