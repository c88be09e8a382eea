' Copies maintenance settings from the form's controls into BigConfig_Maintenance.ConfigList as
' 16-bit values, and stores each maintenance's label text in Config_string. The block of list
' entries and the set of label fields both depend on Common.MaintenanceCount. The label text boxes
' show a grey placeholder taken from Info(info_Text.输入维护标签) while they are empty. A click clears
' that placeholder, and typing is length-checked. All three text-box handlers do nothing until
' frmLoad is True. Due-time labels add hours to controllerClock, which GetContrClock fills from
' RealTimeData or from local time. GetContrClock must run before NumDValueChanged, or the hours
' are added to DateTime's default value.
Option Strict On
Option Explicit On
Imports SmartGenHEM
Imports HEM4300RCU.Define_HEM4300RCU
Imports HEM4300RCU.ParaSet_HEM4300RCU
Imports HEM4300RCU.Common_HEM4300RCU
Imports System.Math
Partial Public Class Frm_Maintenance
    Inherits System.Windows.Forms.Form

    '写入维护值
    Private Sub WriteValue()
        ' Each page holds five maintenances of 28 slots each (10, 38, 66, 94, 122), so a page
        ' spans 140 slots and starts at 140 * MaintenanceCount. If any conversion throws, the
        ' catch below reports it, and the slots already written keep their new values. For
        ' example, CUShort of a year before 2000 or of SelectedIndex -1 throws OverflowException.
        Try
            '第1次
            BigConfig_Maintenance.ConfigList(17 + 140 * Common.MaintenanceCount).IndataValue = _
                             CUShort(cboClockType1.SelectedIndex)
            '维护1提示10H
            BigConfig_Maintenance.ConfigList(10 + 140 * Common.MaintenanceCount).IndataValue = CUShort(IIf(chkWH1.Checked = True, 1, 0))
            '维护1时间11H
            BigConfig_Maintenance.ConfigList(11 + 140 * Common.MaintenanceCount).IndataValue = Convert.ToUInt16(nudTime1.Value)
            '维护1动作12H  1-报警 2-停机
            BigConfig_Maintenance.ConfigList(12 + 140 * Common.MaintenanceCount).IndataValue = _
                          CUShort(cboAction1.SelectedIndex)

            '维护1A动作时间13H
            BigConfig_Maintenance.ConfigList(13 + 140 * Common.MaintenanceCount).IndataValue = Convert.ToUInt16(nudTime1A.Value)
            '维护1A动作14H  1-报警 2-停机
            BigConfig_Maintenance.ConfigList(14 + 140 * Common.MaintenanceCount).IndataValue = _
                          CUShort(cboAction1A.SelectedIndex)

            '维护1B动作时间15H
            BigConfig_Maintenance.ConfigList(15 + 140 * Common.MaintenanceCount).IndataValue = Convert.ToUInt16(nudTime1B.Value)
            '维护1B动作16H  1-报警 2-停机
            BigConfig_Maintenance.ConfigList(16 + 140 * Common.MaintenanceCount).IndataValue = _
                           CUShort(cboAction1B.SelectedIndex)

            '是否马上复位
            BigConfig_Maintenance.ConfigList(18 + 140 * Common.MaintenanceCount).IndataValue = CUShort(IIf(chkReset1.Checked = True, 1, 0))
            '复位时该维护维护起始时间年
            BigConfig_Maintenance.ConfigList(19 + 140 * Common.MaintenanceCount).IndataValue = CUShort(DateTimePicker1.Value.Year - 2000)
            '复位时该维护维护起始时间月
            BigConfig_Maintenance.ConfigList(20 + 140 * Common.MaintenanceCount).IndataValue = CUShort(DateTimePicker1.Value.Month)
            '复位时该维护维护起始时间日
            BigConfig_Maintenance.ConfigList(21 + 140 * Common.MaintenanceCount).IndataValue = CUShort(DateTimePicker1.Value.Day)


            '第2次
            BigConfig_Maintenance.ConfigList(45 + 140 * Common.MaintenanceCount).IndataValue = _
                             CUShort(cboClockType2.SelectedIndex)
            '维护2提示38H
            BigConfig_Maintenance.ConfigList(38 + 140 * Common.MaintenanceCount).IndataValue = CUShort(IIf(chkWH2.Checked = True, 1, 0))
            '维护2时间39H
            BigConfig_Maintenance.ConfigList(39 + 140 * Common.MaintenanceCount).IndataValue = Convert.ToUInt16(nudTime2.Value)
            '维护2动作40H  1-报警 2-停机
            BigConfig_Maintenance.ConfigList(40 + 140 * Common.MaintenanceCount).IndataValue = _
                          CUShort(cboAction2.SelectedIndex)


            '维护2A动作时间41H
            BigConfig_Maintenance.ConfigList(41 + 140 * Common.MaintenanceCount).IndataValue = Convert.ToUInt16(nudTime2A.Value)
            '维护2A动作42H  1-报警 2-停机
            BigConfig_Maintenance.ConfigList(42 + 140 * Common.MaintenanceCount).IndataValue = _
                          CUShort(cboAction2A.SelectedIndex)

            '维护2B动作时间43H
            BigConfig_Maintenance.ConfigList(43 + 140 * Common.MaintenanceCount).IndataValue = Convert.ToUInt16(nudTime2B.Value)
            '维护2B动作44H  1-报警 2-停机
            BigConfig_Maintenance.ConfigList(44 + 140 * Common.MaintenanceCount).IndataValue = _
                          CUShort(cboAction2B.SelectedIndex)


            '是否马上复位
            BigConfig_Maintenance.ConfigList(46 + 140 * Common.MaintenanceCount).IndataValue = CUShort(IIf(chkReset2.Checked = True, 1, 0))
            '复位时该维护维护起始时间年
            BigConfig_Maintenance.ConfigList(47 + 140 * Common.MaintenanceCount).IndataValue = CUShort(DateTimePicker2.Value.Year - 2000)
            '复位时该维护维护起始时间月
            BigConfig_Maintenance.ConfigList(48 + 140 * Common.MaintenanceCount).IndataValue = CUShort(DateTimePicker2.Value.Month)
            '复位时该维护维护起始时间日
            BigConfig_Maintenance.ConfigList(49 + 140 * Common.MaintenanceCount).IndataValue = CUShort(DateTimePicker2.Value.Day)


            '第3次
            BigConfig_Maintenance.ConfigList(73 + 140 * Common.MaintenanceCount).IndataValue = _
                             CUShort(cboClockType3.SelectedIndex)
            '维护3提示66H
            BigConfig_Maintenance.ConfigList(66 + 140 * Common.MaintenanceCount).IndataValue = CUShort(IIf(chkWH3.Checked = True, 1, 0))

            '维护3时间67H
            BigConfig_Maintenance.ConfigList(67 + 140 * Common.MaintenanceCount).IndataValue = Convert.ToUInt16(nudTime3.Value)
            '维护3动作68H  1-报警 2-停机
            BigConfig_Maintenance.ConfigList(68 + 140 * Common.MaintenanceCount).IndataValue = _
                          CUShort(cboAction3.SelectedIndex)

            '维护3A动作时间69H
            BigConfig_Maintenance.ConfigList(69 + 140 * Common.MaintenanceCount).IndataValue = Convert.ToUInt16(nudTime3A.Value)
            '维护3A动作70H  1-报警 2-停机
            BigConfig_Maintenance.ConfigList(70 + 140 * Common.MaintenanceCount).IndataValue = _
                          CUShort(cboAction3A.SelectedIndex)

            '维护3B动作时间71H
            BigConfig_Maintenance.ConfigList(71 + 140 * Common.MaintenanceCount).IndataValue = Convert.ToUInt16(nudTime3B.Value)
            '维护3B动作72H  1-报警 2-停机
            BigConfig_Maintenance.ConfigList(72 + 140 * Common.MaintenanceCount).IndataValue = _
                          CUShort(cboAction3B.SelectedIndex)

            '是否马上复位
            BigConfig_Maintenance.ConfigList(74 + 140 * Common.MaintenanceCount).IndataValue = CUShort(IIf(chkReset3.Checked = True, 1, 0))
            '复位时该维护维护起始时间年
            BigConfig_Maintenance.ConfigList(75 + 140 * Common.MaintenanceCount).IndataValue = CUShort(DateTimePicker3.Value.Year - 2000)
            '复位时该维护维护起始时间月
            BigConfig_Maintenance.ConfigList(76 + 140 * Common.MaintenanceCount).IndataValue = CUShort(DateTimePicker3.Value.Month)
            '复位时该维护维护起始时间日
            BigConfig_Maintenance.ConfigList(77 + 140 * Common.MaintenanceCount).IndataValue = CUShort(DateTimePicker3.Value.Day)


            '第4次
            BigConfig_Maintenance.ConfigList(101 + 140 * Common.MaintenanceCount).IndataValue = _
                             CUShort(cboClockType4.SelectedIndex)
            '维护4提示94H
            BigConfig_Maintenance.ConfigList(94 + 140 * Common.MaintenanceCount).IndataValue = CUShort(IIf(chkWH4.Checked = True, 1, 0))
            '维护4时间95H
            BigConfig_Maintenance.ConfigList(95 + 140 * Common.MaintenanceCount).IndataValue = Convert.ToUInt16(nudTime4.Value)
            '维护4动作96H  1-报警 2-停机
            BigConfig_Maintenance.ConfigList(96 + 140 * Common.MaintenanceCount).IndataValue = _
                          CUShort(cboAction4.SelectedIndex)

            '维护4A动作时间97H
            BigConfig_Maintenance.ConfigList(97 + 140 * Common.MaintenanceCount).IndataValue = Convert.ToUInt16(nudTime4A.Value)
            '维护4A动作98H  1-报警 2-停机
            BigConfig_Maintenance.ConfigList(98 + 140 * Common.MaintenanceCount).IndataValue = _
                          CUShort(cboAction4A.SelectedIndex)

            '维护4B动作时间99H
            BigConfig_Maintenance.ConfigList(99 + 140 * Common.MaintenanceCount).IndataValue = Convert.ToUInt16(nudTime4B.Value)
            '维护4B动作100H  1-报警 2-停机
            BigConfig_Maintenance.ConfigList(100 + 140 * Common.MaintenanceCount).IndataValue = _
                          CUShort(cboAction4B.SelectedIndex)

            '是否马上复位
            BigConfig_Maintenance.ConfigList(102 + 140 * Common.MaintenanceCount).IndataValue = CUShort(IIf(chkReset4.Checked = True, 1, 0))
            '复位时该维护维护起始时间年
            BigConfig_Maintenance.ConfigList(103 + 140 * Common.MaintenanceCount).IndataValue = CUShort(DateTimePicker4.Value.Year - 2000)
            '复位时该维护维护起始时间月
            BigConfig_Maintenance.ConfigList(104 + 140 * Common.MaintenanceCount).IndataValue = CUShort(DateTimePicker4.Value.Month)
            '复位时该维护维护起始时间日
            BigConfig_Maintenance.ConfigList(105 + 140 * Common.MaintenanceCount).IndataValue = CUShort(DateTimePicker4.Value.Day)

            '第5次
            BigConfig_Maintenance.ConfigList(129 + 140 * Common.MaintenanceCount).IndataValue = _
                             CUShort(cboClockType5.SelectedIndex)
            '维护5提示122H
            BigConfig_Maintenance.ConfigList(122 + 140 * Common.MaintenanceCount).IndataValue = CUShort(IIf(chkWH5.Checked = True, 1, 0))
            '维护5时间123H
            BigConfig_Maintenance.ConfigList(123 + 140 * Common.MaintenanceCount).IndataValue = Convert.ToUInt16(nudTime5.Value)
            '维护5动作124H
            BigConfig_Maintenance.ConfigList(124 + 140 * Common.MaintenanceCount).IndataValue = _
                           CUShort(cboAction5.SelectedIndex)

            '维护5A动作时间125H
            BigConfig_Maintenance.ConfigList(125 + 140 * Common.MaintenanceCount).IndataValue = Convert.ToUInt16(nudTime5A.Value)
            '维护5A动作126H  1-报警 2-停机
            BigConfig_Maintenance.ConfigList(126 + 140 * Common.MaintenanceCount).IndataValue = _
                          CUShort(cboAction5A.SelectedIndex)

            '维护5B动作时间127H
            BigConfig_Maintenance.ConfigList(127 + 140 * Common.MaintenanceCount).IndataValue = Convert.ToUInt16(nudTime5B.Value)
            '维护5B动作128H  1-报警 2-停机
            BigConfig_Maintenance.ConfigList(128 + 140 * Common.MaintenanceCount).IndataValue = _
                          CUShort(cboAction5B.SelectedIndex)

            '是否马上复位 
            BigConfig_Maintenance.ConfigList(130 + 140 * Common.MaintenanceCount).IndataValue = CUShort(IIf(chkReset5.Checked = True, 1, 0))
            '复位时该维护维护起始时间年
            BigConfig_Maintenance.ConfigList(131 + 140 * Common.MaintenanceCount).IndataValue = CUShort(DateTimePicker5.Value.Year - 2000)
            '复位时该维护维护起始时间月
            BigConfig_Maintenance.ConfigList(132 + 140 * Common.MaintenanceCount).IndataValue = CUShort(DateTimePicker5.Value.Month)
            '复位时该维护维护起始时间日
            BigConfig_Maintenance.ConfigList(133 + 140 * Common.MaintenanceCount).IndataValue = CUShort(DateTimePicker5.Value.Day)

            ' Only group values 0, 1 and 2 have a case, so any other MaintenanceCount writes the
            ' numeric slots but leaves every label field unchanged. In each case the five
            ' Config_string fields are set twice: first with the Info placeholder check, then by
            ' WriteStrValue. The second assignment wins.
            Select Case Common.MaintenanceCount
                Case 0 '第1列维护
                    Config_string.维护1标签 = CStr(IIf(txtBQ1.Text = Info(info_Text.输入维护标签), "", txtBQ1.Text))
                    Config_string.维护2标签 = CStr(IIf(txtBQ2.Text = Info(info_Text.输入维护标签), "", txtBQ2.Text))
                    Config_string.维护3标签 = CStr(IIf(txtBQ3.Text = Info(info_Text.输入维护标签), "", txtBQ3.Text))
                    Config_string.维护4标签 = CStr(IIf(txtBQ4.Text = Info(info_Text.输入维护标签), "", txtBQ4.Text))
                    Config_string.维护5标签 = CStr(IIf(txtBQ5.Text = Info(info_Text.输入维护标签), "", txtBQ5.Text))
                    ' WriteStrValue compares the text against entry 72 of info_Text_C,
                    ' info_Text_TW and info_Text_E rather than against Info(...). It also rewrites
                    ' the text box itself with its leading spaces removed, so the visible text
                    ' changes as a side effect of saving.
                    WriteStrValue(txtBQ1, 1)
                    WriteStrValue(txtBQ2, 2)
                    WriteStrValue(txtBQ3, 3)
                    WriteStrValue(txtBQ4, 4)
                    WriteStrValue(txtBQ5, 5)


                ' The same five text boxes serve every group, and the label number is 5 *
                ' MaintenanceCount + row. For example, group 1, row 3 (txtBQ3) gives label 8, and
                ' group 2, row 5 gives label 15.
                Case 1 '第2列维护
                    Config_string.维护6标签 = CStr(IIf(txtBQ1.Text = Info(info_Text.输入维护标签), "", txtBQ1.Text))
                    Config_string.维护7标签 = CStr(IIf(txtBQ2.Text = Info(info_Text.输入维护标签), "", txtBQ2.Text))
                    Config_string.维护8标签 = CStr(IIf(txtBQ3.Text = Info(info_Text.输入维护标签), "", txtBQ3.Text))
                    Config_string.维护9标签 = CStr(IIf(txtBQ4.Text = Info(info_Text.输入维护标签), "", txtBQ4.Text))
                    Config_string.维护10标签 = CStr(IIf(txtBQ5.Text = Info(info_Text.输入维护标签), "", txtBQ5.Text))
                    WriteStrValue(txtBQ1, 6)
                    WriteStrValue(txtBQ2, 7)
                    WriteStrValue(txtBQ3, 8)
                    WriteStrValue(txtBQ4, 9)
                    WriteStrValue(txtBQ5, 10)

                ' Group 2 fills labels 11–15, the highest index WriteStrValue accepts.
                Case 2 '第3列维护
                    Config_string.维护11标签 = CStr(IIf(txtBQ1.Text = Info(info_Text.输入维护标签), "", txtBQ1.Text))
                    Config_string.维护12标签 = CStr(IIf(txtBQ2.Text = Info(info_Text.输入维护标签), "", txtBQ2.Text))
                    Config_string.维护13标签 = CStr(IIf(txtBQ3.Text = Info(info_Text.输入维护标签), "", txtBQ3.Text))
                    Config_string.维护14标签 = CStr(IIf(txtBQ4.Text = Info(info_Text.输入维护标签), "", txtBQ4.Text))
                    Config_string.维护15标签 = CStr(IIf(txtBQ5.Text = Info(info_Text.输入维护标签), "", txtBQ5.Text))
                    WriteStrValue(txtBQ1, 11)
                    WriteStrValue(txtBQ2, 12)
                    WriteStrValue(txtBQ3, 13)
                    WriteStrValue(txtBQ4, 14)
                    WriteStrValue(txtBQ5, 15)


            End Select

        Catch ex As Exception
            ' The exception is only reported. WriteValue returns normally, so its caller cannot
            ' tell that some slots or labels were not updated.
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Produces the stored label for one text box. When the text matches none of the three language
    ''' entries, leading spaces are trimmed (trailing ones are kept), the trimmed text is written
    ''' back to the box, and it is stored. Otherwise an empty string is stored. For example, "  Oil
    ''' " is stored as "Oil ". The box itself is only modified, never replaced.
    ''' </summary>
    Private Sub WriteStrValue(ByRef UserText As TextBox, ByVal inputindex As Integer)
        Dim str As String
        If UserText.Text <> info_Text_C(72) And UserText.Text <> info_Text_TW(72) And UserText.Text <> info_Text_E(72) Then
            str = LTrim(UserText.Text) ' 维护1标签
            UserText.Text = CStr(str)
        Else
            str = ""
        End If
        ' Maps inputindex 1–15 onto the matching Config_string label field. Any other index stores
        ' nothing, and no error is raised.
        Select Case inputindex
            Case 1
                Config_string.维护1标签 = str
            Case 2
                Config_string.维护2标签 = str
            Case 3
                Config_string.维护3标签 = str
            Case 4
                Config_string.维护4标签 = str
            Case 5
                Config_string.维护5标签 = str
            Case 6
                Config_string.维护6标签 = str
            Case 7
                Config_string.维护7标签 = str
            Case 8
                Config_string.维护8标签 = str
            Case 9
                Config_string.维护9标签 = str
            Case 10
                Config_string.维护10标签 = str
            Case 11
                Config_string.维护11标签 = str
            Case 12
                Config_string.维护12标签 = str
            Case 13
                Config_string.维护13标签 = str
            Case 14
                Config_string.维护14标签 = str
            Case 15
                Config_string.维护15标签 = str
        End Select
    End Sub


    ''' <summary>
    ''' Recomputes maintenance 1's due-time label from nudTime1. Convert.ToInt16 rounds the decimal
    ''' to a whole number (halves go to even) and throws OverflowException outside -32768..32767.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        NumDValueChanged(cboClockType1, Convert.ToInt16(nudTime1.Value), lblWH_Time1)
    End Sub

    ' The controller's clock, the base of the due times.
    Private controllerClock As DateTime

    '获取控制器内的时钟
    Private Sub GetContrClock()
        ' If either communication error flag is set, the controller's values are not read and the
        ' PC's local time stands in as the base clock.
        If ComData_Err = True Or Com_Err = True Then
            controllerClock = DateTime.Now
        Else
            Try
                '获取控制器时钟
                Dim timeStr As String
                ' Builds the text "20yy - MM - dd HH:mm:ss" from RealTimeData entries 129–131 and
                ' 133–135; entry 132 is skipped. Right(..., 2) keeps the last two digits, so a
                ' year value of 123 becomes "23". The Mod operations cap each field: month 0–12,
                ' day 0–31, hour 0–23, minute and second 0–59. A result such as month 0 or day 31
                ' in a 30-day month still fails to parse.
                timeStr = Strings.Right(Format(RealTimeData(129), "00"), 2) '年
                timeStr += " - " & Strings.Right(Format(RealTimeData(130) Mod 13, "00"), 2) '月
                timeStr += " - " & Strings.Right(Format(RealTimeData(131) Mod 32, "00"), 2)  '日
                timeStr = "20" & timeStr
                timeStr += " " & Strings.Right(Format(RealTimeData(133) Mod 24, "00"), 2)   '时
                timeStr += ":" & Strings.Right(Format(RealTimeData(134) Mod 60, "00"), 2)   '分
                timeStr += ":" & Strings.Right(Format(RealTimeData(135) Mod 60, "00"), 2)
                ' DateTime.Parse uses the current culture. Any value it rejects, including a zero
                ' month or day, goes to the catch below, which falls back to local time.
                controllerClock = DateTime.Parse(timeStr)
            Catch ex As Exception
                controllerClock = DateTime.Now
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Shows or hides one due-time label. Clock type index 0 hides the label and computes nothing.
    ''' Any other index adds numTime hours to controllerClock; a negative value moves backward in
    ''' time.
    ''' </summary>
    Private Sub NumDValueChanged(ByVal comClockType As ComboBox, ByVal numTime As Int16, ByRef lblDisplay As Label)
        If comClockType.SelectedIndex = 0 Then
            lblDisplay.Visible = False
        Else
            Dim newTime As DateTime
            newTime = DateAdd(DateInterval.Hour, numTime, controllerClock)
            ' Minutes and seconds are dropped, not rounded. For example, a clock of 10:45 plus 5
            ' hours gives 15:45, shown as the date followed by "15:00:00". newTime.Date has a
            ' midnight time, so VB's date-to-string conversion prints only the date part.
            lblDisplay.Text = newTime.Date & " " & newTime.Hour & ":00:00"
            lblDisplay.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Restores the grey placeholder when a label box is left empty, whitespace only, or still
    ''' holding the placeholder. Text the user typed keeps its current color.
    ''' </summary>
    Private Sub txtBQ1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If frmLoad = False Then
            Exit Sub
        End If
        Dim txtMaintenance As TextBox

        txtMaintenance = DirectCast(sender, TextBox)
        ' Setting Text here raises TextChanged, which skips the length check because the new text
        ' equals the placeholder.
        If Trim(txtMaintenance.Text) = "" Or txtMaintenance.Text = Info(info_Text.输入维护标签) Then
            txtMaintenance.Text = Info(info_Text.输入维护标签)   '请输入维护标签
            txtMaintenance.ForeColor = Color.FromArgb(124, 124, 124)
        End If
    End Sub

    ''' <summary>
    ''' A mouse click clears the placeholder and switches to black text. Entering the box by
    ''' keyboard does not clear it, so typed text is appended to the placeholder until the box is
    ''' clicked.
    ''' </summary>
    Private Sub txtBQ1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If frmLoad = False Then
            Exit Sub
        End If
        Dim txtMaintenance As TextBox

        txtMaintenance = DirectCast(sender, TextBox)
        If txtMaintenance.Text = Info(info_Text.输入维护标签) Then
            txtMaintenance.Text = ""
            txtMaintenance.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Applies ChkTxtMaxByte with a limit of 16 to every user edit. The placeholder is exempt, so
    ''' setting it never triggers the check.
    ''' </summary>
    Private Sub txtBQ1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If frmLoad = False Then
            Exit Sub
        End If
        Dim txtMaintenance As TextBox

        txtMaintenance = DirectCast(sender, TextBox)
        If txtMaintenance.Text <> Info(info_Text.输入维护标签) Then
            ChkTxtMaxByte(txtMaintenance, 16)
        End If
    End Sub

    ''' <summary>
    ''' Maintenance 2A's due time counts back from maintenance 2's time. For example, nudTime2 = 500
    ''' and nudTime2A = 20 give 480 hours after controllerClock. If 2A exceeds 2, the offset is
    ''' negative and the shown time falls before the clock.
    ''' </summary>
    Private Sub nudTime2A_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Visibility follows cboClockType2, the main clock type of maintenance 2, because 2A has
        ' no clock type selector of its own.
        NumDValueChanged(cboClockType2, Convert.ToInt16(nudTime2.Value - nudTime2A.Value), lblWH_Time2A)
    End Sub
End Class
