' Moves the speed-adjust settings in BigConfig_AdjSpeed.ConfigList into and out of combo boxes,
' check boxes and EditConfig controls. On load the form fills the combo lists, sets captions, and
' then ReadValue copies stored values into the controls. After that, every re-enable of the form
' runs ReadValue or WriteValue, chosen by ReadValueFlag, and closing the form always runs
' WriteValue. The slot indexes are fixed by position: 0–2, 9, 13, 15 and 16 hold combo indexes, 5,
' 6, 10 and 14 hold 0/1 flags, and 3, 4, 7, 8, 11 and 12 hold EditConfig values.
Imports SmartGenHEM.Common
Public Class Frm_SpeedAdjust_4300
    Dim sucessIndex As Byte
    ''' <summary>
    ''' Enabled changes in both directions, but work is done only when the form becomes enabled
    ''' again, so the form does nothing when it is disabled.
    ''' </summary>
    Private Sub Frm_SpeedAdjust_4300_EnabledChanged(sender As Object, e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If ReadValueFlag Then
                '读取参数数值
                ReadValue()
            Else
                '写入参数数值
                WriteValue()
            End If
        End If
    End Sub
    ''' <summary>
    ''' 窗体关闭应用配置
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Frm_SpeedAdjust_4300_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing stores the current control values, so edits made after the last re-enable are
        ' not lost.
        WriteValue()
    End Sub
    ''' <summary>
    ''' 加载窗体时，设置调速配置参数的取值范围
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Frm_SpeedAdjust_4300_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        '调速方式选择
        AddComboItem(ComboBox4, TCSelect_C, TCSelect_TW, TCSelect_E)
        '调速接口类型
        AddComboItem(ComboBox3, CorrelateSensorSet_C, CorrelateSensorSet_TW, CorrelateSensorSet_E)
        '稳定对象选择
        AddComboItem(ComboBox1, AutoAdjust_C, AutoAdjust_TW, AutoAdjust_E)
        '手动调速方式选择
        AddComboItem(ComboBox2, HandAdjust_C, HandAdjust_TW, HandAdjust_E)
        ' ComboBox5, ComboBox6 and ComboBox7 get the same sensor-channel item set as ComboBox3, so
        ' the indexes these boxes store in slots 13, 15 and 16 refer to the same list of choices
        ' as slot 9.
        AddComboItem(ComboBox5, CorrelateSensorSet_C, CorrelateSensorSet_TW, CorrelateSensorSet_E)
        AddComboItem(ComboBox6, CorrelateSensorSet_C, CorrelateSensorSet_TW, CorrelateSensorSet_E)
        ' The items must be added before ReadValue assigns SelectedIndex; a stored index at or
        ' beyond a box's item count would throw ArgumentOutOfRangeException.
        AddComboItem(ComboBox7, CorrelateSensorSet_C, CorrelateSensorSet_TW, CorrelateSensorSet_E)

        '设置界面语言
        Linguister()
        '读取调速数值
        ReadValue()

        ' Timer1 starts only after the controls already hold the stored values.
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' 读取参数数值刷新界面
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ReadValue()
        '调速方式选择
        ComboBox4.SelectedIndex = BigConfig_AdjSpeed.ConfigList(0).IndataValue
        ' Any non-zero flag checks the box, but WriteValue writes back only 1 or 0, so a stored 2
        ' becomes 1 after a read and a write.
        CheckBox4.Checked = IIf(BigConfig_AdjSpeed.ConfigList(5).IndataValue = 0, False, True)
        '自动稳定对象
        ComboBox1.SelectedIndex = BigConfig_AdjSpeed.ConfigList(1).IndataValue
        '手动调速方式
        ComboBox2.SelectedIndex = BigConfig_AdjSpeed.ConfigList(2).IndataValue
        'REM调速步长
        EditConfig_15.CValue = BigConfig_AdjSpeed.ConfigList(3).IndataValue
        '调速上限值
        EditConfig_1.CValue = BigConfig_AdjSpeed.ConfigList(4).IndataValue
        '面板电位
        CheckBox1.Checked = IIf(BigConfig_AdjSpeed.ConfigList(6).IndataValue = 0, False, True)
        '起始电阻
        EditConfig_3.CValue = BigConfig_AdjSpeed.ConfigList(7).IndataValue
        '最大电阻
        EditConfig_2.CValue = BigConfig_AdjSpeed.ConfigList(8).IndataValue
        '本地通道
        ComboBox3.SelectedIndex = BigConfig_AdjSpeed.ConfigList(9).IndataValue
        '远程通道
        ComboBox6.SelectedIndex = BigConfig_AdjSpeed.ConfigList(15).IndataValue
        '使能面板
        Panel4.Enabled = CheckBox1.Checked
        '油门调速使能
        CheckBox2.Checked = IIf(BigConfig_AdjSpeed.ConfigList(10).IndataValue = 0, False, True)
        '起始油门电压
        EditConfig_5.CValue = BigConfig_AdjSpeed.ConfigList(11).IndataValue
        '最大油门电压
        EditConfig_4.CValue = BigConfig_AdjSpeed.ConfigList(12).IndataValue
        '本地通道
        ComboBox5.SelectedIndex = BigConfig_AdjSpeed.ConfigList(13).IndataValue
        '远程通道
        ComboBox7.SelectedIndex = BigConfig_AdjSpeed.ConfigList(16).IndataValue
        '面板使能
        Panel5.Enabled = CheckBox2.Checked
        '按键持续调速使能
        CheckBox3.Checked = IIf(BigConfig_AdjSpeed.ConfigList(14).IndataValue = 0, False, True)
    End Sub
    ''' <summary>
    ''' 将参数数值写入参数集合
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub WriteValue()
        '调速方式选择
        BigConfig_AdjSpeed.ConfigList(0).IndataValue = ComboBox4.SelectedIndex
        ' Combo slots take SelectedIndex directly, so a box with nothing selected stores -1 in its
        ' slot.
        BigConfig_AdjSpeed.ConfigList(5).IndataValue = IIf(CheckBox4.Checked, 1, 0)
        '自动稳定对象
        BigConfig_AdjSpeed.ConfigList(1).IndataValue = ComboBox1.SelectedIndex
        '手动调速方式
        BigConfig_AdjSpeed.ConfigList(2).IndataValue = ComboBox2.SelectedIndex
        'REM调速步长
        BigConfig_AdjSpeed.ConfigList(3).IndataValue = EditConfig_15.CValue
        '调速上限值
        BigConfig_AdjSpeed.ConfigList(4).IndataValue = EditConfig_1.CValue
        '面板电位
        BigConfig_AdjSpeed.ConfigList(6).IndataValue = IIf(CheckBox1.Checked, 1, 0)
        '起始电阻
        BigConfig_AdjSpeed.ConfigList(7).IndataValue = EditConfig_3.CValue
        '最大电阻
        BigConfig_AdjSpeed.ConfigList(8).IndataValue = EditConfig_2.CValue
        '本地通道
        BigConfig_AdjSpeed.ConfigList(9).IndataValue = ComboBox3.SelectedIndex
        '远程通道
        BigConfig_AdjSpeed.ConfigList(15).IndataValue = ComboBox6.SelectedIndex
        '油门调速使能
        BigConfig_AdjSpeed.ConfigList(10).IndataValue = IIf(CheckBox2.Checked, 1, 0)
        '起始油门电压
        BigConfig_AdjSpeed.ConfigList(11).IndataValue = EditConfig_5.CValue
        '最大油门电压
        BigConfig_AdjSpeed.ConfigList(12).IndataValue = EditConfig_4.CValue
        '本地通道
        BigConfig_AdjSpeed.ConfigList(13).IndataValue = ComboBox5.SelectedIndex
        '远程通道
        BigConfig_AdjSpeed.ConfigList(16).IndataValue = ComboBox7.SelectedIndex
        '按键持续调速使能
        BigConfig_AdjSpeed.ConfigList(14).IndataValue = IIf(CheckBox3.Checked, 1, 0)


    End Sub
    Private Sub ComboBox4_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' 设置界面语言
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Linguister()
        ' Any Language value other than Chinese or TW gets the English captions. All three
        ' branches set the same eighteen controls, so adding a caption to one branch needs the
        ' same control in the other two.
        If Language = _Language.Chinese Then
            GroupBox7.Text = "调速设置"
            Label9.Text = "调速方式"
            Label1.Text = "自动稳定对象"
            Label2.Text = "手动调速方式"
            EditConfig_15.CName = "手动调速步长"
            EditConfig_1.CName = "调速上限值"
            CheckBox1.Text = "电位器调速"

            EditConfig_3.CName = "起始电阻"
            EditConfig_2.CName = "最大电阻"
            ' Label3 and Label4 get identical text, and so do Label5 and Label6, in every
            ' language.
            Label3.Text = "本地传感器通道选择"
            CheckBox4.Text = "怠速调速使能"

            CheckBox2.Text = "油门调速"
            EditConfig_5.CName = "起始电压"
            EditConfig_4.CName = "最大电压"
            Label4.Text = "本地传感器通道选择"
            CheckBox3.Text = "按键调速持续有效"

            Label5.Text = "远程传感器通道选择"
            Label6.Text = "远程传感器通道选择"
        ElseIf Language = _Language.TW Then
            GroupBox7.Text = "調速設置"
            Label9.Text = "調速方式"
            Label1.Text = "自動穩定對象"
            Label2.Text = "手動調速方式"
            EditConfig_15.CName = "手動調速步長"
            EditConfig_1.CName = "調速上限值"
            CheckBox1.Text = "電位器調速"

            EditConfig_3.CName = "起始電阻"
            EditConfig_2.CName = "最大電阻"
            Label3.Text = "本地傳感器通道選擇"
            CheckBox4.Text = "怠速調速使能"

            CheckBox2.Text = "油門調速"
            EditConfig_5.CName = "起始電壓"
            EditConfig_4.CName = "最大電壓"
            Label4.Text = "本地傳感器通道選擇"
            CheckBox3.Text = "按鍵調速持續有效"

            Label5.Text = "遠程傳感器通道選擇"
            Label6.Text = "遠程傳感器通道選擇"
        Else
            GroupBox7.Text = "AdjSpeed Ser"
            Label9.Text = "AdjSpeed Mode"
            Label1.Text = "Auto Stable Target"
            Label2.Text = "Manul AdjSpeed Type"
            EditConfig_15.CName = "Manul AdjSpeed Step"
            EditConfig_1.CName = "AdjSpeed Upper Limit"
            CheckBox1.Text = "RP AdjSpeed Enable"

            EditConfig_3.CName = "RP Start Value"
            EditConfig_2.CName = "RP Max Value"
            Label3.Text = "Local Sensor Select"
            CheckBox4.Text = "Idle Speed AdjSpeed"

            CheckBox2.Text = "Throttle AdjSpeed"
            EditConfig_5.CName = "Throttle StartValue"
            EditConfig_4.CName = "Throttle Max Value"

            Label4.Text = "Local Sensor Select"
            CheckBox3.Text = "Key Continued Enable"
            Label5.Text = "Remote Sensor Select"
            Label6.Text = "Remote Sensor Select"
        End If
    End Sub
    ''' <summary>
    ''' 电位器调速的使能
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' CheckedChanged fires only when Checked really changes. For this reason ReadValue also
        ' sets Panel4.Enabled itself after loading slot 6: a stored value equal to the current
        ' state would otherwise leave the panel as it was.
        Panel4.Enabled = CheckBox1.Checked
    End Sub
    ''' <summary>
    ''' 油门调速的使能
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CheckBox2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ' Panel5 follows CheckBox2 in the same way that Panel4 follows CheckBox1. ReadValue also
        ' sets it directly after loading slot 10.
        Panel5.Enabled = CheckBox2.Checked
    End Sub

    ''' <summary>
    ''' Only the third mode entry (index 2) enables the auto-stable-target label and ComboBox1.
    ''' Every other index, including -1, disables them. ComboBox1 keeps its selection while it is
    ''' disabled, and WriteValue still stores that selection in slot 1. Assigning the same index
    ''' again does not fire this handler.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged_1(sender As System.Object, e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        If ComboBox4.SelectedIndex = 2 Then
            Label1.Enabled = True
            ComboBox1.Enabled = True
        Else
            Label1.Enabled = False
            ComboBox1.Enabled = False

        End If
    End Sub
End Class
