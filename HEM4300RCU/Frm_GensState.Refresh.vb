Imports SmartGenHEM.Common

Partial Public Class Frm_GensState
    Inherits Form

    ''' <summary>
    ''' Runs on each Timer1 tick and redraws the status form from the shared buffers RealTimeData,
    ''' RealTimeData270 and BitData, together with the configuration tables BigConfig_Sensor,
    ''' BigConfig_Engine and BigConfig_Maintenance. The order of the sections matters in a few
    ''' places. Get_Monitor_string runs before any caption reads Monitor_string. The shutdown,
    ''' warning and indication sections reuse one scratch array, Alarms6, refilling it between
    ''' sections. The last list contents are kept in Alarms1Str, Alarms4Str and Alarms5Str between
    ''' ticks so that the three list boxes are rebuilt only when their contents change.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' These counters are locals, so they start at zero on each tick. They also serve as the
        ' next free slot in Alarms1, Alarms4 and Alarms5.
        Dim AlarmCnt As Byte
        Dim WarningCnt As Byte
        Dim IndicateCnt As Byte
        ' i and j are UInt16 loop indexes reused by several loops. The bit loops address BitData
        ' words as 1 + i, 13 + i or 25 + i, and texts as i * 16 + j. The list-rebuild loops later
        ' reuse both of them as plain counters.
        Dim i As UInt16
        Dim j As UInt16


        ' The timer is stopped while the handler runs, so a slow tick cannot start again before it
        ' ends. Everything below stays inside the Try so that the Finally can turn the timer back
        ' on.
        Timer1.Enabled = False

        ' Monitor reads are turned off while a configuration write is pending and turned back on
        ' when it is not.
        If ComCmd.WConfig = True Then
            ' Both branches run before the Try, so this flag is updated even on a tick that leaves
            ' early because of a communication error.
            ComCmd.ReadMonitorData = False
        Else
            ComCmd.ReadMonitorData = True
        End If

        ' Capacity is taken from sensor config entry 503 before the error check, so it is
        ' refreshed on every tick, even while the link is reported down.
        Me.Capacity = BigConfig_Sensor.ConfigList(503).ModValue


        Try

            ' On a data or link error the view is reset and the live groups are disabled. The rest
            ' of the update is skipped.
            If ComData_Err = True Or Com_Err = True Then
                ' On this path none of the label updates below run for the tick, so the form keeps
                ' whatever InitView leaves it showing until both error flags clear.
                InitView()
                GroupBox3.Enabled = False
                Panel2.Enabled = False
                Exit Sub
            Else
                ' GroupBox3 is not re-enabled here. That is decided further down by engine config
                ' entry 0, so after an error clears the engine group comes back only if that entry
                ' is nonzero.
                Panel2.Enabled = True
            End If

            ' This refreshes Monitor_string before the label code below reads its user texts.
            Get_Monitor_string()

            '转速
            If RealTimeData(3) = &H7FFF Then
                ' Each reading here and below uses the same three-way test. &H7FFF shows as
                ' "++++", &H7FFE shows as "####", and any other value is formatted with its unit.
                ' The two codes are checked on the raw word before any scaling, so they never
                ' reach the formatting branch.
                LblV_11.Text = "++++ r/min "
            ElseIf RealTimeData(3) = &H7FFE Then
                LblV_11.Text = "#### r/min "
            Else
                ' Speed is shown unscaled, so a raw 1500 shows as "1500 r/min ", including the
                ' trailing space.
                LblV_11.Text = RealTimeData(3) & " r/min "
            End If

            '电压A类
            If RealTimeData(5) = &H7FFF Then
                LblV_12.Text = "++++ V"
            ElseIf RealTimeData(5) = &H7FFE Then
                LblV_12.Text = "#### V"
            Else
                ' The value is in tenths of a volt, so 2305 shows as "230.5 V".
                LblV_12.Text = Format(RealTimeData(5) / 10, "###0.0") & " V "
            End If


            '电压B类
            If RealTimeData(4) = &H7FFF Then
                ' The three voltage labels do not follow index order. RealTimeData(5) feeds
                ' LblV_12, RealTimeData(4) feeds LblV_13 and RealTimeData(6) feeds LblV_14, and
                ' all three use the same tenths-of-a-volt scaling.
                LblV_13.Text = "++++ V"
            ElseIf RealTimeData(4) = &H7FFE Then
                LblV_13.Text = "#### V"
            Else
                LblV_13.Text = Format(RealTimeData(4) / 10, "###0.0") & " V"
            End If


            '电压C类
            If RealTimeData(6) = &H7FFF Then
                LblV_14.Text = "++++ V"
            ElseIf RealTimeData(6) = &H7FFE Then
                LblV_14.Text = "#### V"
            Else
                LblV_14.Text = Format(RealTimeData(6) / 10, "###0.0") & " V"
            End If

            '电流A类
            If RealTimeData(7) = &H7FFF Then
                LblV_15.Text = "++++ mA"
            ElseIf RealTimeData(7) = &H7FFE Then
                LblV_15.Text = "#### mA"
            Else
                ' Currents are shown unscaled in mA. RealTimeData(7) feeds LblV_15 and
                ' RealTimeData(8) feeds LblV_16, so a raw 120 shows as "120 mA".
                LblV_15.Text = RealTimeData(7) & " mA"
            End If

            '电流B类
            If RealTimeData(8) = &H7FFF Then
                LblV_16.Text = "++++ mA"
            ElseIf RealTimeData(8) = &H7FFE Then
                LblV_16.Text = "#### mA"
            Else
                LblV_16.Text = RealTimeData(8) & " mA"
            End If

            ' When engine config entry 0 is zero, the engine group is disabled and every "LblV"
            ' label in it shows "- - -". The loop variable is typed Label, so GroupBox3 may hold
            ' only labels.
            If BigConfig_Engine.ConfigList(0).ModValue = 0 Then
                GroupBox3.Enabled = False
                For Each ctrl As Label In GroupBox3.Controls
                    If ctrl.Name.StartsWith("LblV") Then
                        ' The placeholder here is "- - -", unlike the "++++" text used for
                        ' disabled sensors further down. It overwrites whatever an earlier tick
                        ' put in these labels.
                        ctrl.Text = "- - -"
                    End If
                Next
            Else
                ' This is set again on every tick that reaches this branch. It therefore also
                ' undoes the disable from the communication-error path once the link is back.
                GroupBox3.Enabled = True

                '机油压力传感器
                If RealTimeData(36) = &H7FFF Then
                    LblV_31.Text = "++++kPa"
                ElseIf RealTimeData(36) = &H7FFE Then
                    LblV_31.Text = "####kPa"
                Else
                    ' Pressures in this group are shown unscaled and with no space before the
                    ' unit, so a raw 300 shows as "300kPa".
                    LblV_31.Text = RealTimeData(36) & "kPa"
                End If

                '温度传感器
                If RealTimeData(37) = &H7FFF Then
                    LblV_32.Text = "++++℃,++++℉"
                ElseIf RealTimeData(37) = &H7FFE Then
                    LblV_32.Text = "####℃,####℉"
                Else
                    ' Cint16 reads the word as signed, so temperatures below zero show correctly.
                    ' Fahrenheit is 32 + C × 1.8, so 25 shows as "25℃,77℉" and -40 as "-40℃,-40℉".
                    LblV_32.Text = Cint16(RealTimeData(37)) & "℃," & _
                                Format(32 + Cint16(RealTimeData(37)) * 1.8, "###") & "℉"
                End If


                '冷却温度传感器
                If RealTimeData(38) = &H7FFF Then
                    LblV_33.Text = "++++℃,++++℉"
                ElseIf RealTimeData(38) = &H7FFE Then
                    LblV_33.Text = "####℃,####℉"
                Else
                    LblV_33.Text = Cint16(RealTimeData(38)) & "℃," & _
                                Format(32 + Cint16(RealTimeData(38)) * 1.8, "###") & "℉"
                End If

                '地温温度传感器
                If RealTimeData(39) = &H7FFF Then
                    LblV_34.Text = "++++℃,++++℉"
                ElseIf RealTimeData(39) = &H7FFE Then
                    LblV_34.Text = "####℃,####℉"
                Else
                    LblV_34.Text = Cint16(RealTimeData(39)) & "℃," & _
                                Format(32 + Cint16(RealTimeData(39)) * 1.8, "###") & "℉"
                End If

                '进气温度传感器
                If RealTimeData(41) = &H7FFF Then
                    LblV_35.Text = "++++℃,++++℉"
                ElseIf RealTimeData(41) = &H7FFE Then
                    LblV_35.Text = "####℃,####℉"
                Else
                    LblV_35.Text = Cint16(RealTimeData(41)) & "℃," & _
                                Format(32 + Cint16(RealTimeData(41)) * 1.8, "###") & "℉"
                End If

                '进气压力传感器
                If RealTimeData(40) = &H7FFF Then
                    LblV_36.Text = "++++kPa"
                ElseIf RealTimeData(40) = &H7FFE Then
                    LblV_36.Text = "####kPa"
                Else
                    LblV_36.Text = RealTimeData(40) & "kPa"
                End If

                '油位传感器
                If RealTimeData(35) = &H7FFF Then
                    LblV_37.Text = "++++%"
                ElseIf RealTimeData(35) = &H7FFE Then
                    LblV_37.Text = "####%"
                Else
                    ' The level is shown unscaled, so a raw 75 shows as "75%".
                    LblV_37.Text = RealTimeData(35) & "%"
                End If

                '大气压力传感器
                If RealTimeData(34) = &H7FFF Then
                    LblV_38.Text = "++++kPa"
                ElseIf RealTimeData(34) = &H7FFE Then
                    LblV_38.Text = "####kPa"
                Else
                    LblV_38.Text = RealTimeData(34) & "kPa"
                End If

                '燃油流量传感器
                If RealTimeData(42) = &H7FFF Then
                    LblV_39.Text = "++++ L/h"
                ElseIf RealTimeData(42) = &H7FFE Then
                    LblV_39.Text = "#### L/h"
                Else
                    ' The value is in tenths of a litre per hour, so 125 shows as "12.5 L/h".
                    LblV_39.Text = Format(RealTimeData(42) / 10, "#######0.0") & " L/h"
                End If

                '燃油罐液位传感器
                LblV_310.Text = CU16toInt32(RealTimeData(44), RealTimeData(43), False) & "L"

                '曲轴相位角
                If RealTimeData(47) = &H7FFF Then
                    LblV_311.Text = "++++ %"
                ElseIf RealTimeData(47) = &H7FFE Then
                    LblV_311.Text = "#### %"
                Else
                    ' This reading passes through Cint16 like the temperatures, so a negative
                    ' value keeps its minus sign before " %".
                    LblV_311.Text = Cint16(RealTimeData(47)) & " %"
                End If


                '活塞规压力反馈1
                If RealTimeData(48) = &H7FFF Then
                    LblV_313.Text = "++++%"
                ElseIf RealTimeData(48) = &H7FFE Then
                    LblV_313.Text = "####%"
                Else
                    LblV_313.Text = Cint16(RealTimeData(48)) & " %"
                End If

                '活塞规压力反馈是否有效
                If RealTimeData(49) = &H7FFF Then
                    LblV_314.Text = "++++"
                ElseIf RealTimeData(49) = &H7FFE Then
                    LblV_314.Text = "####"
                Else
                    If RealTimeData(49) = 1 Then
                        ' Only the value 1 counts as "YES". Zero and any other value that is not
                        ' one of the two reserved codes show "NO".
                        LblV_314.Text = "YES"
                    Else
                        LblV_314.Text = "NO"
                    End If
                End If

                '活塞规压力反馈2
                If RealTimeData(50) = &H7FFF Then
                    LblV_315.Text = "++++ %"
                ElseIf RealTimeData(50) = &H7FFE Then
                    LblV_315.Text = "#### %"
                Else
                    ' Unlike RealTimeData(48) above, this value is not passed through Cint16, so
                    ' it is shown as stored rather than read as signed. The same holds for
                    ' RealTimeData(51) below.
                    LblV_315.Text = RealTimeData(50) & " %"
                End If

                '活塞规压力反馈1
                If RealTimeData(51) = &H7FFF Then
                    LblV_316.Text = "++++%"
                ElseIf RealTimeData(51) = &H7FFE Then
                    LblV_316.Text = "####%"
                Else
                    LblV_316.Text = RealTimeData(51) & " %"
                End If

                '尿素罐温度传感器1
                If RealTimeData(52) = &H7FFF Then
                    LblV_317.Text = "++++℃,++++℉"
                ElseIf RealTimeData(52) = &H7FFE Then
                    LblV_317.Text = "####℃,####℉"
                Else
                    LblV_317.Text = Cint16(RealTimeData(52)) & "℃," & _
                                Format(32 + Cint16(RealTimeData(52)) * 1.8, "###") & "℉"
                End If

                '尿素罐温度传感器2
                If RealTimeData(53) = &H7FFF Then
                    LblV_318.Text = "++++℃,++++℉"
                ElseIf RealTimeData(53) = &H7FFE Then
                    LblV_318.Text = "####℃,####℉"
                Else
                    LblV_318.Text = Cint16(RealTimeData(53)) & "℃," & _
                                Format(32 + Cint16(RealTimeData(53)) * 1.8, "###") & "℉"
                End If

                '累计运行时间
                If (CInt(RealTimeData(55)) << 16) + RealTimeData(54) = &H7FFFFFFF Then
                    ' The reserved-code tests join the words as RealTimeData(55) shifted left 16
                    ' plus RealTimeData(54), so RealTimeData(55) is the high half. The formatting
                    ' branch passes the words to CU16toInt32 in the same order.
                    LblV_319.Text = "++++h"
                ElseIf (CInt(RealTimeData(55)) << 16) + RealTimeData(54) = &H7FFFFFFE Then
                    LblV_319.Text = "####h"
                Else
                    ' The combined value is in tenths of an hour, so 12345 shows as "1234.5h".
                    LblV_319.Text = Format(CU16toInt32(RealTimeData(55), RealTimeData(54), False) / 10, "###0.0") & "h"
                End If

                '进气温度传感器
                If RealTimeData(56) = &H7FFF Then
                    LblV_320.Text = "++++℃,++++℉"
                ElseIf RealTimeData(56) = &H7FFE Then
                    LblV_320.Text = "####℃,####℉"
                Else
                    LblV_320.Text = Cint16(RealTimeData(56)) & "℃," & _
                                Format(32 + Cint16(RealTimeData(56)) * 1.8, "###") & "℉"
                End If
            End If

            ' When sensor config entry 1 is zero, the caption and value are greyed out and the
            ' value shows the "++++" text.
            If BigConfig_Sensor.ConfigList(1).ModValue = 0 Then
                LblC_20.Enabled = False
                LblV_20.Enabled = False
                LblV_20.Text = "++++℃,++++℉"
            Else
                '冷却液传感器
                If RealTimeData(11) = &H7FFF Then
                    LblV_20.Text = "++++℃,++++℉"
                ElseIf RealTimeData(11) = &H7FFE Then
                    LblV_20.Text = "####℃,####℉"
                Else
                    LblV_20.Text = Cint16(RealTimeData(11)) & "℃," & _
                                Format(32 + Cint16(RealTimeData(11)) * 1.8, "###") & "℉"
                End If
                ' The caption and the value are re-enabled on this path, so setting entry 1 back
                ' to nonzero restores them on the next tick.
                LblC_20.Enabled = True
                LblV_20.Enabled = True
            End If

            ' Sensor config entry 58 gates this pressure reading the same way entry 1 gates the
            ' reading above. When it is zero, LblC_21 and LblV_21 are greyed out and the "++++"
            ' text is shown for all three units.
            If BigConfig_Sensor.ConfigList(58).ModValue = 0 Then
                LblC_21.Enabled = False
                LblV_21.Enabled = False
                LblV_21.Text = "++++kPa,++++bar,++++psi"
            Else
                '机油压力传感器（蓝牌柴油机专用）
                If RealTimeData(13) = &H7FFF Then
                    LblV_21.Text = "++++kPa,++++bar,++++psi"
                ElseIf RealTimeData(13) = &H7FFE Then
                    LblV_21.Text = "####kPa,####bar,####psi"
                Else
                    ' kPa is converted to bar by dividing by 100 and to psi by multiplying by
                    ' 0.145. For example, 350 kPa shows as "350kPa,3.50bar,50.75psi".
                    LblV_21.Text = RealTimeData(13) & "kPa," & _
                                Format(RealTimeData(13) / 100, "0.00") & "bar," & _
                                Format(RealTimeData(13) * 0.145, "0.00") & "psi"

                End If
                LblC_21.Enabled = True
                LblV_21.Enabled = True
            End If


            '开关量/模拟量输入显示更新

            '可编程传感器
            If Trim(Monitor_string.传感器3字符串) = "" Then
                ' A blank or whitespace-only user text falls back to the built-in caption. Across
                ' the six blocks, the Monitor_string fields numbered 3 to 8 pair with
                ' ConfigSensorStr indexes 0 to 5 and with ReadConfigSensor slot arguments 1 to 6.
                LblC_22.Text = ConfigSensorStr(0)
            Else
                LblC_22.Text = Monitor_string.传感器3字符串
            End If
            ' The first argument is the sensor slot 1 to 6, and ConfigSensorStr is indexed one
            ' lower.
            ReadConfigSensor(1, Config_Sensor.传感器3类型, Config_Sensor.传感器3曲线类型, Config_Sensor.传感器3显示单位, _
                             JianKong.传感器3数值, LblC_22, LblV_22)

            If Trim(Monitor_string.传感器4字符串) = "" Then
                LblC_23.Text = ConfigSensorStr(1)
            Else
                LblC_23.Text = Monitor_string.传感器4字符串
            End If
            ReadConfigSensor(2, Config_Sensor.传感器4类型, Config_Sensor.传感器4曲线类型, Config_Sensor.传感器4显示单位, _
                             JianKong.传感器4数值, LblC_23, LblV_23)

            If Trim(Monitor_string.传感器5字符串) = "" Then
                LblC_24.Text = ConfigSensorStr(2)
            Else
                LblC_24.Text = Monitor_string.传感器5字符串
            End If
            ReadConfigSensor(3, Config_Sensor.传感器5类型, Config_Sensor.传感器5曲线类型, Config_Sensor.传感器5显示单位, _
                             JianKong.传感器5数值, LblC_24, LblV_24)

            If Trim(Monitor_string.传感器6字符串) = "" Then
                LblC_25.Text = ConfigSensorStr(3)
            Else
                LblC_25.Text = Monitor_string.传感器6字符串
            End If
            ReadConfigSensor(4, Config_Sensor.传感器6类型, Config_Sensor.传感器6曲线类型, Config_Sensor.传感器6显示单位, _
                             JianKong.传感器6数值, LblC_25, LblV_25)

            If Trim(Monitor_string.传感器7字符串) = "" Then
                LblC_26.Text = ConfigSensorStr(4)
            Else
                LblC_26.Text = Monitor_string.传感器7字符串
            End If
            ReadConfigSensor(5, Config_Sensor.传感器7类型, Config_Sensor.传感器7曲线类型, Config_Sensor.传感器7显示单位, _
                             JianKong.传感器7数值, LblC_26, LblV_26)

            If Trim(Monitor_string.传感器8字符串) = "" Then
                LblC_27.Text = ConfigSensorStr(5)
            Else
                LblC_27.Text = Monitor_string.传感器8字符串
            End If
            ReadConfigSensor(6, Config_Sensor.传感器8类型, Config_Sensor.传感器8曲线类型, Config_Sensor.传感器8显示单位, _
                             JianKong.传感器8数值, LblC_27, LblV_27)


            '--------------------------开关量输入显示--------------------------
            '开关量输入标签
            LblC_41.Text = GetInputString(Config_Input.开关量输入口1设置, Monitor_string.开关量输入口1显示字符串, 1)
            ' The third argument is the input port number, 1 to 8. It is passed together with that
            ' port's setting and its user text, and GetInputString returns the caption to show.
            LblC_42.Text = GetInputString(Config_Input.开关量输入口2设置, Monitor_string.开关量输入口2显示字符串, 2)
            LblC_43.Text = GetInputString(Config_Input.开关量输入口3设置, Monitor_string.开关量输入口3显示字符串, 3)
            LblC_44.Text = GetInputString(Config_Input.开关量输入口4设置, Monitor_string.开关量输入口4显示字符串, 4)
            LblC_45.Text = GetInputString(Config_Input.开关量输入口5设置, Monitor_string.开关量输入口5显示字符串, 5)
            LblC_46.Text = GetInputString(Config_Input.开关量输入口6设置, Monitor_string.开关量输入口6显示字符串, 6)
            LblC_47.Text = GetInputString(Config_Input.开关量输入口7设置, Monitor_string.开关量输入口7显示字符串, 7)
            LblC_48.Text = GetInputString(Config_Input.开关量输入口8设置, Monitor_string.开关量输入口8显示字符串, 8)

            '开关量输入状态显示图标    
            Call DigitalDisplayN(Pic_Input1, BitData(30), 1)            '开关量输入口1
            ' All eight inputs read the same word, BitData(30), with position arguments 1 to 8.
            ' Bit 0 of that word is tested directly below for the stop icon.
            Call DigitalDisplayN(Pic_Input2, BitData(30), 2)            '开关量输入口2
            Call DigitalDisplayN(Pic_Input3, BitData(30), 3)            '开关量输入口3
            Call DigitalDisplayN(Pic_Input4, BitData(30), 4)            '开关量输入口4
            Call DigitalDisplayN(Pic_Input5, BitData(30), 5)            '开关量输入口5
            Call DigitalDisplayN(Pic_Input6, BitData(30), 6)            '开关量输入口6
            Call DigitalDisplayN(Pic_Input7, BitData(30), 7)            '开关量输入口7
            Call DigitalDisplayN(Pic_Input8, BitData(30), 8)            '开关量输入口8
            If BitDataN(BitData(30), 0) Then
                ' A set bit 0 in BitData(30) shows the 急停_合 image and a clear bit shows 急停_断. The
                ' image is replaced on every tick, whether or not the bit changed.
                Pic_Stop.Image = My.Resources.急停_合
            Else
                Pic_Stop.Image = My.Resources.急停_断
            End If


            '--------------------------开关量输出--------------------------


            '开关量输出标签
            LblC_81.Text = GetOutputString(Config_Output.开关量输出口1设置, 1)
            ' Output captions get only the port setting and the port number, with no user text,
            ' unlike the input captions above.
            LblC_82.Text = GetOutputString(Config_Output.开关量输出口2设置, 2)
            LblC_83.Text = GetOutputString(Config_Output.开关量输出口3设置, 3)
            LblC_84.Text = GetOutputString(Config_Output.开关量输出口4设置, 4)
            LblC_85.Text = GetOutputString(Config_Output.开关量输出口5设置, 5)
            LblC_86.Text = GetOutputString(Config_Output.开关量输出口6设置, 6)
            LblC_87.Text = GetOutputString(Config_Output.开关量输出口7设置, 7)
            LblC_88.Text = GetOutputString(Config_Output.开关量输出口8设置, 8)

            '开关量输出状态显示 
            Call LedDisplayN1(Pic_Output1, BitData(34), 2)           '开关量输出口1
            ' Outputs 1 to 8 pass positions 2 to 9 of BitData(34), one higher than the port
            ' number, while position 1 of the same word goes to Pic_Start at the end of this
            ' group.
            Call LedDisplayN1(Pic_Output2, BitData(34), 3)           '开关量输出口2
            Call LedDisplayN1(Pic_Output3, BitData(34), 4)           '开关量输出口3
            Call LedDisplayN1(Pic_Output4, BitData(34), 5)           '开关量输出口4
            Call LedDisplayN1(Pic_Output5, BitData(34), 6)           '开关量输出口5
            Call LedDisplayN1(Pic_Output6, BitData(34), 7)           '开关量输出口6
            Call LedDisplayN1(Pic_Output7, BitData(34), 8)           '开关量输出口7
            Call LedDisplayN1(Pic_Output8, BitData(34), 9)           '开关量输出口8
            Call LedDisplayN1(Pic_Start, BitData(34), 1)   '启动
            ' RemoteOutput receives each port's setting with its pair of buttons, in the same port
            ' order as the captions, so port n uses Btn_n1 and Btn_n2.
            Call RemoteOutput(Config_Output.开关量输出口1设置, Btn_11, Btn_12)
            Call RemoteOutput(Config_Output.开关量输出口2设置, Btn_21, Btn_22)
            Call RemoteOutput(Config_Output.开关量输出口3设置, Btn_31, Btn_32)
            Call RemoteOutput(Config_Output.开关量输出口4设置, Btn_41, Btn_42)
            Call RemoteOutput(Config_Output.开关量输出口5设置, Btn_51, Btn_52)
            Call RemoteOutput(Config_Output.开关量输出口6设置, Btn_61, Btn_62)
            Call RemoteOutput(Config_Output.开关量输出口7设置, Btn_71, Btn_72)
            Call RemoteOutput(Config_Output.开关量输出口8设置, Btn_81, Btn_82)


            '开关逻辑
            If BitDataN(BitData(0), 11) Then
                ' BitData(0) bit 11 lights PictureBox6, BitData(38) bit 1 lights PictureBox24, and
                ' BitData(0) bit 10 lights PictureBox8. Bits 11 and 10 of BitData(0) also appear
                ' at the low-priority end of the switch-state chain below.
                PictureBox6.Image = My.Resources.Led_Q_red
            Else
                PictureBox6.Image = My.Resources.Led_Q_gray
            End If
            If BitDataN(BitData(38), 1) Then
                PictureBox24.Image = My.Resources.Led_Q_red
            Else
                PictureBox24.Image = My.Resources.Led_Q_gray
            End If
            If BitDataN(BitData(0), 10) Then
                PictureBox8.Image = My.Resources.Led_Q_red
            Else
                PictureBox8.Image = My.Resources.Led_Q_gray
            End If

            '------机组状态
            '发动机工作状态
            If Language = _Language.Chinese Then
                ' State 0 with bit 15 of BitData(41) set, and state 9 with bit 14 set, replace the
                ' state table text. The same rule is repeated for each language.
                If RealTimeData(1) = 0 And BitDataN(BitData(41), 15) = True Then
                    LblV_111.Text = "发动机预热"
                ElseIf RealTimeData(1) = 9 And BitDataN(BitData(41), 14) = True Then
                    LblV_111.Text = "等待电机关闭停机"
                Else
                    ' Outside the two special cases, the state number in RealTimeData(1) is used
                    ' directly as the index into the language's state table. For example, state 3
                    ' shows GensState4100_C(3).
                    LblV_111.Text = GensState4100_C(RealTimeData(1))
                End If
            ElseIf Language = _Language.English Then
                If RealTimeData(1) = 0 And BitDataN(BitData(41), 15) = True Then
                    LblV_111.Text = "Engine PreHeat"
                ElseIf RealTimeData(1) = 9 And BitDataN(BitData(41), 14) = True Then
                    LblV_111.Text = "Wait Motor Stop "
                Else
                    LblV_111.Text = GensState4100_E(RealTimeData(1))
                End If
            Else
                If RealTimeData(1) = 0 And BitDataN(BitData(41), 15) = True Then
                    LblV_111.Text = "發動機預熱"
                ElseIf RealTimeData(1) = 9 And BitDataN(BitData(41), 14) = True Then
                    LblV_111.Text = "等待電機關閉停機"
                Else
                    LblV_111.Text = GensState4100_TW(RealTimeData(1))
                End If
            End If
            ' States 0, 8, 9 and 14 show no countdown. Every other state gets the remaining time
            ' from RealTimeData(2) appended in seconds, for example "…15s".
            Select Case RealTimeData(1)
                Case 0, 8, 9, 14
                    ' The visibility of LblV_112 set here does not last, because the switch-state
                    ' section below sets it again from the BitData bits. Only LblC_112 keeps the
                    ' visibility chosen by this Select.
                    LblV_112.Visible = False
                    LblC_112.Visible = False
                Case Else
                    LblC_112.Visible = True
                    If Language = _Language.Chinese Then

                        If RealTimeData(1) = 0 And BitDataN(BitData(41), 15) = True Then
                            LblV_111.Text = "发动机预热" & RealTimeData(2) & "s"
                        ElseIf RealTimeData(1) = 9 And BitDataN(BitData(41), 14) = True Then
                            LblV_111.Text = "等待电机关闭停机" & RealTimeData(2) & "s"
                        Else
                            ' The countdown is appended with no separator. For example, a table
                            ' text with RealTimeData(2) = 15 becomes that text followed directly
                            ' by "15s".
                            LblV_111.Text = GensState4100_C(RealTimeData(1)) & RealTimeData(2) & "s"
                        End If


                    ElseIf Language = _Language.English Then

                        If RealTimeData(1) = 0 And BitDataN(BitData(41), 15) = True Then
                            LblV_111.Text = "Engine PreHeat" & RealTimeData(2) & "s"
                        ElseIf RealTimeData(1) = 9 And BitDataN(BitData(41), 14) = True Then
                            LblV_111.Text = "Wait Motor Stop" & RealTimeData(2) & "s"
                        Else

                            LblV_111.Text = GensState4100_E(RealTimeData(1)) & RealTimeData(2) & "s"
                        End If

                    Else

                        If RealTimeData(1) = 0 And BitDataN(BitData(41), 15) = True Then
                            LblV_111.Text = "發動機預熱" & RealTimeData(2) & "s"
                        ElseIf RealTimeData(1) = 9 And BitDataN(BitData(41), 14) = True Then
                            LblV_111.Text = "等待電機關閉停機" & RealTimeData(2) & "s"
                        Else

                            LblV_111.Text = GensState4100_TW(RealTimeData(1)) & RealTimeData(2) & "s"
                        End If

                    End If
            End Select

            '开关状态
            LblV_112.Visible = True
            ' The tests run in a fixed priority order and the first set bit wins, so moving a
            ' branch changes which state is shown. If no bit is set, the label is hidden.
            If BitDataN(BitData(0), 15) = True Then
                ' The getStr indexes do not follow the branch order. BitData(0) bit 7 maps to 9,
                ' bit 8 maps to 8, and the two BitData(38) bits map to 1 and 2, so reordering
                ' branches also means checking these indexes.
                LblV_112.Text = getStr(0)
            ElseIf BitDataN(BitData(0), 7) = True Then
                LblV_112.Text = getStr(9)
            ElseIf BitDataN(BitData(38), 9) = True Then
                LblV_112.Text = getStr(1)
            ElseIf BitDataN(BitData(38), 10) = True Then
                LblV_112.Text = getStr(2)
            ElseIf BitDataN(BitData(0), 12) = True Then
                LblV_112.Text = getStr(3)
            ElseIf BitDataN(BitData(0), 8) = True Then
                LblV_112.Text = getStr(8)
            ElseIf BitDataN(BitData(0), 13) = True Then
                LblV_112.Text = getStr(4)
            ElseIf BitDataN(BitData(0), 14) = True Then
                LblV_112.Text = getStr(5)
            ElseIf BitDataN(BitData(0), 11) = True Then
                LblV_112.Text = getStr(6)
            ElseIf BitDataN(BitData(0), 10) = True Then
                LblV_112.Text = getStr(7)
            Else
                ' With none of the ten tested bits set, the value label is hidden and keeps its
                ' last text for when it is shown again.
                LblV_112.Visible = False
            End If

            '----------------统计-----------------
            LblV_51.Text = Format(RealTimeData(64), "######0:") & Format(RealTimeData(65), "00:") & Format(RealTimeData(66), "00")   '发电运行时间
            LblV_52.Text = Format(RealTimeData(60), "######0:") & Format(RealTimeData(61), "00:") & Format(RealTimeData(62), "00")   '总累计运行时间
            ' This is shown raw, without scaling or a reserved-code check.
            LblV_53.Text = RealTimeData(63)


            '---------------维护保养--------------
            If BigConfig_Maintenance.ConfigList(10).ModValue = 0 Then
                ' The maintenance blocks follow a fixed stride. Item n is enabled by config entry
                ' 10 + 28(n−1) and reads RealTimeData 75 + 3(n−1) to 77 + 3(n−1). For example,
                ' item 15 uses entry 402 and RealTimeData(117) to RealTimeData(119).
                LblV_1201.Text = "- - -"
            Else
                LblV_1201.Text = Format(RealTimeData(75), "######0:") & Format(RealTimeData(76), "00:") & Format(RealTimeData(77), "00")
            End If

            If BigConfig_Maintenance.ConfigList(38).ModValue = 0 Then
                LblV_1202.Text = "- - -"
            Else
                LblV_1202.Text = Format(RealTimeData(78), "######0:") & Format(RealTimeData(79), "00:") & Format(RealTimeData(80), "00")
            End If

            If BigConfig_Maintenance.ConfigList(66).ModValue = 0 Then
                LblV_1203.Text = "- - -"
            Else
                LblV_1203.Text = Format(RealTimeData(81), "######0:") & Format(RealTimeData(82), "00:") & Format(RealTimeData(83), "00")
            End If

            If BigConfig_Maintenance.ConfigList(94).ModValue = 0 Then
                LblV_1204.Text = "- - -"
            Else
                LblV_1204.Text = Format(RealTimeData(84), "######0:") & Format(RealTimeData(85), "00:") & Format(RealTimeData(86), "00")
            End If

            If BigConfig_Maintenance.ConfigList(122).ModValue = 0 Then
                LblV_1205.Text = "- - -"
            Else
                LblV_1205.Text = Format(RealTimeData(87), "######0:") & Format(RealTimeData(88), "00:") & Format(RealTimeData(89), "00")
            End If

            If BigConfig_Maintenance.ConfigList(150).ModValue = 0 Then
                LblV_1206.Text = "- - -"
            Else
                LblV_1206.Text = Format(RealTimeData(90), "######0:") & Format(RealTimeData(91), "00:") & Format(RealTimeData(92), "00")
            End If

            If BigConfig_Maintenance.ConfigList(178).ModValue = 0 Then
                LblV_1207.Text = "- - -"
            Else
                LblV_1207.Text = Format(RealTimeData(93), "######0:") & Format(RealTimeData(94), "00:") & Format(RealTimeData(95), "00")
            End If

            If BigConfig_Maintenance.ConfigList(206).ModValue = 0 Then
                LblV_1208.Text = "- - -"
            Else
                LblV_1208.Text = Format(RealTimeData(96), "######0:") & Format(RealTimeData(97), "00:") & Format(RealTimeData(98), "00")
            End If

            If BigConfig_Maintenance.ConfigList(234).ModValue = 0 Then
                LblV_1209.Text = "- - -"
            Else
                LblV_1209.Text = Format(RealTimeData(99), "######0:") & Format(RealTimeData(100), "00:") & Format(RealTimeData(101), "00")
            End If

            If BigConfig_Maintenance.ConfigList(262).ModValue = 0 Then
                LblV_1210.Text = "- - -"
            Else
                LblV_1210.Text = Format(RealTimeData(102), "######0:") & Format(RealTimeData(103), "00:") & Format(RealTimeData(104), "00")
            End If

            If BigConfig_Maintenance.ConfigList(290).ModValue = 0 Then
                LblV_1211.Text = "- - -"
            Else
                LblV_1211.Text = Format(RealTimeData(105), "######0:") & Format(RealTimeData(106), "00:") & Format(RealTimeData(107), "00")
            End If

            If BigConfig_Maintenance.ConfigList(318).ModValue = 0 Then
                LblV_1212.Text = "- - -"
            Else
                LblV_1212.Text = Format(RealTimeData(108), "######0:") & Format(RealTimeData(109), "00:") & Format(RealTimeData(110), "00")
            End If

            If BigConfig_Maintenance.ConfigList(346).ModValue = 0 Then
                LblV_1213.Text = "- - -"
            Else
                LblV_1213.Text = Format(RealTimeData(111), "######0:") & Format(RealTimeData(112), "00:") & Format(RealTimeData(113), "00")
            End If

            If BigConfig_Maintenance.ConfigList(374).ModValue = 0 Then
                LblV_1214.Text = "- - -"
            Else
                LblV_1214.Text = Format(RealTimeData(114), "######0:") & Format(RealTimeData(115), "00:") & Format(RealTimeData(116), "00")
            End If

            If BigConfig_Maintenance.ConfigList(402).ModValue = 0 Then
                LblV_1215.Text = "- - -"
            Else
                LblV_1215.Text = Format(RealTimeData(117), "######0:") & Format(RealTimeData(118), "00:") & Format(RealTimeData(119), "00")
            End If

            '维护保养标签
            If Trim(Monitor_string.维护1标签) = "" Then
                ' Maintenance captions use the same blank-or-whitespace fallback as the sensor
                ' captions. WHStr(n−1) supplies the default for item n, so item 1 falls back to
                ' WHStr(0).
                LblC_1201.Text = WHStr(0)
            Else
                LblC_1201.Text = Monitor_string.维护1标签
            End If

            If Trim(Monitor_string.维护2标签) = "" Then
                LblC_1202.Text = WHStr(1)
            Else
                LblC_1202.Text = Monitor_string.维护2标签
            End If

            If Trim(Monitor_string.维护3标签) = "" Then
                LblC_1203.Text = WHStr(2)
            Else
                LblC_1203.Text = Monitor_string.维护3标签
            End If

            If Trim(Monitor_string.维护4标签) = "" Then
                LblC_1204.Text = WHStr(3)
            Else
                LblC_1204.Text = Monitor_string.维护4标签
            End If

            If Trim(Monitor_string.维护5标签) = "" Then
                LblC_1205.Text = WHStr(4)
            Else
                LblC_1205.Text = Monitor_string.维护5标签
            End If

            If Trim(Monitor_string.维护6标签) = "" Then
                LblC_1206.Text = WHStr(5)
            Else
                LblC_1206.Text = Monitor_string.维护6标签
            End If

            If Trim(Monitor_string.维护7标签) = "" Then
                LblC_1207.Text = WHStr(6)
            Else
                LblC_1207.Text = Monitor_string.维护7标签
            End If

            If Trim(Monitor_string.维护8标签) = "" Then
                LblC_1208.Text = WHStr(7)
            Else
                LblC_1208.Text = Monitor_string.维护8标签
            End If

            If Trim(Monitor_string.维护9标签) = "" Then
                LblC_1209.Text = WHStr(8)
            Else
                LblC_1209.Text = Monitor_string.维护9标签
            End If

            If Trim(Monitor_string.维护10标签) = "" Then
                LblC_1210.Text = WHStr(9)
            Else
                LblC_1210.Text = Monitor_string.维护10标签
            End If

            If Trim(Monitor_string.维护11标签) = "" Then
                LblC_1211.Text = WHStr(10)
            Else
                LblC_1211.Text = Monitor_string.维护11标签
            End If

            If Trim(Monitor_string.维护12标签) = "" Then
                LblC_1212.Text = WHStr(11)
            Else
                LblC_1212.Text = Monitor_string.维护12标签
            End If

            If Trim(Monitor_string.维护13标签) = "" Then
                LblC_1213.Text = WHStr(12)
            Else
                LblC_1213.Text = Monitor_string.维护13标签
            End If

            If Trim(Monitor_string.维护14标签) = "" Then
                LblC_1214.Text = WHStr(13)
            Else
                LblC_1214.Text = Monitor_string.维护14标签
            End If

            If Trim(Monitor_string.维护15标签) = "" Then
                LblC_1215.Text = WHStr(14)
            Else
                LblC_1215.Text = Monitor_string.维护15标签
            End If

            '---------------首台故障-----------------
            LblV_101.Text = "20" & Format(RealTimeData(129) Mod 100, "00") & _
                               "-" & Format(RealTimeData(130) Mod 100, "00") & _
                               "-" & Format(RealTimeData(131) Mod 100, "00") & _
                               "(" & RealTimeData(132) & ")"
            ' Mod 100 keeps hours, minutes and seconds to two digits each.
            LblV_102.Text = Format(RealTimeData(133) Mod 100, "00") & _
                               ":" & Format(RealTimeData(134) Mod 100, "00") & _
                               ":" & Format(RealTimeData(135) Mod 100, "00")

            '---------------发动机数据-----------------
            If RealTimeData270(0) = &H7FFF Then
                ' RealTimeData270 is a separate buffer from RealTimeData. Its reserved codes show
                ' "++++" and "####" with no unit, unlike the readings above, which keep the unit
                ' beside the placeholder.
                LblV_270.Text = "++++"
            ElseIf RealTimeData270(0) = &H7FFE Then
                LblV_270.Text = "####"
            Else
                ' Voltage here is shown unscaled, so a raw 48 shows as "48V". This differs from
                ' the tenths-of-a-volt values read from RealTimeData.
                LblV_270.Text = RealTimeData270(0) & "V"
            End If

            '电流
            If RealTimeData270(1) = &H7FFF Then
                LblV_271.Text = "++++"
            ElseIf RealTimeData270(1) = &H7FFE Then
                LblV_271.Text = "####"
            Else
                ' The current is signed, so negative readings keep their sign.
                LblV_271.Text = Cint16(RealTimeData270(1)) & "A"
            End If

            '扭矩
            If RealTimeData270(2) = &H7FFF Then
                LblV_272.Text = "++++"
            ElseIf RealTimeData270(2) = &H7FFE Then
                LblV_272.Text = "####"
            Else
                ' Torque is signed and in hundredths of N·m, so -1250 shows as "-12.50N·m".
                LblV_272.Text = Format(Cint16(RealTimeData270(2)) / 100, "0.00") & "N·m"
            End If

            '油门位置
            If RealTimeData270(5) = &H7FFF Then
                LblV_275.Text = "++++"
            ElseIf RealTimeData270(5) = &H7FFE Then
                LblV_275.Text = "####"
            Else
                ' Throttle position is in tenths of a percent, so 455 shows as "45.5%".
                LblV_275.Text = Format(RealTimeData270(5) / 10, "0.0") & "%"
            End If


            ' Only the value 1 shows the closed icon, and any other value shows open.
            If RealTimeData270(7) = 1 Then
                PictureBox277.Image = My.Resources.开关_合
            Else
                PictureBox277.Image = My.Resources.开关_断
            End If

            '模式
            If BitByteN(BitData(0), 3) Then
                ' The mode is picked by the first set bit among bits 3, 4 and 5 of BitData(0). If
                ' none is set, LblV_278 keeps its previous text. Here the English table is the
                ' fallback for any language other than Chinese and TW, while the state text above
                ' falls back to the TW table.
                If Language = _Language.Chinese Then
                    LblV_278.Text = Mode_C(0)
                ElseIf Language = _Language.TW Then
                    LblV_278.Text = Mode_TW(0)
                Else
                    LblV_278.Text = Mode_E(0)
                End If
            ElseIf BitByteN(BitData(0), 4) Then
                If Language = _Language.Chinese Then
                    LblV_278.Text = Mode_C(1)
                ElseIf Language = _Language.TW Then
                    LblV_278.Text = Mode_TW(1)
                Else
                    LblV_278.Text = Mode_E(1)
                End If
            ElseIf BitByteN(BitData(0), 5) Then
                If Language = _Language.Chinese Then
                    LblV_278.Text = Mode_C(2)
                ElseIf Language = _Language.TW Then
                    LblV_278.Text = Mode_TW(2)
                Else
                    LblV_278.Text = Mode_E(2)
                End If
            End If


            '输出功率
            If RealTimeData270(10) = &H7FFF Then
                LblV_280.Text = "++++"
            ElseIf RealTimeData270(10) = &H7FFE Then
                LblV_280.Text = "####"
            Else
                ' Power is signed and in tenths of a kW, so 152 shows as "15.2kW".
                LblV_280.Text = Format(Cint16(RealTimeData270(10)) / 10, "0.0") & "kW"
            End If


            '------报警,停机，警告 显示--------
            'Alarms Temp strings
            Dim Alarms1(95) As String
            Dim Alarms2(20) As String
            Dim Alarms3(20) As String
            ' Alarms1 and Alarms4 each have 96 slots, enough for all six status words of their
            ' category. Entries past the count stay Nothing.
            Dim Alarms4(95) As String
            ' Alarms5 has 32 slots, one per bit of the two indication words, BitData(25) and
            ' BitData(26).
            Dim Alarms5(31) As String
            ' 96 entries cover six 16-bit status words.
            Dim Alarms6(95) As String

            If Language = _Language.Chinese Then
                ' Each text is copied into Alarms6 before the suffix is appended. Because strings
                ' are immutable, the concatenation builds a new string and leaves the source table
                ' unchanged for the next tick.
                For i = 0 To UBound(Alarms6)
                    Alarms6(i) = Alarm_ShutDown_C(i)
                    ' Shutdown texts 18 to 20 get a detail text chosen by the code in
                    ' RealTimeData270(8). Texts 21 to 23 get one chosen by RealTimeData270(3).
                    ' Only codes 1 to 100 are used, and the table index is the code minus one. For
                    ' example, code 5 appends entry 4.
                    If i >= 18 And i <= 20 And RealTimeData270(8) <= 100 And RealTimeData270(8) > 0 Then
                        Alarms6(i) = Alarms6(i) & "(" & BMS_C(RealTimeData270(8) - 1) & ")"
                    ElseIf i >= 21 And i <= 23 And RealTimeData270(3) <= 100 And RealTimeData270(3) > 0 Then
                        Alarms6(i) = Alarms6(i) & "(" & IPU_C(RealTimeData270(3) - 1) & ")"
                    End If
                Next
            Else
                If Language = _Language.TW Then
                    For i = 0 To UBound(Alarms6)
                        ' The TW branch and the English branch repeat the same suffix rules, with
                        ' the same index ranges and code limits, using their own BMS and IPU
                        ' tables.
                        Alarms6(i) = Alarm_ShutDown_TW(i)
                        If i >= 18 And i <= 20 And RealTimeData270(8) <= 100 And RealTimeData270(8) > 0 Then
                            Alarms6(i) = Alarms6(i) & "(" & BMS_TW(RealTimeData270(8) - 1) & ")"
                        ElseIf i >= 21 And i <= 23 And RealTimeData270(3) <= 100 And RealTimeData270(3) > 0 Then
                            Alarms6(i) = Alarms6(i) & "(" & IPU_TW(RealTimeData270(3) - 1) & ")"
                        End If
                    Next
                Else
                    For i = 0 To UBound(Alarms6)
                        Alarms6(i) = Alarm_ShutDown_E(i)
                        If i >= 18 And i <= 20 And RealTimeData270(8) <= 100 And RealTimeData270(8) > 0 Then
                            Alarms6(i) = Alarms6(i) & "(" & BMS_E(RealTimeData270(8) - 1) & ")"
                        ElseIf i >= 21 And i <= 23 And RealTimeData270(3) <= 100 And RealTimeData270(3) > 0 Then
                            Alarms6(i) = Alarms6(i) & "(" & IPU_E(RealTimeData270(3) - 1) & ")"
                        End If
                    Next
                End If
            End If

            BitDataN(BitData(0), 1)
            ' AlarmCnt grows by one for each set bit, so the texts land in Alarms1 in bit order
            ' with no gaps. Word 1 bit 0 comes first and word 6 bit 15 comes last. A tick with
            ' three set bits fills slots 0 to 2.
            For i = 0 To 5
                For j = 0 To 15
                    ' Words 1 to 6 of BitData hold 96 shutdown bits. Bit j of word 1+i maps to
                    ' text i*16+j. For example, word 3 bit 2 maps to text 34.
                    If BitDataN(BitData(1 + i), j) = True Then
                        ' UserConfiguredStr gets the category (1 for shutdown), the bit index and
                        ' the built-in text. It returns the text to show.
                        Alarms1(AlarmCnt) = UserConfiguredStr(1, i * 16 + j, Alarms6(i * 16 + j))
                        ' AlarmCnt is a Byte. Its largest value here is 96, when all 96 bits are
                        ' set, which stays within range.
                        AlarmCnt = AlarmCnt + 1
                    End If
                Next j
            Next i

            If AlarmCnt > 0 Then
                ListBox1.Visible = True
                Lbl_Alarm1.Visible = True
                ' AlarmLbl(0) is the shutdown caption. With three active bits it reads AlarmLbl(0)
                ' followed by "(3)".
                Lbl_Alarm1.Text = AlarmLbl(0) & "(" & AlarmCnt & ")"
                ' The colours swap on every tick while an alarm is active, so the label flashes at
                ' the timer rate.
                If Lbl_Alarm1.BackColor = System.Drawing.Color.Red Then
                    Lbl_Alarm1.BackColor = System.Drawing.Color.White
                    Lbl_Alarm1.ForeColor = System.Drawing.Color.Red
                Else
                    Lbl_Alarm1.BackColor = System.Drawing.Color.Red
                    Lbl_Alarm1.ForeColor = System.Drawing.Color.White
                End If
                ' The list is rebuilt only when one of the first 20 entries differs from the
                ' previous tick. Otherwise it is left alone, so it does not clear and refill every
                ' tick.
                For j = 0 To 19
                    ' The comparison uses VB's string operator, which treats Nothing and an empty
                    ' string as equal. Unfilled slots past AlarmCnt therefore match the unfilled
                    ' slots kept from the last rebuild.
                    If Alarms1Str(j) <> Alarms1(j) Then
                        ListBox1.Items.Clear()
                        ' This keeps the array itself for the next comparison. A new Alarms1 array
                        ' is declared on each tick, so the stored one is not overwritten
                        ' afterwards.
                        Alarms1Str = Alarms1
                        ' i is reused here as a 1-based counter after the bit loops have finished
                        ' with it, so entries 0 to AlarmCnt−1 are added. The Exit For that follows
                        ' stops the j loop after one rebuild.
                        For i = 1 To AlarmCnt
                            ListBox1.Items.Add(Alarms1(i - 1))
                        Next
                        Exit For
                    End If
                Next
            Else
                ' The list items and Alarms1Str are left unchanged. If the same set of shutdowns
                ' returns, the list reappears with its old items, and the comparison finds no
                ' difference, so no rebuild is needed.
                ListBox1.Visible = False
                Lbl_Alarm1.Visible = False
            End If

            ' The array is reallocated with 96 empty entries and refilled with warning texts. The
            ' same index layout as for shutdowns applies.
            ReDim Alarms6(95)
            If Language = _Language.Chinese Then
                For i = 0 To UBound(Alarms6)
                    ' The warning texts use the same BMS and IPU suffix rules on indexes 18 to 23
                    ' as the shutdown texts, driven by the same RealTimeData270(8) and
                    ' RealTimeData270(3) codes.
                    Alarms6(i) = Warn_C(i)
                    If i >= 18 And i <= 20 And RealTimeData270(8) <= 100 And RealTimeData270(8) > 0 Then
                        Alarms6(i) = Alarms6(i) & "(" & BMS_C(RealTimeData270(8) - 1) & ")"
                    ElseIf i >= 21 And i <= 23 And RealTimeData270(3) <= 100 And RealTimeData270(3) > 0 Then
                        Alarms6(i) = Alarms6(i) & "(" & IPU_C(RealTimeData270(3) - 1) & ")"
                    End If
                Next
            Else
                If Language = _Language.TW Then
                    For i = 0 To UBound(Alarms6)
                        Alarms6(i) = Warn_TW(i)
                        If i >= 18 And i <= 20 And RealTimeData270(8) <= 100 And RealTimeData270(8) > 0 Then
                            Alarms6(i) = Alarms6(i) & "(" & BMS_TW(RealTimeData270(8) - 1) & ")"
                        ElseIf i >= 21 And i <= 23 And RealTimeData270(3) <= 100 And RealTimeData270(3) > 0 Then
                            Alarms6(i) = Alarms6(i) & "(" & IPU_TW(RealTimeData270(3) - 1) & ")"
                        End If
                    Next
                Else
                    For i = 0 To UBound(Alarms6)
                        Alarms6(i) = Warn_E(i)
                        If i >= 18 And i <= 20 And RealTimeData270(8) <= 100 And RealTimeData270(8) > 0 Then
                            Alarms6(i) = Alarms6(i) & "(" & BMS_E(RealTimeData270(8) - 1) & ")"
                        ElseIf i >= 21 And i <= 23 And RealTimeData270(3) <= 100 And RealTimeData270(3) > 0 Then
                            Alarms6(i) = Alarms6(i) & "(" & IPU_E(RealTimeData270(3) - 1) & ")"
                        End If
                    Next
                End If
            End If



            For i = 0 To 5
                For j = 0 To 15
                    ' Warnings come from BitData words 13 to 18, which is category 4. They use the
                    ' same i*16+j layout.
                    If BitDataN(BitData(13 + i), j) = True Then
                        Alarms4(WarningCnt) = UserConfiguredStr(4, i * 16 + j, Alarms6(i * 16 + j))
                        WarningCnt = WarningCnt + 1
                    End If
                Next j
            Next i

            If WarningCnt > 0 Then
                ListBox4.Visible = True
                Lbl_Alarm4.Visible = True
                Lbl_Alarm4.Text = AlarmLbl(3) & "(" & WarningCnt & ")"
                ' The warning caption flashes by background alone, alternating between yellow and
                ' white. Its text colour is not changed here, unlike the shutdown and indication
                ' captions.
                If Lbl_Alarm4.BackColor = System.Drawing.Color.Yellow Then
                    Lbl_Alarm4.BackColor = System.Drawing.Color.White
                Else
                    Lbl_Alarm4.BackColor = System.Drawing.Color.Yellow
                End If
                For j = 0 To 19
                    ' Warnings use the same rebuild rule as shutdowns. The list is rebuilt when
                    ' any of the first 20 entries differs from Alarms4Str, and Alarms4Str then
                    ' keeps this tick's array.
                    If Alarms4Str(j) <> Alarms4(j) Then
                        ListBox4.Items.Clear()
                        Alarms4Str = Alarms4
                        For i = 1 To WarningCnt
                            ListBox4.Items.Add(Alarms4(i - 1))
                        Next
                        Exit For
                    End If
                Next
            Else
                ListBox4.Visible = False
                Lbl_Alarm4.Visible = False
            End If


            ' Indications have only 32 texts, matching the two words BitData(25) and BitData(26)
            ' read below.
            ReDim Alarms6(31)
            If Language = _Language.Chinese Then
                For i = 0 To UBound(Alarms6)
                    ' Indication texts get no detail suffixes, so the table entries are copied as
                    ' they are.
                    Alarms6(i) = Indicate_C(i)
                Next
            ElseIf Language = _Language.TW Then
                For i = 0 To UBound(Alarms6)
                    Alarms6(i) = Indicate_TW(i)
                Next
            Else
                For i = 0 To UBound(Alarms6)
                    Alarms6(i) = Indicate_E(i)
                Next
            End If

            For i = 0 To 1
                For j = 0 To 15
                    ' Only two words are scanned here, BitData(25) and BitData(26). Text index
                    ' i*16+j runs from 0 to 31, which matches the size of Alarms5 and of the
                    ' reallocated Alarms6.
                    If BitDataN(BitData(25 + i), j) = True Then
                        ' UserConfiguredStr is called with category 5 for indications.
                        tmpStr = UserConfiguredStr(5, i * 16 + j, Alarms6(i * 16 + j))
                        Alarms5(IndicateCnt) = tmpStr
                        IndicateCnt = IndicateCnt + 1
                    End If
                Next j
            Next i

            If IndicateCnt > 0 Then
                ListBox5.Visible = True
                Lbl_Alarm5.Visible = True
                ' The caption shows the count of active entries in parentheses, like the shutdown
                ' and warning captions.
                Lbl_Alarm5.Text = AlarmLbl(4) & "(" & IndicateCnt & ")"
                ' The indication caption swaps background and text colour between lime green and
                ' white on each tick, the same way the shutdown caption does with red.
                If Lbl_Alarm5.BackColor = System.Drawing.Color.LimeGreen Then
                    Lbl_Alarm5.BackColor = System.Drawing.Color.White
                    Lbl_Alarm5.ForeColor = System.Drawing.Color.LimeGreen
                Else
                    Lbl_Alarm5.BackColor = System.Drawing.Color.LimeGreen
                    Lbl_Alarm5.ForeColor = System.Drawing.Color.White
                End If
                For j = 0 To 19
                    If Alarms5Str(j) <> Alarms5(j) Then
                        ListBox5.Items.Clear()
                        Alarms5Str = Alarms5
                        For i = 1 To IndicateCnt
                            ListBox5.Items.Add(Alarms5(i - 1))
                        Next
                        Exit For
                    End If
                Next
            Else
                ListBox5.Visible = False
                Lbl_Alarm5.Visible = False
            End If

        Catch ex As Exception
            ' The exception is written to the trace output with the handler name in front. The
            ' statements after the failing one are skipped for this tick, so those labels keep
            ' their earlier values until a later tick gets past that point.
            System.Diagnostics.Trace.WriteLine("Frm_GensState.Timer1_Tick: " & ex.ToString())
        Finally
            ' This runs on every path out of the Try, including the early Exit Sub on a
            ' communication error and any exception that the Catch writes to the trace output. The timer
            ' therefore always restarts, and the next tick starts only after this one has
            ' finished.
            Timer1.Enabled = True
        End Try
    End Sub

End Class
