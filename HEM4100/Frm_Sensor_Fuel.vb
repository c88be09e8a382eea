''' <summary>
''' Keeps a combo box, two check boxes and four edit controls in step with entries 272 to 278 of
''' BigConfig_Sensor.ConfigList. Values are loaded when the form loads, and again when it is
''' re-enabled with ReadValueFlag set. They are written back when it closes, or when it is
''' re-enabled without the flag. Check boxes map to 0 or 1, and the combo's SelectedIndex is stored
''' as a number. Choosing combo item 0 disables both options; any other item lets each panel follow
''' its check box.
''' </summary>
Public Class Frm_Sensor_Fuel

    Private Sub Frm_Sensor_Fuel_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' Only the change to enabled acts; disabling the form does nothing.
        If Me.Enabled = True Then
            ' A reload discards edits made in the controls, while a write keeps them in the
            ' config.
            If ReadValueFlag = True Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub
    Private Sub Frm_Sensor_Fuel_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub
    Private Sub Frm_Sensor_Fuel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The combo must be filled before ReadValue sets SelectedIndex, or that assignment fails.
        AddComboItem(ComboBox1, CorrelateSensorSet_C, CorrelateSensorSet_TW, CorrelateSensorSet_E)
        Linguister()
        ReadValue()
    End Sub
    Private Sub ReadValue()
        ' The check boxes are loaded before the combo index, so SelectedIndexChanged sees their
        ' new states when it sets the panels.
        Try
            ' Any nonzero stored value counts as checked, and WriteValue stores 1, so a stored 5
            ' becomes 1 after a round trip.
            CheckBox1.Checked = IIf(BigConfig_Sensor.ConfigList(277).IndataValue = 0, False, True)
            EditConfig_1.CValue = BigConfig_Sensor.ConfigList(278).IndataValue
            CheckBox2.Checked = IIf(BigConfig_Sensor.ConfigList(273).IndataValue = 0, False, True)
            EditConfig_2.CValue = BigConfig_Sensor.ConfigList(274).IndataValue
            EditConfig_3.CValue = BigConfig_Sensor.ConfigList(275).IndataValue
            EditConfig_4.CValue = BigConfig_Sensor.ConfigList(276).IndataValue
            ' A stored index outside the combo's item range throws here; the fields above are
            ' already loaded and the error is shown in a message box.
            ComboBox1.SelectedIndex = BigConfig_Sensor.ConfigList(272).IndataValue
        Catch ex As Exception
            ' The exception is not rethrown, so the form still opens with whatever fields were
            ' loaded.
            MsgBox(ex.Message + Chr(13) + "Error:" + Me.Name + ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub WriteValue()
        Try
            ' With no item selected, -1 is stored, which ReadValue can assign back without error.
            BigConfig_Sensor.ConfigList(272).IndataValue = ComboBox1.SelectedIndex
            BigConfig_Sensor.ConfigList(277).IndataValue = IIf(CheckBox1.Checked = False, 0, 1)
            BigConfig_Sensor.ConfigList(278).IndataValue = EditConfig_1.CValue
            BigConfig_Sensor.ConfigList(273).IndataValue = IIf(CheckBox2.Checked = False, 0, 1)
            BigConfig_Sensor.ConfigList(274).IndataValue = EditConfig_2.CValue
            BigConfig_Sensor.ConfigList(275).IndataValue = EditConfig_3.CValue
            BigConfig_Sensor.ConfigList(276).IndataValue = EditConfig_4.CValue
        Catch ex As Exception
            ' Entries written before the failing line keep their new values.
            MsgBox(ex.Message + Chr(13) + "Error:" + Me.Name + ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' This matches the rule in ComboBox1_SelectedIndexChanged, so changing either control
        ' gives the same panel state.
        Panel2.Enabled = CheckBox1.Checked AndAlso ComboBox1.SelectedIndex <> 0
    End Sub
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Panel3.Enabled = CheckBox2.Checked AndAlso ComboBox1.SelectedIndex <> 0
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The check box states are left as they are, so choosing a nonzero item again restores
        ' each panel from its box.
        If ComboBox1.SelectedIndex = 0 Then
            CheckBox1.Enabled = False
            CheckBox2.Enabled = False
            Panel2.Enabled = False
            Panel3.Enabled = False
        Else
            CheckBox1.Enabled = True
            CheckBox2.Enabled = True
            Panel2.Enabled = CheckBox1.Checked
            Panel3.Enabled = CheckBox2.Checked
        End If
    End Sub

    ''' <summary>
    ''' Only captions change here, and no values are touched, so it can run before ReadValue.
    ''' </summary>
    Private Sub Linguister()
        ' Any language other than Chinese or TW gets the English labels.
        If SmartGenHEM.Common.Language = SmartGenHEM.Common._Language.Chinese Then
            GroupBox1.Text = "燃油位传感器关联设置"
            Label1.Text = "关联传感器设置"
            CheckBox1.Text = "油箱容积设置"
            CheckBox2.Text = "燃油泵控制"

            EditConfig_1.CName = "油箱容积"
            EditConfig_2.CName = "打开"
            EditConfig_3.CName = "关闭"
            EditConfig_4.CName = "最长打开时间"
        ElseIf SmartGenHEM.Common.Language = SmartGenHEM.Common._Language.TW Then
            GroupBox1.Text = "燃油位傳感器關聯設置"
            Label1.Text = "關聯傳感器設置"
            CheckBox1.Text = "油箱容積設置"
            CheckBox2.Text = "燃油泵控制"

            EditConfig_1.CName = "油箱容積"
            EditConfig_2.CName = "打開"
            EditConfig_3.CName = "關閉"
            EditConfig_4.CName = "最長打開時間"
        Else
            GroupBox1.Text = "Fuel Level Correlate"
            Label1.Text = "Sensor Correlate Set"
            CheckBox1.Text = "Fuel Tank Capacity Set"
            CheckBox2.Text = "Fuel Pump Control"

            EditConfig_1.CName = "Capacity"
            EditConfig_2.CName = "On"
            EditConfig_3.CName = "Off"
            EditConfig_4.CName = "Max On Time"
        End If
    End Sub
End Class
