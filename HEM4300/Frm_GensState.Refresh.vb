' Refreshes the generator status form from the latest controller data on each timer tick. The
' timer is paused, monitor reading is switched on or off, and then either the view is reset
' because a communication error flag is set, or every reading, indicator and alarm list is
' rewritten. Analog words from RealTimeData and RealTimeDataECU are shown with unit text, and the
' reserved values &H7FFF and &H7FFE are replaced by fixed marker strings. Bit words from BitData
' drive the input, output and LED pictures and the three alarm lists. The BigConfig_* lists decide
' which groups are enabled or blanked, and Monitor_string supplies label text that overrides
' built-in defaults. Each alarm list is compared with the previous tick's array, so its list box
' is rebuilt only when its content changes.
Imports SmartGenHEM
Imports HEM4300.Device_HEM4300
Partial Public Class Frm_GensState
    Inherits Form

    ''' <summary>
    ''' Handles one refresh tick. Every label update reads shared module data (RealTimeData,
    ''' RealTimeDataECU, BitData, Config_* and Monitor_string), so the shown values are only as
    ''' current as the last communication cycle that filled those arrays.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Local counters for active shutdown (k), warning (l) and status (i1) alarms. Each starts
        ' at zero on every tick. Byte is wide enough because at most 96, 96 and 32 bits can be
        ' set.
        Dim k, l, i1 As Byte
        ' The timer is stopped while this long update runs, so a new tick cannot start before this
        ' one finishes. The Finally block turns it back on, even after an exception.
        Timer1.Enabled = False
        ' Monitor reading is the inverse of WConfig: while a configuration write is flagged,
        ' ReadMonitorData is cleared; otherwise it is set again on every tick.
        If ComCmd.WConfig = True Then
            ComCmd.ReadMonitorData = False
        Else
            ComCmd.ReadMonitorData = True
        End If
        ' Capacity is reloaded from sensor configuration entry 503 on each tick, so a
        ' configuration change takes effect without reopening the form.
        Me.Capacity = BigConfig_Sensor.ConfigList(503).ModValue
        Try
            ' With either error flag set, the view is reset and the engine group and Panel2 are
            ' disabled. None of the readings below are touched in that case, so no stale or
            ' partial data is shown.
            If ComData_Err Or Com_Err Then
                InitView()

                GroupBox3.Enabled = False
                Panel2.Enabled = False
            Else
                Panel2.Enabled = True

                ' Runs before every Monitor_string read further down in this tick.
                Get_Monitor_string()
                ' Each reading below follows the same three-way rule: &H7FFF shows "++++", &H7FFE
                ' shows "####", and any other value is shown as a number with its unit. This speed
                ' word is shown as an unscaled whole number of r/min.
                If RealTimeData(3) = &H7FFFS Then
                    LblV_11.Text = "++++ r/min "
                ElseIf RealTimeData(3) = &H7FFES Then
                    LblV_11.Text = "#### r/min "
                Else
                    LblV_11.Text = CType(RealTimeData(3), UInt32) & " r/min "
                End If
                If RealTimeData(5) = &H7FFFS Then
                    LblV_12.Text = "++++ V"
                ElseIf RealTimeData(5) = &H7FFES Then
                    LblV_12.Text = "#### V"
                Else
                    ' Voltage words are in tenths of a volt. For example, 2305 / 10 = 230.5, which
                    ' is formatted as "230.5 V".
                    LblV_12.Text = Format(RealTimeData(5) / 10, "###0.0") & " V "
                End If
                If RealTimeData(4) = &H7FFFS Then
                    LblV_13.Text = "++++ V"
                ElseIf RealTimeData(4) = &H7FFES Then
                    LblV_13.Text = "#### V"
                Else
                    LblV_13.Text = Format(RealTimeData(4) / 10, "###0.0") & " V"
                End If
                If RealTimeData(6) = &H7FFFS Then
                    LblV_14.Text = "++++ V"
                ElseIf RealTimeData(6) = &H7FFES Then
                    LblV_14.Text = "#### V"
                Else
                    LblV_14.Text = Format(RealTimeData(6) / 10, "###0.0") & " V"
                End If
                If RealTimeData(7) = &H7FFFS Then
                    LblV_15.Text = "++++ mA"
                ElseIf RealTimeData(7) = &H7FFES Then
                    LblV_15.Text = "#### mA"
                Else
                    ' Current words are shown unscaled in mA through an unsigned conversion.
                    LblV_15.Text = CType(RealTimeData(7), UInt32) & " mA"
                End If
                If RealTimeData(8) = &H7FFFS Then
                    LblV_16.Text = "++++ mA"
                ElseIf RealTimeData(8) = &H7FFES Then
                    LblV_16.Text = "#### mA"
                Else
                    LblV_16.Text = CType(RealTimeData(8), UInt32) & " mA"
                End If
                ' When engine configuration entry 0 is zero, the whole engine group is disabled,
                ' and every label in it whose name starts with "LblV" shows "- - -". The loop
                ' declares each child as Label, so every control inside GroupBox3 must be a Label.
                ' Any other control type would throw, and the Catch would skip the rest of the
                ' tick.
                If BigConfig_Engine.ConfigList(0).ModValue = 0 Then
                    GroupBox3.Enabled = False
                    For Each controlx As Label In GroupBox3.Controls
                        If controlx.Name.StartsWith("LblV") Then
                            controlx.Text = "- - -"
                        End If
                    Next
                Else
                    GroupBox3.Enabled = True
                    ' Pressure words such as this one go through an unsigned conversion and are
                    ' shown as whole kPa.
                    If RealTimeData(36) = &H7FFFS Then
                        LblV_31.Text = "++++kPa"
                    ElseIf RealTimeData(36) = &H7FFES Then
                        LblV_31.Text = "####kPa"
                    Else
                        LblV_31.Text = CType(RealTimeData(36), UInt32) & "kPa"
                    End If
                    If RealTimeData(37) = &H7FFFS Then
                        LblV_32.Text = "++++℃,++++℉"
                    ElseIf RealTimeData(37) = &H7FFES Then
                        LblV_32.Text = "####℃,####℉"
                    Else
                        ' Temperatures are passed through Cint16 before display, and Fahrenheit is
                        ' derived as 32 + C × 1.8, rounded by the "###" format. For example, 25
                        ' becomes "25℃,77℉".
                        LblV_32.Text = CType(Cint16(RealTimeData(37)), Int32) & "℃," & Format(32 + Cint16(RealTimeData(37)) * 1.8, "###") & "℉"
                    End If
                    If RealTimeData(38) = &H7FFFS Then
                        LblV_33.Text = "++++℃,++++℉"
                    ElseIf RealTimeData(38) = &H7FFES Then
                        LblV_33.Text = "####℃,####℉"
                    Else
                        LblV_33.Text = CType(Cint16(RealTimeData(38)), Int32) & "℃," & Format(32 + Cint16(RealTimeData(38)) * 1.8, "###") & "℉"
                    End If
                    If RealTimeData(39) = &H7FFFS Then
                        LblV_34.Text = "++++℃,++++℉"
                    ElseIf RealTimeData(39) = &H7FFES Then
                        LblV_34.Text = "####℃,####℉"
                    Else
                        LblV_34.Text = CType(Cint16(RealTimeData(39)), Int32) & "℃," & Format(32 + Cint16(RealTimeData(39)) * 1.8, "###") & "℉"
                    End If
                    If RealTimeData(41) = &H7FFFS Then
                        LblV_35.Text = "++++℃,++++℉"
                    ElseIf RealTimeData(41) = &H7FFES Then
                        LblV_35.Text = "####℃,####℉"
                    Else
                        LblV_35.Text = CType(Cint16(RealTimeData(41)), Int32) & "℃," & Format(32 + Cint16(RealTimeData(41)) * 1.8, "###") & "℉"
                    End If
                    If RealTimeData(40) = &H7FFFS Then
                        LblV_36.Text = "++++kPa"
                    ElseIf RealTimeData(40) = &H7FFES Then
                        LblV_36.Text = "####kPa"
                    Else
                        LblV_36.Text = CType(RealTimeData(40), UInt32) & "kPa"
                    End If
                    If RealTimeData(35) = &H7FFFS Then
                        LblV_37.Text = "++++%"
                    ElseIf RealTimeData(35) = &H7FFES Then
                        LblV_37.Text = "####%"
                    Else
                        LblV_37.Text = CType(RealTimeData(35), UInt32) & "%"
                    End If
                    If RealTimeData(34) = &H7FFFS Then
                        LblV_38.Text = "++++kPa"
                    ElseIf RealTimeData(34) = &H7FFES Then
                        LblV_38.Text = "####kPa"
                    Else
                        LblV_38.Text = CType(RealTimeData(34), UInt32) & "kPa"
                    End If

                    If RealTimeData(42) = &H7FFFS Then
                        LblV_39.Text = "++++ L/h"
                    ElseIf RealTimeData(42) = &H7FFES Then
                        LblV_39.Text = "#### L/h"
                    Else
                        ' Flow is in tenths of L/h. For example, 1234 gives "123.4 L/h". The long
                        ' format pattern allows up to eight integer digits.
                        LblV_39.Text = Format(RealTimeData(42) / 10, "#######0.0") & " L/h"
                    End If
                    ' Total volume is built from two 16-bit words, passed in the same order
                    ' (higher index first) as the running-hours value further down. Unlike the
                    ' other readings, it has no marker check, so it is always shown as a number.
                    LblV_310.Text = CU16toInt32(RealTimeData(44), RealTimeData(43), False) & "L"

                    If RealTimeData(47) = &H7FFFS Then
                        LblV_311.Text = "++++ %"
                    ElseIf RealTimeData(47) = &H7FFES Then
                        LblV_311.Text = "#### %"
                    Else
                        ' Percentages passed through Cint16 are shown as signed whole numbers.
                        LblV_311.Text = CType(Cint16(RealTimeData(47)), Int32) & " %"
                    End If
                    If RealTimeData(48) = &H7FFFS Then
                        LblV_313.Text = "++++%"
                    ElseIf RealTimeData(48) = &H7FFES Then
                        LblV_313.Text = "####%"
                    Else
                        LblV_313.Text = CType(Cint16(RealTimeData(48)), Int32) & " %"
                    End If
                    If RealTimeData(49) = &H7FFFS Then
                        LblV_314.Text = "++++"
                    ElseIf RealTimeData(49) = &H7FFES Then
                        LblV_314.Text = "####"
                    Else
                        ' Only a value of exactly 1 shows "YES". Any other value that is not a
                        ' marker shows "NO".
                        If RealTimeData(49) = 1 Then
                            LblV_314.Text = "YES"
                        Else
                            LblV_314.Text = "NO"
                        End If
                    End If
                    If RealTimeData(50) = &H7FFFS Then
                        LblV_315.Text = "++++ %"
                    ElseIf RealTimeData(50) = &H7FFES Then
                        LblV_315.Text = "#### %"
                    Else
                        LblV_315.Text = CType(RealTimeData(50), UInt32) & " %"
                    End If
                    If RealTimeData(51) = &H7FFFS Then
                        LblV_316.Text = "++++%"
                    ElseIf RealTimeData(51) = &H7FFES Then
                        LblV_316.Text = "####%"
                    Else
                        LblV_316.Text = CType(RealTimeData(51), UInt32) & " %"
                    End If
                    If RealTimeData(52) = &H7FFFS Then
                        LblV_317.Text = "++++℃,++++℉"
                    ElseIf RealTimeData(52) = &H7FFES Then
                        LblV_317.Text = "####℃,####℉"
                    Else
                        LblV_317.Text = CType(Cint16(RealTimeData(52)), Int32) & "℃," & Format(32 + Cint16(RealTimeData(52)) * 1.8, "###") & "℉"
                    End If
                    If RealTimeData(53) = &H7FFFS Then
                        LblV_318.Text = "++++℃,++++℉"
                    ElseIf RealTimeData(53) = &H7FFES Then
                        LblV_318.Text = "####℃,####℉"
                    Else
                        LblV_318.Text = CType(Cint16(RealTimeData(53)), Int32) & "℃," & Format(32 + Cint16(RealTimeData(53)) * 1.8, "###") & "℉"
                    End If
                    ' Running hours span two words: word 55 is shifted left 16 bits and word 54 is
                    ' added. The 32-bit markers &H7FFFFFFF and &H7FFFFFFE are checked on the
                    ' combined value. Otherwise, the value is in tenths of an hour; for example,
                    ' high 0 and low 12345 give "1234.5h".
                    If (CType(RealTimeData(55), Int32) << &H10) + RealTimeData(54) = &H7FFFFFFF Then
                        LblV_319.Text = "++++h"
                    ElseIf (CType(RealTimeData(55), Int32) << &H10) + RealTimeData(54) = &H7FFFFFFE Then
                        LblV_319.Text = "####h"
                    Else
                        LblV_319.Text = Format(CU16toInt32(RealTimeData(55), RealTimeData(54), False) / 10, "###0.0") & "h"
                    End If
                    If RealTimeData(56) = &H7FFFS Then
                        LblV_320.Text = "++++℃,++++℉"
                    ElseIf RealTimeData(56) = &H7FFES Then
                        LblV_320.Text = "####℃,####℉"
                    Else
                        LblV_320.Text = CType(Cint16(RealTimeData(56)), Int32) & "℃," & Format(32 + Cint16(RealTimeData(56)) * 1.8, "###") & "℉"
                    End If

                    ' From here on, the readings come from the separate RealTimeDataECU array but
                    ' keep the same marker rule.
                    If RealTimeDataECU(0) = &H7FFFS Then
                        LblV_321.Text = "++++kPa"
                    ElseIf RealTimeDataECU(0) = &H7FFES Then
                        LblV_321.Text = "####kPa"
                    Else
                        LblV_321.Text = CType(RealTimeDataECU(0), UInt32) & "kPa"
                    End If

                    If RealTimeDataECU(1) = &H7FFFS Then
                        LblV_322.Text = "++++kPa"
                    ElseIf RealTimeDataECU(1) = &H7FFES Then
                        LblV_322.Text = "####kPa"
                    Else
                        ' This pressure is in hundredths of a kPa. For example, 10132 / 100 is
                        ' shown as "101.32kPa".
                        LblV_322.Text = Format(RealTimeDataECU(1) / 100, "0.00") & "kPa"
                    End If
                    If RealTimeDataECU(2) = &H7FFFS Then
                        LblV_323.Text = "++++kPa"
                    ElseIf RealTimeDataECU(2) = &H7FFES Then
                        LblV_323.Text = "####kPa"
                    Else
                        LblV_323.Text = Format(RealTimeDataECU(2) / 100, "0.00") & "kPa"
                    End If
                    If RealTimeDataECU(3) = &H7FFFS Then
                        LblV_324.Text = "++++℃,++++℉"
                    ElseIf RealTimeDataECU(3) = &H7FFES Then
                        LblV_324.Text = "####℃,####℉"
                    Else
                        LblV_324.Text = CType(Cint16(RealTimeDataECU(3)), Int32) & "℃," & Format(32 + Cint16(RealTimeDataECU(3)) * 1.8, "###") & "℉"
                    End If
                    If RealTimeDataECU(4) = &H7FFFS Then
                        LblV_325.Text = "++++℃,++++℉"
                    ElseIf RealTimeDataECU(4) = &H7FFES Then
                        LblV_325.Text = "####℃,####℉"
                    Else
                        LblV_325.Text = CType(Cint16(RealTimeDataECU(4)), Int32) & "℃," & Format(32 + Cint16(RealTimeDataECU(4)) * 1.8, "###") & "℉"
                    End If
                    If RealTimeDataECU(5) = &H7FFFS Then
                        LblV_326.Text = "++++℃,++++℉"
                    ElseIf RealTimeDataECU(5) = &H7FFES Then
                        LblV_326.Text = "####℃,####℉"
                    Else
                        LblV_326.Text = CType(Cint16(RealTimeDataECU(5)), Int32) & "℃," & Format(32 + Cint16(RealTimeDataECU(5)) * 1.8, "###") & "℉"
                    End If
                    If RealTimeDataECU(6) = &H7FFFS Then
                        LblV_327.Text = "++++℃,++++℉"
                    ElseIf RealTimeDataECU(6) = &H7FFES Then
                        LblV_327.Text = "####℃,####℉"
                    Else
                        LblV_327.Text = CType(Cint16(RealTimeDataECU(6)), Int32) & "℃," & Format(32 + Cint16(RealTimeDataECU(6)) * 1.8, "###") & "℉"
                    End If
                    If RealTimeDataECU(7) = &H7FFFS Then
                        LblV_328.Text = "++++kPa"
                    ElseIf RealTimeDataECU(7) = &H7FFES Then
                        LblV_328.Text = "####kPa"
                    Else
                        LblV_328.Text = CType(RealTimeDataECU(7), UInt32) & "kPa"
                    End If
                    If RealTimeDataECU(8) = &H7FFFS Then
                        LblV_329.Text = "++++kPa"
                    ElseIf RealTimeDataECU(8) = &H7FFES Then
                        LblV_329.Text = "####kPa"
                    Else
                        ' This word is in tenths of a kPa. The next one is in tenths of a percent,
                        ' so 875 shows "87.5%".
                        LblV_329.Text = Format(RealTimeDataECU(8) / 10, "0.0") & "kPa"
                    End If
                    If RealTimeDataECU(9) = &H7FFFS Then
                        LblV_330.Text = "++++%"
                    ElseIf RealTimeDataECU(9) = &H7FFES Then
                        LblV_330.Text = "####%"
                    Else
                        LblV_330.Text = Format(RealTimeDataECU(9) / 10, "0.0") & "%"
                    End If
                    If RealTimeDataECU(10) = &H7FFFS Then
                        LblV_331.Text = "++++kPa"
                    ElseIf RealTimeDataECU(10) = &H7FFES Then
                        LblV_331.Text = "####kPa"
                    Else
                        ' Unlike the other kPa readings, this one goes through Cint16 before
                        ' display.
                        LblV_331.Text = CType(Cint16(RealTimeDataECU(10)), Int32) & "kPa"
                    End If
                    Dim i As Int32
                    ' The 20 labels in lbs map in order to ECU words 11 through 30: label 0 shows
                    ' word 11, and label 19 shows word 30. Each word uses the same
                    ' Celsius/Fahrenheit rule as the other temperatures.
                    For i = 0 To 19
                        If RealTimeDataECU(11 + i) = &H7FFFS Then
                            lbs(i).Text = "++++℃,++++℉"
                        ElseIf RealTimeDataECU(11 + i) = &H7FFES Then
                            lbs(i).Text = "####℃,####℉"
                        Else
                            lbs(i).Text = CType(Cint16(RealTimeDataECU(11 + i)), Int32) & "℃," & Format(32 + Cint16(RealTimeDataECU(11 + i)) * 1.8, "###") & "℉"

                        End If
                    Next

                    If RealTimeData(57) = &H7FFFS Then
                        LblV_352.Text = "++++%"
                    ElseIf RealTimeData(57) = &H7FFES Then
                        LblV_352.Text = "####%"
                    Else
                        LblV_352.Text = CType(Cint16(RealTimeData(57)), Int32) & "%"
                    End If
                End If
                ' When sensor configuration entry 1 is zero, the caption and value labels are
                ' disabled and the value is set to the "++++" marker text, whatever the data word
                ' holds. Otherwise the word is decoded, and both labels are re-enabled on every
                ' tick.
                If BigConfig_Sensor.ConfigList(1).ModValue = 0 Then
                    LblC_20.Enabled = False
                    LblV_20.Enabled = False
                    LblV_20.Text = "++++℃,++++℉"
                Else
                    If RealTimeData(11) = &H7FFFS Then
                        LblV_20.Text = "++++℃,++++℉"
                    ElseIf RealTimeData(11) = &H7FFES Then
                        LblV_20.Text = "####℃,####℉"
                    Else
                        LblV_20.Text = CType(Cint16(RealTimeData(11)), Int32) & "℃," & Format(32 + Cint16(RealTimeData(11)) * 1.8, "###") & "℉"
                    End If
                    LblC_20.Enabled = True
                    LblV_20.Enabled = True
                End If
                ' Sensor configuration entry 58 switches this pressure row. One kPa word is shown
                ' three ways. For example, 350 kPa gives "350kPa,3.50bar,50.75psi", using 350 /
                ' 100 for bar and 350 × 0.145 for psi.
                If BigConfig_Sensor.ConfigList(58).ModValue = 0 Then
                    LblC_21.Enabled = False
                    LblV_21.Enabled = False
                    LblV_21.Text = "++++kPa,++++bar,++++psi"
                Else
                    If RealTimeData(13) = &H7FFFS Then
                        LblV_21.Text = "++++kPa,++++bar,++++psi"
                    ElseIf RealTimeData(13) = &H7FFES Then
                        LblV_21.Text = "####kPa,####bar,####psi"
                    Else
                        LblV_21.Text = CType(RealTimeData(13), UInt32) & "kPa," & Format(RealTimeData(13) / 100, "0.00") & "bar," & Format(RealTimeData(13) * 0.145, "0.00") & "psi"
                    End If
                    LblC_21.Enabled = True
                    LblV_21.Enabled = True
                End If

                ' A custom sensor name from Monitor_string wins. If it is blank after trimming,
                ' the default ConfigSensorStr entry is used. ReadConfigSensor then fills the value
                ' label for sensor slot 1; slots 2 to 6 repeat this pattern with the next default
                ' index.
                If Trim(Monitor_string.传感器3字符串) = "" Then
                    LblC_22.Text = ConfigSensorStr(0)
                Else
                    LblC_22.Text = Monitor_string.传感器3字符串
                End If
                ReadConfigSensor(1, Config_Sensor.传感器3类型, Config_Sensor.传感器3曲线类型, Config_Sensor.传感器3显示单位, JianKong.传感器3数值, LblC_22, LblV_22)
                If Trim(Monitor_string.传感器4字符串) = "" Then
                    LblC_23.Text = ConfigSensorStr(1)
                Else
                    LblC_23.Text = Monitor_string.传感器4字符串
                End If
                ReadConfigSensor(2, Config_Sensor.传感器4类型, Config_Sensor.传感器4曲线类型, Config_Sensor.传感器4显示单位, JianKong.传感器4数值, LblC_23, LblV_23)
                If Trim(Monitor_string.传感器5字符串) = "" Then
                    LblC_24.Text = ConfigSensorStr(2)
                Else
                    LblC_24.Text = Monitor_string.传感器5字符串
                End If
                ReadConfigSensor(3, Config_Sensor.传感器5类型, Config_Sensor.传感器5曲线类型, Config_Sensor.传感器5显示单位, JianKong.传感器5数值, LblC_24, LblV_24)
                If Trim(Monitor_string.传感器6字符串) = "" Then
                    LblC_25.Text = ConfigSensorStr(3)
                Else
                    LblC_25.Text = Monitor_string.传感器6字符串
                End If
                ReadConfigSensor(4, Config_Sensor.传感器6类型, Config_Sensor.传感器6曲线类型, Config_Sensor.传感器6显示单位, JianKong.传感器6数值, LblC_25, LblV_25)
                If Trim(Monitor_string.传感器7字符串) = "" Then
                    LblC_26.Text = ConfigSensorStr(4)
                Else
                    LblC_26.Text = Monitor_string.传感器7字符串
                End If
                ReadConfigSensor(5, Config_Sensor.传感器7类型, Config_Sensor.传感器7曲线类型, Config_Sensor.传感器7显示单位, JianKong.传感器7数值, LblC_26, LblV_26)
                If Trim(Monitor_string.传感器8字符串) = "" Then
                    LblC_27.Text = ConfigSensorStr(5)
                Else
                    LblC_27.Text = Monitor_string.传感器8字符串
                End If
                ReadConfigSensor(6, Config_Sensor.传感器8类型, Config_Sensor.传感器8曲线类型, Config_Sensor.传感器8显示单位, JianKong.传感器8数值, LblC_27, LblV_27)

                ' Input captions come from GetInputString, which is given the port setting, the
                ' custom display string and the port number 1 to 8.
                LblC_41.Text = GetInputString(Config_Input.开关量输入口1设置, Monitor_string.开关量输入口1显示字符串, 1)
                LblC_42.Text = GetInputString(Config_Input.开关量输入口2设置, Monitor_string.开关量输入口2显示字符串, 2)
                LblC_43.Text = GetInputString(Config_Input.开关量输入口3设置, Monitor_string.开关量输入口3显示字符串, 3)
                LblC_44.Text = GetInputString(Config_Input.开关量输入口4设置, Monitor_string.开关量输入口4显示字符串, 4)
                LblC_45.Text = GetInputString(Config_Input.开关量输入口5设置, Monitor_string.开关量输入口5显示字符串, 5)
                LblC_46.Text = GetInputString(Config_Input.开关量输入口6设置, Monitor_string.开关量输入口6显示字符串, 6)
                LblC_47.Text = GetInputString(Config_Input.开关量输入口7设置, Monitor_string.开关量输入口7显示字符串, 7)
                LblC_48.Text = GetInputString(Config_Input.开关量输入口8设置, Monitor_string.开关量输入口8显示字符串, 8)
                ' All eight input pictures read the same status word, BitData(30), and differ only
                ' in the port number passed. Bit 0 of that word is tested directly below to choose
                ' the stop picture.
                DigitalDisplayN(Pic_Input1, BitData(30), 1)
                DigitalDisplayN(Pic_Input2, BitData(30), 2)
                DigitalDisplayN(Pic_Input3, BitData(30), 3)
                DigitalDisplayN(Pic_Input4, BitData(30), 4)
                DigitalDisplayN(Pic_Input5, BitData(30), 5)
                DigitalDisplayN(Pic_Input6, BitData(30), 6)
                DigitalDisplayN(Pic_Input7, BitData(30), 7)
                DigitalDisplayN(Pic_Input8, BitData(30), 8)
                If BitDataN(BitData(30), 0) Then
                    Pic_Stop.Image = My.Resources.急停_合
                Else
                    Pic_Stop.Image = My.Resources.急停_断
                End If

                LblC_81.Text = GetOutputString(Config_Output.开关量输出口1设置, 1)
                LblC_82.Text = GetOutputString(Config_Output.开关量输出口2设置, 2)
                LblC_83.Text = GetOutputString(Config_Output.开关量输出口3设置, 3)
                LblC_84.Text = GetOutputString(Config_Output.开关量输出口4设置, 4)
                LblC_85.Text = GetOutputString(Config_Output.开关量输出口5设置, 5)
                LblC_86.Text = GetOutputString(Config_Output.开关量输出口6设置, 6)
                LblC_87.Text = GetOutputString(Config_Output.开关量输出口7设置, 7)
                LblC_88.Text = GetOutputString(Config_Output.开关量输出口8设置, 8)
                ' Output pictures read BitData(34) with positions 2 to 9 for ports 1 to 8. The
                ' start picture uses position 1 of the same word.
                LedDisplayN1(Pic_Output1, BitData(34), 2)
                LedDisplayN1(Pic_Output2, BitData(34), 3)
                LedDisplayN1(Pic_Output3, BitData(34), 4)
                LedDisplayN1(Pic_Output4, BitData(34), 5)
                LedDisplayN1(Pic_Output5, BitData(34), 6)
                LedDisplayN1(Pic_Output6, BitData(34), 7)
                LedDisplayN1(Pic_Output7, BitData(34), 8)
                LedDisplayN1(Pic_Output8, BitData(34), 9)
                LedDisplayN1(Pic_Start, BitData(34), 1)

                '远程控制输出

                RemoteOutput(Config_Output.开关量输出口1设置, Btn_11, Btn_12)
                ' Each output port has a button pair whose state RemoteOutput sets from that
                ' port's configuration on every tick.
                RemoteOutput(Config_Output.开关量输出口2设置, Btn_21, Btn_22)
                RemoteOutput(Config_Output.开关量输出口3设置, Btn_31, Btn_32)
                RemoteOutput(Config_Output.开关量输出口4设置, Btn_41, Btn_42)
                RemoteOutput(Config_Output.开关量输出口5设置, Btn_51, Btn_52)
                RemoteOutput(Config_Output.开关量输出口6设置, Btn_61, Btn_62)
                RemoteOutput(Config_Output.开关量输出口7设置, Btn_71, Btn_72)
                RemoteOutput(Config_Output.开关量输出口8设置, Btn_81, Btn_82)

                ' Bits 11 and 10 of word 0 and bit 1 of word 38 each light one red LED picture,
                ' and a cleared bit turns it gray.
                If BitDataN(BitData(00), 11) Then
                    PictureBox6.Image = My.Resources.Led_Q_red
                Else
                    PictureBox6.Image = My.Resources.Led_Q_gray
                End If
                If BitDataN(BitData(38), 1) Then
                    PictureBox24.Image = My.Resources.Led_Q_red
                Else
                    PictureBox24.Image = My.Resources.Led_Q_gray
                End If
                If BitDataN(BitData(00), 10) Then
                    PictureBox8.Image = My.Resources.Led_Q_red
                Else
                    PictureBox8.Image = My.Resources.Led_Q_gray
                End If

                ' The state text table is picked by language: 0 and 1 select their own tables, and
                ' any other value falls back to the TW table. RealTimeData(1) is the index into
                ' it.
                If Common.Language = 0 Then
                    LblV_111.Text = GensState4100_C(RealTimeData(1))

                ElseIf Common.Language = 1 Then
                    LblV_111.Text = GensState4100_E(RealTimeData(1))
                Else
                    LblV_111.Text = GensState4100_TW(RealTimeData(1))
                End If
                ' States 0, 8, 9 and 14 hide the caption LblC_112. Every other state has the
                ' countdown RealTimeData(2) plus "s" appended to the state text; for example, a
                ' countdown of 15 adds "15s".
                Select Case RealTimeData(1)
                    Case 0, 8, 9, 14
                        LblV_112.Visible = False
                        LblC_112.Visible = False
                    Case Else
                        LblC_112.Visible = True
                        If Common.Language = 0 Then
                            LblV_111.Text = GensState4100_C(RealTimeData(1)) & RealTimeData(2) & "s"
                        ElseIf Common.Language = 1 Then
                            LblV_111.Text = GensState4100_E(RealTimeData(1)) & RealTimeData(2) & "s"
                        Else
                            LblV_111.Text = GensState4100_TW(RealTimeData(1)) & RealTimeData(2) & "s"
                        End If
                End Select

                ' Visibility of LblV_112 set in the Select above is overridden here. Only the bit
                ' chain below decides whether it stays visible.
                LblV_112.Visible = True
                '运行中 And 故障停机 And 警告停机 And 远程手动停机 And 远程自动停机 , 遥控停机
                If BitDataN(BitData(00), 15) Then
                    LblV_112.Text = getStr(0)
                ElseIf BitDataN(BitData(00), 7) Then
                    LblV_112.Text = getStr(9)
                ElseIf BitDataN(BitData(38), 9) Then
                    LblV_112.Text = getStr(1)
                ElseIf BitDataN(BitData(38), 10) Then
                    LblV_112.Text = getStr(2)
                ElseIf BitDataN(BitData(00), 12) Then
                    LblV_112.Text = getStr(3)
                ElseIf BitDataN(BitData(00), 8) Then
                    LblV_112.Text = getStr(8)
                ElseIf BitDataN(BitData(00), 13) Then
                    LblV_112.Text = getStr(4)
                ElseIf BitDataN(BitData(00), 14) Then
                    LblV_112.Text = getStr(5)
                ElseIf BitDataN(BitData(00), 11) Then
                    LblV_112.Text = getStr(6)
                ElseIf BitDataN(BitData(00), 10) Then
                    LblV_112.Text = getStr(7)
                Else
                    LblV_112.Visible = False
                End If
                ' Three words are joined as hours:minutes:seconds, with minutes and seconds padded
                ' to two digits. For example, 125, 5 and 9 give "125:05:09".
                LblV_51.Text = Format(RealTimeData(64), "######0:") & Format(RealTimeData(65), "00:") & Format(RealTimeData(66), "00")
                LblV_52.Text = Format(RealTimeData(60), "######0:") & Format(RealTimeData(61), "00:") & Format(RealTimeData(62), "00")

                LblV_53.Text = CType(RealTimeData(63), UInt32)

                ' Each of the 15 maintenance rows checks its configuration entry at 10 + 28·n (10,
                ' 38, 66 … 402). Zero shows "- - -". Otherwise, three data words starting at 75 +
                ' 3·n are formatted like the run time above.
                If BigConfig_Maintenance.ConfigList(10).ModValue = 0 Then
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

                ' Maintenance captions use the custom label from Monitor_string when it is not
                ' blank after trimming, and otherwise the default WHStr entry with the same
                ' zero-based index.
                If Trim(Monitor_string.维护1标签) = "" Then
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
                ' Every date and time field is reduced Mod 100 and padded to two digits, so a raw
                ' 123 shows as "23". The year is given a "20" prefix, and word 132 is appended in
                ' brackets without padding.
                LblV_101.Text = "20" + Format(RealTimeData(129) Mod 100, "00") & "-" & Format(RealTimeData(130) Mod 100, "00") & "-" & Format(RealTimeData(131) Mod 100, "00") & "(" & RealTimeData(132) & ")"
                LblV_102.Text = Format(RealTimeData(133) Mod 100, "00") & ":" & Format(RealTimeData(134) Mod 100, "00") & ":" & Format(RealTimeData(135) Mod 100, "00")
                ' The shutdown and warning lists have 96 slots and the status list 32, one per
                ' alarm bit. The counters index into them directly.
                Dim StrAlarm1(95) As String

                Dim StrAlarm2(20) As String, StrAlarm3(20) As String

                Dim StrAlarm4(95) As String, StrAlarm5(31) As String

                ' Holds the built-in text for the current alarm category. It is refilled per
                ' category from the language tables: language 0 and 2 have their own tables, and
                ' any other value, including 1, uses the _E tables. This fallback differs from the
                ' state text above, where anything other than 0 and 1 uses TW.
                Dim tmpString(95) As String

                If Common.Language = 0 Then
                    For k1 As UInt16 = 0 To UBound(tmpString)
                        tmpString(k1) = Alarm_ShutDown_C(k1)
                    Next
                ElseIf Common.Language = 2 Then
                    For k2 As UInt16 = 0 To UBound(tmpString)
                        tmpString(k2) = Alarm_ShutDown_TW(k2)
                    Next
                Else
                    For k3 As UInt16 = 0 To UBound(tmpString)
                        tmpString(k3) = Alarm_ShutDown_E(k3)
                    Next
                End If

                '停机报警

                BitDataN(BitData(00), 1)
                ' Shutdown alarms use words BitData(1) to BitData(6), which give 96 bits. The flat
                ' index is 16·i + j; for example, word BitData(3) (i = 2) with bit 5 set gives
                ' index 37. Active entries are packed from slot 0 upward, so slot k holds the k-th
                ' active alarm, not alarm k.
                For i As UInt16 = 0 To 5
                    For j As UInt16 = 0 To 15
                        If BitDataN(BitData(1 + i), j) Then

                            ' UserConfiguredStr receives the category number, the flat alarm index
                            ' and the built-in text, and its result is the text stored for that
                            ' alarm.
                            StrAlarm1(k) = UserConfiguredStr(1, 16 * i + j, tmpString(16 * i + j))
                            k += 1
                        End If
                    Next
                Next
                ' While any shutdown alarm is active, the heading shows its count. Its red and
                ' white colors swap on every tick, which makes it blink at the timer rate.
                If k > 0 Then
                    ListBox1.Visible = True
                    Lbl_Alarm1.Visible = True
                    Lbl_Alarm1.Text = AlarmLbl(0) & "(" & k & ")"
                    If Lbl_Alarm1.BackColor = Color.Red Then
                        Lbl_Alarm1.BackColor = Color.White
                        Lbl_Alarm1.ForeColor = Color.Red
                    Else
                        Lbl_Alarm1.BackColor = Color.Red
                        Lbl_Alarm1.ForeColor = Color.White
                    End If
                    ' The list box is rebuilt only when one of the first 20 packed entries differs
                    ' from the stored Alarms1Str, which must therefore have at least 20 slots.
                    ' After a rebuild, the stored array refers to this tick's array, and exactly k
                    ' entries are added.
                    For j As UInt16 = 0 To 19
                        If Alarms1Str(j) <> StrAlarm1(j) Then
                            ListBox1.Items.Clear()
                            Alarms1Str = StrAlarm1
                            For iw As UInt16 = 1 To k
                                ListBox1.Items.Add(StrAlarm1(iw - 1))
                            Next
                            Exit For
                        End If
                    Next
                Else
                    ListBox1.Visible = False
                    Lbl_Alarm1.Visible = False
                End If

                '警告报警

                tmpString = New String(95) {}
                If Common.Language = 0 Then
                    For k4 As UInt16 = 0 To UBound(tmpString)
                        tmpString(k4) = Warn_C(k4)
                    Next
                ElseIf Common.Language = 2 Then
                    For k5 As UInt16 = 0 To UBound(tmpString)
                        tmpString(k5) = Warn_TW(k5)
                    Next
                Else
                    For k6 As UInt16 = 0 To UBound(tmpString)
                        tmpString(k6) = Warn_E(k6)
                    Next
                End If

                ' Warnings repeat the shutdown scheme with words BitData(13) to BitData(18) and
                ' category 4. They are packed into StrAlarm4 with counter l.
                For i As UInt16 = 0 To 5
                    For j As UInt16 = 0 To 15
                        If BitDataN(BitData(13 + i), j) Then
                            StrAlarm4(l) = UserConfiguredStr(4, 16 * i + j, tmpString(16 * i + j))
                            l += 1
                        End If
                    Next
                Next
                If l > 0 Then
                    ListBox4.Visible = True
                    Lbl_Alarm4.Visible = True
                    Lbl_Alarm4.Text = AlarmLbl(3) & "(" & l & ")"
                    ' The warning heading blinks by toggling only its background between yellow
                    ' and white. Its text color is left unchanged.
                    If Lbl_Alarm4.BackColor = Color.Yellow Then
                        Lbl_Alarm4.BackColor = Color.White
                    Else
                        Lbl_Alarm4.BackColor = Color.Yellow
                    End If
                    For j As UInt16 = 0 To 19
                        If Alarms4Str(j) <> StrAlarm4(j) Then
                            ListBox4.Items.Clear()
                            Alarms4Str = StrAlarm4
                            For iw As UInt16 = 1 To l
                                ListBox4.Items.Add(StrAlarm4(iw - 1))
                            Next
                            Exit For
                        End If
                    Next
                Else
                    ListBox4.Visible = False
                    Lbl_Alarm4.Visible = False
                End If

                '状态报警

                tmpString = New String(31) {}
                '报警提示   按键定义
                If Common.Language = 0 Then
                    For k7 As UInt16 = 0 To UBound(tmpString)
                        tmpString(k7) = Indicate_C(k7)

                    Next
                ElseIf Common.Language = 2 Then
                    For k8 As UInt16 = 0 To UBound(tmpString)
                        tmpString(k8) = Indicate_TW(k8)

                    Next
                Else
                    For k9 As UInt16 = 0 To UBound(tmpString)
                        tmpString(k9) = Indicate_E(k9)
                    Next
                End If

                ' Status alarms use only two words, BitData(25) and BitData(26), which give 32
                ' bits, under category 5. tmpStr is not declared in this method, so each active
                ' bit also overwrites that variable outside the method.
                For i As UInt16 = 0 To 1
                    For j As UInt16 = 0 To 15
                        If BitDataN(BitData(25 + i), j) Then
                            tmpStr = UserConfiguredStr(5, 16 * i + j, tmpString(16 * i + j))
                            StrAlarm5(i1) = tmpStr
                            i1 += 1
                        End If
                    Next
                Next
                If i1 > 0 Then
                    ListBox5.Visible = True
                    Lbl_Alarm5.Visible = True
                    Lbl_Alarm5.Text = AlarmLbl(4) & "(" & i1 & ")"
                    ' The status heading blinks lime green and white. The list refresh follows the
                    ' same 20-entry comparison against Alarms5Str.
                    If Lbl_Alarm5.BackColor = Color.LimeGreen Then
                        Lbl_Alarm5.BackColor = Color.White
                        Lbl_Alarm5.ForeColor = Color.LimeGreen
                    Else
                        Lbl_Alarm5.BackColor = Color.LimeGreen
                        Lbl_Alarm5.ForeColor = Color.White
                    End If
                    For j As UInt16 = 0 To 19
                        If Alarms5Str(j) <> StrAlarm5(j) Then
                            ListBox5.Items.Clear()
                            Alarms5Str = StrAlarm5
                            For iw As UInt16 = 1 To i1
                                ListBox5.Items.Add(StrAlarm5(iw - 1))
                            Next
                            Exit For
                        End If
                    Next
                Else
                    ListBox5.Visible = False
                    Lbl_Alarm5.Visible = False
                End If
            End If

        Catch ex As Exception
        Finally
            ' Re-enabling the timer here means a failure anywhere above only loses the rest of
            ' this tick. The Catch block discards the exception, so the next tick simply tries
            ' again.
            Timer1.Enabled = True
        End Try
    End Sub
End Class
