' Sets the captions of the generator-state form's group boxes, labels and buttons in Simplified
' Chinese, Traditional Chinese or English, and turns four speed buttons into writes of fixed codes
' to a shared remote-control field. Linguister first points the three language-suffixed GensState
' entries of ParaSet_HEM4300 at their GensState4100 counterparts, then runs exactly one of three
' branches chosen by Common.Language. All three branches assign the same set of controls, so a new
' caption must be added to all three, or it keeps its earlier text in the languages that lack it.
' The click handlers only store a code in SmartGenHEM.Common.ComCmd.RemoteControl; acting on that
' code is left to whatever reads the field.
Imports SmartGenHEM

Partial Public Class Frm_GensState
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies the current language to the form. It reads Common.Language once at the branch, so
    ''' changing the language afterwards has no effect until this method runs again. It only assigns
    ''' Text properties and the three ParaSet_HEM4300 entries, so calling it more than once gives
    ''' the same result each time.
    ''' </summary>
    Private Sub Linguister()

        ' These three assignments come before the language test, so C, TW and E each receive the
        ' GensState4100 value whatever language is active. A later reader of any of the three
        ' suffixes gets the 4100 entry rather than what the slot held before.
        ParaSet_HEM4300.GensState_C = ParaSet_HEM4300.GensState4100_C
        ParaSet_HEM4300.GensState_TW = ParaSet_HEM4300.GensState4100_TW
        ParaSet_HEM4300.GensState_E = ParaSet_HEM4300.GensState4100_E

        ' Only Chinese and TW get their own branches. Every other Common._Language value,
        ' including any added later, falls through to the English Else branch.
        If Common.Language = Common._Language.Chinese Then
            ' Engine group: speed, charger voltage, battery voltage, power supply and two PWM
            ' outputs, in the same order as in the other two branches.
            Me.GroupBox1.Text = "发动机信息"
            Me.LblC_11.Text = "发动机转速"
            Me.LblC_12.Text = "充电机电压"
            Me.LblC_13.Text = "电池电压"
            Me.LblC_14.Text = "功率电源"
            Me.LblC_15.Text = "PWM输出1"
            Me.LblC_16.Text = "PWM输出2"

            ' Sensor group: the temperature and oil-pressure sensors, then six programmable
            ' sensors numbered 1 to 6 on LblC_22 through LblC_27.
            Me.GroupBox2.Text = "传感器信息"
            Me.LblC_20.Text = "温度传感器"
            Me.LblC_21.Text = "油压传感器"
            Me.LblC_22.Text = "可编程传感器1"
            Me.LblC_23.Text = "可编程传感器2"
            Me.LblC_24.Text = "可编程传感器3"
            Me.LblC_25.Text = "可编程传感器4"
            Me.LblC_26.Text = "可编程传感器5"
            Me.LblC_27.Text = "可编程传感器6"

            ' Extra-information group. The label numbers skip LblC_312, so the captions run
            ' LblC_31 to LblC_311 and then LblC_313 to LblC_320. The English branch follows the
            ' same numbering.
            Me.GroupBox3.Text = "增强信息"
            Me.LblC_31.Text = "燃油压力"
            Me.LblC_32.Text = "燃油温度"
            Me.LblC_33.Text = "机油温度"
            Me.LblC_34.Text = "进气口温度"
            Me.LblC_35.Text = "排气口温度"
            Me.LblC_36.Text = "涡轮压力"
            Me.LblC_37.Text = "冷却液位"
            Me.LblC_38.Text = "冷却液压力"
            Me.LblC_39.Text = "燃油消耗"
            Me.LblC_310.Text = "累计燃油消耗"
            Me.LblC_311.Text = "发动机负载率"
            Me.LblC_313.Text = "扭矩百分比"
            Me.LblC_314.Text = "燃油中有水"
            Me.LblC_315.Text = "尿素液位"
            Me.LblC_316.Text = "DPF烟尘负载率"
            Me.LblC_317.Text = "SCR进气温度"
            Me.LblC_318.Text = "SCR出口温度"
            Me.LblC_319.Text = "ECU累计运行时间"
            Me.LblC_320.Text = "DPF出口温度"

            ' Eight inputs share one caption pattern with the index appended, and LblC_411 carries
            ' the emergency-stop caption.
            Me.GroupBox4.Text = "输入口"
            Me.LblC_41.Text = "输入口 1"
            Me.LblC_42.Text = "输入口 2"
            Me.LblC_43.Text = "输入口 3"
            Me.LblC_44.Text = "输入口 4"
            Me.LblC_45.Text = "输入口 5"
            Me.LblC_46.Text = "输入口 6"
            Me.LblC_47.Text = "输入口 7"
            Me.LblC_48.Text = "输入口 8"
            Me.LblC_411.Text = "紧急停机"

            Me.GroupBox5.Text = "运行"
            Me.LblC_51.Text = "本次运行"
            Me.LblC_52.Text = "累计运行"
            Me.LblC_53.Text = "累计开机次数"

            ' Output captions 1 to 8, followed by the start-relay output caption on LblC_Start.
            Me.GroupBox8.Text = "输出口"
            Me.LblC_81.Text = "输出口 1"
            Me.LblC_82.Text = "输出口 2"
            Me.LblC_83.Text = "输出口 3"
            Me.LblC_84.Text = "输出口 4"
            Me.LblC_85.Text = "输出口 5"
            Me.LblC_86.Text = "输出口 6"
            Me.LblC_87.Text = "输出口 7"
            Me.LblC_88.Text = "输出口 8"
            Me.LblC_Start.Text = "起动继电器输出"

            ' Eight button pairs. In each pair the button ending in 1 reads "output" and the one
            ' ending in 2 reads "no output". The English branch shortens these to Y and N.
            Me.Btn_11.Text = "输出"
            Me.Btn_12.Text = "不输"
            Me.Btn_21.Text = "输出"
            Me.Btn_22.Text = "不输"
            Me.Btn_31.Text = "输出"
            Me.Btn_32.Text = "不输"
            Me.Btn_41.Text = "输出"
            Me.Btn_42.Text = "不输"
            Me.Btn_51.Text = "输出"
            Me.Btn_52.Text = "不输"
            Me.Btn_61.Text = "输出"
            Me.Btn_62.Text = "不输"
            Me.Btn_71.Text = "输出"
            Me.Btn_72.Text = "不输"
            Me.Btn_81.Text = "输出"
            Me.Btn_82.Text = "不输"

            ' Date and time labels and the engine-status and delay labels. Only the captions are
            ' set here; the values they describe are filled elsewhere.
            Me.GroupBox10.Text = "模块日期和时间"
            Me.LblC_101.Text = "日期"
            Me.LblC_102.Text = "时间"

            Me.GroupBox11.Text = "发动机状态及延时"
            Me.LblC_111.Text = "发动机状态"
            Me.LblC_112.Text = "延时"

            ' Fifteen maintenance captions, LblC_1201 to LblC_1215, are numbered 1 to 15 to match
            ' the control suffix.
            Me.GroupBox12.Text = "维护"
            Me.LblC_1201.Text = "维护1"
            Me.LblC_1202.Text = "维护2"
            Me.LblC_1203.Text = "维护3"
            Me.LblC_1204.Text = "维护4"
            Me.LblC_1205.Text = "维护5"
            Me.LblC_1206.Text = "维护6"
            Me.LblC_1207.Text = "维护7"
            Me.LblC_1208.Text = "维护8"
            Me.LblC_1209.Text = "维护9"
            Me.LblC_1210.Text = "维护10"
            Me.LblC_1211.Text = "维护11"
            Me.LblC_1212.Text = "维护12"
            Me.LblC_1213.Text = "维护13"
            Me.LblC_1214.Text = "维护14"
            Me.LblC_1215.Text = "维护15"

            ' Alarm captions are set only on Lbl_Alarm1, Lbl_Alarm4 and Lbl_Alarm5. The double
            ' space inside the two-character captions is part of the string in both Chinese
            ' branches.
            Me.GroupBox15.Text = "报警"
            Me.Lbl_Alarm1.Text = "停机报警"
            Me.Lbl_Alarm4.Text = "警  告"
            Me.Lbl_Alarm5.Text = "指  示"


            ' These captions must stay matched to the click handlers below. Button1 and Button2
            ' raise speed by 1 and 10, and Button3 and Button4 lower it by 1 and 10.
            Me.Button1.Text = "升速*1"
            Me.Button2.Text = "升速*10"
            Me.Button3.Text = "降速*1"
            Me.Button4.Text = "降速*10"

            ' These labels sit outside the group boxes captioned above. They cover intake
            ' pressure, the left and right air-filter differentials, turbo intake temperature,
            ' left and right exhaust temperatures, intercooler temperature, fuel and lube filter
            ' differentials, throttle percent and crankcase pressure, then exhaust ports from
            ' LblC_332 onward.
            Me.LblC_321.Text = "进气压力"
            Me.LblC_322.Text = "空滤压差左"
            Me.LblC_323.Text = "空滤压差右"
            Me.LblC_324.Text = "涡轮进气温度"
            Me.LblC_325.Text = "左排气温度"
            Me.LblC_326.Text = "右排气温度"
            Me.LblC_327.Text = "中冷温度"
            Me.LblC_328.Text = "燃油滤压差"
            Me.LblC_329.Text = "滑油滤压差"
            Me.LblC_330.Text = "油门百分比"
            Me.LblC_331.Text = "曲轴箱压力"
            Me.LblC_332.Text = "排气口1温度"
            Me.LblC_333.Text = "排气口2温度"
            Me.LblC_334.Text = "排气口3温度"
            Me.LblC_335.Text = "排气口4温度"
            Me.LblC_336.Text = "排气口5温度"
            Me.LblC_337.Text = "排气口6温度"
            Me.LblC_338.Text = "排气口7温度"
            Me.LblC_339.Text = "排气口8温度"

            ' Exhaust ports 9 to 20 continue on LblC_340 to LblC_351, one port per control, and
            ' LblC_352 holds the ash-percentage caption.
            Me.LblC_340.Text = "排气口9温度"
            Me.LblC_341.Text = "排气口10温度"
            Me.LblC_342.Text = "排气口11温度"
            Me.LblC_343.Text = "排气口12温度"
            Me.LblC_344.Text = "排气口13温度"
            Me.LblC_345.Text = "排气口14温度"
            Me.LblC_346.Text = "排气口15温度"
            Me.LblC_347.Text = "排气口16温度"
            Me.LblC_348.Text = "排气口17温度"
            Me.LblC_349.Text = "排气口18温度"
            Me.LblC_350.Text = "排气口19温度"
            Me.LblC_351.Text = "排气口20温度"
            Me.LblC_352.Text = "灰分百分比"

        ElseIf Common.Language = Common._Language.TW Then
            ' The Traditional Chinese branch mirrors the Simplified branch control for control,
            ' with only the characters changed. An edit to one Chinese branch usually needs the
            ' matching edit in the other.
            Me.GroupBox1.Text = "發動機信息"
            Me.LblC_11.Text = "發動機轉速"
            Me.LblC_12.Text = "充電機電壓"
            Me.LblC_13.Text = "電池電壓"
            Me.LblC_14.Text = "功率電源"
            Me.LblC_15.Text = "PWM輸出1"
            Me.LblC_16.Text = "PWM輸出2"

            Me.GroupBox2.Text = "傳感器信息"
            Me.LblC_20.Text = "溫度傳感器"
            Me.LblC_21.Text = "油壓傳感器"
            Me.LblC_22.Text = "可編程傳感器1"
            Me.LblC_23.Text = "可編程傳感器2"
            Me.LblC_24.Text = "可編程傳感器3"
            Me.LblC_25.Text = "可編程傳感器4"
            Me.LblC_26.Text = "可編程傳感器5"
            Me.LblC_27.Text = "可編程傳感器6"

            Me.GroupBox3.Text = "增强信息"
            Me.LblC_31.Text = "燃油壓力"
            Me.LblC_32.Text = "燃油溫度"
            Me.LblC_33.Text = "機油溫度"
            Me.LblC_34.Text = "進氣口溫度"
            Me.LblC_35.Text = "排氣口溫度"
            Me.LblC_36.Text = "渦輪壓力"
            Me.LblC_37.Text = "冷却液位"
            Me.LblC_38.Text = "冷却液壓力"
            Me.LblC_39.Text = "燃油消耗"
            Me.LblC_310.Text = "累計燃油消耗"
            Me.LblC_311.Text = "發動機負載率"
            Me.LblC_313.Text = "扭矩百分比"
            Me.LblC_314.Text = "燃油中有水"
            Me.LblC_315.Text = "尿素液位"
            Me.LblC_316.Text = "DPF烟塵負載率"
            Me.LblC_317.Text = "SCR進氣溫度"
            Me.LblC_318.Text = "SCR出口溫度"
            Me.LblC_319.Text = "ECU累計運行時間"
            Me.LblC_320.Text = "DPF出口溫度"

            Me.GroupBox4.Text = "輸入口"
            Me.LblC_41.Text = "輸入口 1"
            Me.LblC_42.Text = "輸入口 2"
            Me.LblC_43.Text = "輸入口 3"
            Me.LblC_44.Text = "輸入口 4"
            Me.LblC_45.Text = "輸入口 5"
            Me.LblC_46.Text = "輸入口 6"
            Me.LblC_47.Text = "輸入口 7"
            Me.LblC_48.Text = "輸入口 8"
            Me.LblC_411.Text = "緊急停機"

            Me.GroupBox5.Text = "運行"
            Me.LblC_51.Text = "本次運行"
            Me.LblC_52.Text = "累計運行"
            Me.LblC_53.Text = "累計開機次數"

            Me.GroupBox8.Text = "輸出口"
            Me.LblC_81.Text = "輸出口 1"
            Me.LblC_82.Text = "輸出口 2"
            Me.LblC_83.Text = "輸出口 3"
            Me.LblC_84.Text = "輸出口 4"
            Me.LblC_85.Text = "輸出口 5"
            Me.LblC_86.Text = "輸出口 6"
            Me.LblC_87.Text = "輸出口 7"
            Me.LblC_88.Text = "輸出口 8"
            Me.LblC_Start.Text = "起動繼電器輸出"

            ' The output and no-output captions for the eight button pairs, in Traditional
            ' characters.
            Me.Btn_11.Text = "輸出"
            Me.Btn_12.Text = "不輸"
            Me.Btn_21.Text = "輸出"
            Me.Btn_22.Text = "不輸"
            Me.Btn_31.Text = "輸出"
            Me.Btn_32.Text = "不輸"
            Me.Btn_41.Text = "輸出"
            Me.Btn_42.Text = "不輸"
            Me.Btn_51.Text = "輸出"
            Me.Btn_52.Text = "不輸"
            Me.Btn_61.Text = "輸出"
            Me.Btn_62.Text = "不輸"
            Me.Btn_71.Text = "輸出"
            Me.Btn_72.Text = "不輸"
            Me.Btn_81.Text = "輸出"
            Me.Btn_82.Text = "不輸"

            Me.GroupBox10.Text = "模塊日期和時間"
            Me.LblC_101.Text = "日期"
            Me.LblC_102.Text = "時間"

            Me.GroupBox11.Text = "發動機狀態及延時"
            Me.LblC_111.Text = "發動機狀態"
            Me.LblC_112.Text = "延時"

            Me.GroupBox12.Text = "維護"
            Me.LblC_1201.Text = "維護1"
            Me.LblC_1202.Text = "維護2"
            Me.LblC_1203.Text = "維護3"
            Me.LblC_1204.Text = "維護4"
            Me.LblC_1205.Text = "維護5"
            Me.LblC_1206.Text = "維護6"
            Me.LblC_1207.Text = "維護7"
            Me.LblC_1208.Text = "維護8"
            Me.LblC_1209.Text = "維護9"
            Me.LblC_1210.Text = "維護10"
            Me.LblC_1211.Text = "維護11"
            Me.LblC_1212.Text = "維護12"
            Me.LblC_1213.Text = "維護13"
            Me.LblC_1214.Text = "維護14"
            Me.LblC_1215.Text = "維護15"

            Me.GroupBox15.Text = "報警"
            Me.Lbl_Alarm1.Text = "停機報警"
            Me.Lbl_Alarm4.Text = "警  告"
            Me.Lbl_Alarm5.Text = "指  示"

            ' The speed-button captions keep the same *1 and *10 suffixes as the Simplified
            ' branch, so the step size stays visible whichever Chinese script is active.
            Me.Button1.Text = "升速*1"
            Me.Button2.Text = "升速*10"
            Me.Button3.Text = "降速*1"
            Me.Button4.Text = "降速*10"

            ' Intake, filter, throttle, crankcase and exhaust-port captions, in the same control
            ' order as in the Simplified branch.
            Me.LblC_321.Text = "進氣壓力"
            Me.LblC_322.Text = "空濾壓差左"
            Me.LblC_323.Text = "空濾壓差右"
            Me.LblC_324.Text = "渦輪進氣溫度"
            Me.LblC_325.Text = "左排氣溫度"
            Me.LblC_326.Text = "右排氣溫度"
            Me.LblC_327.Text = "中冷溫度"
            Me.LblC_328.Text = "燃油濾壓差"
            Me.LblC_329.Text = "滑油濾壓差"
            Me.LblC_330.Text = "油門百分比"
            Me.LblC_331.Text = "曲軸箱壓力"
            Me.LblC_332.Text = "排氣口1溫度"
            Me.LblC_333.Text = "排氣口2溫度"
            Me.LblC_334.Text = "排氣口3溫度"
            Me.LblC_335.Text = "排氣口4溫度"
            Me.LblC_336.Text = "排氣口5溫度"
            Me.LblC_337.Text = "排氣口6溫度"
            Me.LblC_338.Text = "排氣口7溫度"
            Me.LblC_339.Text = "排氣口8溫度"

            Me.LblC_340.Text = "排氣口9溫度"
            Me.LblC_341.Text = "排氣口10溫度"
            Me.LblC_342.Text = "排氣口11溫度"
            Me.LblC_343.Text = "排氣口12溫度"
            Me.LblC_344.Text = "排氣口13溫度"
            Me.LblC_345.Text = "排氣口14溫度"
            Me.LblC_346.Text = "排氣口15溫度"
            Me.LblC_347.Text = "排氣口16溫度"
            Me.LblC_348.Text = "排氣口17溫度"
            Me.LblC_349.Text = "排氣口18溫度"
            Me.LblC_350.Text = "排氣口19溫度"
            Me.LblC_351.Text = "排氣口20溫度"
            Me.LblC_352.Text = "灰分百分比"


        Else
            ' The English fallback. It sets the same controls as the Chinese branches, but several
            ' captions are abbreviated, such as "Fuel Pres." and "Turbo Pres.", presumably to fit
            ' the space the Chinese text takes up.
            Me.GroupBox1.Text = "Engine Info"
            Me.LblC_11.Text = "Engine Speed"
            Me.LblC_12.Text = "Charger Voltage D+"
            Me.LblC_13.Text = "Battery Volt"
            Me.LblC_14.Text = "Power Voltage"
            Me.LblC_15.Text = "PWM Output 1"
            Me.LblC_16.Text = "PWM Output 2"

            Me.GroupBox2.Text = "Sensor Info"
            Me.LblC_20.Text = "Temperature Sensor"
            Me.LblC_21.Text = "Oil Pressure Sensor"
            Me.LblC_22.Text = "Flexible Sensor 1"
            Me.LblC_23.Text = "Flexible Sensor 2"
            Me.LblC_24.Text = "Flexible Sensor 3"
            Me.LblC_25.Text = "Flexible Sensor 4"
            Me.LblC_26.Text = "Flexible Sensor 5"
            Me.LblC_27.Text = "Flexible Sensor 6"

            Me.GroupBox3.Text = "More Info"
            Me.LblC_31.Text = "Fuel Pres."
            Me.LblC_32.Text = "Fuel Temp"
            Me.LblC_33.Text = "Oil Temp"
            Me.LblC_34.Text = "Inlet Temp"
            Me.LblC_35.Text = "Exhaust Temp"
            Me.LblC_36.Text = "Turbo Pres."
            Me.LblC_37.Text = "Coolant Level"
            Me.LblC_38.Text = "Coolant Pres."
            Me.LblC_39.Text = "Fuel Used"
            Me.LblC_310.Text = "Total Fuel Used"
            Me.LblC_311.Text = "Load Ratio"
            Me.LblC_313.Text = "Torque Percent"
            Me.LblC_314.Text = "Water In Fuel"
            Me.LblC_315.Text = "DEF Level"
            Me.LblC_316.Text = "DPF Soot Load"
            Me.LblC_317.Text = "SCR Intake Temp"
            Me.LblC_318.Text = "SCR Outlet Temp"
            Me.LblC_319.Text = "ECU Total Run Time"
            Me.LblC_320.Text = "DPF Outlet Temp"

            Me.GroupBox4.Text = "Inputs"
            Me.LblC_41.Text = "Input 1"
            Me.LblC_42.Text = "Input 2"
            Me.LblC_43.Text = "Input 3"
            Me.LblC_44.Text = "Input 4"
            Me.LblC_45.Text = "Input 5"
            Me.LblC_46.Text = "Input 6"
            Me.LblC_47.Text = "Input 7"
            Me.LblC_48.Text = "Input 8"
            Me.LblC_411.Text = "Emergency Stop"

            Me.GroupBox5.Text = "Run"
            Me.LblC_51.Text = "Current Run"
            Me.LblC_52.Text = "Total Run"
            Me.LblC_53.Text = "Total Starts"

            Me.GroupBox8.Text = "Outputs"
            Me.LblC_81.Text = "Output 1"
            Me.LblC_82.Text = "Output 2"
            Me.LblC_83.Text = "Output 3"
            Me.LblC_84.Text = "Output 4"
            Me.LblC_85.Text = "Output 5"
            Me.LblC_86.Text = "Output 6"
            Me.LblC_87.Text = "Output 7"
            Me.LblC_88.Text = "Output 8"
            Me.LblC_Start.Text = "Start Relay"

            ' Single-letter Y and N captions stand for output and no output on each of the eight
            ' button pairs.
            Me.Btn_11.Text = "Y"
            Me.Btn_12.Text = "N"
            Me.Btn_21.Text = "Y"
            Me.Btn_22.Text = "N"
            Me.Btn_31.Text = "Y"
            Me.Btn_32.Text = "N"
            Me.Btn_41.Text = "Y"
            Me.Btn_42.Text = "N"
            Me.Btn_51.Text = "Y"
            Me.Btn_52.Text = "N"
            Me.Btn_61.Text = "Y"
            Me.Btn_62.Text = "N"
            Me.Btn_71.Text = "Y"
            Me.Btn_72.Text = "N"
            Me.Btn_81.Text = "Y"
            Me.Btn_82.Text = "N"

            Me.GroupBox10.Text = "Module Date and Time"
            Me.LblC_101.Text = "Date"
            Me.LblC_102.Text = "Time"

            Me.GroupBox11.Text = "Engine Status And Delay"
            Me.LblC_111.Text = "Engine Status"
            Me.LblC_112.Text = "Delay"

            ' Maintenance captions spell out the word and the index, from "Maintenance 1" to
            ' "Maintenance 15".
            Me.GroupBox12.Text = "Maintenance"
            Me.LblC_1201.Text = "Maintenance 1"
            Me.LblC_1202.Text = "Maintenance 2"
            Me.LblC_1203.Text = "Maintenance 3"
            Me.LblC_1204.Text = "Maintenance 4"
            Me.LblC_1205.Text = "Maintenance 5"
            Me.LblC_1206.Text = "Maintenance 6"
            Me.LblC_1207.Text = "Maintenance 7"
            Me.LblC_1208.Text = "Maintenance 8"
            Me.LblC_1209.Text = "Maintenance 9"
            Me.LblC_1210.Text = "Maintenance 10"
            Me.LblC_1211.Text = "Maintenance 11"
            Me.LblC_1212.Text = "Maintenance 12"
            Me.LblC_1213.Text = "Maintenance 13"
            Me.LblC_1214.Text = "Maintenance 14"
            Me.LblC_1215.Text = "Maintenance 15"

            ' Alarm captions are single English words, with none of the internal spacing used in
            ' the Chinese text.
            Me.GroupBox15.Text = "Alarms"
            Me.Lbl_Alarm1.Text = "Shutdown"
            Me.Lbl_Alarm4.Text = "Warn"
            Me.Lbl_Alarm5.Text = "Indication"

            ' Raise and drop captions keep the same *1 and *10 step markers as the Chinese
            ' branches.
            Me.Button1.Text = "Raise Speed*1"
            Me.Button2.Text = "Raise Speed*10"
            Me.Button3.Text = "Drop Speed*1"
            Me.Button4.Text = "Drop Speed*10"

            ' These English captions are compact run-together forms such as "AirFilterDiffL" and
            ' "CrankcaseP.", while the exhaust-port captions written as words follow.
            Me.LblC_321.Text = "IntakePress."
            Me.LblC_322.Text = "AirFilterDiffL"
            Me.LblC_323.Text = "AirFilterDiffR"
            Me.LblC_324.Text = "IntakeTemp"
            Me.LblC_325.Text = "ExTempL"
            Me.LblC_326.Text = "ExTempR"
            Me.LblC_327.Text = "EngineTemp3"
            Me.LblC_328.Text = "FuelFilter"
            Me.LblC_329.Text = "OilFilter"
            Me.LblC_330.Text = "GasPedalPP"
            Me.LblC_331.Text = "CrankcaseP."
            Me.LblC_332.Text = "Exhaust Port 1"
            Me.LblC_333.Text = "Exhaust Port 2"
            Me.LblC_334.Text = "Exhaust Port 3"
            Me.LblC_335.Text = "Exhaust Port 4"
            Me.LblC_336.Text = "Exhaust Port 5"
            Me.LblC_337.Text = "Exhaust Port 6"
            Me.LblC_338.Text = "Exhaust Port 7"
            Me.LblC_339.Text = "Exhaust Port 8"

            Me.LblC_340.Text = "Exhaust Port 9"
            Me.LblC_341.Text = "Exhaust Port 10"
            Me.LblC_342.Text = "Exhaust Port 11"
            Me.LblC_343.Text = "Exhaust Port 12"
            Me.LblC_344.Text = "Exhaust Port 13"
            Me.LblC_345.Text = "Exhaust Port 14"
            Me.LblC_346.Text = "Exhaust Port 15"
            Me.LblC_347.Text = "Exhaust Port 16"
            Me.LblC_348.Text = "Exhaust Port 17"
            Me.LblC_349.Text = "Exhaust Port 18"
            Me.LblC_350.Text = "Exhaust Port 19"
            Me.LblC_351.Text = "Exhaust Port 20"
            Me.LblC_352.Text = "Ash Percent"
        End If
    End Sub

    ''' <summary>
    ''' Handles the raise-by-1 button. Like the other three handlers, it only overwrites the shared
    ''' RemoteControl value and does no sending or checking of its own.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Code 35 is paired with the raise-by-1 caption. Each click writes the same value again,
        ' so two quick clicks store 35 twice rather than queuing two commands.
        SmartGenHEM.Common.ComCmd.RemoteControl = 35
    End Sub

    ''' <summary>
    ''' Handles the raise-by-10 button.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Code 37 is paired with the raise-by-10 caption. The four handlers use 35 to 38, with the
        ' raise and drop codes interleaved: 35 raises by 1, 36 drops by 1, 37 raises by 10 and 38
        ' drops by 10.
        SmartGenHEM.Common.ComCmd.RemoteControl = 37
    End Sub

    ''' <summary>
    ''' Handles the drop-by-1 button and writes code 36.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        SmartGenHEM.Common.ComCmd.RemoteControl = 36
    End Sub

    ''' <summary>
    ''' Handles the drop-by-10 button.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Code 38 is paired with the drop-by-10 caption. A click on any other speed button before
        ' the stored value is read replaces this code, because all four handlers write the same
        ' field.
        SmartGenHEM.Common.ComCmd.RemoteControl = 38
    End Sub

End Class
