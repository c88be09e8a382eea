' Lets the user edit engine, cranking, self-priming pump, speed-adjust and electromagnetic clutch
' settings that live in the shared BigConfig_Engine, BigConfig_AdjSpeed and BigConfig_BackUp
' tables. On load it fills the combo boxes, adapts controls to ModName, sets captions, rescales
' the pressure editors and copies table values into controls with ReadValue, then starts a timer
' for live readouts. WriteValue copies control values back into the tables when the form closes,
' and when it is re-enabled while ReadValueFlag is False. Selection and click handlers only enable
' or disable dependent controls, while four Set buttons push single low-idle values through
' JZDataBuf and ComCmd.WriteJZData.
Imports SmartGenHEM

Public Class Frm_Engine

    ''' <summary>
    ''' Runs only on the change to Enabled = True: with ReadValueFlag set the controls are refreshed
    ''' from the tables, otherwise the current control values are pushed into the tables.
    ''' </summary>
    Private Sub Frm_Engine_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled = True Then
            If ReadValueFlag = True Then '-------第一次读参数 ---ReadValueFlag----2014.1.9------
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Closing always saves, so edits made since the last WriteValue are not lost.
    ''' </summary>
    Private Sub Frm_Engine_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub
    ''' <summary>
    ''' Order matters: combo items must exist before ReadValue assigns SelectedIndex (an index past
    ''' the item count throws), and Sensor must set the MPa scale before ReadValue assigns
    ''' EditConfig_3 and EditConfig_18 values.
    ''' </summary>
    Private Sub Frm_Engine_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        AddComboItem(ComboBox1, ParaSet_HEM4300.EngineType_C, ParaSet_HEM4300.EngineType_TW, ParaSet_HEM4300.EngineType_E)
        AddComboItem(ComboBox2, ParaSet_HEM4300.SelfprimingPumpType_C, ParaSet_HEM4300.SelfprimingPumpType_TW, ParaSet_HEM4300.SelfprimingPumpType_E)
        AddComboItem(ComboBox3, ParaSet_HEM4300.SpeedSignal_C, ParaSet_HEM4300.SpeedSignal_TW, ParaSet_HEM4300.SpeedSignal_E)
        AddComboItem(ComboBox5, ParaSet_HEM4300.InuputPresserCheck_C, ParaSet_HEM4300.InuputPresserCheck_TW, ParaSet_HEM4300.InuputPresserCheck_E)

        ' For HEM4000 the pump-output timers (EditConfig_12/13) and Panel8 are hidden, but
        ' WriteValue still writes EditConfig_12/13, so their loaded values are written back
        ' unchanged. GroupBox7 is hidden in both branches.
        If ModName = "HEM4000" Then
            AddComboItem(ComboBox4, ParaSet_HEM4300.AdjSpeedType4000_C, ParaSet_HEM4300.AdjSpeedType4000_TW, ParaSet_HEM4300.AdjSpeedType4000_E)
            Panel8.Visible = False
            GroupBox7.Visible = False
            EditConfig_12.Visible = False
            EditConfig_13.Visible = False
        Else
            AddComboItem(ComboBox4, ParaSet_HEM4300.AdjSpeedType_C, ParaSet_HEM4300.AdjSpeedType_TW, ParaSet_HEM4300.AdjSpeedType_E)
            Panel8.Visible = True
            GroupBox7.Visible = False
            EditConfig_12.Visible = True
            EditConfig_13.Visible = True
        End If

        Linguister()
        Sensor()
        ReadValue()
        ' Started only after the controls are filled, so the first Tick shows values for a fully
        ' loaded form.
        Timer1.Enabled = True
    End Sub

    '传感器下限
    Private Sub Sensor()
        ' value is the display format of sensor 1. It picks which sensor's unit entry is checked,
        ' offset by 2, e.g. value 0 reads 传感器2显示单位 and value 3 reads 传感器5显示单位. Enum.Parse throws
        ' if no member has the built name.
        Dim value As UShort
        value = BigConfig_Sensor.ConfigList(Mod_Enum_HEM4100.Config_Sensor.传感器1显示格式).IndataValue
        '   传感器1显示单位...传感器15显示单位

        If BigConfig_Sensor.ConfigList(CType([Enum].Parse(GetType(Mod_Enum_HEM4100.Config_Sensor), "传感器" & CStr(value + 2) & "显示单位"), Mod_Enum_HEM4100.Config_Sensor)).IndataValue = 3 Then

            ' Unit code 3 switches both pressure editors to 0.1 MPa steps over 0–100.0 MPa. The
            ' CNTScale of 10 means a stored 255 shows as 25.5 MPa. Any other code keeps the
            ' designer settings.
            EditConfig_3.CNTScale = 10
            EditConfig_3.CNumIncrement = 0.1
            EditConfig_3.CNumPoint = 1
            EditConfig_3.CUnit = "MPa"
            EditConfig_3.CRange = "(0-100.0)MPa"
            EditConfig_3.CNumMax = 100

            EditConfig_18.CNTScale = 10
            EditConfig_18.CNumIncrement = 0.1
            EditConfig_18.CNumPoint = 1
            EditConfig_18.CUnit = "MPa"
            EditConfig_18.CRange = "(0-100.0)MPa"
            EditConfig_18.CNumMax = 100
        End If

    End Sub

    ''' <summary>
    ''' Copies table IndataValue entries into controls. Assigning SelectedIndex raises the
    ''' SelectedIndexChanged handlers below, so the enabled state of dependent groups follows the
    ''' loaded values without extra calls.
    ''' </summary>
    Private Sub ReadValue()

        'Config_Engine.发动机型号

        If ModName = "HEM4000" Then
            ' HEM4000 always gets engine type 0, and WriteValue stores 0 for it too. Through
            ' ComboBox1_SelectedIndexChanged this also disables the ECU checkbox.
            ComboBox1.SelectedIndex = 0
        Else
            ComboBox1.SelectedIndex = BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.发动机型号).IndataValue
        End If

        '  Config_Engine.发动机ECU报警停机, 
        CheckBox1.Checked = BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.发动机ECU报警停机).IndataValue
        ' Config_Engine.发动机唯一参数, 

        NumericUpDown1.Value = BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.发动机唯一参数).IndataValue / 10
        '  Config_Engine.发动机额定转速, 
        EditConfig_1.CValue = BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.发动机额定转速).IndataValue
        '   Config_Engine.发动机怠速, 
        EditConfig_6.CValue = BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.发动机怠速).IndataValue

        '   Config_Engine.速度信号来源, 
        ComboBox3.SelectedIndex = BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.速度信号来源).IndataValue

        '  Config_Engine.发动机额定频率, 
        NumericUpDown3.Value = BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.发动机额定频率).IndataValue / 100


        '   Config_Engine.起动限制次数,
        NumericUpDown2.Value = BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.起动限制次数).IndataValue

        '   Config_Engine.转速比较-参数, 
        EditConfig_4.CValue = BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.转速比较_参数).IndataValue

        ' Config_Engine.压力比较-参数, 
        EditConfig_5.CValue = BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.油压比较_参数).IndataValue

        '  Config_Engine.自吸泵类型, 
        ComboBox2.SelectedIndex = BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.自吸泵类型).IndataValue


        '  Config_Engine.故障停机、报警延时, 
        EditConfig_2.CValue = BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.故障停机_报警延时).IndataValue
        '   Config_Engine.暖机前电控吸水泵停机出水压力,
        EditConfig_3.CValue = BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.暖机前电控吸水泵停机出水压力).IndataValue

        'Config_AdjSpeed.调速算法
        ComboBox4.SelectedIndex = BigConfig_AdjSpeed.ConfigList(Mod_Enum_HEM4100.Config_AdjSpeed.调速算法).IndataValue

        'Config_AdjSpeed.调速步进
        EditConfig_7.CValue = BigConfig_AdjSpeed.ConfigList(Mod_Enum_HEM4100.Config_AdjSpeed.调速步进).IndataValue

        'Config_AdjSpeed.发动机怠速时调速使能
        CheckBox4.Checked = IIf(BigConfig_AdjSpeed.ConfigList(Mod_Enum_HEM4100.Config_AdjSpeed.发动机怠速时调速使能).IndataValue = 0, False, True)

        '      Config_AdjSpeed.低怠速响应
        EditConfig_9.CValue = BigConfig_AdjSpeed.ConfigList(Mod_Enum_HEM4100.Config_AdjSpeed.低怠速响应).IndataValue
        '      Config_AdjSpeed.低怠速增益
        EditConfig_11.CValue = BigConfig_AdjSpeed.ConfigList(Mod_Enum_HEM4100.Config_AdjSpeed.低怠速增益).IndataValue
        '      Config_AdjSpeed.低怠速稳定度
        EditConfig_10.CValue = BigConfig_AdjSpeed.ConfigList(Mod_Enum_HEM4100.Config_AdjSpeed.低怠速稳定度).IndataValue
        '      Config_AdjSpeed.低怠速不工作区
        EditConfig_8.CValue = BigConfig_AdjSpeed.ConfigList(Mod_Enum_HEM4100.Config_AdjSpeed.低怠速不工作区).IndataValue

        'Config_Engine.柴驱吸水泵起动输出时间,Config_Engine.柴驱吸水泵停机输出时间, 
        EditConfig_12.CValue = BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.柴驱吸水泵起动输出时间).IndataValue
        EditConfig_13.CValue = BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.柴驱吸水泵停机输出时间).IndataValue

        'Config_AdjSpeed.上限调速上限额速百分比,Config_AdjSpeed.上限调速上限值, 

        EditConfig_14.CValue = BigConfig_AdjSpeed.ConfigList(Mod_Enum_HEM4100.Config_AdjSpeed.上限调速上限额速百分比).IndataValue

        EditConfig_15.CValue = BigConfig_AdjSpeed.ConfigList(Mod_Enum_HEM4100.Config_AdjSpeed.上限调速上限值).IndataValue


        '      Config_Engine.传感器辅助安全检测

        ComboBox5.SelectedIndex = BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.传感器辅助安全检测).IndataValue

        ' Called after EditConfig_4/5 receive their values so that it only sets their Enabled
        ' state from the start-success logic. It is not part of WriteValue's reverse path, which
        ' rebuilds the logic from the checkboxes.
        selectCheck()


        ' Config_BackUp.电磁离合闭合延时

        EditConfig_16.CValue = BigConfig_BackUp.ConfigList(Mod_Enum_HEM4100.Config_BackUp.电磁离合闭合延时).IndataValue

        'Config_BackUp.电磁离合断开延时, 

        EditConfig_17.CValue = BigConfig_BackUp.ConfigList(Mod_Enum_HEM4100.Config_BackUp.电磁离合断开延时).IndataValue

        'Config_BackUp.出水停机数值, 
        EditConfig_18.CValue = BigConfig_BackUp.ConfigList(Mod_Enum_HEM4100.Config_BackUp.出水停机数值).IndataValue

    End Sub

    '将变动写回
    Private Sub WriteValue()

        ' Mirror of ReadValue with the scaling inverted, e.g. NumericUpDown1 at 118.5 stores 1185
        ' and NumericUpDown3 at 2.5 stores 250. The adjust-speed items shown by ReadValue
        ' (algorithm, step, idle enable, limits) and the four low-idle values are not copied back
        ' here.
        If ModName = "HEM4000" Then
            BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.发动机型号).IndataValue = 0
        Else
            BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.发动机型号).IndataValue = ComboBox1.SelectedIndex
        End If

        BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.发动机ECU报警停机).IndataValue = IIf(CheckBox1.Checked, 1, 0)

        BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.发动机唯一参数).IndataValue = NumericUpDown1.Value * 10
        BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.发动机额定转速).IndataValue = EditConfig_1.CValue
        '   Config_Engine.发动机怠速设置, 
        BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.发动机怠速).IndataValue = EditConfig_6.CValue

        '   Config_Engine.速度信号来源, 
        BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.速度信号来源).IndataValue = ComboBox3.SelectedIndex
        BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.发动机额定频率).IndataValue = NumericUpDown3.Value * 100

        BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.起动限制次数).IndataValue = NumericUpDown2.Value
        BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.转速比较_参数).IndataValue = EditConfig_4.CValue
        BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.油压比较_参数).IndataValue = EditConfig_5.CValue

        ' Maps the two start-success checkboxes to 0 (speed only), 1 (oil pressure only) or 2
        ' (both). If neither were checked, sucessIndex would keep its previous value, but the
        ' Click handlers never leave both cleared.
        If CheckBox2.Checked And CheckBox3.Checked = False Then
            sucessIndex = 0
        End If
        If CheckBox2.Checked = False And CheckBox3.Checked Then
            sucessIndex = 1
        End If
        If CheckBox2.Checked And CheckBox3.Checked Then
            sucessIndex = 2
        End If
        BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.起动成功逻辑).IndataValue = sucessIndex


        BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.自吸泵类型).IndataValue = ComboBox2.SelectedIndex


        BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.故障停机_报警延时).IndataValue = EditConfig_2.CValue
        BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.暖机前电控吸水泵停机出水压力).IndataValue = EditConfig_3.CValue

        BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.柴驱吸水泵起动输出时间).IndataValue = EditConfig_12.CValue
        BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.柴驱吸水泵停机输出时间).IndataValue = EditConfig_13.CValue

        BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.传感器辅助安全检测).IndataValue = ComboBox5.SelectedIndex

        BigConfig_BackUp.ConfigList(Mod_Enum_HEM4100.Config_BackUp.电磁离合闭合延时).IndataValue = EditConfig_16.CValue
        BigConfig_BackUp.ConfigList(Mod_Enum_HEM4100.Config_BackUp.电磁离合断开延时).IndataValue = EditConfig_17.CValue

        BigConfig_BackUp.ConfigList(Mod_Enum_HEM4100.Config_BackUp.出水停机数值).IndataValue = EditConfig_18.CValue
    End Sub

    ''' <summary>
    ''' Inverse of the mapping in WriteValue. A stored value other than 0, 1 or 2 leaves both
    ''' checkboxes as they were, and their current state still drives the enabled state of
    ''' EditConfig_4/5.
    ''' </summary>
    Private Sub selectCheck()
        '在读取起动成功条件时,时效性强的先写入好，让后面的控件先初始化
        Dim value As Double
        ' Val goes through the value's text form, so a non-numeric value gives 0 and selects speed
        ' only.
        value = Val(BigConfig_Engine.ConfigList(Mod_Enum_HEM4100.Config_Engine.起动成功逻辑).IndataValue)
        If value = 0 Then
            CheckBox2.Checked = True
            CheckBox3.Checked = False
        ElseIf value = 1 Then
            CheckBox2.Checked = False
            CheckBox3.Checked = True
        ElseIf value = 2 Then
            CheckBox2.Checked = True
            CheckBox3.Checked = True
        End If
        EditConfig_4.Enabled = CheckBox2.Checked
        EditConfig_5.Enabled = CheckBox3.Checked

    End Sub
    ''' <summary>
    ''' Start-success code built by WriteValue. It is a form field, so it starts at 0 and keeps its
    ''' last value between WriteValue calls.
    ''' </summary>
    Dim sucessIndex As Byte


    '发动机停机ECU报警
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged


        ' Engine type 0 cannot use ECU shutdown, so the checkbox is greyed out but its Checked
        ' value is still saved.
        If ComboBox1.SelectedIndex = 0 Then
            CheckBox1.Enabled = False
        Else
            CheckBox1.Enabled = True
        End If
    End Sub

    '吸水泵屏蔽
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

        ' Index 0 disables both pump groups, 1 enables only the diesel-driven group and 2 only the
        ' electric group. Any higher index leaves the groups as they were.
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
    '转速信号
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        ' Only one of the two panels is editable at a time. An index other than 0 or 1 changes
        ' neither panel.
        If ComboBox3.SelectedIndex = 0 Then
            Panel5.Enabled = False
            Panel6.Enabled = True
        ElseIf ComboBox3.SelectedIndex = 1 Then
            Panel5.Enabled = True
            Panel6.Enabled = False
        End If
    End Sub
    '调速类型
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged

        ' The step editor is usable only for index 2 and the relay group only for index 1. An
        ' index of 3 or more disables GroupBox8 but leaves EditConfig_7 as it was.
        If ComboBox4.SelectedIndex = 0 Or ComboBox4.SelectedIndex = 1 Then
            EditConfig_7.Enabled = False
        ElseIf ComboBox4.SelectedIndex = 2 Then
            EditConfig_7.Enabled = True
        End If
        If ComboBox4.SelectedIndex = 1 Then
            GroupBox8.Enabled = True
        Else
            GroupBox8.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' The labels show ModValue (values reported by the device), not IndataValue, so they can
    ''' differ from the editors until a Set button or a write is processed. On any communication
    ''' error flag all readouts show dashes.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If (ComData_Err Or Com_Err) Then
            Label11.Text = "- - -"
            Lbl_3.Text = "- - -"
            Lbl_4.Text = "- - -"
            Lbl_5.Text = "- - -"
            Lbl_6.Text = "- - -"
        Else
            Label11.Text = RealTimeData(REALTIME_Data.发动机转速)

            ' Stored values are in hundredths or tenths, e.g. a response of 25 shows "0.25", a
            ' stability of 160 shows "1.60s" and a dead band of 15 shows "1.5%".
            Lbl_3.Text = Format(BigConfig_AdjSpeed.ConfigList(Mod_Enum_HEM4100.Config_AdjSpeed.低怠速响应).ModValue / 100, "0.00") '响应
            Lbl_4.Text = BigConfig_AdjSpeed.ConfigList(Mod_Enum_HEM4100.Config_AdjSpeed.低怠速增益).ModValue & "%" '增益(0-100)
            Lbl_5.Text = Format(BigConfig_AdjSpeed.ConfigList(Mod_Enum_HEM4100.Config_AdjSpeed.低怠速稳定度).ModValue / 100, "0.00") & "s" '稳定度(0.05-1.6)
            Lbl_6.Text = Format(BigConfig_AdjSpeed.ConfigList(Mod_Enum_HEM4100.Config_AdjSpeed.低怠速不工作区).ModValue / 10, "0.0") & "%"

        End If
    End Sub
    ''' <summary>
    ''' Shows the speed threshold both as a percentage and in r/min of the rated speed, e.g. rated
    ''' 1500 with 30 gives "30%(450r/min)". CLng rounds halves to even.
    ''' </summary>
    Private Sub EditConfig_4_myTrackBar1_ValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_4.CValueChange
        EditConfig_4.CView = EditConfig_4.CValue & "%" & "(" & CLng(EditConfig_1.CValue * EditConfig_4.CValue / 100) & "r/min)"
    End Sub

    ''' <summary>
    ''' Both the speed threshold and idle displays depend on the rated speed, so a rated-speed
    ''' change refreshes both texts.
    ''' </summary>
    Private Sub EditConfig_1_myTrackBar1_ValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_1.CValueChange
        EditConfig_4.CView = EditConfig_4.CValue & "%" & "(" & CLng(EditConfig_1.CValue * EditConfig_4.CValue / 100) & "r/min)"
        EditConfig_6.CView = EditConfig_6.CValue & "%" & "(" & CLng(EditConfig_1.CValue * EditConfig_6.CValue / 100) & "r/min)"
    End Sub

    ''' <summary>
    ''' Same percentage-to-r/min display for idle, e.g. rated 1800 with 40 gives "40%(720r/min)".
    ''' </summary>
    Private Sub EditConfig_6_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_6.CValueChange
        EditConfig_6.CView = EditConfig_6.CValue & "%" & "(" & CLng(EditConfig_1.CValue * EditConfig_6.CValue / 100) & "r/min)"
    End Sub


    '起动成功条件
    Private Sub CheckBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.Click
        '起动目前必须勾选一个

        If Not CheckBox3.Checked Then
            ' Click fires after the checkbox has already toggled, so unchecking CheckBox2 while
            ' CheckBox3 is clear rechecks it and at least one condition stays selected.
            CheckBox2.Checked = True
        End If
        EditConfig_4.Enabled = CheckBox2.Checked

    End Sub

    ''' <summary>
    ''' Same rule as CheckBox2_Click from the other side, which keeps the start-success code within
    ''' 0 to 2.
    ''' </summary>
    Private Sub CheckBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.Click
        If Not CheckBox2.Checked Then
            CheckBox3.Checked = True
        End If
        EditConfig_5.Enabled = CheckBox3.Checked
    End Sub

    ''' <summary>
    ''' Sets captions for Chinese, TW or, for any other Language value, English. HEM4000 drops the
    ''' CAN prefix from the step caption in every language.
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

            GroupBox7.Text = "调速设置"
            Label9.Text = "调速接口类型"
            If ModName = "HEM4000" Then
                EditConfig_7.CName = "调速步进系数"
            Else
                EditConfig_7.CName = "CAN调速步进系数"
            End If

            GroupBox8.Text = "调速控制(继电器)"
            CheckBox4.Text = "怠速调速使能设置"

            EditConfig_9.CName = "响应"
            EditConfig_11.CName = "增益"
            EditConfig_10.CName = "稳定度"
            EditConfig_8.CName = "不工作区"
            EditConfig_12.CName = "起动成功时间"
            EditConfig_13.CName = "停机输出时间"
            Button3.Text = "设置"
            Button4.Text = "设置"
            Button5.Text = "设置"
            Button6.Text = "设置"
            EditConfig_14.CName = "调速上限额速百分比"
            EditConfig_15.CName = "调速上限值"
            Label12.Text = "进水压力检测设置"

            GroupBox9.Text = "电磁离合输出设置"
            EditConfig_16.CName = "闭合延时"
            EditConfig_17.CName = "断开延时"
            GroupBox10.Text = "出水停机压力设置"
            EditConfig_18.CName = "设置值"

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

            GroupBox7.Text = "調速設置"
            Label9.Text = "調速接口類型"
            If ModName = "HEM4000" Then
                EditConfig_7.CName = "調速步進係數"
            Else
                EditConfig_7.CName = "CAN調速步進係數"
            End If
            GroupBox8.Text = "調速控制(繼電器)"
            CheckBox4.Text = "怠速調速使能設置"

            EditConfig_9.CName = "響應"
            EditConfig_11.CName = "增益"
            EditConfig_10.CName = "穩定度"
            EditConfig_8.CName = "不工作區"
            EditConfig_12.CName = "起動成功時間"
            EditConfig_13.CName = "停機輸出時間"
            Button3.Text = "設置"
            Button4.Text = "設置"
            Button5.Text = "設置"
            Button6.Text = "設置"
            EditConfig_14.CName = "調速上限額速百分比"
            EditConfig_15.CName = "調速上限值"
            Label12.Text = "进水壓力检测檢測"

            GroupBox9.Text = "電磁離合輸出設置"
            EditConfig_16.CName = "閉合延時"
            EditConfig_17.CName = "斷開延時"
            GroupBox10.Text = "出水停機壓力設置"
            EditConfig_18.CName = "設置值"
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

            GroupBox7.Text = "Adjust Speed Set"
            Label9.Text = "Adj Speed Type"
            If ModName = "HEM4000" Then
                EditConfig_7.CName = "Adj Speed Ratio"
            Else
                EditConfig_7.CName = "CAN Adj Speed Ratio"
            End If

            GroupBox8.Text = "Relay Control"
            CheckBox4.Text = "Idle Speed AdjSpeed"
            EditConfig_9.CName = "Response"
            EditConfig_11.CName = "Gain"
            EditConfig_10.CName = "Stability"
            EditConfig_8.CName = "Dead Band"
            EditConfig_12.CName = "D-driven Pump Success"
            EditConfig_13.CName = "D-driven Pump Stop"

            Button3.Text = "Set"
            Button4.Text = "Set"
            Button5.Text = "Set"
            Button6.Text = "Set"
            EditConfig_14.CName = "SpeedLimit Percentage"
            EditConfig_15.CName = "Speed Limit Value"
            Label12.Text = "InWater P Measure Set"

            GroupBox9.Text = "Elect.ClutchOutputSet"
            EditConfig_16.CName = "Close Delay"
            EditConfig_17.CName = "Open Delay"
            GroupBox10.Text = "Outlet Stop Press Set"
            EditConfig_18.CName = "Set Value"
        End If
    End Sub


    ''' <summary>
    ''' Each Set button writes one low-idle setting directly and does not wait for WriteValue. The
    ''' value goes into a one-element JZDataBuf and the item's Address is assigned to
    ''' ComCmd.WriteJZData.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ReDim JZDataBuf(0)
        JZDataBuf(0) = EditConfig_8.CValue
        ComCmd.WriteJZData = 0 + BigConfig_AdjSpeed.ConfigList(Mod_Enum_HEM4100.Config_AdjSpeed.低怠速不工作区).Address
    End Sub

    ''' <summary>
    ''' Same single-value write as Button6, for the gain setting.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ReDim JZDataBuf(0)
        JZDataBuf(0) = EditConfig_11.CValue
        ComCmd.WriteJZData = 0 + BigConfig_AdjSpeed.ConfigList(Mod_Enum_HEM4100.Config_AdjSpeed.低怠速增益).Address
    End Sub

    ''' <summary>
    ''' Same single-value write as Button6, for the stability setting.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ReDim JZDataBuf(0)
        JZDataBuf(0) = EditConfig_10.CValue
        ComCmd.WriteJZData = 0 + BigConfig_AdjSpeed.ConfigList(Mod_Enum_HEM4100.Config_AdjSpeed.低怠速稳定度).Address
    End Sub

    ''' <summary>
    ''' Same single-value write as Button6, for the response setting.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ReDim JZDataBuf(0)
        JZDataBuf(0) = EditConfig_9.CValue
        ComCmd.WriteJZData = 0 + BigConfig_AdjSpeed.ConfigList(Mod_Enum_HEM4100.Config_AdjSpeed.低怠速响应).Address
    End Sub

    ''' <summary>
    ''' Hovering over any listed group or panel moves focus to CheckBox0, taking focus away from
    ''' whichever editor held it.
    ''' </summary>
    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.MouseEnter, GroupBox5.MouseEnter, _
        GroupBox2.MouseEnter, GroupBox4.MouseEnter, GroupBox6.MouseEnter, GroupBox3.MouseEnter, GroupBox7.MouseEnter, GroupBox8.MouseEnter, Panel6.MouseEnter, _
        Panel1.MouseEnter, Panel5.MouseEnter, Panel3.MouseEnter, Panel4.MouseEnter
        CheckBox0.Focus()
    End Sub


End Class
