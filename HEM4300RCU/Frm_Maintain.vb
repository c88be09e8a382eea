' Edits three maintenance entries at a time, chosen by MaintenanceCount, by copying them between
' the shared BigConfig_Maintenance.ConfigList table and the form's controls. Each page owns a
' block of 84 slots starting at MaintenanceCount * 84, split into three 28-slot entries that begin
' at slots 10, 38 and 66 of the block. Load fills the combo lists, sets captions through
' Linguister and then calls ReadValue. WriteValue copies the controls back when the form closes,
' or when it is re-enabled with ReadValueFlag off; with the flag on, ReadValue runs instead. The
' readOk field links the two, so a failed read blocks every later write until a read succeeds.
Imports SmartGenHEM
Imports SmartGenHEM.Common

Public Class Frm_Maintain

    ''' <summary>
    ''' Set only at the end of Load, so the placeholder handlers ignore the text that ReadValue puts
    ''' into the boxes during loading.
    ''' </summary>
    Private frmLoad As Boolean = False
    ''' <summary>
    ''' True only after ReadValue finished without an exception; WriteValue checks it so controls
    ''' that were never filled from the table are not copied back over it.
    ''' </summary>
    Private readOk As Boolean = False
    ''' <summary>
    ''' Acts only when the form becomes enabled; disabling it does nothing. The shared ReadValueFlag
    ''' picks the direction: refresh the controls from the table, or push the current control values
    ''' into it.
    ''' </summary>
    Private Sub Frm_Maintain_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Saves edits into the table on close; like every write, it is skipped when the last read
    ''' failed.
    ''' </summary>
    Private Sub Frm_Maintain_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    ''' <summary>
    ''' The combo lists must be filled before ReadValue, since assigning a SelectedIndex past the
    ''' item count throws and would leave readOk False. ComboBox1/2, 4/5 and 7/8 take the action
    ''' list, and 3, 6 and 9 the clock list, one triple per entry.
    ''' </summary>
    Private Sub Frm_Maintain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        AddComboItem(Me.ComboBox1, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(Me.ComboBox2, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(Me.ComboBox3, ClockType_C, ClockType_TW, ClockType_E)

        AddComboItem(Me.ComboBox4, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(Me.ComboBox5, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(Me.ComboBox6, ClockType_C, ClockType_TW, ClockType_E)

        AddComboItem(Me.ComboBox7, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(Me.ComboBox8, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(Me.ComboBox9, ClockType_C, ClockType_TW, ClockType_E)

        Linguister()
        ReadValue()
        ' Set last so the placeholder handlers stay inactive while ReadValue fills the text boxes.
        Me.frmLoad = True
    End Sub

#Region "内部函数"
    ''' <summary>
    ''' Entry slots, relative to the block start 10, 38 or 66 plus the page offset MaintenanceCount
    ''' * 84: +0 enable flag, +1 and +3 EditConfig values, +2 and +4 action indices, +7 clock index,
    ''' +8 reset flag, +9 to +11 year-2000, month, day, +13 label. Example: MaintenanceCount 2 gives
    ''' offset 168, so the second entry's enable flag is slot 206 and its date sits in 215 to 217.
    ''' Any exception stops the copy where it happened and clears readOk.
    ''' </summary>
    Private Sub ReadValue()
        Try
            ' Stored years are offsets from 2000, so 24 becomes 2024. An unset date such as 0/0/0
            ' throws here, before any control is touched, because DateTime rejects month 0 and day
            ' 0.
            Dim nMaintenanceTime = New DateTime(2000 + BigConfig_Maintenance.ConfigList(19 + MaintenanceCount * 28 * 3).IndataValue, BigConfig_Maintenance.ConfigList(20 + MaintenanceCount * 28 * 3).IndataValue, BigConfig_Maintenance.ConfigList(21 + MaintenanceCount * 28 * 3).IndataValue)
            ' The panel is set directly as well as through CheckBox1, because CheckedChanged does
            ' not fire when the stored flag equals the box's current state. Any value other than 1
            ' counts as disabled.
            Me.Panel2.Enabled = IIf(BigConfig_Maintenance.ConfigList(10 + MaintenanceCount * 28 * 3).IndataValue = 1, True, False)
            Me.CheckBox1.Checked = IIf(BigConfig_Maintenance.ConfigList(10 + MaintenanceCount * 28 * 3).IndataValue = 1, True, False)
            Me.CheckBox2.Checked = IIf(BigConfig_Maintenance.ConfigList(18 + MaintenanceCount * 28 * 3).IndataValue = 1, True, False)
            ' The stored number is used as the list position, so it must be below the count of
            ' items AddComboItem added; a larger value throws.
            Me.ComboBox1.SelectedIndex = BigConfig_Maintenance.ConfigList(12 + MaintenanceCount * 28 * 3).IndataValue
            Me.EditConfig_1.CValue = BigConfig_Maintenance.ConfigList(11 + MaintenanceCount * 28 * 3).IndataValue
            Me.ComboBox2.SelectedIndex = BigConfig_Maintenance.ConfigList(14 + MaintenanceCount * 28 * 3).IndataValue
            Me.EditConfig_2.CValue = BigConfig_Maintenance.ConfigList(13 + MaintenanceCount * 28 * 3).IndataValue
            Me.ComboBox3.SelectedIndex = BigConfig_Maintenance.ConfigList(17 + MaintenanceCount * 28 * 3).IndataValue
            Me.DateTimePicker1.Value = nMaintenanceTime

            ' Second entry: the same layout shifted by 28 slots, shown through CheckBox4, Panel5,
            ' CheckBox3, ComboBox4 to 6, EditConfig_3/4 and DateTimePicker2.
            Dim nMaintenanceTime2 = New DateTime(2000 + BigConfig_Maintenance.ConfigList(47 + MaintenanceCount * 28 * 3).IndataValue, BigConfig_Maintenance.ConfigList(48 + MaintenanceCount * 28 * 3).IndataValue, BigConfig_Maintenance.ConfigList(49 + MaintenanceCount * 28 * 3).IndataValue)
            Me.Panel5.Enabled = IIf(BigConfig_Maintenance.ConfigList(38 + MaintenanceCount * 28 * 3).IndataValue = 1, True, False)
            Me.CheckBox4.Checked = IIf(BigConfig_Maintenance.ConfigList(38 + MaintenanceCount * 28 * 3).IndataValue = 1, True, False)
            Me.CheckBox3.Checked = IIf(BigConfig_Maintenance.ConfigList(46 + MaintenanceCount * 28 * 3).IndataValue = 1, True, False)
            Me.ComboBox4.SelectedIndex = BigConfig_Maintenance.ConfigList(40 + MaintenanceCount * 28 * 3).IndataValue
            Me.EditConfig_3.CValue = BigConfig_Maintenance.ConfigList(39 + MaintenanceCount * 28 * 3).IndataValue
            Me.ComboBox5.SelectedIndex = BigConfig_Maintenance.ConfigList(42 + MaintenanceCount * 28 * 3).IndataValue
            Me.EditConfig_4.CValue = BigConfig_Maintenance.ConfigList(41 + MaintenanceCount * 28 * 3).IndataValue
            Me.ComboBox6.SelectedIndex = BigConfig_Maintenance.ConfigList(45 + MaintenanceCount * 28 * 3).IndataValue
            Me.DateTimePicker2.Value = nMaintenanceTime2

            ' Third entry, shifted by 56 slots, shown through CheckBox6, Panel10, CheckBox5,
            ' ComboBox7 to 9, EditConfig_5/6 and DateTimePicker3.
            Dim nMaintenanceTime3 = New DateTime(2000 + BigConfig_Maintenance.ConfigList(75 + MaintenanceCount * 28 * 3).IndataValue, BigConfig_Maintenance.ConfigList(76 + MaintenanceCount * 28 * 3).IndataValue, BigConfig_Maintenance.ConfigList(77 + MaintenanceCount * 28 * 3).IndataValue)
            Me.Panel10.Enabled = IIf(BigConfig_Maintenance.ConfigList(66 + MaintenanceCount * 28 * 3).IndataValue = 1, True, False)
            Me.CheckBox6.Checked = IIf(BigConfig_Maintenance.ConfigList(66 + MaintenanceCount * 28 * 3).IndataValue = 1, True, False)
            Me.CheckBox5.Checked = IIf(BigConfig_Maintenance.ConfigList(74 + MaintenanceCount * 28 * 3).IndataValue = 1, True, False)
            Me.ComboBox7.SelectedIndex = BigConfig_Maintenance.ConfigList(68 + MaintenanceCount * 28 * 3).IndataValue
            Me.EditConfig_5.CValue = BigConfig_Maintenance.ConfigList(67 + MaintenanceCount * 28 * 3).IndataValue
            Me.ComboBox8.SelectedIndex = BigConfig_Maintenance.ConfigList(70 + MaintenanceCount * 28 * 3).IndataValue
            Me.EditConfig_6.CValue = BigConfig_Maintenance.ConfigList(69 + MaintenanceCount * 28 * 3).IndataValue
            Me.ComboBox9.SelectedIndex = BigConfig_Maintenance.ConfigList(73 + MaintenanceCount * 28 * 3).IndataValue
            Me.DateTimePicker3.Value = nMaintenanceTime3

            ' Labels come from Config_string rather than the table, numbered 3 * MaintenanceCount
            ' + 1 to + 3; a MaintenanceCount outside 0 to 4 leaves the text boxes unchanged.
            ' Setting Text here raises the TextChanged handlers, so each loaded label passes the
            ' 19 limit check.
            Select Case MaintenanceCount
                Case 0
                    Me.TextBox1.Text = Config_string.维护1标签
                    Me.TextBox2.Text = Config_string.维护2标签
                    Me.TextBox3.Text = Config_string.维护3标签
                Case 1
                    Me.TextBox1.Text = Config_string.维护4标签
                    Me.TextBox2.Text = Config_string.维护5标签
                    Me.TextBox3.Text = Config_string.维护6标签
                Case 2
                    Me.TextBox1.Text = Config_string.维护7标签
                    Me.TextBox2.Text = Config_string.维护8标签
                    Me.TextBox3.Text = Config_string.维护9标签
                Case 3
                    Me.TextBox1.Text = Config_string.维护10标签
                    Me.TextBox2.Text = Config_string.维护11标签
                    Me.TextBox3.Text = Config_string.维护12标签
                Case 4
                    Me.TextBox1.Text = Config_string.维护13标签
                    Me.TextBox2.Text = Config_string.维护14标签
                    Me.TextBox3.Text = Config_string.维护15标签
            End Select
            ' Reached only when every assignment above succeeded.
            readOk = True
        Catch ex As Exception
            readOk = False
        End Try

    End Sub
    ''' <summary>
    ''' Mirror of ReadValue, writing each control back to the slot it was read from; checkboxes
    ''' become 1 or 0 and dates are split into year - 2000, month and day.
    ''' </summary>
    Private Sub WriteValue()
        ' A page that did not load fully is not written back, so the table keeps its stored values.
        If Not readOk Then Return

        Dim nMaintenanceTime As DateTime = Me.DateTimePicker1.Value
        ' A picked year of 2024 is stored as 24, matching the 2000 that ReadValue adds back.
        BigConfig_Maintenance.ConfigList(19 + MaintenanceCount * 28 * 3).IndataValue = nMaintenanceTime.Year - 2000
        BigConfig_Maintenance.ConfigList(20 + MaintenanceCount * 28 * 3).IndataValue = nMaintenanceTime.Month
        BigConfig_Maintenance.ConfigList(21 + MaintenanceCount * 28 * 3).IndataValue = nMaintenanceTime.Day
        BigConfig_Maintenance.ConfigList(10 + MaintenanceCount * 28 * 3).IndataValue = IIf(Me.CheckBox1.Checked, 1, 0)
        BigConfig_Maintenance.ConfigList(18 + MaintenanceCount * 28 * 3).IndataValue = IIf(Me.CheckBox2.Checked, 1, 0)
        BigConfig_Maintenance.ConfigList(12 + MaintenanceCount * 28 * 3).IndataValue = Me.ComboBox1.SelectedIndex
        BigConfig_Maintenance.ConfigList(17 + MaintenanceCount * 28 * 3).IndataValue = Me.ComboBox3.SelectedIndex
        BigConfig_Maintenance.ConfigList(11 + MaintenanceCount * 28 * 3).IndataValue = Me.EditConfig_1.CValue
        BigConfig_Maintenance.ConfigList(14 + MaintenanceCount * 28 * 3).IndataValue = Me.ComboBox2.SelectedIndex
        BigConfig_Maintenance.ConfigList(13 + MaintenanceCount * 28 * 3).IndataValue = Me.EditConfig_2.CValue

        ' Second entry, block start 38 plus the page offset.
        Dim nMaintenanceTime2 As DateTime = Me.DateTimePicker2.Value
        BigConfig_Maintenance.ConfigList(47 + MaintenanceCount * 28 * 3).IndataValue = nMaintenanceTime2.Year - 2000
        BigConfig_Maintenance.ConfigList(48 + MaintenanceCount * 28 * 3).IndataValue = nMaintenanceTime2.Month
        BigConfig_Maintenance.ConfigList(49 + MaintenanceCount * 28 * 3).IndataValue = nMaintenanceTime2.Day
        BigConfig_Maintenance.ConfigList(38 + MaintenanceCount * 28 * 3).IndataValue = IIf(Me.CheckBox4.Checked, 1, 0)
        BigConfig_Maintenance.ConfigList(46 + MaintenanceCount * 28 * 3).IndataValue = IIf(Me.CheckBox3.Checked, 1, 0)
        BigConfig_Maintenance.ConfigList(40 + MaintenanceCount * 28 * 3).IndataValue = Me.ComboBox4.SelectedIndex
        BigConfig_Maintenance.ConfigList(45 + MaintenanceCount * 28 * 3).IndataValue = Me.ComboBox6.SelectedIndex
        BigConfig_Maintenance.ConfigList(39 + MaintenanceCount * 28 * 3).IndataValue = Me.EditConfig_3.CValue
        BigConfig_Maintenance.ConfigList(42 + MaintenanceCount * 28 * 3).IndataValue = Me.ComboBox5.SelectedIndex
        BigConfig_Maintenance.ConfigList(41 + MaintenanceCount * 28 * 3).IndataValue = Me.EditConfig_4.CValue

        ' Third entry, block start 66 plus the page offset.
        Dim nMaintenanceTime3 As DateTime = Me.DateTimePicker3.Value
        BigConfig_Maintenance.ConfigList(75 + MaintenanceCount * 28 * 3).IndataValue = nMaintenanceTime3.Year - 2000
        BigConfig_Maintenance.ConfigList(76 + MaintenanceCount * 28 * 3).IndataValue = nMaintenanceTime3.Month
        BigConfig_Maintenance.ConfigList(77 + MaintenanceCount * 28 * 3).IndataValue = nMaintenanceTime3.Day
        BigConfig_Maintenance.ConfigList(66 + MaintenanceCount * 28 * 3).IndataValue = IIf(Me.CheckBox6.Checked, 1, 0)
        BigConfig_Maintenance.ConfigList(74 + MaintenanceCount * 28 * 3).IndataValue = IIf(Me.CheckBox5.Checked, 1, 0)
        BigConfig_Maintenance.ConfigList(68 + MaintenanceCount * 28 * 3).IndataValue = Me.ComboBox7.SelectedIndex
        BigConfig_Maintenance.ConfigList(73 + MaintenanceCount * 28 * 3).IndataValue = Me.ComboBox9.SelectedIndex
        BigConfig_Maintenance.ConfigList(67 + MaintenanceCount * 28 * 3).IndataValue = Me.EditConfig_5.CValue
        BigConfig_Maintenance.ConfigList(70 + MaintenanceCount * 28 * 3).IndataValue = Me.ComboBox8.SelectedIndex
        BigConfig_Maintenance.ConfigList(69 + MaintenanceCount * 28 * 3).IndataValue = Me.EditConfig_6.CValue

        ' Each case stores the three labels in Config_string and also passes them to string2Config
        ' at the label slot of each entry, 23, 51 or 79 plus the page offset, with a length
        ' argument of 15. Case 0 writes the plain numbers, which equal the offset form when
        ' MaintenanceCount is 0. Other values of MaintenanceCount write no labels.
        Select Case MaintenanceCount
            Case 0
                Config_string.维护1标签 = Me.TextBox1.Text
                Config_string.维护2标签 = Me.TextBox2.Text
                Config_string.维护3标签 = Me.TextBox3.Text
                string2Config(Config_string.维护1标签, BigConfig_Maintenance, 23, 15)
                string2Config(Config_string.维护2标签, BigConfig_Maintenance, 51, 15)
                string2Config(Config_string.维护3标签, BigConfig_Maintenance, 79, 15)
            Case 1
                Config_string.维护4标签 = Me.TextBox1.Text
                Config_string.维护5标签 = Me.TextBox2.Text
                Config_string.维护6标签 = Me.TextBox3.Text
                string2Config(Config_string.维护4标签, BigConfig_Maintenance, 23 + MaintenanceCount * 28 * 3, 15)
                string2Config(Config_string.维护5标签, BigConfig_Maintenance, 51 + MaintenanceCount * 28 * 3, 15)
                string2Config(Config_string.维护6标签, BigConfig_Maintenance, 79 + MaintenanceCount * 28 * 3, 15)
            Case 2
                Config_string.维护7标签 = Me.TextBox1.Text
                Config_string.维护8标签 = Me.TextBox2.Text
                Config_string.维护9标签 = Me.TextBox3.Text
                string2Config(Config_string.维护7标签, BigConfig_Maintenance, 23 + MaintenanceCount * 28 * 3, 15)
                string2Config(Config_string.维护8标签, BigConfig_Maintenance, 51 + MaintenanceCount * 28 * 3, 15)
                string2Config(Config_string.维护9标签, BigConfig_Maintenance, 79 + MaintenanceCount * 28 * 3, 15)
            Case 3
                Config_string.维护10标签 = Me.TextBox1.Text
                Config_string.维护11标签 = Me.TextBox2.Text
                Config_string.维护12标签 = Me.TextBox3.Text
                string2Config(Config_string.维护10标签, BigConfig_Maintenance, 23 + MaintenanceCount * 28 * 3, 15)
                string2Config(Config_string.维护11标签, BigConfig_Maintenance, 51 + MaintenanceCount * 28 * 3, 15)
                string2Config(Config_string.维护12标签, BigConfig_Maintenance, 79 + MaintenanceCount * 28 * 3, 15)
            Case 4
                Config_string.维护13标签 = Me.TextBox1.Text
                Config_string.维护14标签 = Me.TextBox2.Text
                Config_string.维护15标签 = Me.TextBox3.Text
                string2Config(Config_string.维护13标签, BigConfig_Maintenance, 23 + MaintenanceCount * 28 * 3, 15)
                string2Config(Config_string.维护14标签, BigConfig_Maintenance, 51 + MaintenanceCount * 28 * 3, 15)
                string2Config(Config_string.维护15标签, BigConfig_Maintenance, 79 + MaintenanceCount * 28 * 3, 15)
        End Select
    End Sub
    Private Sub selectCheck()
    End Sub

    ''' <summary>
    ''' Placeholder behaviour: when the box is left blank, or still holds the prompt, the prompt
    ''' text from Common_HEM4300RCU.Info is shown in grey. The frmLoad guard keeps it idle during
    ''' Load.
    ''' </summary>
    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not Me.frmLoad Then Return
        Dim txt As TextBox
        ' The conversion requires sender to be a TextBox.
        txt = sender
        ' Or evaluates both sides; Trim makes a box holding only spaces count as empty.
        If Trim(txt.Text) = "" Or txt.Text = Common_HEM4300RCU.Info(info_Text.输入维护标签) Then
            txt.Text = Common_HEM4300RCU.Info(info_Text.输入维护标签)
            txt.ForeColor = Color.FromArgb(124, 124, 124)
        End If
    End Sub
    ''' <summary>
    ''' Clicking a box that shows the prompt clears it and restores black text, so typing starts
    ''' empty; a box with real text is left alone.
    ''' </summary>
    Private Sub TextBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If Not Me.frmLoad Then Return
        Dim txt As TextBox
        txt = sender
        If txt.Text = Common_HEM4300RCU.Info(info_Text.输入维护标签) Then
            txt.Text = ""
            txt.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' The prompt itself is exempt from the length check, which otherwise passes the box and a
    ''' limit of 30 to ChkTxtMaxByte_UTF8.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not Me.frmLoad Then Return
        Dim txt As TextBox
        txt = sender
        If txt.Text <> Common_HEM4300RCU.Info(info_Text.输入维护标签) Then
            ChkTxtMaxByte_UTF8(sender, 30)
        End If
    End Sub
    ''' <summary>
    ''' Captions for Chinese, TW and, for any other language, English. The three enable boxes are
    ''' numbered 3 * MaintenanceCount + 1 to + 3, so MaintenanceCount 3 shows entries 10, 11 and 12;
    ''' values outside 0 to 4 leave those three captions as designed. The remaining captions are the
    ''' same on every page and repeat once per entry.
    ''' </summary>
    Private Sub Linguister()
        If Common.Language = Common._Language.Chinese Then
            Select Case MaintenanceCount
                Case 0
                    Me.CheckBox1.Text = "维护1使能"
                    Me.CheckBox4.Text = "维护2使能"
                    Me.CheckBox6.Text = "维护3使能"
                Case 1
                    Me.CheckBox1.Text = "维护4使能"
                    Me.CheckBox4.Text = "维护5使能"
                    Me.CheckBox6.Text = "维护6使能"
                Case 2
                    Me.CheckBox1.Text = "维护7使能"
                    Me.CheckBox4.Text = "维护8使能"
                    Me.CheckBox6.Text = "维护9使能"
                Case 3
                    Me.CheckBox1.Text = "维护10使能"
                    Me.CheckBox4.Text = "维护11使能"
                    Me.CheckBox6.Text = "维护12使能"
                Case 4
                    Me.CheckBox1.Text = "维护13使能"
                    Me.CheckBox4.Text = "维护14使能"
                    Me.CheckBox6.Text = "维护15使能"
            End Select

            ' GroupBox2, 5 and 8 head the settings of entries one to three, and GroupBox3, 6 and 9
            ' their pre-alarm settings.
            Me.GroupBox2.Text = "维护设置"
            Me.GroupBox5.Text = "维护设置"
            Me.GroupBox8.Text = "维护设置"
            Me.GroupBox3.Text = "维护预警设置"
            Me.GroupBox6.Text = "维护预警设置"
            Me.GroupBox9.Text = "维护预警设置"

            Me.CheckBox2.Text = "重置维护时间"
            Me.CheckBox3.Text = "重置维护时间"
            Me.CheckBox5.Text = "重置维护时间"

            Me.Label1.Text = "动作"
            Me.Label2.Text = "动作"
            Me.Label5.Text = "动作"
            Me.Label6.Text = "动作"
            Me.Label9.Text = "动作"
            Me.Label10.Text = "动作"

            Me.Label3.Text = "计时方式"
            Me.Label7.Text = "计时方式"
            Me.Label11.Text = "计时方式"

            Me.Label4.Text = "自定义字串"
            Me.Label8.Text = "自定义字串"
            Me.Label12.Text = "自定义字串"

            Me.EditConfig_1.CName = "设置值"
            Me.EditConfig_2.CName = "设置值"
            Me.EditConfig_3.CName = "设置值"
            Me.EditConfig_4.CName = "设置值"
            Me.EditConfig_5.CName = "设置值"
            Me.EditConfig_6.CName = "设置值"
        ElseIf Common.Language = Common._Language.TW Then
            Select Case MaintenanceCount
                Case 0
                    Me.CheckBox1.Text = "維護1使能"
                    Me.CheckBox4.Text = "維護2使能"
                    Me.CheckBox6.Text = "維護3使能"
                Case 1
                    Me.CheckBox1.Text = "維護4使能"
                    Me.CheckBox4.Text = "維護5使能"
                    Me.CheckBox6.Text = "維護6使能"
                Case 2
                    Me.CheckBox1.Text = "維護7使能"
                    Me.CheckBox4.Text = "維護8使能"
                    Me.CheckBox6.Text = "維護9使能"
                Case 3
                    Me.CheckBox1.Text = "維護10使能"
                    Me.CheckBox4.Text = "維護11使能"
                    Me.CheckBox6.Text = "維護12使能"
                Case 4
                    Me.CheckBox1.Text = "維護13使能"
                    Me.CheckBox4.Text = "維護14使能"
                    Me.CheckBox6.Text = "維護15使能"
            End Select

            Me.GroupBox2.Text = "維護設置"
            Me.GroupBox5.Text = "維護設置"
            Me.GroupBox8.Text = "維護設置"
            Me.GroupBox3.Text = "維護預警設置"
            Me.GroupBox6.Text = "維護預警設置"
            Me.GroupBox9.Text = "維護預警設置"

            Me.CheckBox2.Text = "重置維護時間"
            Me.CheckBox3.Text = "重置維護時間"
            Me.CheckBox5.Text = "重置維護時間"

            Me.Label1.Text = "動作"
            Me.Label2.Text = "動作"
            Me.Label5.Text = "動作"
            Me.Label6.Text = "動作"
            Me.Label9.Text = "動作"
            Me.Label10.Text = "動作"

            Me.Label3.Text = "計時方式"
            Me.Label7.Text = "計時方式"
            Me.Label11.Text = "計時方式"

            Me.Label4.Text = "自定義字串"
            Me.Label8.Text = "自定義字串"
            Me.Label12.Text = "自定義字串"

            Me.EditConfig_1.CName = "設置值"
            Me.EditConfig_2.CName = "設置值"
            Me.EditConfig_3.CName = "設置值"
            Me.EditConfig_4.CName = "設置值"
            Me.EditConfig_5.CName = "設置值"
            Me.EditConfig_6.CName = "設置值"
        Else
            Select Case MaintenanceCount
                Case 0
                    Me.CheckBox1.Text = "Maintenance 1 Enable"
                    Me.CheckBox4.Text = "Maintenance 2 Enable"
                    Me.CheckBox6.Text = "Maintenance 3 Enable"
                Case 1
                    Me.CheckBox1.Text = "Maintenance 4 Enable"
                    Me.CheckBox4.Text = "Maintenance 5 Enable"
                    Me.CheckBox6.Text = "Maintenance 6 Enable"
                Case 2
                    Me.CheckBox1.Text = "Maintenance 7 Enable"
                    Me.CheckBox4.Text = "Maintenance 8 Enable"
                    Me.CheckBox6.Text = "Maintenance 9 Enable"
                Case 3
                    Me.CheckBox1.Text = "Maintenance 10 Enable"
                    Me.CheckBox4.Text = "Maintenance 11 Enable"
                    Me.CheckBox6.Text = "Maintenance 12 Enable"
                Case 4
                    Me.CheckBox1.Text = "Maintenance 13 Enable"
                    Me.CheckBox4.Text = "Maintenance 14 Enable"
                    Me.CheckBox6.Text = "Maintenance 15 Enable"
            End Select

            Me.GroupBox2.Text = "Maintenance Set"
            Me.GroupBox5.Text = "Maintenance Set"
            Me.GroupBox8.Text = "Maintenance Set"
            Me.GroupBox3.Text = "Maint.PreAlarm Set"
            Me.GroupBox6.Text = "Maint.PreAlarm Set"
            Me.GroupBox9.Text = "Maint.PreAlarm Set"

            Me.CheckBox2.Text = "Reset Maintenance"
            Me.CheckBox3.Text = "Reset Maintenance"
            Me.CheckBox5.Text = "Reset Maintenance"

            Me.Label1.Text = "Action"
            Me.Label2.Text = "Action"
            Me.Label5.Text = "Action"
            Me.Label6.Text = "Action"
            Me.Label9.Text = "Action"
            Me.Label10.Text = "Action"

            Me.Label3.Text = "Clock"
            Me.Label7.Text = "Clock"
            Me.Label11.Text = "Clock"

            Me.Label4.Text = "Maintenance Name"
            Me.Label8.Text = "Maintenance Name"
            Me.Label12.Text = "Maintenance Name"

            Me.EditConfig_1.CName = "Set Value"
            Me.EditConfig_2.CName = "Set Value"
            Me.EditConfig_3.CName = "Set Value"
            Me.EditConfig_4.CName = "Set Value"
            Me.EditConfig_5.CName = "Set Value"
            Me.EditConfig_6.CName = "Set Value"
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Greys out the first entry's settings while it is disabled; ReadValue also sets Panel2
    ''' directly, for loads where this event does not fire.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Me.Panel2.Enabled = Me.CheckBox1.Checked
    End Sub

    ''' <summary>
    ''' Same coupling for the second entry's Panel5.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        Me.Panel5.Enabled = Me.CheckBox4.Checked
    End Sub

    ''' <summary>
    ''' Same coupling for the third entry's Panel10.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        Me.Panel10.Enabled = Me.CheckBox6.Checked
    End Sub

    ''' <summary>
    ''' Runs on every change, including the label load in ReadValue, with no frmLoad guard; the
    ''' limit passed here is 19, not the 30 used by the placeholder handler.
    ''' </summary>
    Private Sub TextBox1_TextChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Common_HEM4300RCU.ChkTxtMaxByte(TextBox1, 19)
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Common_HEM4300RCU.ChkTxtMaxByte(TextBox2, 19)
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        Common_HEM4300RCU.ChkTxtMaxByte(TextBox3, 19)
    End Sub
End Class
