' Edits sensor correlation settings held in BigConfig_Sensor.ConfigList. Check boxes and numeric
' editors map to entries 498 to 503, and the first six combo boxes map to entries 510 to 515 by
' selected index. Load fills the combo boxes, sets captions for the current language, then copies
' stored values into the controls through ReadValue. WriteValue copies the controls back when the
' form closes, and also when the form is re-enabled while ReadValueFlag is False. If the flag is
' True on re-enable, the values are reloaded instead.
Imports SmartGenHEM
Public Class Frm_Sensor_Flow
    Private UnitStr As String

    ''' <summary>
    ''' Fires on both enable and disable but acts only on enable. The shared ReadValueFlag sets the
    ''' direction, so whatever sets the flag before enabling this form decides whether the controls
    ''' are refreshed or saved.
    ''' </summary>
    Private Sub Frm_Sensor_Flow_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled = True Then       '窗体使能
            If ReadValueFlag = True Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_Sensor_Flow_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Saves on close so edits reach ConfigList even if the form is never re-enabled. Errors
        ' show in WriteValue's own message box and are not raised to the caller.
        WriteValue()
    End Sub

    Private Sub Frm_Sensor_Flow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The combo boxes must be filled before ReadValue runs. Setting SelectedIndex beyond the
        ' item count throws, which would stop ReadValue at that line. ComboBox1 and ComboBox2 get
        ' their own item sets, and ComboBox3 to ComboBox12 share one.
        AddComboItem(ComboBox1, ParaSet_HEM4300RCU.UpCorrelateSensorSet_C, ParaSet_HEM4300RCU.UpCorrelateSensorSet_TW, ParaSet_HEM4300RCU.UpCorrelateSensorSet_E)
        AddComboItem(ComboBox2, ParaSet_HEM4300RCU.UpCorrelateSensorSet1_C, ParaSet_HEM4300RCU.UpCorrelateSensorSet1_TW, ParaSet_HEM4300RCU.UpCorrelateSensorSet1_E)
        AddComboItem(ComboBox3, ParaSet_HEM4300RCU.CorrelateSensorSet_C, ParaSet_HEM4300RCU.CorrelateSensorSet_TW, ParaSet_HEM4300RCU.CorrelateSensorSet_E)
        AddComboItem(ComboBox4, ParaSet_HEM4300RCU.CorrelateSensorSet_C, ParaSet_HEM4300RCU.CorrelateSensorSet_TW, ParaSet_HEM4300RCU.CorrelateSensorSet_E)
        AddComboItem(ComboBox5, ParaSet_HEM4300RCU.CorrelateSensorSet_C, ParaSet_HEM4300RCU.CorrelateSensorSet_TW, ParaSet_HEM4300RCU.CorrelateSensorSet_E)
        AddComboItem(ComboBox6, ParaSet_HEM4300RCU.CorrelateSensorSet_C, ParaSet_HEM4300RCU.CorrelateSensorSet_TW, ParaSet_HEM4300RCU.CorrelateSensorSet_E)

        AddComboItem(ComboBox7, ParaSet_HEM4300RCU.CorrelateSensorSet_C, ParaSet_HEM4300RCU.CorrelateSensorSet_TW, ParaSet_HEM4300RCU.CorrelateSensorSet_E)
        AddComboItem(ComboBox8, ParaSet_HEM4300RCU.CorrelateSensorSet_C, ParaSet_HEM4300RCU.CorrelateSensorSet_TW, ParaSet_HEM4300RCU.CorrelateSensorSet_E)
        AddComboItem(ComboBox9, ParaSet_HEM4300RCU.CorrelateSensorSet_C, ParaSet_HEM4300RCU.CorrelateSensorSet_TW, ParaSet_HEM4300RCU.CorrelateSensorSet_E)
        AddComboItem(ComboBox10, ParaSet_HEM4300RCU.CorrelateSensorSet_C, ParaSet_HEM4300RCU.CorrelateSensorSet_TW, ParaSet_HEM4300RCU.CorrelateSensorSet_E)
        AddComboItem(ComboBox11, ParaSet_HEM4300RCU.CorrelateSensorSet_C, ParaSet_HEM4300RCU.CorrelateSensorSet_TW, ParaSet_HEM4300RCU.CorrelateSensorSet_E)
        AddComboItem(ComboBox12, ParaSet_HEM4300RCU.CorrelateSensorSet_C, ParaSet_HEM4300RCU.CorrelateSensorSet_TW, ParaSet_HEM4300RCU.CorrelateSensorSet_E)

        Call Linguister()
        Call ReadValue()
    End Sub

    ''' <summary>
    ''' All assignments sit in one Try block. The first one that fails shows a message and leaves
    ''' every later control unchanged. For example, a stored value in 510 to 515 that is larger than
    ''' the combo box's last index fails this way.
    ''' </summary>
    Private Sub ReadValue()
        Try
            ' Setting Checked fires the matching CheckedChanged handler when the value actually
            ' changes. That handler enables or disables the panel, so the panel state follows the
            ' loaded setting.
            CheckBox2.Checked = BigConfig_Sensor.ConfigList(502).IndataValue
            EditConfig_2.CValue = BigConfig_Sensor.ConfigList(503).IndataValue

            CheckBox3.Checked = BigConfig_Sensor.ConfigList(498).IndataValue
            EditConfig_3.CValue = BigConfig_Sensor.ConfigList(499).IndataValue
            EditConfig_5.CValue = BigConfig_Sensor.ConfigList(500).IndataValue
            EditConfig_4.CValue = BigConfig_Sensor.ConfigList(501).IndataValue

            ComboBox1.SelectedIndex = BigConfig_Sensor.ConfigList(510).IndataValue
            ComboBox2.SelectedIndex = BigConfig_Sensor.ConfigList(511).IndataValue
            ComboBox3.SelectedIndex = BigConfig_Sensor.ConfigList(512).IndataValue
            ComboBox4.SelectedIndex = BigConfig_Sensor.ConfigList(513).IndataValue
            ComboBox5.SelectedIndex = BigConfig_Sensor.ConfigList(514).IndataValue
            ComboBox6.SelectedIndex = BigConfig_Sensor.ConfigList(515).IndataValue


            ' Entries 498 to 503 are read a second time into the second group of controls, so both
            ' groups show the same stored values.
            CheckBox4.Checked = BigConfig_Sensor.ConfigList(502).IndataValue
            EditConfig_8.CValue = BigConfig_Sensor.ConfigList(503).IndataValue

            CheckBox1.Checked = BigConfig_Sensor.ConfigList(498).IndataValue
            EditConfig_6.CValue = BigConfig_Sensor.ConfigList(499).IndataValue
            EditConfig_7.CValue = BigConfig_Sensor.ConfigList(500).IndataValue
            EditConfig_1.CValue = BigConfig_Sensor.ConfigList(501).IndataValue
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Reverses ReadValue. Check boxes are stored as 1 or 0, and combo boxes as their
    ''' SelectedIndex, which is -1 when nothing is selected.
    ''' </summary>
    Private Sub WriteValue()
        Try
            BigConfig_Sensor.ConfigList(502).IndataValue = IIf(CheckBox2.Checked, 1, 0)
            BigConfig_Sensor.ConfigList(503).IndataValue = EditConfig_2.CValue

            BigConfig_Sensor.ConfigList(498).IndataValue = IIf(CheckBox3.Checked, 1, 0)
            BigConfig_Sensor.ConfigList(499).IndataValue = EditConfig_3.CValue
            BigConfig_Sensor.ConfigList(500).IndataValue = EditConfig_5.CValue
            BigConfig_Sensor.ConfigList(501).IndataValue = EditConfig_4.CValue


            BigConfig_Sensor.ConfigList(510).IndataValue = ComboBox1.SelectedIndex
            BigConfig_Sensor.ConfigList(511).IndataValue = ComboBox2.SelectedIndex
            BigConfig_Sensor.ConfigList(512).IndataValue = ComboBox3.SelectedIndex
            BigConfig_Sensor.ConfigList(513).IndataValue = ComboBox4.SelectedIndex
            BigConfig_Sensor.ConfigList(514).IndataValue = ComboBox5.SelectedIndex
            BigConfig_Sensor.ConfigList(515).IndataValue = ComboBox6.SelectedIndex


            ' These lines write the same entries 498 to 503 as above and run later, so the values
            ' left in ConfigList come from CheckBox4, EditConfig_8, CheckBox1, EditConfig_6,
            ' EditConfig_7 and EditConfig_1. For example, with CheckBox2 checked and CheckBox4
            ' unchecked, entry 502 ends as 0.
            BigConfig_Sensor.ConfigList(502).IndataValue = IIf(CheckBox4.Checked, 1, 0)
            BigConfig_Sensor.ConfigList(503).IndataValue = EditConfig_8.CValue

            BigConfig_Sensor.ConfigList(498).IndataValue = IIf(CheckBox1.Checked, 1, 0)
            BigConfig_Sensor.ConfigList(499).IndataValue = EditConfig_6.CValue
            BigConfig_Sensor.ConfigList(500).IndataValue = EditConfig_7.CValue
            BigConfig_Sensor.ConfigList(501).IndataValue = EditConfig_1.CValue

        Catch ex As Exception
            ' A failure partway through leaves earlier entries already written and later ones
            ' unchanged.
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Sets captions for Simplified Chinese, Traditional Chinese or English, and any other language
    ''' value falls through to English. The EditConfig controls take their caption through CName
    ''' rather than Text.
    ''' </summary>
    Private Sub Linguister()
        If Common.Language = Common._Language.Chinese Then
            GroupBox2.Text = "关联设置"
            Label3.Text = "发动机温度关联"
            Label1.Text = "发动机油压关联"
            Label2.Text = "燃油位关联"
            Label4.Text = "液压温度关联"
            Label5.Text = "排温温度关联"
            Label6.Text = "排气压力关联"
            Label7.Text = "表头1"
            Label8.Text = "表头2"
            Label9.Text = "表头3"
            Label10.Text = "表头4"
            Label11.Text = "表头5"
            Label12.Text = "表头6"
            GroupBox4.Text = "燃油位传感器关联设置"
            CheckBox4.Text = "油箱容积设置"
            CheckBox1.Text = "燃油泵控制"
            EditConfig_8.CName = "油箱容积"
            EditConfig_6.CName = "打开"
            EditConfig_7.CName = "关闭"
            EditConfig_1.CName = "最长打开时间"
        ElseIf Common.Language = Common._Language.TW Then
            GroupBox2.Text = "關聯設置"
            Label3.Text = "發動機溫度關聯"
            Label1.Text = "發動機油壓關聯"
            Label2.Text = "燃油位關聯"
            Label4.Text = "液壓溫度關聯"
            Label5.Text = "排溫溫度關聯"
            Label6.Text = "排氣壓力關聯"
            Label7.Text = "表頭1"
            Label8.Text = "表頭2"
            Label9.Text = "表頭3"
            Label10.Text = "表頭4"
            Label11.Text = "表頭5"
            Label12.Text = "表頭6"
            GroupBox4.Text = "燃油位傳感器關聯設置"
            CheckBox4.Text = "油箱容積設置"
            CheckBox1.Text = "燃油泵控制"
            EditConfig_8.CName = "油箱容積"
            EditConfig_6.CName = "打開"
            EditConfig_7.CName = "關閉"
            EditConfig_1.CName = "最長打開時間"
        Else
            GroupBox2.Text = "Correlate"
            Label3.Text = "Engine Temp Correlate"
            Label1.Text = "Engine OP Correlate"
            Label2.Text = "FuelLevel Correlate"
            Label4.Text = "Hydraulic Temp."
            Label5.Text = "Discharge Temp."
            Label6.Text = "Discharge Pressure"

            Label7.Text = "Meter 1 Correlate"
            Label8.Text = "Meter 2 Correlate"
            Label9.Text = "Meter 3 Correlate"
            Label10.Text = "Meter 4 Correlate"
            Label11.Text = "Meter 5 Correlate"
            Label12.Text = "Meter 6 Correlate"
            GroupBox4.Text = "Fuel Level Correlate"
            CheckBox4.Text = "Fuel Tank Capacity Set"
            CheckBox1.Text = "Fuel Pump Control"
            EditConfig_8.CName = "Capacity"
            EditConfig_6.CName = "On"
            EditConfig_7.CName = "Off"
            EditConfig_1.CName = "Max On Time"

        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub EditConfig_3_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The four handlers below pair check boxes with panels: CheckBox2 with Panel2, CheckBox3 with
    ''' Panel3, CheckBox4 with Panel5, and CheckBox1 with Panel4. Disabling a panel leaves its
    ''' values in place, and WriteValue still saves them.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Panel2.Enabled = CheckBox2.Checked
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        Panel3.Enabled = CheckBox3.Checked
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        Panel5.Enabled = CheckBox4.Checked
    End Sub

    Private Sub CheckBox1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Panel4.Enabled = CheckBox1.Checked
    End Sub
End Class
