''' <summary>
''' Holds the program's shared global state as public fields, constants, structures and enums that
''' other code reads and writes directly, with no logic of its own. ZK gathers flags, strings,
''' counters and ULong constants under one type name. Fixed-size arrays hold numeric data, ten
''' BigConfig fields hold one value per category, and two parallel string structures hold labels.
''' Because nothing here sets values up beyond the declared initializers, callers decide the order
''' of assignment.
''' </summary>
Module Define_HEM4100


    ''' <summary>
    ''' Every member except Reserve is Shared or Const, so ZK.WriteZiKuFlag and similar are reached
    ''' through the type name, and an instance carries only Reserve.
    ''' </summary>
    Public Structure ZK
        Public Shared ZK_Num_HZ, ZK_Num_OHZ, ZK_Num_OASC, ZK_Num_Label As Integer
        Public Const Chinese_Addr As ULong = &H803C000UL
        Public Const Other_Addr As ULong = &H803E000UL
        Public Const MainotherString_Addr As ULong = &H8037800UL
        ''' <summary>
        ''' The literal has no UL suffix, so it is an Integer value widened to ULong at compile
        ''' time.
        ''' </summary>
        Public Const ChineseUcode_Addr As ULong = &H4E20

        Public Shared WStrWordUcodeFlag, WriteChinese, WriteOther, WritingLang, WritingZK, WriteChineseFail As Boolean
        ''' <summary>
        ''' Unlike the flags on the line above, which start False, this one starts True.
        ''' </summary>
        Public Shared WriteZiKuFlag As Boolean = True
        Public Shared ByteNum As String = ""
        Public Shared LanguagePath, LanguageNameStr As String
        Public Shared MenuString, StrWord, StrWordUcode, OtherStrWordUcode, OtherStrWord, OtherStrAscUcode, OtherStrAsc, LabelStrWord, LabelStrWordUcode As String

        Public Reserve As Integer
    End Structure

    Public SoftPassword As UShort = 318

    ''' <summary>
    ''' VB bounds are inclusive, so this array has 134 elements indexed 0 to 133, BitData has 48 and
    ''' JZSJData has 25.
    ''' </summary>
    Public RealTimeData(133) As UShort
    Public BitData(47) As UShort
    Public JZSJData(24) As UShort

    Public IFWriteContrPassword As Boolean
    Public ContrPassword As UShort
    ''' <summary>
    ''' This array and the two buffers below are Nothing until code assigns or ReDims them.
    ''' </summary>
    Public InData() As UShort
    Public Tmr_Rxd_Flag As Boolean
    Public WorkNum As Byte
    Public ReadModdataCount As Integer
    Public JZDataBuf() As Long '突变数据缓冲区
    Public JZDataBufAddress() As Long '突变数据存储地址

    Public BigConfig_Timer As BigConfig
    Public BigConfig_Engine As BigConfig
    Public BigConfig_Module As BigConfig
    Public BigConfig_Sensor As BigConfig
    Public BigConfig_Input As BigConfig
    Public BigConfig_Output As BigConfig
    Public BigConfig_AdjSpeed As BigConfig
    Public BigConfig_Maintenance As BigConfig
    Public BigConfig_String As BigConfig
    Public BigConfig_BackUp As BigConfig

    ''' <summary>
    ''' Its fields match _Monitor_string exactly, but the two are distinct types, so one cannot be
    ''' assigned to the other without copying field by field.
    ''' </summary>
    Public Structure _Config_string
        Public 传感器1字符串 As String
        Public 传感器2字符串 As String
        Public 传感器3字符串 As String
        Public 传感器4字符串 As String
        Public 传感器5字符串 As String
        Public 传感器6字符串 As String
        Public 传感器7字符串 As String
        Public 传感器8字符串 As String
        Public 开关量输入口1显示字符串 As String
        Public 开关量输入口2显示字符串 As String
        Public 开关量输入口3显示字符串 As String
        Public 开关量输入口4显示字符串 As String
        Public 开关量输入口5显示字符串 As String

        Public 维护1标签 As String
        Public 维护2标签 As String
        Public 维护3标签 As String
        Public 维护4标签 As String
        Public 维护5标签 As String

    End Structure

    Public Structure _Monitor_string
        Public 传感器1字符串 As String
        Public 传感器2字符串 As String
        Public 传感器3字符串 As String
        Public 传感器4字符串 As String
        Public 传感器5字符串 As String
        Public 传感器6字符串 As String
        Public 传感器7字符串 As String
        Public 传感器8字符串 As String
        Public 开关量输入口1显示字符串 As String
        Public 开关量输入口2显示字符串 As String
        Public 开关量输入口3显示字符串 As String
        Public 开关量输入口4显示字符串 As String
        Public 开关量输入口5显示字符串 As String

        Public 维护1标签 As String
        Public 维护2标签 As String
        Public 维护3标签 As String
        Public 维护4标签 As String
        Public 维护5标签 As String
    End Structure
    ''' <summary>
    ''' Both are value-type structures, so assigning either to a local variable copies its string
    ''' references rather than aliasing the field.
    ''' </summary>
    Public Config_string As _Config_string
    Public Monitor_string As _Monitor_string

    ''' <summary>
    ''' With implicit numbering, 可编程 is 3 despite the blank line before it.
    ''' </summary>
    Public Enum _Sensor_Type
        温度
        油压
        液位

        可编程
    End Enum

    Public Structure Curve
        Public Points() As System.Drawing.Point

    End Structure

    Public DisCurve As Curve
    Public Structure _CurveDefine
        Public Sensor_Type As _Sensor_Type
        Public Sensor_Type_Specific As _Sensor_Type

        Public Curve_User As Boolean
        Public Curve_DefineName As _Curve_DefineName
        Public Curve_Index As Byte
        Public Curve_Name As String
        Public Curve_Caption As String
        Public Sensor_ID As Integer


    End Structure
    Public CurveDefine As _CurveDefine

    Public Enum _Curve_DefineName
        自定义电阻曲线
        自定义4_20mA
        自定义0_5V

    End Enum
    ''' <summary>
    ''' These three names repeat the first three of _Sensor_Type with the same values 0 to 2, but
    ''' converting between the two enums needs a cast.
    ''' </summary>
    Public Enum _Curve_Type
        温度
        油压
        液位

    End Enum

    Public Structure _EventRecord
        Public EventType As String
        Public EventItem As String
        Public EventDate As String
        Public EventTime As String
        Public EventValue As String

    End Structure

    ''' <summary>
    ''' &amp;H2710 is 10000 in decimal.
    ''' </summary>
    Public Const EventAddr As UInt32 = &H2710
    Public EventRecord() As _EventRecord

    Public Curve_Type As Byte
    Public Curve_Caption As String
    Public Curve_CommBox As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Implicit numbering runs 0 to 6, so MPa曲线 is 4 and 流量曲线_出水压力 is 6.
    ''' </summary>
    Public Enum CurveType
        温度曲线
        油压曲线
        液位曲线
        流量曲线_常规

        MPa曲线
        水压曲线
        流量曲线_出水压力


    End Enum


    Public ReadValueFlag As Boolean = False

    ''' <summary>
    ''' psi and MPa continue from bar and take 2 and 3, stored as a Byte.
    ''' </summary>
    Public Enum Pressure_Unit As Byte
        kPa = 0
        bar = 1
        psi
        MPa
    End Enum
    Public PressureUnit As Pressure_Unit = Pressure_Unit.kPa
    Public Unit_m_Flag As Boolean = False
    'False按照个来算  True 按照米来算
    Public FlowUnit As Integer
    Public RemoteContorlFlag As Byte = 1

    Public ConfigFlowUnit As Integer
End Module
