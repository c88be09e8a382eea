''' <summary>
''' Holds the program-wide variables and constants as module members, which VB makes shared and
''' reachable from any code in the project without qualification. The ZK structure gathers its own
''' strings, counters, write-progress flags and address constants as Shared or Const members, so
''' they are used as ZK.Name without creating an instance. The rest of the module holds register
''' buffers, calibration buffers, one holder per settings group, curve and event-record types, and
''' the enums used to choose units, sensor types and curve types. The module contains no methods,
''' only declarations and initial values.
''' </summary>
Module Define_HEM4300RCU
    '存放全局变量和常量
    '====ZK=====ZK====ZK==========
    Public Structure ZK
        ''' <summary>
        ''' Every ZK member except Reserve is Shared or Const, so there is one copy for the whole
        ''' program; Reserve is the only per-instance field. WriteZiKuFlag starts True, while the
        ''' other Boolean flags start False.
        ''' </summary>
        Public Shared WriteZiKuFlag As Boolean = True
        ''' <summary>
        ''' These Shared fields have the same names as the module-level MenuString, StrWord,
        ''' StrWordUcode and OtherStrWordUcode further down, but they are separate storage:
        ''' assigning ZK.StrWord leaves StrWord unchanged.
        ''' </summary>
        Public Shared MenuString As String 'Menu菜单字符
        Public Shared StrWord As String
        Public Shared StrWordUcode As String 'Unicode txt 从一开始
        Public Shared OtherStrWordUcode As String '主菜名字
        Public Shared OtherStrWord As String '主菜单字符
        Public Shared ByteNum As String = ""

        Public Shared OtherStrAscUcode As String '副菜名程项
        Public Shared OtherStrAsc As String '副菜单代
        Dim Reserve As Int32
        Public Shared LabelStrWord As String 'Label菜单字符
        Public Shared LabelStrWordUcode As String
        ''' <summary>
        ''' Int32 counters that start at 0, one for each of the HZ, OHZ, OASC and Label groups.
        ''' </summary>
        Public Shared ZK_Num_HZ As Int32
        Public Shared ZK_Num_OHZ As Int32
        Public Shared ZK_Num_OASC As Int32
        Public Shared ZK_Num_Label As Int32

        ''' <summary>
        ''' Sorted in ascending order, the byte addresses are MainotherString_Addr &amp;H8038000,
        ''' Chinese_Addr &amp;H803C800 and Other_Addr &amp;H803E800. The gaps between them are
        ''' &amp;H4800 (18432) bytes and &amp;H2000 (8192) bytes.
        ''' </summary>
        Const Chinese_Addr As ULong = &H803C800 '以字节为单位
        Const Other_Addr As ULong = &H803E800 '以字节为单位 
        Const MainotherString_Addr As ULong = &H8038000 '主菜单 副菜单
        ''' <summary>
        ''' &amp;H4E20 is 20000 in decimal, far below the three addresses above, so it does not lie
        ''' in their range.
        ''' </summary>
        Const ChineseUcode_Addr As ULong = &H4E20
        Public Shared WStrWordUcodeFlag As Boolean
        Public Shared WriteChinese As Boolean '写firmware之前的写ZK操作
        Public Shared WriteOther As Boolean
        Public Shared WritingLang As Boolean '是否正在写语言
        Public Shared WritingZK As Boolean '是否写ZK
        Public Shared WriteChineseFail As Boolean '写chinese fail

        Public Shared LanguagePath As String '文件路径
        Public Shared LanguageNameStr As String '只有名字的
    End Structure

#Region "Global variable"
    Public ReadValueFlag As Boolean = False
    ''' <summary>
    ''' The default unit is kPa (0). Pressure_Unit is Byte-based, so a unit fits in one byte and
    ''' takes the values 0 to 3.
    ''' </summary>
    Public PressureUnit As Pressure_Unit = Pressure_Unit.kPa
    Public Structure Curve
        ''' <summary>
        ''' The structure does not allocate Points, so a new Curve, including DisCurve below, holds
        ''' Nothing until code assigns an array.
        ''' </summary>
        Dim Points() As Point 'X,  Y

    End Structure
    Public Enum Pressure_Unit As Byte
        kPa = 0
        bar = 1
        psi = 2
        MPa = 3


    End Enum

    ''' <summary>
    ''' _Sensor_Type and _Curve_Type give the same numbers 0 to 2 to the same three names, so a
    ''' value cast between them keeps its meaning. 可编程 = 3 exists only here.
    ''' </summary>
    Public Enum _Sensor_Type
        温度 = 0
        油压 = 1
        液位 = 2
        可编程 = 3

    End Enum

    Public Enum _Curve_Type
        温度 = 0
        油压 = 1
        液位 = 2

    End Enum
    ''' <summary>
    ''' _Config_string and _Monitor_string declare identical fields in the same order, but as
    ''' distinct types one cannot be assigned to the other; copying needs field-by-field assignment.
    ''' Every field starts as Nothing.
    ''' </summary>
    Public Structure _Config_string
        Dim 模块描述 As String
        Dim 传感器3字符串 As String
        Dim 传感器4字符串 As String
        Dim 传感器5字符串 As String
        Dim 传感器6字符串 As String
        Dim 传感器7字符串 As String
        Dim 传感器8字符串 As String
        Dim 传感器9字符串 As String
        Dim 传感器10字符串 As String
        Dim 开关量输入口1显示字符串 As String '没有
        Dim 开关量输入口2显示字符串 As String
        Dim 开关量输入口3显示字符串 As String
        Dim 开关量输入口4显示字符串 As String
        Dim 开关量输入口5显示字符串 As String
        Dim 开关量输入口6显示字符串 As String
        Dim 开关量输入口7显示字符串 As String
        Dim 开关量输入口8显示字符串 As String
        Dim 维护1标签 As String '固定的
        Dim 维护2标签 As String '固定的
        Dim 维护3标签 As String
        Dim 维护4标签 As String
        Dim 维护5标签 As String
        Dim 维护6标签 As String
        Dim 维护7标签 As String
        Dim 维护8标签 As String
        Dim 维护9标签 As String
        Dim 维护10标签 As String
        Dim 维护11标签 As String
        Dim 维护12标签 As String
        Dim 维护13标签 As String
        Dim 维护14标签 As String
        Dim 维护15标签 As String
    End Structure

    Public Structure _Monitor_string
        Dim 模块描述 As String
        Dim 传感器3字符串 As String
        Dim 传感器4字符串 As String
        Dim 传感器5字符串 As String
        Dim 传感器6字符串 As String
        Dim 传感器7字符串 As String
        Dim 传感器8字符串 As String
        Dim 传感器9字符串 As String
        Dim 传感器10字符串 As String
        Dim 开关量输入口1显示字符串 As String '没有
        Dim 开关量输入口2显示字符串 As String
        Dim 开关量输入口3显示字符串 As String
        Dim 开关量输入口4显示字符串 As String
        Dim 开关量输入口5显示字符串 As String
        Dim 开关量输入口6显示字符串 As String
        Dim 开关量输入口7显示字符串 As String
        Dim 开关量输入口8显示字符串 As String
        Dim 维护1标签 As String '固定的
        Dim 维护2标签 As String '固定的
        Dim 维护3标签 As String
        Dim 维护4标签 As String
        Dim 维护5标签 As String
        Dim 维护6标签 As String
        Dim 维护7标签 As String
        Dim 维护8标签 As String
        Dim 维护9标签 As String
        Dim 维护10标签 As String
        Dim 维护11标签 As String
        Dim 维护12标签 As String
        Dim 维护13标签 As String
        Dim 维护14标签 As String
        Dim 维护15标签 As String
    End Structure

#End Region


#Region "数据交换-寄存器变量"
    Public IFWriteContrPassword As Boolean
    Public ContrPassword As UInt16
    ''' <summary>
    ''' InData has no size here and stays Nothing until code allocates it.
    ''' </summary>
    Public InData() As UInt16
    Public Tmr_Rxd_Flag As Boolean
    ''' <summary>
    ''' VB array bounds are inclusive, so RealTimeData has 155 elements (0 to 154), RealTimeData270
    ''' has 11 and BitData has 45.
    ''' </summary>
    Public RealTimeData(154) As UInt16
    Public RealTimeData270(10) As UInt16
    Public BitData(44) As UInt16
    Public RemoteContorlFlag As Byte = 1   '远程控制标志
    ' 0 允许面板控制  1 允许远程控制
    Public WorkNum As Byte 'modbus
    Public ReadModdataCount As Integer
    Public JZDataBuf() As Int64 '校准
    ''' <summary>
    ''' Holds 50 registers, indices 0 to 49. The Int64 buffers on either side have no size and stay
    ''' Nothing until assigned.
    ''' </summary>
    Public JZSJData(49) As UInt16 '校准实际数据 寄存器
    Public JZAddrDataBuf() As Int64 '校准数据中标记位 ，用于查找下一个校准点数据
    Public JZAddrUsed As Boolean '校准数据中标记地址是否使用

    Public SoftPassword As UInt16 = 318 '软件密码
    ''' <summary>
    ''' Eleven holders of the same BigConfig type, one for each settings group named in the trailing
    ''' comments.
    ''' </summary>
    Public BigConfig_Timer As BigConfig '时间配置设置
    Public BigConfig_Engine As BigConfig '发动机参数设置
    Public BigConfig_Module As BigConfig '模块设置
    Public BigConfig_XZX As BigConfig '巡检设置
    Public BigConfig_Sensor As BigConfig '传感器设置
    Public BigConfig_Input As BigConfig '输入设置
    Public BigConfig_Output As BigConfig '输出设置
    Public BigConfig_AdjSpeed As BigConfig '调速设置
    Public BigConfig_Maintenance As BigConfig '维护设置
    Public BigConfig_BiLiFa As BigConfig '比例阀设置
    Public BigConfig_String As BigConfig


    Public Structure _CurveDefine
        ''' <summary>
        ''' Both sensor-type fields use _Sensor_Type with values 0 to 3. Curve_Index is a Byte, so
        ''' it ranges from 0 to 255.
        ''' </summary>
        Dim Sensor_Type As _Sensor_Type
        Dim Sensor_Type_Specific As _Sensor_Type
        Dim Curve_User As Boolean
        Dim Curve_DefineName As _Curve_DefineName
        Dim Curve_Index As Byte
        Dim Curve_Name As String
        Dim Curve_Caption As String
        Dim Sensor_ID As Int32

    End Structure
    Public DisCurve As Curve
    Public CurveDefine As _CurveDefine
    ''' <summary>
    ''' Every field is a String, so dates, times, readings and SPN/FMI codes are kept as text and
    ''' need converting before any numeric use.
    ''' </summary>
    Public Structure _EventRecord
        Dim EventType As String '类型
        Dim EventItem As String '项目
        Dim EventDate As String '发生日期
        Dim EventTime As String '发生时刻
        Dim EventValue As String '发生时设定值或发生原因编码
        '=================================
        Dim EventSpeed As String '发生时速度
        Dim EventWaterTemp As String
        Dim EventPress As String
        Dim EventAI1 As String
        Dim EventAI2 As String
        Dim EventAI3 As String
        Dim EventBatter As String
        Dim EventLoad As String
        Dim EventSPN As String
        Dim EventFMI As String
        Dim EventSPN2 As String
        Dim EventFMI2 As String
        Dim EventSPN3 As String
        Dim EventFMI3 As String
    End Structure
    Public Enum _Curve_DefineName
        自定义电阻曲线 = 0
        自定义4_20mA = 1
        自定义0_5V = 2
    End Enum
    ''' <summary>
    ''' The UI suffix types the literal 10000 directly as UInt32, matching the constant's declared
    ''' type.
    ''' </summary>
    Public Const EventAddr As UInt32 = 10000UI '代码中的地址
    Public EventRecord() As _EventRecord
    '========================================================
#End Region


    Public Curve_Type As Byte
    Public Curve_Caption As String
    ''' <summary>
    ''' A shared reference to a ComboBox that is Nothing until code assigns one. Any change made
    ''' through it reaches the assigned control itself.
    ''' </summary>
    Public Curve_CommBox As System.Windows.Forms.ComboBox

    Public StrWord As String
    Public StrWordUcode As String 'Unicode txt 从一开始
    Public MenuString As String 'Menu菜单字符

    Public OtherStrWordUcode As String '主菜名字
    Public Config_string As _Config_string
    Public Monitor_string As _Monitor_string

    Public FlowUnit As Integer
    Public ConfigFlowUnit As Integer '单位不同，转换时相同的应该不转换


    ''' <summary>
    ''' CurveType reuses _Curve_Type's numbers 0 to 2 for the temperature, oil-pressure and level
    ''' names and adds 3 to 6. A cast from _Curve_Type therefore keeps its meaning, but values above
    ''' 2 have no _Curve_Type counterpart.
    ''' </summary>
    Public Enum CurveType
        温度曲线 = 0
        油压曲线 = 1
        液位曲线 = 2
        流量曲线_常规 = 3
        MPa曲线 = 4
        水压曲线 = 5
        流量曲线_出水压力 = 6
    End Enum

End Module
