' Shows and edits the engine, cranking, suction-pump, preheat, clutch and overload settings kept
' in the shared Define_HEM4100 tables BigConfig_Engine, BigConfig_Maintenance and
' BigConfig_AdjSpeed. Load fills the combo lists, shows or hides model-specific controls, sets
' captions for the current language and then copies table values into the controls through
' ReadValue. WriteValue copies them back, undoing the same scaling. It runs when the form closes,
' and when the form is re-enabled while ReadValueFlag is False; with the flag True, re-enabling
' reloads from the tables instead. Change handlers keep dependent panels enabled and redraw the
' speed captions as a percentage plus r/min.
Imports SmartGenHEM.Common

Public Class Frm_Engine4100
    ''' <summary>
    ''' Crank-success code written to Engine ConfigList(35): 0 means only CheckBox2 (speed), 1 means
    ''' only CheckBox3 (oil pressure), 2 means both. As a field it keeps its last value between
    ''' WriteValue calls.
    ''' </summary>
    Dim sucessIndex As Byte
    ''' <summary>
    ''' Tooltip text built by Linguister in the active language and shown by the MouseEnter handler
    ''' further down.
    ''' </summary>
    Dim alramtext As String
    ''' <summary>
    ''' Re-enabling the form is a sync point, and Define_HEM4100.ReadValueFlag picks the direction.
    ''' True refreshes the controls from the tables, and False stores the control values into them.
    ''' Disabling the form does nothing.
    ''' </summary>
    Private Sub Frm_Engine4100_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If Define_HEM4100.ReadValueFlag Then
                Call ReadValue()
            Else
                Call WriteValue()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Stores the edits into the shared tables so they outlast the form.
    ''' </summary>
    Private Sub Frm_Engine4100_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Call WriteValue()
    End Sub
    ''' <summary>
    ''' Combo items must exist before ReadValue sets SelectedIndex, because a WinForms ComboBox
    ''' throws when the index is past its item count. Captions are set before values are loaded.
    ''' </summary>
    Private Sub Frm_Engine4100_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '设置组合框中的项目
        AddComboItem(ComboBox1, ParaSet_HEM4300.EngineType_4100_C, ParaSet_HEM4300.EngineType_4100_TW, ParaSet_HEM4300.EngineType_4100_E)
        AddComboItem(ComboBox2, ParaSet_HEM4300.SelfprimingPumpType_C, ParaSet_HEM4300.SelfprimingPumpType_TW, ParaSet_HEM4300.SelfprimingPumpType_E)
        AddComboItem(ComboBox3, ParaSet_HEM4300.SpeedSignal_C, ParaSet_HEM4300.SpeedSignal_TW, ParaSet_HEM4300.SpeedSignal_E)
        AddComboItem(ComboBox5, ParaSet_HEM4300.InuputPresserCheck_C, ParaSet_HEM4300.InuputPresserCheck_TW, ParaSet_HEM4300.InuputPresserCheck_E)
        ' For HEM4000 the clutch group, Panel8 and the success-time and output-stop editors are
        ' hidden. ReadValue and WriteValue still carry their values through unchanged.
        If ModName = "HEM4000" Then
            Panel8.Visible = False
            EditConfig_12.Visible = False
            EditConfig_13.Visible = False
            GroupBox9.Visible = False
        Else
            Panel8.Visible = True
            EditConfig_12.Visible = True
            EditConfig_13.Visible = True
            GroupBox9.Visible = True
        End If

        Call Linguister()
        Call ReadValue()
    End Sub
    ''' <summary>
    ''' Copies table entries into the controls. Each assignment can fire that control's change
    ''' handler, so order matters. EditConfig_1 (rated speed) is set before EditConfig_6 and
    ''' EditConfig_4, so their captions are computed from the loaded rated speed. Teeth are stored
    ''' in tenths and the W/L ratio in hundredths: stored 1180 shows 118.0, and 425 shows 4.25.
    ''' ConfigList(35) is not read here directly; selectCheck decodes it into CheckBox2 and
    ''' CheckBox3. NumericUpDown.Value throws if the scaled value is outside the control's Minimum
    ''' and Maximum.
    ''' </summary>
    Private Sub ReadValue()
        ' HEM4000 ignores the stored engine type and shows the first entry. Through the ComboBox1
        ' handler, index 0 also disables the ECU-stop checkbox.
        If ModName = "HEM4000" Then
            '发动机机型
            ComboBox1.SelectedIndex = 0
        Else
            '发动机机型
            ComboBox1.SelectedIndex = Define_HEM4100.BigConfig_Engine.ConfigList(0).IndataValue
        End If
        'ECU停止
        CheckBox1.Checked = Define_HEM4100.BigConfig_Engine.ConfigList(41).IndataValue
        '发动机齿数
        NumericUpDown1.Value = Define_HEM4100.BigConfig_Engine.ConfigList(3).IndataValue / 10
        '发动机额定转速
        EditConfig_1.CValue = Define_HEM4100.BigConfig_Engine.ConfigList(4).IndataValue
        '发动机怠速设置
        EditConfig_6.CValue = Define_HEM4100.BigConfig_Engine.ConfigList(56).IndataValue
        '速度信号来源
        ComboBox3.SelectedIndex = Define_HEM4100.BigConfig_Engine.ConfigList(1).IndataValue
        'w/l变比
        NumericUpDown3.Value = Define_HEM4100.BigConfig_Engine.ConfigList(2).IndataValue / 100
        '起动次数
        NumericUpDown2.Value = Define_HEM4100.BigConfig_Engine.ConfigList(34).IndataValue

        '转速(已设置发动机额定转速)
        '转速检测有效
        EditConfig_4.CValue = Define_HEM4100.BigConfig_Engine.ConfigList(37).IndataValue
        '油压(0-1000kPa 0)
        '油压检测有效
        EditConfig_5.CValue = Define_HEM4100.BigConfig_Engine.ConfigList(38).IndataValue
        ' Suction-pump type from Engine index 53. Its handler then enables GroupBox5 for 1 or
        ' GroupBox6 for 2, and disables both for 0.
        ComboBox2.SelectedIndex = Define_HEM4100.BigConfig_Engine.ConfigList(53).IndataValue
        '故障报警延时
        EditConfig_2.CValue = Define_HEM4100.BigConfig_Engine.ConfigList(54).IndataValue
        '停机出水压力
        EditConfig_3.CValue = Define_HEM4100.BigConfig_Engine.ConfigList(55).IndataValue
        '起动成功时间
        EditConfig_12.CValue = Define_HEM4100.BigConfig_Engine.ConfigList(49).IndataValue
        '输出停止时间
        EditConfig_13.CValue = Define_HEM4100.BigConfig_Engine.ConfigList(50).IndataValue
        '电控泵提前起动时间
        EditConfig_7.CValue = Define_HEM4100.BigConfig_Engine.ConfigList(48).IndataValue
        'ECU通信地址
        EditConfig_8.CValue = Define_HEM4100.BigConfig_Engine.ConfigList(42).IndataValue
        '进水压力检测选择
        ComboBox5.SelectedIndex = Define_HEM4100.BigConfig_Engine.ConfigList(36).IndataValue
        '预热关联温度使能
        CheckBox4.Checked = IIf(Define_HEM4100.BigConfig_Maintenance.ConfigList(114).IndataValue = 0, False, True)
        '温度设置
        EditConfig_9.CValue = Define_HEM4100.BigConfig_Maintenance.ConfigList(115).IndataValue
        '油压开关量起动使能
        CheckBox5.Checked = Define_HEM4100.BigConfig_Engine.ConfigList(47).IndataValue
        '调用函数使CheckBox2和CheckBox3相对应启用状态
        Call selectCheck()
        '闭合延时
        EditConfig_16.CValue = Define_HEM4100.BigConfig_Maintenance.ConfigList(117).IndataValue
        '断开延时
        EditConfig_17.CValue = Define_HEM4100.BigConfig_Maintenance.ConfigList(118).IndataValue
        '过载控制输出
        CheckBox11.Checked = IIf(Define_HEM4100.BigConfig_AdjSpeed.ConfigList(32).IndataValue = 1, True, False)
        '设置值
        EditConfig_21.CValue = Define_HEM4100.BigConfig_AdjSpeed.ConfigList(33).IndataValue
        '返回值
        EditConfig_20.CValue = Define_HEM4100.BigConfig_AdjSpeed.ConfigList(34).IndataValue
        'Delay
        EditConfig_19.CValue = Define_HEM4100.BigConfig_AdjSpeed.ConfigList(35).IndataValue
    End Sub
    ''' <summary>
    ''' Reverse of ReadValue. Teeth go back multiplied by 10 (118.0 becomes 1180), the W/L ratio by
    ''' 100 (4.25 becomes 425), and checkboxes become 1 or 0. It also encodes CheckBox2 and
    ''' CheckBox3 into ConfigList(35), the entry ReadValue only reads through selectCheck.
    ''' </summary>
    Private Sub WriteValue()
        '发动机机型
        If ModName = "HEM4000" Then
            ' Matches ReadValue, which always shows index 0 for this model.
            Define_HEM4100.BigConfig_Engine.ConfigList(0).IndataValue = 0
        Else
            ' The list position is stored, so item order from AddComboItem in Load must match the
            ' stored codes.
            Define_HEM4100.BigConfig_Engine.ConfigList(0).IndataValue = ComboBox1.SelectedIndex
        End If
        'ECU停止
        Define_HEM4100.BigConfig_Engine.ConfigList(41).IndataValue = IIf(CheckBox1.Checked, 1, 0)
        '发动机齿数
        Define_HEM4100.BigConfig_Engine.ConfigList(3).IndataValue = NumericUpDown1.Value * 10
        '发动机额定转速
        Define_HEM4100.BigConfig_Engine.ConfigList(4).IndataValue = EditConfig_1.CValue
        '发动机怠速设置
        Define_HEM4100.BigConfig_Engine.ConfigList(56).IndataValue = EditConfig_6.CValue
        '速度信号来源
        Define_HEM4100.BigConfig_Engine.ConfigList(1).IndataValue = ComboBox3.SelectedIndex
        'w/l变比
        Define_HEM4100.BigConfig_Engine.ConfigList(2).IndataValue = NumericUpDown3.Value * 100
        '起动次数
        Define_HEM4100.BigConfig_Engine.ConfigList(34).IndataValue = NumericUpDown2.Value
        '转速(已设置发动机额定转速)
        '转速检测有效
        Define_HEM4100.BigConfig_Engine.ConfigList(37).IndataValue = EditConfig_4.CValue
        '油压(0-1000kPa 0)
        '油压检测有效
        Define_HEM4100.BigConfig_Engine.ConfigList(38).IndataValue = EditConfig_5.CValue
        ' The three tests map the checkbox pair to 0, 1 or 2. When neither box is checked, no test
        ' matches and sucessIndex keeps its previous value. The CheckBox2 and CheckBox3 click
        ' handlers re-check a box rather than let both be cleared.
        If CheckBox2.Checked And Not CheckBox3.Checked Then
            sucessIndex = 0
        End If
        If Not CheckBox2.Checked And CheckBox3.Checked Then
            sucessIndex = 1
        End If
        If CheckBox2.Checked And CheckBox3.Checked Then
            sucessIndex = 2
        End If
        ' Written after the encoding above so the table gets this call's code.
        Define_HEM4100.BigConfig_Engine.ConfigList(35).IndataValue = sucessIndex
        ' Pump type is stored as a list position, the inverse of its load in ReadValue.
        Define_HEM4100.BigConfig_Engine.ConfigList(53).IndataValue = ComboBox2.SelectedIndex
        '故障报警延时
        Define_HEM4100.BigConfig_Engine.ConfigList(54).IndataValue = EditConfig_2.CValue
        '停机出水压力
        Define_HEM4100.BigConfig_Engine.ConfigList(55).IndataValue = EditConfig_3.CValue
        '起动成功时间
        Define_HEM4100.BigConfig_Engine.ConfigList(49).IndataValue = EditConfig_12.CValue
        '输出停止时间
        Define_HEM4100.BigConfig_Engine.ConfigList(50).IndataValue = EditConfig_13.CValue
        '电控泵提前起动时间
        Define_HEM4100.BigConfig_Engine.ConfigList(48).IndataValue = EditConfig_7.CValue
        'ECU通信地址
        Define_HEM4100.BigConfig_Engine.ConfigList(42).IndataValue = EditConfig_8.CValue
        '进水压力检测选择
        Define_HEM4100.BigConfig_Engine.ConfigList(36).IndataValue = ComboBox5.SelectedIndex
        '预热关联温度使能
        Define_HEM4100.BigConfig_Maintenance.ConfigList(114).IndataValue = IIf(CheckBox4.Checked, 1, 0)
        '温度设置
        Define_HEM4100.BigConfig_Maintenance.ConfigList(115).IndataValue = EditConfig_9.CValue
        '油压开关量起动使能
        Define_HEM4100.BigConfig_Engine.ConfigList(47).IndataValue = IIf(CheckBox5.Checked, 1, 0)
        '闭合延时
        Define_HEM4100.BigConfig_Maintenance.ConfigList(117).IndataValue = EditConfig_16.CValue
        '断开延时
        Define_HEM4100.BigConfig_Maintenance.ConfigList(118).IndataValue = EditConfig_17.CValue
        '过载控制输出
        Define_HEM4100.BigConfig_AdjSpeed.ConfigList(32).IndataValue = IIf(CheckBox11.Checked, 1, 0)
        '设置值
        Define_HEM4100.BigConfig_AdjSpeed.ConfigList(33).IndataValue = EditConfig_21.CValue
        '返回值
        Define_HEM4100.BigConfig_AdjSpeed.ConfigList(34).IndataValue = EditConfig_20.CValue
        'Delay
        Define_HEM4100.BigConfig_AdjSpeed.ConfigList(35).IndataValue = EditConfig_19.CValue
    End Sub
    '根据起动成功条件设置转速和油压检测的选择状态
    Private Sub selectCheck()
        ' Val parses the stored value as a number. Codes 0, 1 and 2 set the two boxes as in
        ' WriteValue. Any other value leaves the boxes as they were, and the editors' Enabled
        ' state still follows them.
        Dim select1 As Double = Val(Define_HEM4100.BigConfig_Engine.ConfigList(35).IndataValue)
        If select1 = 0 Then
            CheckBox2.Checked = True
            CheckBox3.Checked = False
        ElseIf select1 = 1 Then
            CheckBox2.Checked = False
            CheckBox3.Checked = True
        ElseIf select1 = 2 Then
            CheckBox2.Checked = True
            CheckBox3.Checked = True
        End If
        '转速和油压设置的启用状态跟随复选框
        EditConfig_4.Enabled = CheckBox2.Checked
        EditConfig_5.Enabled = CheckBox3.Checked
    End Sub

    ''' <summary>
    ''' Engine type 0 disables the ECU-stop checkbox; its checked value is still written by
    ''' WriteValue.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.SelectedIndex = 0 Then
            CheckBox1.Enabled = False
        Else
            CheckBox1.Enabled = True
        End If
        ' Panel2 appears only for these five list positions. It is also a tooltip host in the
        ' handler that shows alramtext.
        If ComboBox1.SelectedIndex = 39 Or ComboBox1.SelectedIndex = 12 Or ComboBox1.SelectedIndex = 10 Or ComboBox1.SelectedIndex = 22 Or ComboBox1.SelectedIndex = 28 Then   '需要使用额外节点
            Panel2.Visible = True
        Else
            Panel2.Visible = False
        End If
    End Sub
    '吸水泵类型
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' 0 disables both pump groups. 1 enables only GroupBox5, the diesel-driven group by its
        ' caption. 2 enables only GroupBox6, the electric group. Other indices leave the groups as
        ' they were.
        If ComboBox2.SelectedIndex = 0 Then
            GroupBox5.Enabled = False
            GroupBox6.Enabled = False
        ElseIf ComboBox2.SelectedIndex = 1 Then
            GroupBox5.Enabled = True
            GroupBox6.Enabled = False
        ElseIf ComboBox2.SelectedIndex = 2 Then
            GroupBox5.Enabled = False
            GroupBox6.Enabled = True
        End If
    End Sub
    '速度信号来源
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        ' The speed-signal source switches which of Panel5 and Panel6 is usable. Values other than
        ' 0 and 1 leave both panels unchanged.
        If ComboBox3.SelectedIndex = 0 Then
            Panel5.Enabled = False
            Panel6.Enabled = True
        ElseIf ComboBox3.SelectedIndex = 1 Then
            Panel5.Enabled = True
            Panel6.Enabled = False
        End If
    End Sub
    '转速
    Private Sub EditConfig_4_myTrackBar1_ValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_4.CValueChange
        ' Shows the crank-disconnect speed as a percentage of rated speed and in r/min. With rated
        ' 1500 and 30, it shows "30%(450r/min)". CLng rounds the product to a whole number.
        EditConfig_4.CView = EditConfig_4.CValue & "%(" & CLng(EditConfig_1.CValue * EditConfig_4.CValue / 100) & "r/min)"
    End Sub
    '额定转速
    Private Sub EditConfig_1_myTrackBar1_ValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_1.CValueChange
        ' Both the speed and idle captions derive from rated speed, so both are redrawn when it
        ' changes.
        EditConfig_4.CView = EditConfig_4.CValue & "%(" & CLng(EditConfig_1.CValue * EditConfig_4.CValue / 100) & "r/min)"
        EditConfig_6.CView = EditConfig_6.CValue & "%(" & CLng(EditConfig_1.CValue * EditConfig_6.CValue / 100) & "r/min)"
    End Sub
    Private Sub EditConfig_6_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_6.CValueChange, EditConfig_9.CValueChange
        ' Idle caption uses the same percentage formula: with rated 1500 and idle 50, it shows
        ' "50%(750r/min)".
        EditConfig_6.CView = EditConfig_6.CValue & "%(" & CLng(EditConfig_1.CValue * EditConfig_6.CValue / 100) & "r/min)"
    End Sub
    ''' <summary>
    ''' Click fires after the box has toggled itself. If the user clears CheckBox2 while CheckBox3
    ''' is clear, it is checked again, so at least one crank-success condition always remains. The
    ''' speed editor is then enabled to match.
    ''' </summary>
    Private Sub CheckBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.Click
        If CheckBox3.Checked = False Then
            CheckBox2.Checked = True
        End If
        EditConfig_4.Enabled = CheckBox2.Checked
    End Sub
    ''' <summary>
    ''' Mirror of the CheckBox2 rule: CheckBox3 cannot be cleared while CheckBox2 is clear, and the
    ''' oil-pressure editor follows it.
    ''' </summary>
    Private Sub CheckBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.Click
        If CheckBox2.Checked = False Then
            CheckBox3.Checked = True
        End If
        EditConfig_5.Enabled = CheckBox3.Checked

    End Sub
    ''' <summary>
    ''' Sets captions and the tooltip text only, never values. Chinese and TW each get their own
    ''' text, and any other Language value falls through to English.
    ''' </summary>
    Private Sub Linguister()
        If Language = _Language.Chinese Then
            GroupBox1.Text = "发动机选项"
            CheckBox1.Text = "ECU停机使能"
            Label1.Text = "发动机类型"
            Label2.Text = "发动机齿数"
            EditConfig_1.CName = "额定转速"
            EditConfig_6.CName = "发动机怠速设置"

            GroupBox2.Text = "起动"
            Label3.Text = "起动次数"
            Label4.Text = "(1-10)次"
            GroupBox3.Text = "起动成功条件内容"
            EditConfig_4.CName = "转速"
            EditConfig_5.CName = "油压"

            GroupBox4.Text = "吸水泵起动设置"
            Label5.Text = "吸水泵类型"
            GroupBox5.Text = "柴驱吸水泵"
            EditConfig_2.CName = "故障停机报警延时"
            GroupBox6.Text = "电控吸水泵"
            EditConfig_3.CName = "停机出水压力"
            Label6.Text = "速度信号来源"
            Label7.Text = "W/L变比"
            Label10.Text = "W/L频率"
            EditConfig_12.CName = "起动成功时间"
            EditConfig_13.CName = "停机输出时间"
            EditConfig_7.CName = "电控泵提前起动时间"
            EditConfig_8.CName = "ECU通信地址"
            ' Tooltip text as lines joined with vbCrLf. All three language branches list the same
            ' reference entries.
            alramtext = "        " & vbCrLf _
            & "          参考机型设置:          " & vbCrLf _
        & "          3  TSC1" & vbCrLf _
        & "          7  CM2880A" & vbCrLf _
        & "          23 VM" & vbCrLf _
        & "  "
            Label12.Text = "进水压力检测设置"
            CheckBox4.Text = "预热关联温度"
            EditConfig_9.CName = "温度设置"
            CheckBox5.Text = "油压开关量起动使能"
            GroupBox9.Text = "电磁离合输出设置"
            EditConfig_16.CName = "闭合延时"
            EditConfig_17.CName = "断开延时"
            CheckBox11.Text = "过载控制输出"
            EditConfig_21.CName = "设置值"
            EditConfig_20.CName = "返回值"
            EditConfig_19.CName = "延时值"
        ElseIf Language = _Language.TW Then
            GroupBox1.Text = "發動機選項"
            CheckBox1.Text = "ECU停機使能"
            Label1.Text = "發動機類型"
            Label2.Text = "發動機齒數"
            EditConfig_1.CName = "額定轉速"
            EditConfig_6.CName = "發動機怠速設置"

            GroupBox2.Text = "起動"
            Label3.Text = "起動次數"
            Label4.Text = "(1-10)次"
            GroupBox3.Text = "起動成功條件內容"
            EditConfig_4.CName = "轉速"
            EditConfig_5.CName = "油壓"

            GroupBox4.Text = "吸水泵起動設置"
            Label5.Text = "吸水泵類型"
            GroupBox5.Text = "柴驅吸水泵"
            EditConfig_2.CName = "故障停機報警延時"
            GroupBox6.Text = "電控吸水泵"
            EditConfig_3.CName = "停機出水壓力"
            Label6.Text = "速度信號來源"
            Label7.Text = "W/L變比"
            Label10.Text = "W/L頻率"
            EditConfig_12.CName = "起動成功時間"
            EditConfig_13.CName = "停機輸出時間"
            EditConfig_7.CName = "電控泵提前起動時間"
            EditConfig_8.CName = "ECU通信地址"
            alramtext = "        " & vbCrLf _
            & "          參考機型設置:          " & vbCrLf _
        & "          3  TSC1" & vbCrLf _
        & "          7  CM2880A" & vbCrLf _
        & "          23 VM" & vbCrLf _
        & "  "
            Label12.Text = "进水壓力检测檢測"
            CheckBox4.Text = "預熱關聯溫度"
            EditConfig_9.CName = "溫度設置"
            CheckBox5.Text = "油壓開關量起動使能"

            GroupBox9.Text = "電磁離合輸出設置"
            EditConfig_16.CName = "閉合延時"
            EditConfig_17.CName = "斷開延時"
            CheckBox11.Text = "過載控制輸出"
            EditConfig_21.CName = "設置值"
            EditConfig_20.CName = "返回值"
            EditConfig_19.CName = "延時值"
        Else
            GroupBox1.Text = "Engine Options"
            CheckBox1.Text = "Enable ECU Shutdown"
            Label1.Text = "Engine Type"
            Label2.Text = "Flywheel Teeth"
            EditConfig_1.CName = "Rated Speed"
            EditConfig_6.CName = "Engine Idle"
            GroupBox2.Text = "Cranking"
            Label3.Text = "Start Attempts"
            Label4.Text = "(1-10)times"
            GroupBox3.Text = "Crank Disconnect Conditions"
            EditConfig_4.CName = "Speed"
            EditConfig_5.CName = "Oil Pressure"

            GroupBox4.Text = "Self-priming Pump Crank"
            Label5.Text = "Self-priming Pump Type"
            GroupBox5.Text = "D-driven Suction Pump"
            EditConfig_2.CName = "Fault Shutdown Delay"
            GroupBox6.Text = "E-driven Suction Pump "
            EditConfig_3.CName = "Outlet Pressure Stop"
            Label6.Text = "Source Of Speed Signal"
            Label7.Text = "W/L Ratio"
            Label10.Text = "W/L Frequency"
            EditConfig_12.CName = "D-driven Pump Success"
            EditConfig_13.CName = "D-driven Pump Stop"
            EditConfig_7.CName = "E-Pump Advance Time"
            EditConfig_8.CName = "ECU Com.Address"
            alramtext = "        " & vbCrLf _
           & "          Reference:          " & vbCrLf _
       & "          3  TSC1" & vbCrLf _
       & "          7  CM2880A" & vbCrLf _
       & "          23 VM" & vbCrLf _
       & "  "
            Label12.Text = "InWater P Measure Set"
            CheckBox4.Text = "PreHeat Link Temp Set"
            EditConfig_9.CName = "Temp"
            CheckBox5.Text = "OilInput StartEnable"
            GroupBox9.Text = "Elec. Clutch"
            EditConfig_16.CName = "Close Delay"
            EditConfig_17.CName = "Open Delay"
            CheckBox11.Text = "OL Ctrl Output Set"
            EditConfig_21.CName = "Set Value"
            EditConfig_20.CName = "Return"
            EditConfig_19.CName = "Delay"
        End If
    End Sub

    ''' <summary>
    ''' Puts the idle value into the shared buffer, resized to one element, and then assigns the
    ''' AdjSpeed entry 22 address to ComCmd.WriteJZData. The three handlers below follow the same
    ''' pattern with entries 23, 24 and 25.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '怠速设置
        ReDim Define_HEM4100.JZDataBuf(0)
        Define_HEM4100.JZDataBuf(0) = EditConfig_6.CValue
        ComCmd.WriteJZData = 0 + Define_HEM4100.BigConfig_AdjSpeed.ConfigList(22).Address
    End Sub
    ''' <summary>
    ''' Same pattern as the idle handler, sending the crank-disconnect speed percentage to AdjSpeed
    ''' entry 23.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '转速%设置
        ReDim Define_HEM4100.JZDataBuf(0)
        Define_HEM4100.JZDataBuf(0) = EditConfig_4.CValue
        ComCmd.WriteJZData = 0 + Define_HEM4100.BigConfig_AdjSpeed.ConfigList(23).Address
    End Sub
    ''' <summary>
    ''' Same pattern, sending the oil-pressure value to AdjSpeed entry 24.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '压力kPa设置
        ReDim Define_HEM4100.JZDataBuf(0)
        Define_HEM4100.JZDataBuf(0) = EditConfig_5.CValue
        ComCmd.WriteJZData = 0 + Define_HEM4100.BigConfig_AdjSpeed.ConfigList(24).Address
    End Sub
    ''' <summary>
    ''' Same pattern, sending the stop outlet pressure to AdjSpeed entry 25.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '停机出水压力设置
        ReDim Define_HEM4100.JZDataBuf(0)
        Define_HEM4100.JZDataBuf(0) = EditConfig_3.CValue
        ComCmd.WriteJZData = 0 + Define_HEM4100.BigConfig_AdjSpeed.ConfigList(25).Address
    End Sub

    ''' <summary>
    ''' When the pointer enters any of these containers, focus moves to CheckBox0 and away from
    ''' whichever editor held it.
    ''' </summary>
    Private Sub GroupBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox5.MouseEnter, GroupBox4.MouseEnter, GroupBox1.MouseEnter, Panel3.MouseEnter, GroupBox3.MouseEnter, GroupBox2.MouseEnter, Panel1.MouseEnter, Panel4.MouseEnter, GroupBox6.MouseEnter, Panel5.MouseEnter, Panel6.MouseEnter
        CheckBox0.Focus()
    End Sub

    ''' <summary>
    ''' Also runs on a PictureBox1 click. It attaches the language-dependent alramtext to whichever
    ''' control raised the event.
    ''' </summary>
    Private Sub PictureBox1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click, EditConfig_8.MouseEnter, PictureBox2.MouseEnter, PictureBox3.MouseEnter, PictureBox1.MouseEnter, Panel2.MouseEnter
        ToolTip1.SetToolTip(sender, alramtext)
    End Sub
    '使能预热
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        ' The temperature panel is usable only while preheat is linked to temperature. This also
        ' runs when ReadValue sets the box, so the panel follows the loaded value.
        Panel10.Enabled = CheckBox4.Checked
    End Sub
    '过载输出使能
    Private Sub CheckBox11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.CheckedChanged
        ' The overload set, return and delay panel is usable only while overload control output is
        ' checked. ReadValue sets the box, so the panel follows the loaded value.
        Panel12.Enabled = CheckBox11.Checked
    End Sub
End Class
