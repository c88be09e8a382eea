' Drives a maintenance settings page with five identical slots. Each slot has an enable checkbox,
' a timer-mode combo box, a reset checkbox, three numeric inputs (a main value plus A and B
' values) and matching labels. When a numeric input, a combo selection or the timer changes, the
' slot's labels are recomputed by passing NumDValueChanged three things: the combo, either the
' main value or the main value minus A or B, and the target label. Timer1_Tick calls GetContrClock
' and then refreshes every slot, while the combo handlers do nothing until frmLoad is True.
' Linguister fills every caption for the current Language and numbers the slots from
' MaintenanceCount.
Imports SmartGenHEM.Common

Partial Public Class Frm_Maintenance
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Slot 1 controls, with Panel4 as the container that the chkWH1 handler enables and disables;
    ''' Panel5 to Panel8 play the same role for slots 2 to 5 further down.
    ''' </summary>
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents chkWH1 As System.Windows.Forms.CheckBox
    Friend WithEvents cboClockType1 As System.Windows.Forms.ComboBox
    Friend WithEvents lblWH_Clock1 As System.Windows.Forms.Label
    Friend WithEvents chkReset1 As System.Windows.Forms.CheckBox
    Friend WithEvents lblWH_View1B As System.Windows.Forms.Label
    Friend WithEvents lblWH_View1A As System.Windows.Forms.Label
    Friend WithEvents lblWH_View1 As System.Windows.Forms.Label
    ''' <summary>
    ''' nudTime1A and nudTime1B are not displayed on their own: each is subtracted from nudTime1
    ''' before its label is recomputed.
    ''' </summary>
    Friend WithEvents nudTime1B As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudTime1A As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudTime1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblWH_Time1B As System.Windows.Forms.Label
    Friend WithEvents lblWH_Time1A As System.Windows.Forms.Label
    Friend WithEvents lblWH_Time1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Slot 5 controls, grouped under Panel8; the same Time, View, Reset, ClockType and enable set
    ''' repeats below for slots 4, 3 and 2.
    ''' </summary>
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents lblWH_Time5B As System.Windows.Forms.Label
    Friend WithEvents lblWH_Time5A As System.Windows.Forms.Label
    Friend WithEvents lblWH_Time5 As System.Windows.Forms.Label
    Friend WithEvents lblWH_View5B As System.Windows.Forms.Label
    Friend WithEvents lblWH_View5A As System.Windows.Forms.Label
    Friend WithEvents lblWH_View5 As System.Windows.Forms.Label
    Friend WithEvents nudTime5B As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudTime5A As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudTime5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkReset5 As System.Windows.Forms.CheckBox
    Friend WithEvents cboClockType5 As System.Windows.Forms.ComboBox
    Friend WithEvents lblWH_Clock5 As System.Windows.Forms.Label
    Friend WithEvents chkWH5 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents lblWH_Time4B As System.Windows.Forms.Label
    Friend WithEvents lblWH_Time4A As System.Windows.Forms.Label
    Friend WithEvents lblWH_Time4 As System.Windows.Forms.Label
    Friend WithEvents lblWH_View4B As System.Windows.Forms.Label
    Friend WithEvents lblWH_View4A As System.Windows.Forms.Label
    Friend WithEvents lblWH_View4 As System.Windows.Forms.Label
    Friend WithEvents nudTime4B As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudTime4A As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudTime4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkReset4 As System.Windows.Forms.CheckBox
    Friend WithEvents cboClockType4 As System.Windows.Forms.ComboBox
    Friend WithEvents lblWH_Clock4 As System.Windows.Forms.Label
    Friend WithEvents chkWH4 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents lblWH_Time3B As System.Windows.Forms.Label
    Friend WithEvents lblWH_Time3A As System.Windows.Forms.Label
    Friend WithEvents lblWH_Time3 As System.Windows.Forms.Label
    Friend WithEvents lblWH_View3B As System.Windows.Forms.Label
    Friend WithEvents lblWH_View3A As System.Windows.Forms.Label
    Friend WithEvents lblWH_View3 As System.Windows.Forms.Label
    Friend WithEvents nudTime3B As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudTime3A As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudTime3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkReset3 As System.Windows.Forms.CheckBox
    Friend WithEvents cboClockType3 As System.Windows.Forms.ComboBox
    Friend WithEvents lblWH_Clock3 As System.Windows.Forms.Label
    Friend WithEvents chkWH3 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents lblWH_Time2B As System.Windows.Forms.Label
    Friend WithEvents lblWH_Time2A As System.Windows.Forms.Label
    Friend WithEvents lblWH_Time2 As System.Windows.Forms.Label
    Friend WithEvents lblWH_View2B As System.Windows.Forms.Label
    Friend WithEvents lblWH_View2A As System.Windows.Forms.Label
    Friend WithEvents lblWH_View2 As System.Windows.Forms.Label
    Friend WithEvents nudTime2B As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudTime2A As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudTime2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkReset2 As System.Windows.Forms.CheckBox
    Friend WithEvents cboClockType2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblWH_Clock2 As System.Windows.Forms.Label
    Friend WithEvents chkWH2 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Caption labels only: Linguister sets their text, and nothing else here reads or writes them.
    ''' </summary>
    Friend WithEvents lblWHT_View1 As System.Windows.Forms.Label
    Friend WithEvents lblWHT_View2 As System.Windows.Forms.Label
    Friend WithEvents lblWHT_View3 As System.Windows.Forms.Label
    Friend WithEvents lblWHT_View5 As System.Windows.Forms.Label
    Friend WithEvents lblWHT_View4 As System.Windows.Forms.Label

    ''' <summary>
    ''' Guard for the clock-type handlers. As a class-level Boolean it starts False, so those
    ''' handlers return at once until other code sets it True.
    ''' </summary>
    Dim frmLoad As Boolean
    ''' <summary>
    ''' Shows slot 1's B label as nudTime1 minus nudTime1B, so 500 and 120 give 380. CShort narrows
    ''' the Decimal difference to a Short, rounding halves to even and throwing OverflowException
    ''' outside -32768 to 32767.
    ''' </summary>
    Private Sub nudTime1B_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        NumDValueChanged(cboClockType1, CShort(nudTime1.Value - nudTime1B.Value), lblWH_Time1B)
    End Sub
    ''' <summary>
    ''' The main label shows nudTime2 itself, so the value is passed unchanged rather than as a
    ''' difference.
    ''' </summary>
    Private Sub nudTime2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        NumDValueChanged(cboClockType2, nudTime2.Value, lblWH_Time2)
    End Sub
    ''' <summary>
    ''' Unlike slot 1, slots 2 to 5 pass the Decimal difference without CShort, so no Short range
    ''' check happens at this point.
    ''' </summary>
    Private Sub nudTime2B_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        NumDValueChanged(cboClockType2, nudTime2.Value - nudTime2B.Value, lblWH_Time2B)
    End Sub
    Private Sub nudTime3B_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        NumDValueChanged(cboClockType3, nudTime3.Value - nudTime3B.Value, lblWH_Time3B)
    End Sub
    ''' <summary>
    ''' The A offset works the same way as B: nudTime3 at 60 with nudTime3A at 10 sends 50 for
    ''' lblWH_Time3A.
    ''' </summary>
    Private Sub nudTime3A_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        NumDValueChanged(cboClockType3, nudTime3.Value - nudTime3A.Value, lblWH_Time3A)
    End Sub
    Private Sub nudTime4A_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        NumDValueChanged(cboClockType4, nudTime4.Value - nudTime4A.Value, lblWH_Time4A)
    End Sub
    ''' <summary>
    ''' Only the label for the changed offset is refreshed; the main and A labels for slot 4 are
    ''' left as they were.
    ''' </summary>
    Private Sub nudTime4B_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        NumDValueChanged(cboClockType4, nudTime4.Value - nudTime4B.Value, lblWH_Time4B)
    End Sub
    Private Sub nudTime5B_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        NumDValueChanged(cboClockType5, nudTime5.Value - nudTime5B.Value, lblWH_Time5B)
    End Sub
    Private Sub nudTime5A_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        NumDValueChanged(cboClockType5, nudTime5.Value - nudTime5A.Value, lblWH_Time5A)
    End Sub
    ''' <summary>
    ''' Only the main label is refreshed here. The A and B labels also depend on nudTime5, but they
    ''' keep their previous text until their own handlers, the next Timer1_Tick or a clock-type
    ''' change recomputes them.
    ''' </summary>
    Private Sub nudTime5_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        NumDValueChanged(cboClockType5, nudTime5.Value, lblWH_Time5)
    End Sub
    Private Sub nudTime4_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        NumDValueChanged(cboClockType4, nudTime4.Value, lblWH_Time4)
    End Sub
    Private Sub nudTime3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        NumDValueChanged(cboClockType3, nudTime3.Value, lblWH_Time3)
    End Sub
    ''' <summary>
    ''' Same CShort narrowing as the 1B handler, applied to the A difference.
    ''' </summary>
    Private Sub nudTime1A_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        NumDValueChanged(cboClockType1, CShort(nudTime1.Value - nudTime1A.Value), lblWH_Time1A)
    End Sub
    ''' <summary>
    ''' The combo selection is passed into every NumDValueChanged call, so a new timer mode triggers
    ''' a recompute of all three slot 1 labels. While frmLoad is False, this handler skips the work
    ''' entirely.
    ''' </summary>
    Private Sub cboClockType1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If frmLoad = False Then Exit Sub
        NumDValueChanged(cboClockType1, CShort(nudTime1.Value - nudTime1A.Value), lblWH_Time1A)
        NumDValueChanged(cboClockType1, nudTime1.Value, lblWH_Time1)
        NumDValueChanged(cboClockType1, CShort(nudTime1.Value - nudTime1B.Value), lblWH_Time1B)
    End Sub
    ''' <summary>
    ''' Same pattern for slot 2: main, then A, then B, each from the current control values.
    ''' </summary>
    Private Sub cboClockType2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If frmLoad = False Then Exit Sub
        NumDValueChanged(cboClockType2, nudTime2.Value, lblWH_Time2)
        NumDValueChanged(cboClockType2, nudTime2.Value - nudTime2A.Value, lblWH_Time2A)
        NumDValueChanged(cboClockType2, nudTime2.Value - nudTime2B.Value, lblWH_Time2B)
    End Sub
    Private Sub cboClockType3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If frmLoad = False Then Exit Sub
        NumDValueChanged(cboClockType3, nudTime3.Value, lblWH_Time3)
        NumDValueChanged(cboClockType3, nudTime3.Value - nudTime3A.Value, lblWH_Time3A)
        NumDValueChanged(cboClockType3, nudTime3.Value - nudTime3B.Value, lblWH_Time3B)
    End Sub
    ''' <summary>
    ''' Slot 4 repeats the refresh with its own combo, inputs and labels.
    ''' </summary>
    Private Sub cboClockType4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If frmLoad = False Then Exit Sub
        NumDValueChanged(cboClockType4, nudTime4.Value, lblWH_Time4)
        NumDValueChanged(cboClockType4, nudTime4.Value - nudTime4A.Value, lblWH_Time4A)
        NumDValueChanged(cboClockType4, nudTime4.Value - nudTime4B.Value, lblWH_Time4B)

    End Sub
    ''' <summary>
    ''' Slot 5 is the last copy of the same three-label refresh.
    ''' </summary>
    Private Sub cboClockType5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If frmLoad = False Then Exit Sub

        NumDValueChanged(cboClockType5, nudTime5.Value, lblWH_Time5)
        NumDValueChanged(cboClockType5, nudTime5.Value - nudTime5A.Value, lblWH_Time5A)
        NumDValueChanged(cboClockType5, nudTime5.Value - nudTime5B.Value, lblWH_Time5B)
    End Sub
    ''' <summary>
    ''' Periodic refresh. GetContrClock runs first, so whatever it updates is in place before the
    ''' fifteen label refreshes below. Unlike the combo handlers, this tick does not check frmLoad.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs)
        Call GetContrClock()

        ' Slot 1 keeps the CShort narrowing here, as in its ValueChanged handlers, so both paths
        ' pass the same converted value.
        NumDValueChanged(cboClockType1, CShort(nudTime1.Value - nudTime1A.Value), lblWH_Time1A)
        NumDValueChanged(cboClockType1, nudTime1.Value, lblWH_Time1)
        NumDValueChanged(cboClockType1, CShort(nudTime1.Value - nudTime1B.Value), lblWH_Time1B)

        ' Slots 2 to 5 follow in turn, each recomputing main, A and B with its own combo
        ' selection.
        NumDValueChanged(cboClockType2, nudTime2.Value, lblWH_Time2)
        NumDValueChanged(cboClockType2, nudTime2.Value - nudTime2A.Value, lblWH_Time2A)
        NumDValueChanged(cboClockType2, nudTime2.Value - nudTime2B.Value, lblWH_Time2B)

        NumDValueChanged(cboClockType3, nudTime3.Value, lblWH_Time3)
        NumDValueChanged(cboClockType3, nudTime3.Value - nudTime3A.Value, lblWH_Time3A)
        NumDValueChanged(cboClockType3, nudTime3.Value - nudTime3B.Value, lblWH_Time3B)

        NumDValueChanged(cboClockType4, nudTime4.Value, lblWH_Time4)
        NumDValueChanged(cboClockType4, nudTime4.Value - nudTime4A.Value, lblWH_Time4A)
        NumDValueChanged(cboClockType4, nudTime4.Value - nudTime4B.Value, lblWH_Time4B)

        NumDValueChanged(cboClockType5, nudTime5.Value, lblWH_Time5)
        NumDValueChanged(cboClockType5, nudTime5.Value - nudTime5A.Value, lblWH_Time5A)
        NumDValueChanged(cboClockType5, nudTime5.Value - nudTime5B.Value, lblWH_Time5B)
    End Sub
    ''' <summary>
    ''' Disabling a panel also disables every control placed inside it, so an unchecked slot's
    ''' inputs cannot be edited until the box is checked again.
    ''' </summary>
    Private Sub chkWH1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Panel4.Enabled = chkWH1.Checked
    End Sub
    ''' <summary>
    ''' Same toggle for slot 2 with Panel5; slots 3, 4 and 5 map to Panel6, Panel7 and Panel8.
    ''' </summary>
    Private Sub chkWH2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Panel5.Enabled = chkWH2.Checked
    End Sub
    Private Sub chkWH3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Panel6.Enabled = chkWH3.Checked
    End Sub
    Private Sub chkWH4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Panel7.Enabled = chkWH4.Checked
    End Sub
    Private Sub chkWH5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Panel8.Enabled = chkWH5.Checked
    End Sub

    ''' <summary>
    ''' Sets every caption on the five slots from Language. Chinese and TW get their own text, and
    ''' any other value falls through to the English branch. Slot numbers are MaintenanceCount * 5
    ''' plus 1 to 5, so MaintenanceCount 0 labels them 1 to 5 and MaintenanceCount 2 labels them 11
    ''' to 15.
    ''' </summary>
    Private Sub Linguister()
        If Language = _Language.Chinese Then
            ' CStr turns the computed slot number into text with no padding, so the caption length
            ' grows with the number of digits.
            chkWH1.Text = "维护" & CStr(MaintenanceCount * 5 + 1) & "设置"
            chkWH2.Text = "维护" & CStr(MaintenanceCount * 5 + 2) & "设置"
            chkWH3.Text = "维护" & CStr(MaintenanceCount * 5 + 3) & "设置"
            chkWH4.Text = "维护" & CStr(MaintenanceCount * 5 + 4) & "设置"
            chkWH5.Text = "维护" & CStr(MaintenanceCount * 5 + 5) & "设置"

            ' The caption groups that follow are the same for every slot; only the enable
            ' checkboxes carry a number.
            lblWH_View1.Text = "维护倒计时间"
            lblWH_View2.Text = "维护倒计时间"
            lblWH_View3.Text = "维护倒计时间"
            lblWH_View4.Text = "维护倒计时间"
            lblWH_View5.Text = "维护倒计时间"

            lblWHT_View1.Text = "维护时间到"
            lblWHT_View2.Text = "维护时间到"
            lblWHT_View3.Text = "维护时间到"
            lblWHT_View4.Text = "维护时间到"
            lblWHT_View5.Text = "维护时间到"

            lblWH_Clock1.Text = "维护计时方式"
            lblWH_Clock2.Text = "维护计时方式"
            lblWH_Clock3.Text = "维护计时方式"
            lblWH_Clock4.Text = "维护计时方式"
            lblWH_Clock5.Text = "维护计时方式"

            lblWH_View1A.Text = "预警A设置"
            lblWH_View2A.Text = "预警A设置"
            lblWH_View3A.Text = "预警A设置"
            lblWH_View4A.Text = "预警A设置"
            lblWH_View5A.Text = "预警A设置"

            lblWH_View1B.Text = "预警B设置"
            lblWH_View2B.Text = "预警B设置"
            lblWH_View3B.Text = "预警B设置"
            lblWH_View4B.Text = "预警B设置"
            lblWH_View5B.Text = "预警B设置"

            chkReset1.Text = "重置维护时间"
            chkReset2.Text = "重置维护时间"
            chkReset3.Text = "重置维护时间"
            chkReset4.Text = "重置维护时间"
            chkReset5.Text = "重置维护时间"

        ElseIf Language = _Language.TW Then
            ' The TW branch repeats the Chinese branch control for control in traditional
            ' characters. A caption added to one branch therefore needs adding to the other two as
            ' well.
            chkWH1.Text = "維護" & CStr(MaintenanceCount * 5 + 1) & "設置"
            chkWH2.Text = "維護" & CStr(MaintenanceCount * 5 + 2) & "設置"
            chkWH3.Text = "維護" & CStr(MaintenanceCount * 5 + 3) & "設置"
            chkWH4.Text = "維護" & CStr(MaintenanceCount * 5 + 4) & "設置"
            chkWH5.Text = "維護" & CStr(MaintenanceCount * 5 + 5) & "設置"

            lblWH_View1.Text = "維護倒計時間"
            lblWH_View2.Text = "維護倒計時間"
            lblWH_View3.Text = "維護倒計時間"
            lblWH_View4.Text = "維護倒計時間"
            lblWH_View5.Text = "維護倒計時間"

            lblWHT_View1.Text = "維護時間到"
            lblWHT_View2.Text = "維護時間到"
            lblWHT_View3.Text = "維護時間到"
            lblWHT_View4.Text = "維護時間到"
            lblWHT_View5.Text = "維護時間到"

            lblWH_Clock1.Text = "維護計時方式"
            lblWH_Clock2.Text = "維護計時方式"
            lblWH_Clock3.Text = "維護計時方式"
            lblWH_Clock4.Text = "維護計時方式"
            lblWH_Clock5.Text = "維護計時方式"

            lblWH_View1A.Text = "預警A設置"
            lblWH_View2A.Text = "預警A設置"
            lblWH_View3A.Text = "預警A設置"
            lblWH_View4A.Text = "預警A設置"
            lblWH_View5A.Text = "預警A設置"

            lblWH_View1B.Text = "預警B設置"
            lblWH_View2B.Text = "預警B設置"
            lblWH_View3B.Text = "預警B設置"
            lblWH_View4B.Text = "預警B設置"
            lblWH_View5B.Text = "預警B設置"

            chkReset1.Text = "重置維護時間"
            chkReset2.Text = "重置維護時間"
            chkReset3.Text = "重置維護時間"
            chkReset4.Text = "重置維護時間"
            chkReset5.Text = "重置維護時間"

        Else

            ' English captions carry only the number, for example Maintenance 6 when
            ' MaintenanceCount is 1.
            chkWH1.Text = "Maintenance " & CStr(MaintenanceCount * 5 + 1)
            chkWH2.Text = "Maintenance " & CStr(MaintenanceCount * 5 + 2)
            chkWH3.Text = "Maintenance " & CStr(MaintenanceCount * 5 + 3)
            chkWH4.Text = "Maintenance " & CStr(MaintenanceCount * 5 + 4)
            chkWH5.Text = "Maintenance " & CStr(MaintenanceCount * 5 + 5)

            lblWH_View1.Text = "Maintenance Interval"
            lblWH_View2.Text = "Maintenance Interval"
            lblWH_View3.Text = "Maintenance Interval"
            lblWH_View4.Text = "Maintenance Interval"
            lblWH_View5.Text = "Maintenance Interval"

            lblWHT_View1.Text = "Maintenance Due"
            lblWHT_View2.Text = "Maintenance Due"
            lblWHT_View3.Text = "Maintenance Due"
            lblWHT_View4.Text = "Maintenance Due"
            lblWHT_View5.Text = "Maintenance Due"

            lblWH_Clock1.Text = "Timer Mode"
            lblWH_Clock2.Text = "Timer Mode"
            lblWH_Clock3.Text = "Timer Mode"
            lblWH_Clock4.Text = "Timer Mode"
            lblWH_Clock5.Text = "Timer Mode"

            ' Several English captions end in a space, and that space is kept as part of the
            ' assigned Text.
            lblWH_View1A.Text = "Pre-Alarm A Set "
            lblWH_View2A.Text = "Pre-Alarm A Set "
            lblWH_View3A.Text = "Pre-Alarm A Set "
            lblWH_View4A.Text = "Pre-Alarm A Set "
            lblWH_View5A.Text = "Pre-Alarm A Set "

            lblWH_View1B.Text = "Pre-Alarm B Set "
            lblWH_View2B.Text = "Pre-Alarm B Set "
            lblWH_View3B.Text = "Pre-Alarm B Set "
            lblWH_View4B.Text = "Pre-Alarm B Set "
            lblWH_View5B.Text = "Pre-Alarm B Set "

            ' The reset checkboxes get the same caption in every slot; only their position
            ' identifies which slot they belong to.
            chkReset1.Text = "Reset Maintenance "
            chkReset2.Text = "Reset Maintenance "
            chkReset3.Text = "Reset Maintenance "
            chkReset4.Text = "Reset Maintenance "
            chkReset5.Text = "Reset Maintenance "
        End If
    End Sub
End Class
