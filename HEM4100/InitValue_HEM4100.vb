Option Explicit On
''' <summary>
''' Holds the default value tables for every device configuration area, plus the routine that loads
''' them and hands them to BigConfig.
''' </summary>
Module InitValue_HEM4100

    ''' <summary>
    ''' Module-level public arrays shared with the rest of the program. Each index is a word offset
    ''' within its table, and VB's (n) declares n+1 elements. The values are UShort, so every
    ''' default must fit 0..65535. A constant outside that range is rejected at compile time and
    ''' does not wrap.
    ''' </summary>
    Public InitValue_Config_Timer(15), InitValue_Config_Engine(59), InitValue_Config_Module(10) As UShort
    ''' <summary>
    ''' Sensor has 396 words, Input 75, Output 86, AdjSpeed 36, Maintenance 130 and BackUp 10. The
    ''' line above gives Timer 16, Engine 60 and Module 11. Each length reappears as the literal
    ''' count handed to BigConfig at the end of SetInitvalue, so a size change must be matched
    ''' there. The arrays are module-level and persist between calls. That is why a word skipped by
    ''' a model branch keeps whatever an earlier call or other code left in it.
    ''' </summary>
    Public InitValue_Config_Sensor(395), InitValue_Config_Input(74), InitValue_Config_Output(85), InitValue_Config_AdjSpeed(35), InitValue_Config_Maintenance(129), InitValue_Config_BackUp(9) As UShort

    ''' <summary>
    ''' Fills every configuration table with factory defaults, then wraps each table for the device.
    ''' The model is read from SmartGenHEM.Common.ModName at each test, so the model must be set
    ''' before this runs. Some slots are written only under one model. Those slots are not cleared
    ''' here and keep whatever the array held before the call.
    ''' </summary>
    Public Sub SetInitvalue()
        '///----- InitValue_Config_Timer
        InitValue_Config_Timer(0) = 1      '定时起动是否投入		        0
        ' All sixteen Timer words, 0 through 15, are written on every call with no model test.
        ' This table never carries values over from an earlier call, and its contents do not
        ' depend on ModName. Words 12 to 15 start at zero.
        InitValue_Config_Timer(1) = 1      '定时设置投入开关		        1
        InitValue_Config_Timer(2) = 0      '加油时间锁定时间		        2
        InitValue_Config_Timer(3) = 1      '定时工作时间一小时单位	        3
        InitValue_Config_Timer(4) = 8     '定时工作一小时时间	            4
        InitValue_Config_Timer(5) = 10      '停机时间单位					5
        InitValue_Config_Timer(6) = 10      '停机时间					    6
        InitValue_Config_Timer(7) = 0      '维护定时单位1时 0分   			7
        InitValue_Config_Timer(8) = 10      '维护定时							     8
        InitValue_Config_Timer(9) = 10      '维护定时单位2秒 					  9
        InitValue_Config_Timer(10) = 0      '计量油箱加油超时停机单位指示	10
        InitValue_Config_Timer(11) = 20      '计量油箱加油超时停机		        11
        InitValue_Config_Timer(12) = 0      '工作时间累计分钟	                12
        InitValue_Config_Timer(13) = 0      '工作时间累计小时	                13
        InitValue_Config_Timer(14) = 0      '最高转速								 14
        InitValue_Config_Timer(15) = 0      '加速使用								 15
        '///----- InitValue_Config_Engine
        InitValue_Config_Engine(0) = 0      '工作次数累计							     0
        ' Engine words 0 to 41 are written unconditionally, whatever ModName holds. The first
        ' model-dependent word is 42, and the dependent groups after it are 42-45, 49-50 and
        ' 57-59.
        InitValue_Config_Engine(1) = 0      '工作总时间					 1
        InitValue_Config_Engine(2) = 904     '电压标定U             					 2
        InitValue_Config_Engine(3) = 1180     '电压标定V     							 3
        InitValue_Config_Engine(4) = 1500     '电压标定W     							 4
        InitValue_Config_Engine(5) = 5      '速度							         5
        InitValue_Config_Engine(6) = 0      '速度传感器类型	         					 6
        InitValue_Config_Engine(7) = 1      '齿圈齿数								         7
        InitValue_Config_Engine(8) = 1140     '调速器头数								     8
        InitValue_Config_Engine(9) = 2      '电压传感器类型						         9
        InitValue_Config_Engine(10) = 0      '电压互感器比例                                10
        InitValue_Config_Engine(11) = 500      '额定电压                                      11
        InitValue_Config_Engine(12) = 3      '2-3线制                                       12
        InitValue_Config_Engine(13) = 1      '额定功率                                    13
        InitValue_Config_Engine(14) = 1100     '启动油量                                      14
        InitValue_Config_Engine(15) = 1080     '怠速油量                                      15
        InitValue_Config_Engine(16) = 5      '燃油重量比例                                  16
        InitValue_Config_Engine(17) = 0      'TP1H峰值                 (TP02 in manual)     17
        InitValue_Config_Engine(18) = 550      'TP1L峰值                 (TP02 in manual)	  18
        InitValue_Config_Engine(19) = 600      'TP2H峰值                 (TP02 in manual)	  19
        InitValue_Config_Engine(20) = 5      '动态比例                     (PFF in manual)	  20
        InitValue_Config_Engine(21) = 240      '异步机电动运行转速           (TP03 in manual)	21
        InitValue_Config_Engine(22) = 1      '前馈响应速度                 (TP04 in manual)	 22
        InitValue_Config_Engine(23) = 120      '稳定性                       (TP05 in manual)	 23
        InitValue_Config_Engine(24) = 115      '比例增益                     (KP01 in manual)	 24
        InitValue_Config_Engine(25) = 60      '积分增益                     (KI01 in manual)	 25
        InitValue_Config_Engine(26) = 1      '微分增益                     (KD01 in manual)	 26
        InitValue_Config_Engine(27) = 85      '启动比例                     (KP02 in manual)	 27
        InitValue_Config_Engine(28) = 90      '启动积分                     (KI02 in manual)	 28
        InitValue_Config_Engine(29) = 60      '启动微分                     (KD02 in manual)	 29
        InitValue_Config_Engine(30) = 1      '加速响应速度                 (ACC01 in manual)	30
        InitValue_Config_Engine(31) = 80      '加速前馈比例                 (FFP01 in manual)	31
        InitValue_Config_Engine(32) = 100      '加速前馈积分                 (FFI01 in manual)	32
        InitValue_Config_Engine(33) = 10      '加速积分系数                 (RI01 in manual)	 33
        InitValue_Config_Engine(34) = 3      '限幅初始值(前馈比例积分限幅) (CTP0 in manual)	34
        InitValue_Config_Engine(35) = 2      '比例限制                     (CIL01 in manual)	35
        InitValue_Config_Engine(36) = 0      '积分限制                     (CIH01 in manual)	36
        InitValue_Config_Engine(37) = 24      '正向旋转频率PWM口(kG04)				     37 
        InitValue_Config_Engine(38) = 200      '反向旋转频率PWM口(kG05)                     38
        InitValue_Config_Engine(39) = 0     '调速器类型                                   39
        InitValue_Config_Engine(40) = 180      '设定电流                                    40
        InitValue_Config_Engine(41) = 1      '设定转速(Set frequency)(kS14)                41                  
        ' The model tests are not symmetric. Some compare with "HEM4100" and send every other name
        ' to Else; others compare with "HEM4000" and do the same. A name that is neither gets the
        ' non-HEM4100 values in the "HEM4100" tests and the non-HEM4000 values in the "HEM4000"
        ' tests.
        If SmartGenHEM.Common.ModName = "HEM4100" Then
            ' Word 42 is 3 when ModName matches the string tested here. The Else branch writes 0,
            ' so word 42 is written for every model name and never inherits an earlier call's
            ' value.
            InitValue_Config_Engine(42) = 3      'PWM1输出控制         42
        Else
            InitValue_Config_Engine(42) = 0
        End If
        ' Indices 43-45 are non-zero only for HEM4100. 65535 is the largest UShort value, with all
        ' 16 bits set. Every other model name gets zeros here.
        If SmartGenHEM.Common.ModName = "HEM4100" Then
            ' Word 43 is 1 in this branch. Together with 44 and 45 it forms a three-word group
            ' that reads 1, 65535, 65535 here and 0, 0, 0 under any other name.
            InitValue_Config_Engine(43) = 1      'PWM模式输出频率   43
            InitValue_Config_Engine(44) = 65535      '标定使用值                                  44
            InitValue_Config_Engine(45) = 65535      '故障显示画面切换时间 ( Sec )                45
        Else
            ' These zeros go to every other name, including one that matches neither model string
            ' tested in this method, so words 43-45 are rewritten on every call.
            InitValue_Config_Engine(43) = 0
            InitValue_Config_Engine(44) = 0
            InitValue_Config_Engine(45) = 0
        End If
        ' Words 46 to 48 are zero under every model and sit between two model-dependent groups.
        ' Moving them inside either If would make their value depend on ModName.
        InitValue_Config_Engine(46) = 0      '最大增益
        InitValue_Config_Engine(47) = 0      '最大限值
        InitValue_Config_Engine(48) = 0      '最大位置
        ' HEM4000 gets zero for 49 and 50. Every other model, HEM4100 included, gets 5 and 15.
        If SmartGenHEM.Common.ModName = "HEM4000" Then
            ' This test uses the other model string, not the one tested for words 42-45. Take a
            ' name that matches neither string. Words 42-45 become 0, 0, 0, 0 from the Else of the
            ' first tests, and words 49-50 become 5 and 15 from the Else here. Such a name gets
            ' the zero group of one test and the non-zero group of the other.
            InitValue_Config_Engine(49) = 0
            InitValue_Config_Engine(50) = 0
        Else
            InitValue_Config_Engine(49) = 5   '单齿比例
            InitValue_Config_Engine(50) = 15   '单齿总值
        End If
        ' Words 51 to 56 are unconditional and read 2, 5, 0, 90, 100, 60 for every model.
        InitValue_Config_Engine(51) = 2     '速度元件数据分辨率
        InitValue_Config_Engine(52) = 5     '调试画面电流比例
        InitValue_Config_Engine(53) = 0     '控油开关类型
        InitValue_Config_Engine(54) = 90   '最大油量
        InitValue_Config_Engine(55) = 100   '最小油量
        InitValue_Config_Engine(56) = 60   '怠速油量
        ' HEM4000 gets 0, 65535, 65535 here, and every other model gets 2, 4, 2. This test checks
        ' for HEM4000, while the one at 78 checks for HEM4100.
        If SmartGenHEM.Common.ModName = "HEM4000" Then           'modification 20171211-1-3
            ' In this branch word 57 is zero and words 58 and 59 take 65535, while the Else branch
            ' gives 2, 4, 2. Both branches write all three words, so nothing survives here from an
            ' earlier call made under a different model.
            InitValue_Config_Engine(57) = 0
            InitValue_Config_Engine(58) = 65535
            InitValue_Config_Engine(59) = 65535
        Else
            ' Take a model name that matches neither tested string. This Else branch runs and
            ' gives 2, 4, 2, while the earlier group 43-45 gave 0, 0, 0 for the same name.
            InitValue_Config_Engine(57) = 2     '高限幅初值（动态）
            InitValue_Config_Engine(58) = 4     '低限幅初值（动态）
            InitValue_Config_Engine(59) = 2     '系数膨胀初值（动态）
        End If
        '///----- InitValue_Config_Module
        InitValue_Config_Module(0) = 0      'AIN(1 －8)的模式     0  
        ' Module has eleven words, 0 to 10, and all of them are written on every call. Only words
        ' 4 and 10 depend on ModName, and both use the same test.
        InitValue_Config_Module(1) = 1      '测量速度单位率  0.1  1  
        InitValue_Config_Module(2) = 0      '故障显示画面切换时间 ( Sec )  2  
        ' Word 3 is 318 for every model. It is the only Module default above 5.
        InitValue_Config_Module(3) = 318    '锅炉功能
        ' HEM4000 gets 0 here and every other model gets 1.
        If SmartGenHEM.Common.ModName = "HEM4000" Then
            InitValue_Config_Module(4) = 0      '产品模式     4
        Else
            InitValue_Config_Module(4) = 1      '产品模式     4
        End If
        ' Words 5, 6 and 7 all start at 5, and words 8 and 9 start at zero.
        InitValue_Config_Module(5) = 5      '冷启动次数报警   5
        InitValue_Config_Module(6) = 5      '热启动次数报警   6
        InitValue_Config_Module(7) = 5      '启动最大次数  
        InitValue_Config_Module(8) = 0000    '总工作请求时间 ( Hour )   8
        InitValue_Config_Module(9) = 0000    '模块工作请求时间 ( Hour )   9
        ' HEM4000 gets 2 and every other model gets 1.
        If SmartGenHEM.Common.ModName = "HEM4000" Then
            InitValue_Config_Module(10) = 2      '故障当量     10
        Else
            InitValue_Config_Module(10) = 1      '故障当量     10
        End If
        '///----- InitValue_Config_Sensor
        InitValue_Config_Sensor(0) = 1 '速度传感器		0
        ' Sensor words 0 to 51 form its first segment, 52 words long, with a layout found nowhere
        ' else in the table. Words 0-17 hold individual settings. Words 18-25 are a run rising by
        ' 10, words 26-33 are eight 10s, words 34-43 are ten 8224 words, and words 44-51 are two
        ' groups of four.
        InitValue_Config_Sensor(1) = 9 '速度传感器运行方式
        ' 0000 and 03 are plain decimal literals in VB, so leading zeros change nothing: 0000 is 0
        ' and 03 is 3. An octal literal would need the &O prefix.
        InitValue_Config_Sensor(2) = 0000 '速度传感器1倍率	
        InitValue_Config_Sensor(3) = 0 '速度传感器1选择
        InitValue_Config_Sensor(4) = 1 '速度传感器	4	

        InitValue_Config_Sensor(5) = 98 '速度传感器1量程MAX
        InitValue_Config_Sensor(6) = 03 '速度传感器1量程MIN
        InitValue_Config_Sensor(7) = 0000 '速度传感器1倍率	
        InitValue_Config_Sensor(8) = 0 '速度传感器1选择
        InitValue_Config_Sensor(9) = 0000 '速度传感器1倍率	
        InitValue_Config_Sensor(10) = 1 '速度传感器	4	

        InitValue_Config_Sensor(11) = 95 '速度传感器1量程MAX
        InitValue_Config_Sensor(12) = 93 '速度传感器1量程MIN
        InitValue_Config_Sensor(13) = 5 '速度传感器1倍率	
        InitValue_Config_Sensor(14) = 0 '速度传感器1选择
        InitValue_Config_Sensor(15) = 70 '速度传感器1量程MAX
        InitValue_Config_Sensor(16) = 75 '速度传感器1量程MIN
        InitValue_Config_Sensor(17) = 5 '速度传感器1倍率	
        ' Word 18 is 10 and each following word adds 10, reaching 80 at word 25, eight values in
        ' all. The same eight-value run reappears at the same relative place in the second segment
        ' and in every later 44-word and 39-word block.
        InitValue_Config_Sensor(18) = 10 '速度传感器10量程	
        InitValue_Config_Sensor(19) = 20 '速度传感器11量程	
        InitValue_Config_Sensor(20) = 30 '速度传感器12量程	
        InitValue_Config_Sensor(21) = 40 '速度传感器13量程	
        InitValue_Config_Sensor(22) = 50 '速度传感器14量程	
        InitValue_Config_Sensor(23) = 60 '速度传感器15量程	
        InitValue_Config_Sensor(24) = 70 '速度传感器16量程	
        InitValue_Config_Sensor(25) = 80 '速度传感器17量程	
        ' Eight words of 10 follow the rising run. The same count of eight recurs after the run in
        ' each later block that has one.
        InitValue_Config_Sensor(26) = 10 '速度传感器20量程	
        InitValue_Config_Sensor(27) = 10 '速度传感器21量程	
        InitValue_Config_Sensor(28) = 10 '速度传感器22量程	
        InitValue_Config_Sensor(29) = 10 '速度传感器23量程	
        InitValue_Config_Sensor(30) = 10 '速度传感器24量程	
        InitValue_Config_Sensor(31) = 10 '速度传感器25量程	
        InitValue_Config_Sensor(32) = 10 '速度传感器26量程	
        InitValue_Config_Sensor(33) = 10 '速度传感器27量程	
        ' 32*256+32 packs two bytes, both 32, into one word: high byte 32, low byte 32, total
        ' 8224. Because both bytes are equal, the word reads the same in either byte order. Each
        ' byte must stay within 0..255. A high byte of 256 would push the word past 65535.
        InitValue_Config_Sensor(34) = 32 * 256 + 32 '速度传感器30量程	
        InitValue_Config_Sensor(35) = 32 * 256 + 32 '速度传感器31量程	
        InitValue_Config_Sensor(36) = 32 * 256 + 32 '速度传感器32量程	
        InitValue_Config_Sensor(37) = 32 * 256 + 32 '速度传感器33量程	
        InitValue_Config_Sensor(38) = 32 * 256 + 32 '速度传感器34量程	
        InitValue_Config_Sensor(39) = 32 * 256 + 32 '速度传感器35量程	
        InitValue_Config_Sensor(40) = 32 * 256 + 32 '速度传感器36量程	
        InitValue_Config_Sensor(41) = 32 * 256 + 32 '速度传感器37量程	
        InitValue_Config_Sensor(42) = 32 * 256 + 32 '速度传感器40量程	
        InitValue_Config_Sensor(43) = 32 * 256 + 32 '速度传感器41量程	
        ' Words 44-51 are two groups of four, each starting with 0: 0, 50, 55, 60 and then 0, 80,
        ' 75, 60. No later segment repeats this pair of groups.
        InitValue_Config_Sensor(44) = 0 '速度传感器50量程	
        InitValue_Config_Sensor(45) = 50 '速度传感器51量程	
        InitValue_Config_Sensor(46) = 55 '速度传感器52量程	
        InitValue_Config_Sensor(47) = 60 '速度传感器53量程	
        InitValue_Config_Sensor(48) = 0 '速度传感器60量程	
        InitValue_Config_Sensor(49) = 80 '速度传感器61量程	
        InitValue_Config_Sensor(50) = 75 '速度传感器62量程	
        InitValue_Config_Sensor(51) = 60 '速度传感器63量程	
        '''''''
        InitValue_Config_Sensor(52) = 1
        InitValue_Config_Sensor(53) = 9
        InitValue_Config_Sensor(54) = 0
        InitValue_Config_Sensor(55) = 0
        InitValue_Config_Sensor(56) = 0
        InitValue_Config_Sensor(57) = 0
        InitValue_Config_Sensor(58) = 0
        InitValue_Config_Sensor(59) = 1
        ' Among words 52-69, the non-zero ones are 52 (1), 53 (9), 59-61 (1, 103, 3), 66-68 (1,
        ' 124, 138) and 69 (5). Every other word in that stretch is zero.
        InitValue_Config_Sensor(60) = 103
        InitValue_Config_Sensor(61) = 3
        InitValue_Config_Sensor(62) = 0
        InitValue_Config_Sensor(63) = 0
        InitValue_Config_Sensor(64) = 0
        InitValue_Config_Sensor(65) = 0
        InitValue_Config_Sensor(66) = 1
        InitValue_Config_Sensor(67) = 124
        InitValue_Config_Sensor(68) = 138
        InitValue_Config_Sensor(69) = 5
        InitValue_Config_Sensor(70) = 10
        InitValue_Config_Sensor(71) = 20
        InitValue_Config_Sensor(72) = 30
        InitValue_Config_Sensor(73) = 40
        InitValue_Config_Sensor(74) = 50
        InitValue_Config_Sensor(75) = 60
        InitValue_Config_Sensor(76) = 70
        InitValue_Config_Sensor(77) = 80
        InitValue_Config_Sensor(78) = 10
        InitValue_Config_Sensor(79) = 10
        InitValue_Config_Sensor(80) = 10
        InitValue_Config_Sensor(81) = 10
        InitValue_Config_Sensor(82) = 10
        InitValue_Config_Sensor(83) = 10
        InitValue_Config_Sensor(84) = 10
        InitValue_Config_Sensor(85) = 10
        InitValue_Config_Sensor(86) = 32 * 256 + 32
        InitValue_Config_Sensor(87) = 32 * 256 + 32
        InitValue_Config_Sensor(88) = 32 * 256 + 32
        InitValue_Config_Sensor(89) = 32 * 256 + 32
        InitValue_Config_Sensor(90) = 32 * 256 + 32
        InitValue_Config_Sensor(91) = 32 * 256 + 32
        InitValue_Config_Sensor(92) = 32 * 256 + 32
        InitValue_Config_Sensor(93) = 32 * 256 + 32
        InitValue_Config_Sensor(94) = 32 * 256 + 32
        InitValue_Config_Sensor(95) = 32 * 256 + 32
        InitValue_Config_Sensor(96) = 0
        InitValue_Config_Sensor(97) = 0
        InitValue_Config_Sensor(98) = 0
        InitValue_Config_Sensor(99) = 0
        InitValue_Config_Sensor(100) = 0
        '''''''

        InitValue_Config_Sensor(101) = 100
        InitValue_Config_Sensor(102) = 5
        InitValue_Config_Sensor(103) = 0
        InitValue_Config_Sensor(104) = 10
        InitValue_Config_Sensor(105) = 5
        InitValue_Config_Sensor(106) = 0
        InitValue_Config_Sensor(107) = 90
        InitValue_Config_Sensor(108) = 80
        InitValue_Config_Sensor(109) = 5
        InitValue_Config_Sensor(110) = 0
        InitValue_Config_Sensor(111) = 20
        InitValue_Config_Sensor(112) = 30
        InitValue_Config_Sensor(113) = 5
        InitValue_Config_Sensor(114) = 10
        InitValue_Config_Sensor(115) = 20
        InitValue_Config_Sensor(116) = 30
        InitValue_Config_Sensor(117) = 40
        InitValue_Config_Sensor(118) = 50
        InitValue_Config_Sensor(119) = 60
        InitValue_Config_Sensor(120) = 70
        InitValue_Config_Sensor(121) = 80
        InitValue_Config_Sensor(122) = 10
        InitValue_Config_Sensor(123) = 10
        InitValue_Config_Sensor(124) = 10
        InitValue_Config_Sensor(125) = 10
        InitValue_Config_Sensor(126) = 10
        InitValue_Config_Sensor(127) = 10
        InitValue_Config_Sensor(128) = 10
        InitValue_Config_Sensor(129) = 10
        InitValue_Config_Sensor(130) = 32 * 256 + 32
        InitValue_Config_Sensor(131) = 32 * 256 + 32
        InitValue_Config_Sensor(132) = 32 * 256 + 32
        InitValue_Config_Sensor(133) = 32 * 256 + 32
        InitValue_Config_Sensor(134) = 32 * 256 + 32
        InitValue_Config_Sensor(135) = 32 * 256 + 32
        InitValue_Config_Sensor(136) = 32 * 256 + 32
        InitValue_Config_Sensor(137) = 32 * 256 + 32
        InitValue_Config_Sensor(138) = 32 * 256 + 32
        InitValue_Config_Sensor(139) = 32 * 256 + 32
        InitValue_Config_Sensor(140) = 0
        InitValue_Config_Sensor(141) = 0
        InitValue_Config_Sensor(142) = 0
        InitValue_Config_Sensor(143) = 0
        InitValue_Config_Sensor(144) = 0
        '''''''

        InitValue_Config_Sensor(145) = 100
        ' This copy starts at 145 = 101 + 44, and each word equals the one 44 places earlier. For
        ' example, word 146 = 102 + 44 holds 5, as word 102 does. A default shared by all copies
        ' has to be changed in each of them.
        InitValue_Config_Sensor(146) = 5
        InitValue_Config_Sensor(147) = 0
        InitValue_Config_Sensor(148) = 10
        InitValue_Config_Sensor(149) = 5
        InitValue_Config_Sensor(150) = 0
        InitValue_Config_Sensor(151) = 90
        InitValue_Config_Sensor(152) = 80
        InitValue_Config_Sensor(153) = 5
        InitValue_Config_Sensor(154) = 0
        InitValue_Config_Sensor(155) = 20
        InitValue_Config_Sensor(156) = 30
        InitValue_Config_Sensor(157) = 5
        InitValue_Config_Sensor(158) = 10
        InitValue_Config_Sensor(159) = 20
        InitValue_Config_Sensor(160) = 30
        InitValue_Config_Sensor(161) = 40
        InitValue_Config_Sensor(162) = 50
        InitValue_Config_Sensor(163) = 60
        InitValue_Config_Sensor(164) = 70
        InitValue_Config_Sensor(165) = 80
        InitValue_Config_Sensor(166) = 10
        InitValue_Config_Sensor(167) = 10
        InitValue_Config_Sensor(168) = 10
        InitValue_Config_Sensor(169) = 10
        InitValue_Config_Sensor(170) = 10
        InitValue_Config_Sensor(171) = 10
        InitValue_Config_Sensor(172) = 10
        InitValue_Config_Sensor(173) = 10
        InitValue_Config_Sensor(174) = 32 * 256 + 32
        InitValue_Config_Sensor(175) = 32 * 256 + 32
        InitValue_Config_Sensor(176) = 32 * 256 + 32
        InitValue_Config_Sensor(177) = 32 * 256 + 32
        InitValue_Config_Sensor(178) = 32 * 256 + 32
        InitValue_Config_Sensor(179) = 32 * 256 + 32
        InitValue_Config_Sensor(180) = 32 * 256 + 32
        InitValue_Config_Sensor(181) = 32 * 256 + 32
        InitValue_Config_Sensor(182) = 32 * 256 + 32
        InitValue_Config_Sensor(183) = 32 * 256 + 32
        InitValue_Config_Sensor(184) = 0
        InitValue_Config_Sensor(185) = 0
        InitValue_Config_Sensor(186) = 0
        InitValue_Config_Sensor(187) = 0
        InitValue_Config_Sensor(188) = 0
        '''''''

        InitValue_Config_Sensor(189) = 100
        ' This is the third copy, starting at 145 + 44 = 189 and ending with its five zeros at
        ' 232.
        InitValue_Config_Sensor(190) = 5
        InitValue_Config_Sensor(191) = 0
        InitValue_Config_Sensor(192) = 10
        InitValue_Config_Sensor(193) = 5
        InitValue_Config_Sensor(194) = 0
        InitValue_Config_Sensor(195) = 90
        InitValue_Config_Sensor(196) = 80
        InitValue_Config_Sensor(197) = 5
        InitValue_Config_Sensor(198) = 0
        InitValue_Config_Sensor(199) = 20
        InitValue_Config_Sensor(200) = 30
        InitValue_Config_Sensor(201) = 5
        InitValue_Config_Sensor(202) = 10
        InitValue_Config_Sensor(203) = 20
        InitValue_Config_Sensor(204) = 30
        InitValue_Config_Sensor(205) = 40
        InitValue_Config_Sensor(206) = 50
        InitValue_Config_Sensor(207) = 60
        InitValue_Config_Sensor(208) = 70
        InitValue_Config_Sensor(209) = 80
        InitValue_Config_Sensor(210) = 10
        InitValue_Config_Sensor(211) = 10
        InitValue_Config_Sensor(212) = 10
        InitValue_Config_Sensor(213) = 10
        InitValue_Config_Sensor(214) = 10
        InitValue_Config_Sensor(215) = 10
        InitValue_Config_Sensor(216) = 10
        InitValue_Config_Sensor(217) = 10
        InitValue_Config_Sensor(218) = 32 * 256 + 32
        InitValue_Config_Sensor(219) = 32 * 256 + 32
        InitValue_Config_Sensor(220) = 32 * 256 + 32
        InitValue_Config_Sensor(221) = 32 * 256 + 32
        InitValue_Config_Sensor(222) = 32 * 256 + 32
        InitValue_Config_Sensor(223) = 32 * 256 + 32
        InitValue_Config_Sensor(224) = 32 * 256 + 32
        InitValue_Config_Sensor(225) = 32 * 256 + 32
        InitValue_Config_Sensor(226) = 32 * 256 + 32
        InitValue_Config_Sensor(227) = 32 * 256 + 32
        InitValue_Config_Sensor(228) = 0
        InitValue_Config_Sensor(229) = 0
        InitValue_Config_Sensor(230) = 0
        InitValue_Config_Sensor(231) = 0
        InitValue_Config_Sensor(232) = 0
        '''''''

        InitValue_Config_Sensor(233) = 100
        ' This copy starts at 189 + 44 = 233 but stops after its ten 8224 words at 271, without
        ' the five trailing zeros. It is therefore 39 words long, and the next segment begins at
        ' 272 rather than 277.
        InitValue_Config_Sensor(234) = 5
        InitValue_Config_Sensor(235) = 0
        InitValue_Config_Sensor(236) = 10
        InitValue_Config_Sensor(237) = 5
        InitValue_Config_Sensor(238) = 0
        InitValue_Config_Sensor(239) = 90
        InitValue_Config_Sensor(240) = 80
        InitValue_Config_Sensor(241) = 5
        InitValue_Config_Sensor(242) = 0
        InitValue_Config_Sensor(243) = 20
        InitValue_Config_Sensor(244) = 30
        InitValue_Config_Sensor(245) = 5
        InitValue_Config_Sensor(246) = 10
        InitValue_Config_Sensor(247) = 20
        InitValue_Config_Sensor(248) = 30
        InitValue_Config_Sensor(249) = 40
        InitValue_Config_Sensor(250) = 50
        InitValue_Config_Sensor(251) = 60
        InitValue_Config_Sensor(252) = 70
        InitValue_Config_Sensor(253) = 80
        InitValue_Config_Sensor(254) = 10
        InitValue_Config_Sensor(255) = 10
        InitValue_Config_Sensor(256) = 10
        InitValue_Config_Sensor(257) = 10
        InitValue_Config_Sensor(258) = 10
        InitValue_Config_Sensor(259) = 10
        InitValue_Config_Sensor(260) = 10
        InitValue_Config_Sensor(261) = 10
        InitValue_Config_Sensor(262) = 32 * 256 + 32
        InitValue_Config_Sensor(263) = 32 * 256 + 32
        InitValue_Config_Sensor(264) = 32 * 256 + 32
        InitValue_Config_Sensor(265) = 32 * 256 + 32
        InitValue_Config_Sensor(266) = 32 * 256 + 32
        InitValue_Config_Sensor(267) = 32 * 256 + 32
        InitValue_Config_Sensor(268) = 32 * 256 + 32
        InitValue_Config_Sensor(269) = 32 * 256 + 32
        InitValue_Config_Sensor(270) = 32 * 256 + 32
        InitValue_Config_Sensor(271) = 32 * 256 + 32
        '''''''

        InitValue_Config_Sensor(272) = 0
        ' Words 272 to 312 form a 41-word segment with its own layout. Words 272-292 are assorted
        ' settings, with 1000 at 278 and 284. After them come two rising runs, then five zeros at
        ' 308-312.
        InitValue_Config_Sensor(273) = 0
        InitValue_Config_Sensor(274) = 10
        InitValue_Config_Sensor(275) = 80
        InitValue_Config_Sensor(276) = 60
        InitValue_Config_Sensor(277) = 0
        InitValue_Config_Sensor(278) = 1000
        InitValue_Config_Sensor(279) = 0
        InitValue_Config_Sensor(280) = 0
        InitValue_Config_Sensor(281) = 0
        InitValue_Config_Sensor(282) = 0
        InitValue_Config_Sensor(283) = 0
        InitValue_Config_Sensor(284) = 1000
        InitValue_Config_Sensor(285) = 0
        InitValue_Config_Sensor(286) = 110
        InitValue_Config_Sensor(287) = 105
        InitValue_Config_Sensor(288) = 5
        InitValue_Config_Sensor(289) = 0
        InitValue_Config_Sensor(290) = 120
        InitValue_Config_Sensor(291) = 5
        InitValue_Config_Sensor(292) = 0
        ' Word 293 begins seven values rising by 100, from 100 to 700 at word 299. Word 300 begins
        ' a separate run of eight values rising by 1000, so word 300 is 0 and word 307 is 7000.
        ' Both runs stay far below 65535.
        InitValue_Config_Sensor(293) = 100
        InitValue_Config_Sensor(294) = 200
        InitValue_Config_Sensor(295) = 300
        InitValue_Config_Sensor(296) = 400
        InitValue_Config_Sensor(297) = 500
        InitValue_Config_Sensor(298) = 600
        InitValue_Config_Sensor(299) = 700
        InitValue_Config_Sensor(300) = 0
        InitValue_Config_Sensor(301) = 1000
        InitValue_Config_Sensor(302) = 2000
        InitValue_Config_Sensor(303) = 3000
        InitValue_Config_Sensor(304) = 4000
        InitValue_Config_Sensor(305) = 5000
        InitValue_Config_Sensor(306) = 6000
        InitValue_Config_Sensor(307) = 7000
        InitValue_Config_Sensor(308) = 0
        InitValue_Config_Sensor(309) = 0
        InitValue_Config_Sensor(310) = 0
        InitValue_Config_Sensor(311) = 0
        InitValue_Config_Sensor(312) = 0
        '''''''

        InitValue_Config_Sensor(313) = 100
        ' The 44-word block resumes at 313 = 272 + 41, straight after the 41-word segment, and
        ' runs to 356 including its five zeros.
        InitValue_Config_Sensor(314) = 5
        InitValue_Config_Sensor(315) = 0
        InitValue_Config_Sensor(316) = 10
        InitValue_Config_Sensor(317) = 5
        InitValue_Config_Sensor(318) = 0
        InitValue_Config_Sensor(319) = 90
        InitValue_Config_Sensor(320) = 80
        InitValue_Config_Sensor(321) = 5
        InitValue_Config_Sensor(322) = 0
        InitValue_Config_Sensor(323) = 20
        InitValue_Config_Sensor(324) = 30
        InitValue_Config_Sensor(325) = 5
        InitValue_Config_Sensor(326) = 10
        InitValue_Config_Sensor(327) = 20
        InitValue_Config_Sensor(328) = 30
        InitValue_Config_Sensor(329) = 40
        InitValue_Config_Sensor(330) = 50
        InitValue_Config_Sensor(331) = 60
        InitValue_Config_Sensor(332) = 70
        InitValue_Config_Sensor(333) = 80
        InitValue_Config_Sensor(334) = 10
        InitValue_Config_Sensor(335) = 10
        InitValue_Config_Sensor(336) = 10
        InitValue_Config_Sensor(337) = 10
        InitValue_Config_Sensor(338) = 10
        InitValue_Config_Sensor(339) = 10
        InitValue_Config_Sensor(340) = 10
        InitValue_Config_Sensor(341) = 10
        InitValue_Config_Sensor(342) = 32 * 256 + 32
        InitValue_Config_Sensor(343) = 32 * 256 + 32
        InitValue_Config_Sensor(344) = 32 * 256 + 32
        InitValue_Config_Sensor(345) = 32 * 256 + 32
        InitValue_Config_Sensor(346) = 32 * 256 + 32
        InitValue_Config_Sensor(347) = 32 * 256 + 32
        InitValue_Config_Sensor(348) = 32 * 256 + 32
        InitValue_Config_Sensor(349) = 32 * 256 + 32
        InitValue_Config_Sensor(350) = 32 * 256 + 32
        InitValue_Config_Sensor(351) = 32 * 256 + 32
        InitValue_Config_Sensor(352) = 0
        InitValue_Config_Sensor(353) = 0
        InitValue_Config_Sensor(354) = 0
        InitValue_Config_Sensor(355) = 0
        InitValue_Config_Sensor(356) = 0
        '''''''

        InitValue_Config_Sensor(357) = 100
        ' This is the last copy, 357 to 395. Like the copy at 233, it has 39 words and no trailing
        ' zeros, and its final 8224 lands on index 395, the last element of Sensor.
        InitValue_Config_Sensor(358) = 5
        InitValue_Config_Sensor(359) = 0
        InitValue_Config_Sensor(360) = 10
        InitValue_Config_Sensor(361) = 5
        InitValue_Config_Sensor(362) = 0
        InitValue_Config_Sensor(363) = 90
        InitValue_Config_Sensor(364) = 80
        InitValue_Config_Sensor(365) = 5
        InitValue_Config_Sensor(366) = 0
        InitValue_Config_Sensor(367) = 20
        InitValue_Config_Sensor(368) = 30
        InitValue_Config_Sensor(369) = 5
        InitValue_Config_Sensor(370) = 10
        InitValue_Config_Sensor(371) = 20
        InitValue_Config_Sensor(372) = 30
        InitValue_Config_Sensor(373) = 40
        InitValue_Config_Sensor(374) = 50
        InitValue_Config_Sensor(375) = 60
        InitValue_Config_Sensor(376) = 70
        InitValue_Config_Sensor(377) = 80
        InitValue_Config_Sensor(378) = 10
        InitValue_Config_Sensor(379) = 10
        InitValue_Config_Sensor(380) = 10
        InitValue_Config_Sensor(381) = 10
        InitValue_Config_Sensor(382) = 10
        InitValue_Config_Sensor(383) = 10
        InitValue_Config_Sensor(384) = 10
        InitValue_Config_Sensor(385) = 10
        InitValue_Config_Sensor(386) = 32 * 256 + 32
        InitValue_Config_Sensor(387) = 32 * 256 + 32
        InitValue_Config_Sensor(388) = 32 * 256 + 32
        InitValue_Config_Sensor(389) = 32 * 256 + 32
        InitValue_Config_Sensor(390) = 32 * 256 + 32
        InitValue_Config_Sensor(391) = 32 * 256 + 32
        InitValue_Config_Sensor(392) = 32 * 256 + 32
        InitValue_Config_Sensor(393) = 32 * 256 + 32
        InitValue_Config_Sensor(394) = 32 * 256 + 32
        ' Index 395 is the declared upper bound. An assignment to 396 would raise
        ' IndexOutOfRangeException at run time, so adding another block needs the declaration and
        ' the count 396 enlarged first.
        InitValue_Config_Sensor(395) = 32 * 256 + 32

        '///----- InitValue_Config_Input 
        InitValue_Config_Input(0) = 28       '输入信号功能				 0  保护停机 	
        ' Input is five 15-word groups starting at 0, 15, 30, 45 and 60. Each group has a first
        ' word, three more words, a 20 in fifth place (4, 19, 34, 49, 64), then ten 8224 words.
        ' Five groups of 15 make 75, the length passed to BigConfig.
        InitValue_Config_Input(1) = 0        '1  常开
        InitValue_Config_Input(2) = 0        '2
        InitValue_Config_Input(3) = 0        '3
        InitValue_Config_Input(4) = 20       '4
        ' 8224 is the same word written as 32*256+32 in Sensor. Indices 5-14 form one ten-word run
        ' after the 20 at index 4.
        InitValue_Config_Input(5) = 8224     '5  32*256+32
        InitValue_Config_Input(6) = 8224     '6  32*256+32
        InitValue_Config_Input(7) = 8224     '7  32*256+32
        InitValue_Config_Input(8) = 8224     '8  32*256+32
        InitValue_Config_Input(9) = 8224     '9  32*256+32
        InitValue_Config_Input(10) = 8224    '10 32*256+32
        InitValue_Config_Input(11) = 8224    '11 32*256+32
        InitValue_Config_Input(12) = 8224    '12 32*256+32
        InitValue_Config_Input(13) = 8224    '13 32*256+32
        InitValue_Config_Input(14) = 8224    '14 32*256+32
        ' The second group starts at 15 with 26, where the first group has 28 and the third has
        ' 27. Its other fourteen words match the first group word for word.
        InitValue_Config_Input(15) = 26      '输入信号功能				15  预润滑开关 	
        InitValue_Config_Input(16) = 0       '16 常开
        InitValue_Config_Input(17) = 0       '17
        InitValue_Config_Input(18) = 0       '18
        InitValue_Config_Input(19) = 20      '19
        ' The ten 8224 words of this group, 20-29, sit exactly 15 places after those of the first
        ' group, 5-14.
        InitValue_Config_Input(20) = 8224    '20 32*256+32
        InitValue_Config_Input(21) = 8224    '21 32*256+32
        InitValue_Config_Input(22) = 8224    '22 32*256+32
        InitValue_Config_Input(23) = 8224    '23 32*256+32
        InitValue_Config_Input(24) = 8224    '24 32*256+32
        InitValue_Config_Input(25) = 8224    '25 32*256+32
        InitValue_Config_Input(26) = 8224    '26 32*256+32
        InitValue_Config_Input(27) = 8224    '27 32*256+32
        InitValue_Config_Input(28) = 8224    '28 32*256+32
        InitValue_Config_Input(29) = 8224    '29 32*256+32
        InitValue_Config_Input(30) = 27         '输入信号功能	          30  减载开关 	
        InitValue_Config_Input(31) = 0       '31 常开
        InitValue_Config_Input(32) = 0       '32
        InitValue_Config_Input(33) = 0       '33
        InitValue_Config_Input(34) = 20      '34
        InitValue_Config_Input(35) = 8224    '35 32*256+32
        InitValue_Config_Input(36) = 8224    '36 32*256+32
        InitValue_Config_Input(37) = 8224    '37 32*256+32
        InitValue_Config_Input(38) = 8224    '38 32*256+32
        InitValue_Config_Input(39) = 8224    '39 32*256+32
        InitValue_Config_Input(40) = 8224    '40 32*256+32
        InitValue_Config_Input(41) = 8224    '41 32*256+32
        InitValue_Config_Input(42) = 8224    '42 32*256+32
        InitValue_Config_Input(43) = 8224    '43 32*256+32
        InitValue_Config_Input(44) = 8224    '44 32*256+32
        ' The fourth and fifth groups differ from the first three. Their first word is 0 instead
        ' of 28, 26 or 27, and their third word (47, 62) is 2 instead of 0. The fifth group alone
        ' has 1 in its fourth word, at 63.
        InitValue_Config_Input(45) = 0         '开关量输入19停机作用	      45	  
        InitValue_Config_Input(46) = 0         '开关量输入19过高过低	      46	  0 
        InitValue_Config_Input(47) = 2         '开关量输入19电压等级	      47	  2 
        InitValue_Config_Input(48) = 0        '开关量输入功能			  48	  0  常开
        InitValue_Config_Input(49) = 20      '49
        InitValue_Config_Input(50) = 8224    '50 32*256+32
        InitValue_Config_Input(51) = 8224    '51 32*256+32
        InitValue_Config_Input(52) = 8224    '52 32*256+32
        InitValue_Config_Input(53) = 8224    '53 32*256+32
        InitValue_Config_Input(54) = 8224    '54 32*256+32
        InitValue_Config_Input(55) = 8224    '55 32*256+32
        InitValue_Config_Input(56) = 8224    '56 32*256+32
        InitValue_Config_Input(57) = 8224    '57 32*256+32
        InitValue_Config_Input(58) = 8224    '58 32*256+32
        InitValue_Config_Input(59) = 8224    '59 32*256+32
        InitValue_Config_Input(60) = 0         '开关量输入20停机作用	      60	  
        InitValue_Config_Input(61) = 0         '开关量输入20过高过低	      61	  0 
        InitValue_Config_Input(62) = 2         '开关量输入20电压等级	      62	  2 
        InitValue_Config_Input(63) = 1        '开关量输入功能			  63	   常闭
        InitValue_Config_Input(64) = 20      '64
        InitValue_Config_Input(65) = 8224    '65 32*256+32
        InitValue_Config_Input(66) = 8224    '66 32*256+32
        InitValue_Config_Input(67) = 8224    '67 32*256+32
        InitValue_Config_Input(68) = 8224    '68 32*256+32
        InitValue_Config_Input(69) = 8224    '69 32*256+32
        InitValue_Config_Input(70) = 8224    '70 32*256+32
        InitValue_Config_Input(71) = 8224    '71 32*256+32
        InitValue_Config_Input(72) = 8224    '72 32*256+32
        InitValue_Config_Input(73) = 8224    '73 32*256+32
        InitValue_Config_Input(74) = 8224    '74 32*256+32

        ' The text fields are cleared in the same pass as the numeric tables, so names from an
        ' earlier configuration are not carried into the defaults.
        Config_string.传感器3字符串 = ""
        Config_string.传感器4字符串 = ""
        Config_string.传感器5字符串 = ""
        Config_string.传感器6字符串 = ""
        Config_string.传感器7字符串 = ""
        Config_string.传感器8字符串 = ""
        ' Sixteen string fields are emptied: six sensor strings numbered 3 to 8, five input
        ' display strings and five labels. They belong to Config_string, not to any UShort table,
        ' so none of them is among the arrays handed to BigConfig at the end.
        Config_string.开关量输入口1显示字符串 = ""
        Config_string.开关量输入口2显示字符串 = ""
        Config_string.开关量输入口3显示字符串 = ""
        Config_string.开关量输入口4显示字符串 = ""
        Config_string.开关量输入口5显示字符串 = ""
        Config_string.维护1标签 = ""
        Config_string.维护2标签 = ""
        Config_string.维护3标签 = ""
        Config_string.维护4标签 = ""
        Config_string.维护5标签 = ""

        '///----- InitValue_Config_Output 
        InitValue_Config_Output(0) = 0			 '输出2正常  0
        ' Output is 43 two-word pairs, and 43 × 2 = 86. In each pair the even word is 0 and the
        ' odd word holds the value. Only the first six pairs have non-zero odd words: 29, 28, 30,
        ' 31, 32 and 1, at words 1, 3, 5, 7, 9 and 11.
        InitValue_Config_Output(1) = 29
        InitValue_Config_Output(2) = 0			 '输出3故障  2
        InitValue_Config_Output(3) = 28
        InitValue_Config_Output(4) = 0			 '输出5      4
        InitValue_Config_Output(5) = 30
        InitValue_Config_Output(6) = 0			 '输出6      6
        InitValue_Config_Output(7) = 31
        InitValue_Config_Output(8) = 0			 '输出7      8
        InitValue_Config_Output(9) = 32
        InitValue_Config_Output(10) = 0			 '输出8      10  
        InitValue_Config_Output(11) = 1
        InitValue_Config_Output(12) = 0			 '输出9		12
        ' From word 12 onward, both words of every pair are 0, all the way to word 85.
        InitValue_Config_Output(13) = 0
        InitValue_Config_Output(14) = 0                 '输出10     14
        InitValue_Config_Output(15) = 0
        InitValue_Config_Output(16) = 0                 '输出11     16
        InitValue_Config_Output(17) = 0
        InitValue_Config_Output(18) = 0                 '输出12     18
        InitValue_Config_Output(19) = 0
        InitValue_Config_Output(20) = 0                 '输出13     20
        InitValue_Config_Output(21) = 0
        InitValue_Config_Output(22) = 0                 '输出14     22
        InitValue_Config_Output(23) = 0
        InitValue_Config_Output(24) = 0                 '输出15     24
        InitValue_Config_Output(25) = 0
        InitValue_Config_Output(26) = 0                 '输出16     26
        InitValue_Config_Output(27) = 0
        InitValue_Config_Output(28) = 0                 '输出17     28
        InitValue_Config_Output(29) = 0
        InitValue_Config_Output(30) = 0                 '输出18     30
        InitValue_Config_Output(31) = 0
        InitValue_Config_Output(32) = 0                 '输出19     32
        InitValue_Config_Output(33) = 0
        InitValue_Config_Output(34) = 0                 '输出20     34
        InitValue_Config_Output(35) = 0
        InitValue_Config_Output(36) = 0                 '输出21     36
        InitValue_Config_Output(37) = 0
        InitValue_Config_Output(38) = 0                 '输出22     38
        InitValue_Config_Output(39) = 0
        InitValue_Config_Output(40) = 0                 '输出23     40
        InitValue_Config_Output(41) = 0
        InitValue_Config_Output(42) = 0                 '输出24     42
        InitValue_Config_Output(43) = 0
        InitValue_Config_Output(44) = 0                 '输出25     44
        InitValue_Config_Output(45) = 0
        InitValue_Config_Output(46) = 0                 '输出26     46
        InitValue_Config_Output(47) = 0
        InitValue_Config_Output(48) = 0                 '输出27     48
        InitValue_Config_Output(49) = 0
        InitValue_Config_Output(50) = 0                 '输出28     50
        InitValue_Config_Output(51) = 0
        InitValue_Config_Output(52) = 0                 '输出29     52
        InitValue_Config_Output(53) = 0
        InitValue_Config_Output(54) = 0                 '输出30     54
        InitValue_Config_Output(55) = 0
        InitValue_Config_Output(56) = 0                '输出31      56
        InitValue_Config_Output(57) = 0
        InitValue_Config_Output(58) = 0                '输出32      58
        InitValue_Config_Output(59) = 0
        InitValue_Config_Output(60) = 0                '输出33[]    60
        InitValue_Config_Output(61) = 0
        InitValue_Config_Output(62) = 0                '输出34[]    62
        InitValue_Config_Output(63) = 0
        InitValue_Config_Output(64) = 0                '输出35[]    64
        InitValue_Config_Output(65) = 0
        InitValue_Config_Output(66) = 0                '输出36[]    66
        InitValue_Config_Output(67) = 0
        InitValue_Config_Output(68) = 0                '输出37[]    68
        InitValue_Config_Output(69) = 0
        InitValue_Config_Output(70) = 0                '输出38[]    70
        InitValue_Config_Output(71) = 0
        InitValue_Config_Output(72) = 0                '输出39[]    72
        InitValue_Config_Output(73) = 0
        InitValue_Config_Output(74) = 0                '输出40[]    74
        InitValue_Config_Output(75) = 0

        ' The last five pairs, words 76 to 85, are labelled apart from the rest but are zero like
        ' them. Word 85 is the last element, which matches the count 86 passed to BigConfig.
        InitValue_Config_Output(76) = 0                '输出0[]     76
        InitValue_Config_Output(77) = 0
        InitValue_Config_Output(78) = 0                '输出1[]     78
        InitValue_Config_Output(79) = 0
        InitValue_Config_Output(80) = 0                '输出2[]     80
        InitValue_Config_Output(81) = 0
        InitValue_Config_Output(82) = 0                '输出3[]     82
        InitValue_Config_Output(83) = 0
        InitValue_Config_Output(84) = 0                '输出4[]     84
        InitValue_Config_Output(85) = 0

        '///----- InitValue_Config_AdjSpeed
        If SmartGenHEM.Common.ModName = "HEM4100" Then
            ' Comparing the two branches word by word, ten words differ. Words 1, 2, 3, 15, 18,
            ' 19, 21, 33, 34 and 35 are non-zero here and 0 in Else; for example, word 2 is 3200
            ' here and 0 there. Words 0, 4-14, 16, 17, 20, 22-25 and 29 hold the same values in
            ' both branches, so a change to one of those defaults has to be made twice.
            InitValue_Config_AdjSpeed(0) = 0 '控制方式		0
            InitValue_Config_AdjSpeed(1) = 110 '频率直接控制		1
            InitValue_Config_AdjSpeed(2) = 3200 '输出频率50Hz对应波特率		2
            InitValue_Config_AdjSpeed(3) = 100 '输出频率60Hz对应波特率		3
            InitValue_Config_AdjSpeed(4) = 10 '输出频率稳定性		4
            InitValue_Config_AdjSpeed(5) = 0 '最小前馈量限制		5
            InitValue_Config_AdjSpeed(6) = 0 '最大前馈量限制		6
            InitValue_Config_AdjSpeed(7) = 50 '最小油量限制		7
            InitValue_Config_AdjSpeed(8) = 20 '最小油量限制		8
            InitValue_Config_AdjSpeed(9) = 0 '电流变化当量		9
            InitValue_Config_AdjSpeed(10) = 20 '怠速比例		10
            InitValue_Config_AdjSpeed(11) = 20 '怠速积分		11
            InitValue_Config_AdjSpeed(12) = 1 '0关闭块切换	12
            InitValue_Config_AdjSpeed(13) = 0 '怠速比例		13
            InitValue_Config_AdjSpeed(14) = 0 '怠速积分		14
            InitValue_Config_AdjSpeed(15) = 1000 '怠速Fs		15
            InitValue_Config_AdjSpeed(16) = 0 '怠速Fs		16
            InitValue_Config_AdjSpeed(17) = 0 '最小油量Fs		17
            InitValue_Config_AdjSpeed(18) = 75 '电压		18
            InitValue_Config_AdjSpeed(19) = 384 '温度比例		19
            InitValue_Config_AdjSpeed(20) = 0 '温度积分		20
            InitValue_Config_AdjSpeed(21) = 100 '频率直接控制		21
            InitValue_Config_AdjSpeed(22) = 10 '输出频率稳定性		22
            InitValue_Config_AdjSpeed(23) = 10 '最小前馈量限制		23
            InitValue_Config_AdjSpeed(24) = 10 '最大前馈量限制		24
            InitValue_Config_AdjSpeed(25) = 50 '最小油量限制		25
            ' Words 26 to 28 are written only in this branch, all as 0. The Else branch does not
            ' write them, so after an earlier call through this branch they still read 0.
            InitValue_Config_AdjSpeed(26) = 0 '最小油量限制		26
            InitValue_Config_AdjSpeed(27) = 0 '电流变化当量		27
            InitValue_Config_AdjSpeed(28) = 0 '怠速比例		28
            InitValue_Config_AdjSpeed(29) = 1 '怠速积分		29
            ' Indices 30 and 31 are set in neither branch, so they keep their prior contents.
            InitValue_Config_AdjSpeed(32) = 0 '转速锁定范围		32
            ' Words 33 and 34 are 1500 and 1600 here and 0 in Else. Word 35 is 5 here and 0 there.
            InitValue_Config_AdjSpeed(33) = 1500 '怠速Fs		33
            InitValue_Config_AdjSpeed(34) = 1600 '最小油量Fs		34
            InitValue_Config_AdjSpeed(35) = 5 '温度波特率		35

        Else
            ' This branch writes 0-25, 29 and 33-35. Indices 26-28 and 30-32 are left untouched, so
            ' values from an earlier HEM4100 call stay in place unless something else overwrites
            ' them.
            InitValue_Config_AdjSpeed(0) = 0 '控制方式		0
            InitValue_Config_AdjSpeed(1) = 0 '频率直接控制		1
            InitValue_Config_AdjSpeed(2) = 0 '输出频率50Hz对应波特率		2
            InitValue_Config_AdjSpeed(3) = 0 '输出频率60Hz对应波特率		3
            InitValue_Config_AdjSpeed(4) = 10 '输出频率稳定性		4
            InitValue_Config_AdjSpeed(5) = 0 '最小前馈量限制		5
            InitValue_Config_AdjSpeed(6) = 0 '最大前馈量限制		6
            InitValue_Config_AdjSpeed(7) = 50 '最小油量限制		7
            InitValue_Config_AdjSpeed(8) = 20 '最小油量限制		8
            InitValue_Config_AdjSpeed(9) = 0 '电流变化当量		9
            InitValue_Config_AdjSpeed(10) = 20 '怠速比例		10
            InitValue_Config_AdjSpeed(11) = 20 '怠速积分		11
            InitValue_Config_AdjSpeed(12) = 1 '0关闭块切换	12 
            InitValue_Config_AdjSpeed(13) = 0 '怠速比例		13
            InitValue_Config_AdjSpeed(14) = 0 '怠速积分		14
            InitValue_Config_AdjSpeed(15) = 0 '怠速Fs		15
            InitValue_Config_AdjSpeed(16) = 0 '怠速Fs		16
            InitValue_Config_AdjSpeed(17) = 0 '最小油量Fs		17
            InitValue_Config_AdjSpeed(18) = 0 '电压		18
            InitValue_Config_AdjSpeed(19) = 0 '温度比例		19
            InitValue_Config_AdjSpeed(20) = 0 '温度积分		20
            InitValue_Config_AdjSpeed(21) = 0 '频率直接控制		21
            InitValue_Config_AdjSpeed(22) = 10 '输出频率稳定性		22
            InitValue_Config_AdjSpeed(23) = 10 '最小前馈量限制		23
            InitValue_Config_AdjSpeed(24) = 10 '最大前馈量限制		24
            InitValue_Config_AdjSpeed(25) = 50 '最小油量限制		25
            ' Word 29 is 1 in both branches. In Else the written indices jump from 25 to 29 and
            ' from 29 to 33.
            InitValue_Config_AdjSpeed(29) = 1 '怠速积分		29
            InitValue_Config_AdjSpeed(33) = 0 '怠速Fs		33
            InitValue_Config_AdjSpeed(34) = 0 '最小油量Fs		34
            InitValue_Config_AdjSpeed(35) = 0 '温度波特率		35
        End If
        '///----- InitValue_Config_Maintenance
        InitValue_Config_Maintenance(0) = 0 '///维护定时1,时0-59分	0
        ' Maintenance words 0 to 99 are five 20-word blocks starting at 0, 20, 40, 60 and 80. Each
        ' block holds ten values (0, 30, 0, 10, 0, 2, 0, 0, 0, 0) followed by ten 8224 words.
        ' Block k starts at 20 × k, so block 2 starts at 40 and its 8224 run covers 50-59.
        InitValue_Config_Maintenance(1) = 30 '	1
        InitValue_Config_Maintenance(2) = 0 '	2
        InitValue_Config_Maintenance(3) = 10 '	3
        InitValue_Config_Maintenance(4) = 0 '	4
        InitValue_Config_Maintenance(5) = 2 '	5
        InitValue_Config_Maintenance(6) = 0 '	6
        InitValue_Config_Maintenance(7) = 0 '	7
        InitValue_Config_Maintenance(8) = 0 '	8
        InitValue_Config_Maintenance(9) = 0 '	9
        InitValue_Config_Maintenance(10) = 8224                 '    10
        InitValue_Config_Maintenance(11) = 8224                 '    11
        InitValue_Config_Maintenance(12) = 8224                 '    12
        InitValue_Config_Maintenance(13) = 8224                 '    13
        InitValue_Config_Maintenance(14) = 8224                 '    14
        InitValue_Config_Maintenance(15) = 8224                 '    15
        InitValue_Config_Maintenance(16) = 8224                 '    16
        InitValue_Config_Maintenance(17) = 8224                 '    17
        InitValue_Config_Maintenance(18) = 8224                 '    18
        InitValue_Config_Maintenance(19) = 8224                 '    19		
        InitValue_Config_Maintenance(20) = 0 '///维护定时2,时0-59分    20
        ' Each word of this block equals the one 20 places earlier. Word 21 is 30 like word 1, and
        ' words 30-39 repeat the 8224 run of words 10-19.
        InitValue_Config_Maintenance(21) = 30                   ' 21
        InitValue_Config_Maintenance(22) = 0                    '22
        InitValue_Config_Maintenance(23) = 10                   '23
        InitValue_Config_Maintenance(24) = 0                    ' 24
        InitValue_Config_Maintenance(25) = 2                    '25
        InitValue_Config_Maintenance(26) = 0                    ' 26
        InitValue_Config_Maintenance(27) = 0                    ' 27
        InitValue_Config_Maintenance(28) = 0                    ' 28
        InitValue_Config_Maintenance(29) = 0                    ' 29			
        InitValue_Config_Maintenance(30) = 8224                   ' 30
        InitValue_Config_Maintenance(31) = 8224                   ' 31
        InitValue_Config_Maintenance(32) = 8224                   ' 32
        InitValue_Config_Maintenance(33) = 8224                   ' 33
        InitValue_Config_Maintenance(34) = 8224                   ' 34
        InitValue_Config_Maintenance(35) = 8224                   ' 35
        InitValue_Config_Maintenance(36) = 8224                   ' 36
        InitValue_Config_Maintenance(37) = 8224                   ' 37
        InitValue_Config_Maintenance(38) = 8224                   ' 38
        InitValue_Config_Maintenance(39) = 8224                   ' 39			
        InitValue_Config_Maintenance(40) = 0 '///维护定时3,时0-59分    40
        InitValue_Config_Maintenance(41) = 30                  '41
        InitValue_Config_Maintenance(42) = 0                   '42
        InitValue_Config_Maintenance(43) = 10                  '43
        InitValue_Config_Maintenance(44) = 0                   '44
        InitValue_Config_Maintenance(45) = 2                   '45
        InitValue_Config_Maintenance(46) = 0                   '46
        InitValue_Config_Maintenance(47) = 0                   '47
        InitValue_Config_Maintenance(48) = 0                   '48
        InitValue_Config_Maintenance(49) = 0                   '49			
        InitValue_Config_Maintenance(50) = 8224                   '50
        InitValue_Config_Maintenance(51) = 8224                   '51
        InitValue_Config_Maintenance(52) = 8224                   '52
        InitValue_Config_Maintenance(53) = 8224                   '53
        InitValue_Config_Maintenance(54) = 8224                   '54
        InitValue_Config_Maintenance(55) = 8224                   '55
        InitValue_Config_Maintenance(56) = 8224                   '56
        InitValue_Config_Maintenance(57) = 8224                   '57
        InitValue_Config_Maintenance(58) = 8224                   '58
        InitValue_Config_Maintenance(59) = 8224                   '59			
        InitValue_Config_Maintenance(60) = 0 '///维护定时4,时0-59分    60
        InitValue_Config_Maintenance(61) = 30                     '61
        InitValue_Config_Maintenance(62) = 0                      '62
        InitValue_Config_Maintenance(63) = 10                     '63
        InitValue_Config_Maintenance(64) = 0                      '64
        InitValue_Config_Maintenance(65) = 2                      '65
        InitValue_Config_Maintenance(66) = 0                      '66
        InitValue_Config_Maintenance(67) = 0                      '67
        InitValue_Config_Maintenance(68) = 0                      '68
        InitValue_Config_Maintenance(69) = 0                      '69			
        InitValue_Config_Maintenance(70) = 8224                  '70
        InitValue_Config_Maintenance(71) = 8224                  '71
        InitValue_Config_Maintenance(72) = 8224                  '72
        InitValue_Config_Maintenance(73) = 8224                  '73
        InitValue_Config_Maintenance(74) = 8224                  '74
        InitValue_Config_Maintenance(75) = 8224                  '75
        InitValue_Config_Maintenance(76) = 8224                  '76
        InitValue_Config_Maintenance(77) = 8224                  '77
        InitValue_Config_Maintenance(78) = 8224                  '78
        InitValue_Config_Maintenance(79) = 8224                  '79			
        InitValue_Config_Maintenance(80) = 0 '///维护定时5,时0-59分    80
        ' This is the fifth and last block. With k = 4 the start is 20 × 4 = 80, its values fill
        ' 80-89 and its 8224 run covers 90-99.
        InitValue_Config_Maintenance(81) = 30                   '81
        InitValue_Config_Maintenance(82) = 0                    '82
        InitValue_Config_Maintenance(83) = 10                   '83
        InitValue_Config_Maintenance(84) = 0                    '84
        InitValue_Config_Maintenance(85) = 2                    '85
        InitValue_Config_Maintenance(86) = 0                    '86
        InitValue_Config_Maintenance(87) = 0                    '87
        InitValue_Config_Maintenance(88) = 0                    '88
        InitValue_Config_Maintenance(89) = 0                    '89			
        InitValue_Config_Maintenance(90) = 8224                  '90
        InitValue_Config_Maintenance(91) = 8224                  '91
        InitValue_Config_Maintenance(92) = 8224                  '92
        InitValue_Config_Maintenance(93) = 8224                  '93
        InitValue_Config_Maintenance(94) = 8224                  '94
        InitValue_Config_Maintenance(95) = 8224                  '95
        InitValue_Config_Maintenance(96) = 8224                  '96
        InitValue_Config_Maintenance(97) = 8224                  '97
        InitValue_Config_Maintenance(98) = 8224                  '98
        InitValue_Config_Maintenance(99) = 8224                  '99			
        ' Words 100 to 129 are single settings, 30 of them, and 100 + 30 = 130 gives the
        ' Maintenance count passed to BigConfig. Words 100-114 and 116 are written the same way
        ' for every model.
        InitValue_Config_Maintenance(100) = 0     '100电流不正常增加补偿
        InitValue_Config_Maintenance(101) = 0     '101熄火次数
        InitValue_Config_Maintenance(102) = 1     '102转速开关的回差
        InitValue_Config_Maintenance(103) = 0     '保存密码
        InitValue_Config_Maintenance(104) = 0     '密码1
        InitValue_Config_Maintenance(105) = 0     '密码2
        ' Only four words in 100-114 are non-zero: 102 and 109 are 1, and 106 and 113 are 30.
        InitValue_Config_Maintenance(106) = 30     '停止信号超时记录
        InitValue_Config_Maintenance(107) = 0     '超速停机
        InitValue_Config_Maintenance(108) = 0     '超速预警时间
        InitValue_Config_Maintenance(109) = 1     'AVR控制模式
        InitValue_Config_Maintenance(110) = 0     'AVR积分时间
        InitValue_Config_Maintenance(111) = 0     'AVR比例
        InitValue_Config_Maintenance(112) = 0     'AVR微分时间
        InitValue_Config_Maintenance(113) = 30     '维护定时6
        InitValue_Config_Maintenance(114) = 0
        ' Index 115 is 25 for HEM4100 and 0 for every other model.
        If SmartGenHEM.Common.ModName = "HEM4100" Then
            InitValue_Config_Maintenance(115) = 25
        Else
            InitValue_Config_Maintenance(115) = 0
        End If
        ' Word 116 is 0 for every model and is written between two If blocks that test the same
        ' condition.
        InitValue_Config_Maintenance(116) = 0
        ' Only 117 and 118 differ between the two branches (5 against 0). Indices 119-129 carry
        ' the same values in both, so a change to a shared default has to be made in both
        ' branches.
        If SmartGenHEM.Common.ModName = "HEM4100" Then
            InitValue_Config_Maintenance(117) = 5
            InitValue_Config_Maintenance(118) = 5
            InitValue_Config_Maintenance(119) = 0
            InitValue_Config_Maintenance(120) = 70
            InitValue_Config_Maintenance(121) = 75
            InitValue_Config_Maintenance(122) = 5
            InitValue_Config_Maintenance(123) = 0
            InitValue_Config_Maintenance(124) = 60
            InitValue_Config_Maintenance(125) = 5
            InitValue_Config_Maintenance(126) = 0
            InitValue_Config_Maintenance(127) = 60
            InitValue_Config_Maintenance(128) = 9999
            InitValue_Config_Maintenance(129) = 1234
        Else
            InitValue_Config_Maintenance(117) = 0
            InitValue_Config_Maintenance(118) = 0
            InitValue_Config_Maintenance(119) = 0
            InitValue_Config_Maintenance(120) = 70
            InitValue_Config_Maintenance(121) = 75
            InitValue_Config_Maintenance(122) = 5
            InitValue_Config_Maintenance(123) = 0
            InitValue_Config_Maintenance(124) = 60
            InitValue_Config_Maintenance(125) = 5
            InitValue_Config_Maintenance(126) = 0
            InitValue_Config_Maintenance(127) = 60
            InitValue_Config_Maintenance(128) = 9999
            InitValue_Config_Maintenance(129) = 1234
        End If

        ' BackUp is written only for HEM4000. For any other model the array is cleared, so no
        ' HEM4000 defaults of an earlier call are wrapped at the end with the 10 words.
        If SmartGenHEM.Common.ModName = "HEM4000" Then

            '调速执行器后备
            InitValue_Config_BackUp(0) = 5
            ' The ten BackUp words here are 5, 5, 0, 70, 75, 5, 0, 60, 5, 50. The first nine equal
            ' Maintenance words 117-125 as written when the Maintenance test matches. Under this
            ' model, though, that test fails and Maintenance Else puts 0, 0 in 117 and 118.
            InitValue_Config_BackUp(1) = 5
            InitValue_Config_BackUp(2) = 0
            InitValue_Config_BackUp(3) = 70
            InitValue_Config_BackUp(4) = 75
            InitValue_Config_BackUp(5) = 5
            InitValue_Config_BackUp(6) = 0
            InitValue_Config_BackUp(7) = 60
            InitValue_Config_BackUp(8) = 5
            InitValue_Config_BackUp(9) = 50 'external control
        Else
            ' Array.Clear sets ten elements, starting at index 0, to zero, which is exactly the
            ' length of BackUp. If the array grows, this count must grow with it, or the extra
            ' words keep whatever they held before.
            Array.Clear(InitValue_Config_BackUp, 0, 10)
        End If

        ' Every table is wrapped only after all model-dependent branches above have run, so each
        ' BigConfig is handed arrays already holding this call's defaults. The count is the array
        ' length, not its upper bound: Timer is declared (15) and passed 16, Engine (59) and 60,
        ' Sensor (395) and 396. To resize a table, change the declaration, the count here and the
        ' assignments together.
        BigConfig_Timer = New BigConfig(InitValue_Config_Timer, Addr_Config_Timer, 16, "Timer")
        ' Engine is passed with 60 words, 0-59, which include the model-dependent groups 42-45,
        ' 49-50 and 57-59 set above.
        BigConfig_Engine = New BigConfig(InitValue_Config_Engine, Addr_Config_Engine, 60, "Engine")
        ' Module is declared (10) and so holds 11 words.
        BigConfig_Module = New BigConfig(InitValue_Config_Module, Addr_Config_Module, 11, "Module")
        ' The count 396 equals the sum of the Sensor segments: 52 + 49 + 44 × 4 + 39 × 2 + 41 =
        ' 101 + 176 + 78 + 41 = 396.
        BigConfig_Sensor = New BigConfig(InitValue_Config_Sensor, Addr_Config_Sensor, 396, "Sensor")
        ' The count 75 is five Input groups of 15.
        BigConfig_Input = New BigConfig(InitValue_Config_Input, Addr_Config_Input, 75, "Input")
        ' The count 86 is 43 Output pairs of two words.
        BigConfig_Output = New BigConfig(InitValue_Config_Output, Addr_Config_Output, 86, "Output")
        ' AdjSpeed is declared (35), which gives 36. Words 30 and 31 fall inside this count even
        ' though neither branch writes them.
        BigConfig_AdjSpeed = New BigConfig(InitValue_Config_AdjSpeed, Addr_Config_AdjSpeed, 36, "AdjSpeed")
        ' The count 130 is five 20-word blocks plus 30 single words.
        BigConfig_Maintenance = New BigConfig(InitValue_Config_Maintenance, Addr_Config_Maintenance, 130, "Maintenance")
        ' BackUp is wrapped last. After the fill or the clear above, all ten of its words are this
        ' call's values. Each BigConfig_ variable is reassigned to a new object, so a reference to
        ' an earlier instance held elsewhere keeps pointing to that earlier instance.
        BigConfig_BackUp = New BigConfig(InitValue_Config_BackUp, Addr_Config_BackUp, 10, "BackUp")

    End Sub
End Module
