' Implements a settings form for the speed adjustment options, whose controls mirror entries 0
' through 21 of BigConfig_AdjSpeed.ConfigList. On load it fills the combo boxes, sets the captions
' for the current language, copies the stored values into the controls and starts Timer1.
' ReadValue and WriteValue copy the same index-to-control pairs in opposite directions, and the
' close and enable events decide which one runs. Check box handlers enable or disable the panels
' of dependent fields so those fields can only be edited while their option is on.
Imports SmartGenHEM

Public Class Frm_SpeedAdjust_4300
    ''' <summary>
    ''' Acts only when the form becomes enabled again. If Define_HEM4300.ReadValueFlag is True,
    ''' ReadValue reloads the controls from ConfigList and replaces any unsaved edits. Otherwise
    ''' WriteValue pushes the current control values into ConfigList. Disabling the form does
    ''' nothing.
    ''' </summary>
    Private Sub Frm_SpeedAdjust_4300_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged

        If Me.Enabled = True Then
            If Define_HEM4300.ReadValueFlag = True Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    Dim sucessIndex As Byte

    ''' <summary>
    ''' Closing the form always writes the controls back, so edits reach ConfigList even if the form
    ''' is never re-enabled.
    ''' </summary>
    Private Sub Frm_SpeedAdjust_4300_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        WriteValue()


    End Sub

    ''' <summary>
    ''' The combo boxes must be filled before ReadValue runs. Setting SelectedIndex to a value at or
    ''' above the item count throws ArgumentOutOfRangeException, so reading into empty lists would
    ''' fail.
    ''' </summary>
    Private Sub Frm_SpeedAdjust_4300_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'Add Item to List
        AddComboItem(Me.ComboBox4, ParaSet_HEM4300.TCSelect_C, ParaSet_HEM4300.TCSelect_TW, ParaSet_HEM4300.TCSelect_E)
        AddComboItem(Me.ComboBox3, ParaSet_HEM4300.CorrelateSensorSet_C, ParaSet_HEM4300.CorrelateSensorSet_TW, ParaSet_HEM4300.CorrelateSensorSet_E)
        AddComboItem(Me.ComboBox1, ParaSet_HEM4300.AutoAdjust_C, ParaSet_HEM4300.AutoAdjust_TW, ParaSet_HEM4300.AutoAdjust_E)
        AddComboItem(Me.ComboBox2, ParaSet_HEM4300.HandAdjust_C, ParaSet_HEM4300.HandAdjust_TW, ParaSet_HEM4300.HandAdjust_E)

        ' ComboBox5, ComboBox6 and ComboBox7 share ComboBox3's item set. Their stored indexes (13,
        ' 15, 16 and 9) therefore all refer to the same list positions.
        AddComboItem(Me.ComboBox5, ParaSet_HEM4300.CorrelateSensorSet_C, ParaSet_HEM4300.CorrelateSensorSet_TW, ParaSet_HEM4300.CorrelateSensorSet_E)
        AddComboItem(Me.ComboBox6, ParaSet_HEM4300.CorrelateSensorSet_C, ParaSet_HEM4300.CorrelateSensorSet_TW, ParaSet_HEM4300.CorrelateSensorSet_E)
        AddComboItem(Me.ComboBox7, ParaSet_HEM4300.CorrelateSensorSet_C, ParaSet_HEM4300.CorrelateSensorSet_TW, ParaSet_HEM4300.CorrelateSensorSet_E)

        Linguister()

        ' Runs after Linguister. Setting ComboBox4's index here can raise its SelectedIndexChanged
        ' handler, which enables or disables ComboBox1 according to the loaded value.
        ReadValue()
        Timer1.Enabled = True
    End Sub



    ''' <summary>
    ''' Copies ConfigList values into the controls. Combo entries become SelectedIndex values,
    ''' editor entries become CValue values, and flag entries become check states. An index outside
    ''' a combo's item range throws, except -1, which clears the selection.
    ''' </summary>
    Private Sub ReadValue()

        Me.ComboBox4.SelectedIndex = BigConfig_AdjSpeed.ConfigList(0).IndataValue
        ' Any nonzero value shows as checked. For example, a stored 2 checks the box, and
        ' WriteValue later stores it back as 1, so flags round-trip as 0 or 1.
        Me.CheckBox4.Checked = IIf(BigConfig_AdjSpeed.ConfigList(5).IndataValue = 0, False, True)

        Me.ComboBox1.SelectedIndex = BigConfig_AdjSpeed.ConfigList(1).IndataValue
        Me.ComboBox2.SelectedIndex = BigConfig_AdjSpeed.ConfigList(2).IndataValue
        Me.EditConfig_15.CValue = BigConfig_AdjSpeed.ConfigList(3).IndataValue


        Me.EditConfig_1.CValue = BigConfig_AdjSpeed.ConfigList(4).IndataValue
        Me.CheckBox1.Checked = IIf(BigConfig_AdjSpeed.ConfigList(6).IndataValue = 0, False, True)

        Me.EditConfig_3.CValue = BigConfig_AdjSpeed.ConfigList(7).IndataValue
        Me.EditConfig_2.CValue = BigConfig_AdjSpeed.ConfigList(8).IndataValue
        Me.ComboBox3.SelectedIndex = BigConfig_AdjSpeed.ConfigList(9).IndataValue

        Me.ComboBox6.SelectedIndex = BigConfig_AdjSpeed.ConfigList(15).IndataValue

        ' The panel state is set directly because CheckedChanged is not raised when Checked is
        ' assigned the value it already has. Without this line, a flag that reads False on a form
        ' whose box was already unchecked would leave the panel in its designer state.
        Me.Panel4.Enabled = Me.CheckBox1.Checked

        Me.CheckBox2.Checked = IIf(BigConfig_AdjSpeed.ConfigList(10).IndataValue = 0, False, True)
        Me.EditConfig_5.CValue = BigConfig_AdjSpeed.ConfigList(11).IndataValue
        Me.EditConfig_4.CValue = BigConfig_AdjSpeed.ConfigList(12).IndataValue
        Me.ComboBox5.SelectedIndex = BigConfig_AdjSpeed.ConfigList(13).IndataValue

        Me.ComboBox7.SelectedIndex = BigConfig_AdjSpeed.ConfigList(16).IndataValue
        ' Same reason as for Panel4: the panel must match CheckBox2 even if CheckBox2's
        ' CheckedChanged event did not fire.
        Me.Panel5.Enabled = Me.CheckBox2.Checked

        Me.CheckBox3.Checked = IIf(BigConfig_AdjSpeed.ConfigList(14).IndataValue = 0, False, True)
        Me.CheckBox5.Checked = IIf(BigConfig_AdjSpeed.ConfigList(17).IndataValue = 0, False, True)
        Me.EditConfig_6.CValue = BigConfig_AdjSpeed.ConfigList(18).IndataValue
        Me.EditConfig_7.CValue = BigConfig_AdjSpeed.ConfigList(19).IndataValue
        Me.EditConfig_8.CValue = BigConfig_AdjSpeed.ConfigList(20).IndataValue
        Me.EditConfig_9.CValue = BigConfig_AdjSpeed.ConfigList(21).IndataValue
        ' Same reason again: Panel6 must match CheckBox5 even if CheckBox5's CheckedChanged event
        ' did not fire.
        Panel6.Enabled = Me.CheckBox5.Checked

    End Sub

    ''' <summary>
    ''' Mirrors ReadValue entry by entry, so adding a control means updating both methods with the
    ''' same index. A combo with nothing selected writes -1, and a checked box writes 1.
    ''' </summary>
    Private Sub WriteValue()

        BigConfig_AdjSpeed.ConfigList(0).IndataValue = Me.ComboBox4.SelectedIndex
        BigConfig_AdjSpeed.ConfigList(5).IndataValue = IIf(Me.CheckBox4.Checked = False, 0, 1)

        BigConfig_AdjSpeed.ConfigList(1).IndataValue = Me.ComboBox1.SelectedIndex
        BigConfig_AdjSpeed.ConfigList(2).IndataValue = Me.ComboBox2.SelectedIndex
        BigConfig_AdjSpeed.ConfigList(3).IndataValue = EditConfig_15.CValue
        BigConfig_AdjSpeed.ConfigList(4).IndataValue = Me.EditConfig_1.CValue
        BigConfig_AdjSpeed.ConfigList(6).IndataValue = IIf(Me.CheckBox1.Checked = False, 0, 1)

        BigConfig_AdjSpeed.ConfigList(7).IndataValue = EditConfig_3.CValue
        BigConfig_AdjSpeed.ConfigList(8).IndataValue = EditConfig_2.CValue
        BigConfig_AdjSpeed.ConfigList(9).IndataValue = Me.ComboBox3.SelectedIndex

        BigConfig_AdjSpeed.ConfigList(15).IndataValue = Me.ComboBox6.SelectedIndex

        BigConfig_AdjSpeed.ConfigList(10).IndataValue = IIf(Me.CheckBox2.Checked = False, 0, 1)
        BigConfig_AdjSpeed.ConfigList(11).IndataValue = EditConfig_5.CValue
        BigConfig_AdjSpeed.ConfigList(12).IndataValue = EditConfig_4.CValue
        BigConfig_AdjSpeed.ConfigList(13).IndataValue = Me.ComboBox5.SelectedIndex
        BigConfig_AdjSpeed.ConfigList(16).IndataValue = Me.ComboBox7.SelectedIndex

        BigConfig_AdjSpeed.ConfigList(14).IndataValue = IIf(Me.CheckBox3.Checked = False, 0, 1)
        BigConfig_AdjSpeed.ConfigList(17).IndataValue = IIf(Me.CheckBox5.Checked = False, 0, 1)
        BigConfig_AdjSpeed.ConfigList(18).IndataValue = EditConfig_6.CValue
        BigConfig_AdjSpeed.ConfigList(19).IndataValue = EditConfig_7.CValue
        BigConfig_AdjSpeed.ConfigList(20).IndataValue = EditConfig_8.CValue
        BigConfig_AdjSpeed.ConfigList(21).IndataValue = EditConfig_9.CValue
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Sets control captions and editor names for Common.Language. Chinese and TW use their own
    ''' texts, and every other language value falls through to the English texts. Captions are not
    ''' stored, so this only needs to run once before the form is shown.
    ''' </summary>
    Private Sub Linguister()
        If Common.Language = Common._Language.Chinese Then
            Me.GroupBox7.Text = "调速设置"
            Me.Label9.Text = "调速方式"

            Me.Label1.Text = "自动稳定对象"
            Me.Label2.Text = "手动调速方式"
            Me.EditConfig_15.CName = "手动调速步长"
            Me.EditConfig_1.CName = "调速上限值"
            Me.CheckBox1.Text = "电位器调速"
            Me.EditConfig_3.CName = "起始电阻"
            Me.EditConfig_2.CName = "最大电阻"
            Me.Label3.Text = "本地传感器通道选择"
            Me.CheckBox4.Text = "怠速调速使能"
            Me.CheckBox2.Text = "油门调速"
            Me.EditConfig_5.CName = "起始电压"
            Me.EditConfig_4.CName = "最大电压"
            Me.Label4.Text = "本地传感器通道选择"
            Me.CheckBox3.Text = "按键调速持续有效"
            Me.Label5.Text = "远程传感器通道选择"
            Me.Label6.Text = "远程传感器通道选择"

            Me.CheckBox5.Text = "多挡位转速"
            Me.EditConfig_6.CName = "F2对应挡位转速"
            Me.EditConfig_7.CName = "F3对应挡位转速"
            Me.EditConfig_8.CName = "F4对应挡位转速"
            Me.EditConfig_9.CName = "F5对应挡位转速"
        ElseIf Common.Language = Common._Language.TW Then
            Me.GroupBox7.Text = "調速設置"
            Me.Label9.Text = "調速方式"

            Me.Label1.Text = "自動穩定對象"
            Me.Label2.Text = "手動調速方式"
            Me.EditConfig_15.CName = "手動調速步長"
            Me.EditConfig_1.CName = "調速上限值"
            Me.CheckBox1.Text = "電位器調速"
            Me.EditConfig_3.CName = "起始電阻"
            Me.EditConfig_2.CName = "最大電阻"
            Me.Label3.Text = "本地傳感器通道選擇"
            Me.CheckBox4.Text = "怠速調速使能"
            Me.CheckBox2.Text = "油門調速"
            Me.EditConfig_5.CName = "起始電壓"
            Me.EditConfig_4.CName = "最大電壓"
            Me.Label4.Text = "本地傳感器通道選擇"
            Me.CheckBox3.Text = "按鍵調速持續有效"
            Me.Label5.Text = "遠程傳感器通道選擇"
            Me.Label6.Text = "遠程傳感器通道選擇"

            Me.CheckBox5.Text = "多擋位轉速"
            Me.EditConfig_6.CName = "F2對應擋位轉速"
            Me.EditConfig_7.CName = "F3對應擋位轉速"
            Me.EditConfig_8.CName = "F4對應擋位轉速"
            Me.EditConfig_9.CName = "F5對應擋位轉速"
        Else
            ' Fallback branch reached for any language that is neither Chinese nor TW.
            Me.GroupBox7.Text = "AdjSpeed Ser"
            Me.Label9.Text = "AdjSpeed Mode"

            Me.Label1.Text = "Auto Stable Target"
            Me.Label2.Text = "Manul AdjSpeed Type"
            Me.EditConfig_15.CName = "Manul AdjSpeed Step"
            Me.EditConfig_1.CName = "AdjSpeed Upper Limit"
            Me.CheckBox1.Text = "RP AdjSpeed Enable"
            Me.EditConfig_3.CName = "RP Start Value"
            Me.EditConfig_2.CName = "RP Max Value"
            Me.Label3.Text = "Local Sensor Select"
            Me.CheckBox4.Text = "Idle Speed AdjSpeed"
            Me.CheckBox2.Text = "Throttle AdjSpeed"
            Me.EditConfig_5.CName = "Throttle StartValue"
            Me.EditConfig_4.CName = "Throttle Max Value"
            Me.Label4.Text = "Local Sensor Select"
            Me.CheckBox3.Text = "Key Continued Enable"
            Me.Label5.Text = "Remote Sensor Select"
            Me.Label6.Text = "Remote Sensor Select"

            Me.CheckBox5.Text = "Multi-Gear Speed Set"
            Me.EditConfig_6.CName = "F2 Gear Speed"
            Me.EditConfig_7.CName = "F3 Gear Speed"
            Me.EditConfig_8.CName = "F4 Gear Speed"
            Me.EditConfig_9.CName = "F5 Gear Speed"
        End If
    End Sub

    ''' <summary>
    ''' Keeps Panel4's fields editable only while CheckBox1 is checked. This runs both for user
    ''' clicks and when ReadValue changes the check state.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Me.Panel4.Enabled = Me.CheckBox1.Checked
    End Sub

    ''' <summary>
    ''' Keeps Panel5's fields editable only while CheckBox2 is checked.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Me.Panel5.Enabled = Me.CheckBox2.Checked
    End Sub


    ''' <summary>
    ''' Only selection index 2 enables Label1 and ComboBox1. Any other index, including -1, disables
    ''' them, although ComboBox1 keeps its selection and WriteValue still stores it to
    ''' ConfigList(1).
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        If Me.ComboBox4.SelectedIndex = 2 Then
            Me.Label1.Enabled = True : Me.ComboBox1.Enabled = True

        Else
            Me.Label1.Enabled = False : Me.ComboBox1.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Keeps Panel6's four editors, which hold ConfigList 18 through 21, editable only while
    ''' CheckBox5 is checked.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        Panel6.Enabled = Me.CheckBox5.Checked
    End Sub


End Class
