' Puts captions on the generator status form's group boxes, labels and buttons in the current UI
' language, and gives four buttons the job of issuing speed-change remote commands. Linguister
' first copies the 4100 variants of the three GensState text tables into their active slots. It
' then picks one caption set from SmartGenHEM.Common.Language: simplified Chinese, TW (traditional
' Chinese), or English for any other value. The click handlers only store a numeric code in
' ComCmd.RemoteControl, and nothing in this form reads that value back. Linguister assigns the
' same controls in every branch, so calling it again after a language change relabels the whole
' form.
Partial Public Class Frm_GensState
    Inherits System.Windows.Forms.Form

    '语言设置子程序
    Private Sub Linguister()
        ' These three assignments run before the language test, so all three active GensState
        ' tables (Chinese, TW, English) take the 4100 values whichever branch is chosen below. If
        ' one were dropped, that language's active table would keep whatever value it held before
        ' this call.
        ParaSet_HEM4300RCU.GensState_C = ParaSet_HEM4300RCU.GensState4100_C
        ParaSet_HEM4300RCU.GensState_TW = ParaSet_HEM4300RCU.GensState4100_TW
        ParaSet_HEM4300RCU.GensState_E = ParaSet_HEM4300RCU.GensState4100_E
        ' The branches are tested in order: Chinese, then TW. Every other Language value,
        ' including any added later, falls through to the English captions in the Else branch.
        If SmartGenHEM.Common.Language = Global.SmartGenHEM.Common._Language.Chinese Then
            ' Each group box caption is set just before the labels inside it, and the label number
            ' prefix follows the group (LblC_1x in GroupBox1, LblC_2x in GroupBox2, and so on).
            ' Keep this pairing when adding rows so the three branches stay easy to compare.
            Me.GroupBox1.Text = "发动机信息"
            Me.LblC_11.Text = "发动机转速"
            Me.LblC_12.Text = "充电机电压"
            Me.LblC_13.Text = "电池电压"
            Me.LblC_14.Text = "功率电源"
            Me.LblC_15.Text = "PWM输出1"
            Me.LblC_16.Text = "PWM输出2"

            ' The six programmable sensor labels, LblC_22 to LblC_27, are numbered 1 to 6 in the
            ' caption text. In the English branch these same six rows are called Flexible Sensor.
            Me.GroupBox2.Text = "传感器信息"
            Me.LblC_20.Text = "温度传感器"
            Me.LblC_21.Text = "油压传感器"
            Me.LblC_22.Text = "可编程传感器1"
            Me.LblC_23.Text = "可编程传感器2"
            Me.LblC_24.Text = "可编程传感器3"
            Me.LblC_25.Text = "可编程传感器4"
            Me.LblC_26.Text = "可编程传感器5"
            Me.LblC_27.Text = "可编程传感器6"

            ' Under the third group the numbering skips LblC_312. This branch, and both other
            ' branches, leave that label untouched, so it keeps whatever text it had before
            ' Linguister ran.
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

            ' LblC_41 to LblC_48 map to inputs 1 to 8 in order. LblC_411 holds the emergency stop
            ' caption, not a ninth numbered input.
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

            ' LblC_81 to LblC_88 caption outputs 1 to 8. LblC_Start captions the start relay row,
            ' which has no button pair of its own here.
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
            ' Each numbered output n has two buttons: Btn_n1 is the output (on) choice and Btn_n2
            ' the no-output (off) choice. For example, Btn_31 and Btn_32 belong to output 3, so
            ' all sixteen buttons are set in pairs.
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

            Me.GroupBox10.Text = "模块日期和时间"
            Me.LblC_101.Text = "日期"
            Me.LblC_102.Text = "时间"

            Me.GroupBox11.Text = "发动机状态及延时"
            Me.LblC_111.Text = "发动机状态"
            Me.LblC_112.Text = "延时"

            ' The fifteen maintenance labels LblC_1201 to LblC_1215 carry a two-digit suffix, so
            ' label 1210 is maintenance item 10, not 1 followed by 0.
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

            ' Only Lbl_Alarm1, Lbl_Alarm4 and Lbl_Alarm5 get captions in any branch. Within each
            ' language, they name the shutdown, warning and indication alarm classes.
            Me.GroupBox15.Text = "报警"
            Me.Lbl_Alarm1.Text = "停机报警"
            Me.Lbl_Alarm4.Text = "警  告"
            Me.Lbl_Alarm5.Text = "指  示"

            ' The *1 and *10 suffixes match the handlers below: Button1 and Button3 send the
            ' single-step codes, and Button2 and Button4 send the ten-step codes.
            Me.Button1.Text = "升速*1"
            Me.Button2.Text = "升速*10"
            Me.Button3.Text = "降速*1"
            Me.Button4.Text = "降速*10"

            ' The motor rows (LblC_270 to LblC_272 and LblC_280) and the SOC, relay and mode rows
            ' are not inside a group box assignment. Their numbering also skips values, such as
            ' 273, 274, 276 and 279, which receive no caption in any branch.
            Me.LblC_270.Text = "电机电压"
            Me.LblC_271.Text = "电机电流"
            Me.LblC_272.Text = "电机扭矩"

            ' SOC is written identically in all three branches, so it reads the same whatever the
            ' language.
            Me.LblC_275.Text = "SOC"
            Me.LblC_277.Text = "RL1继电器状态"
            Me.LblC_278.Text = "当前模式"
            Me.LblC_280.Text = "电机功率"

        ElseIf SmartGenHEM.Common.Language = Global.SmartGenHEM.Common._Language.TW Then
            ' The TW branch mirrors the Chinese branch label for label, in the same order. Any
            ' control added to one branch must also be added to both others, or it will keep the
            ' previous language's text after the user switches language.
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

            Me.Button1.Text = "升速*1"
            Me.Button2.Text = "升速*10"
            Me.Button3.Text = "降速*1"
            Me.Button4.Text = "降速*10"

            Me.LblC_270.Text = "電機電壓"
            Me.LblC_271.Text = "電機電流"
            Me.LblC_272.Text = "電機扭矩"

            Me.LblC_275.Text = "SOC"
            Me.LblC_277.Text = "RL1繼電器狀態"
            Me.LblC_278.Text = "當前模式"
            Me.LblC_280.Text = "電機功率"
        Else
            ' The English branch assigns the same controls as the two Chinese branches. The only
            ' differences are that some captions are shortened to fit, such as Y and N for the
            ' output buttons and RL1 for the relay label.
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
            ' Y and N stand in for the longer output and no-output captions used in the Chinese
            ' branches. The pairing rule is unchanged: the n1 button is Y and the n2 button is N.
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

            Me.GroupBox15.Text = "Alarms"
            Me.Lbl_Alarm1.Text = "Shutdown"
            Me.Lbl_Alarm4.Text = "Warn"
            Me.Lbl_Alarm5.Text = "Indication"

            Me.Button1.Text = "Raise Speed*1"
            Me.Button2.Text = "Raise Speed*10"
            Me.Button3.Text = "Drop Speed*1"
            Me.Button4.Text = "Drop Speed*10"

            Me.LblC_270.Text = "Motor Voltage"
            Me.LblC_271.Text = "Motor Current"
            Me.LblC_272.Text = "Motor Torque"

            Me.LblC_275.Text = "SOC"
            ' Here the relay caption is just RL1, while both Chinese branches append the words for
            ' relay status.
            Me.LblC_277.Text = "RL1"
            Me.LblC_278.Text = "Mode"
            Me.LblC_280.Text = "Motor Power"

        End If
    End Sub

    '加速1
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Codes pair up by step size. 35 raises and 36 lowers by the single step, while 37 raises
        ' and 38 lowers by the ten-step amount. This handler and the next three only store the
        ' code in the shared ComCmd object and send nothing themselves.
        SmartGenHEM.Common.ComCmd.RemoteControl = 35
    End Sub
    '加速10
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The raise-by-ten code is 37, two above the raise-by-one code 35, not 36. A new button
        ' must use the value from this scheme, not the next integer.
        SmartGenHEM.Common.ComCmd.RemoteControl = 37
    End Sub
    '减速1
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The lower-by-one code is 36, between the two raise codes. This breaks the label order,
        ' where Button3 comes after Button2.
        SmartGenHEM.Common.ComCmd.RemoteControl = 36
    End Sub
    '减速10
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The lower-by-ten code is 38, completing the 35 to 38 set. Clicking any two of these
        ' buttons in quick succession overwrites RemoteControl, so only the last stored code
        ' remains in the field.
        SmartGenHEM.Common.ComCmd.RemoteControl = 38
    End Sub


   End Class
