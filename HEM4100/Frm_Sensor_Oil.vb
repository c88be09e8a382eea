' The form edits the oil pressure sensor settings held in BigConfig_Sensor.ConfigList entries
' 53–55, 59–61 and 66–69. On load it fills the three combo boxes, sets captions for the current
' language, then copies the stored values into the controls with ReadValue. WriteValue copies the
' control values back when the form closes. When the form is re-enabled, the shared ReadValueFlag
' decides whether the controls are refreshed from the list or written into it. The two checkboxes
' enable the panels holding their threshold editors, and the curve button passes this form's
' caption and ComboBox1 to a curve dialog through shared variables.
Imports SmartGenHEM
Public Class Frm_Sensor_Oil

    ''' <summary>
    ''' This runs only when the form becomes enabled again after being disabled elsewhere, and
    ''' ReadValueFlag, set outside this form, picks the direction of the copy.
    ''' </summary>
    Private Sub Frm_Sensor_Oil_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_Sensor_Oil_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub
    Private Sub Frm_Sensor_Oil_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        AddComboItem(ComboBox1, PressureCureType_C, PressureCureType_TW, PressureCureType_E)
        AddComboItem(ComboBox2, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox3, PressureUnit_C, PressureUnit_TW, PressureUnit_E)
        Linguister()
        ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            ' Stored values are used directly as item indexes, so each must lie within its combo's
            ' item range; an out-of-range value throws, leaves the remaining controls unchanged
            ' and shows a message naming this method.
            ComboBox1.SelectedIndex = BigConfig_Sensor.ConfigList(53).IndataValue
            ComboBox2.SelectedIndex = BigConfig_Sensor.ConfigList(54).IndataValue
            ComboBox3.SelectedIndex = BigConfig_Sensor.ConfigList(55).IndataValue
            ' A nonzero value converts to True, and a changed Checked state raises CheckedChanged,
            ' so Panel2 follows the stored flag.
            CheckBox1.Checked = BigConfig_Sensor.ConfigList(59).IndataValue
            EditConfig_1.CValue = BigConfig_Sensor.ConfigList(60).IndataValue
            EditConfig_2.CValue = BigConfig_Sensor.ConfigList(61).IndataValue
            CheckBox2.Checked = BigConfig_Sensor.ConfigList(66).IndataValue
            EditConfig_3.CValue = BigConfig_Sensor.ConfigList(67).IndataValue
            EditConfig_4.CValue = BigConfig_Sensor.ConfigList(68).IndataValue
            EditConfig_5.CValue = BigConfig_Sensor.ConfigList(69).IndataValue
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub WriteValue()
        ' With no item selected, SelectedIndex is -1, and that value is stored as is.
        BigConfig_Sensor.ConfigList(53).IndataValue = ComboBox1.SelectedIndex
        BigConfig_Sensor.ConfigList(54).IndataValue = ComboBox2.SelectedIndex
        BigConfig_Sensor.ConfigList(55).IndataValue = ComboBox3.SelectedIndex

        ' Flags are stored as 1 or 0, which ReadValue converts back into Checked.
        BigConfig_Sensor.ConfigList(59).IndataValue = IIf(CheckBox1.Checked, 1, 0)
        BigConfig_Sensor.ConfigList(60).IndataValue = EditConfig_1.CValue
        BigConfig_Sensor.ConfigList(61).IndataValue = EditConfig_2.CValue

        BigConfig_Sensor.ConfigList(66).IndataValue = IIf(CheckBox2.Checked, 1, 0)
        BigConfig_Sensor.ConfigList(67).IndataValue = EditConfig_3.CValue
        BigConfig_Sensor.ConfigList(68).IndataValue = EditConfig_4.CValue
        BigConfig_Sensor.ConfigList(69).IndataValue = EditConfig_5.CValue

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Panel2.Enabled = CheckBox1.Checked
    End Sub


    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Panel3.Enabled = CheckBox2.Checked
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim dlgcurve As New Frm_curve

        ' These shared variables are set before ShowDialog, so they hold this form's values while
        ' the modal dialog is open.
        Curve_Caption = Me.Text
        Curve_Type = 1
        Curve_CommBox = ComboBox1

        dlgcurve.ShowDialog()
        dlgcurve.Close()
    End Sub

    ''' <summary>
    ''' One handler serves the three pressure editors, and sender tells which one changed. For
    ''' example, 300 kPa gives 300 × 0.145 = 43.5 psi and 300 / 100 = 3 bar, shown as
    ''' "300kPa(43.5psi,3.0bar)". The delay editors are not wired to it.
    ''' </summary>
    Private Sub EditConfig_1_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_1.CValueChange, EditConfig_3.CValueChange, EditConfig_4.CValueChange
        Dim comp As EditConfig_ = CType(sender, EditConfig_)
        comp.CView = comp.CValue & "kPa(" & Format(comp.CValue * 0.145, "0.0#") & "psi," & Format(comp.CValue / 100, "0.0#") & "bar)"
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Curve type index 0 disables the curve button, and any other selection enables it.
        If ComboBox1.SelectedIndex = 0 Then
            Button1.Enabled = False
        Else
            Button1.Enabled = True
        End If
    End Sub

    Private Sub Linguister()
        ' The Chinese and TW branches set the same captions in simplified and traditional script,
        ' and any other language falls through to English.
        If Language = _Language.Chinese Then
            GroupBox1.Text = "油压传感器设置"

            Label1.Text = "曲线类型"
            Label2.Text = "开路动作"
            Label3.Text = "显示单位"

            CheckBox1.Text = "过低停机设置"
            EditConfig_1.CName = "设置值"
            EditConfig_2.CName = "延时值"

            CheckBox2.Text = "过低警告设置"
            EditConfig_3.CName = "设置值"
            EditConfig_4.CName = "返回值"
            EditConfig_5.CName = "延时值"

        ElseIf Language = _Language.TW Then
            GroupBox1.Text = "油壓傳感器設置"

            Label1.Text = "曲綫類型"
            Label2.Text = "開路動作"
            Label3.Text = "顯示單位"

            CheckBox1.Text = "過低停機設置"
            EditConfig_1.CName = "設置值"
            EditConfig_2.CName = "延時值"

            CheckBox2.Text = "過低警告設置"
            EditConfig_3.CName = "設置值"
            EditConfig_4.CName = "返回值"
            EditConfig_5.CName = "延時值"

        Else

            GroupBox1.Text = "Oil Pressure Sensor "

            Label1.Text = "Curve Type"
            Label2.Text = "Open Action"
            Label3.Text = "Display Unit"

            CheckBox1.Text = "Under Shutdown"
            EditConfig_1.CName = "Set Value"
            EditConfig_2.CName = "Delay"

            CheckBox2.Text = "Under Warn"
            EditConfig_3.CName = "Set Value"
            EditConfig_4.CName = "Return"
            EditConfig_5.CName = "Delay"
        End If

    End Sub
End Class
