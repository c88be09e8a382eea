' Edits the speed-adjustment settings held in the shared BigConfig_AdjSpeed config list. On load
' the form fills the combo boxes, sets captions for the current language, copies stored values
' into the controls through ReadValue, and then starts a timer that shows live readings. When the
' form is re-enabled it resyncs in the direction given by ReadValueFlag, and closing it writes the
' control values back. Four Set buttons each send one value by filling JZDataBuf and setting
' ComCmd.WriteJZData to the address of a config item. Combo and checkbox handlers enable or
' disable groups to match the chosen modes.
Option Strict Off
Option Explicit On
Imports SmartGenHEM.Common
Imports SmartGenHEM.ParaSet
Imports HEM4100.Define_HEM4100


Public Class Frm_SpeedAdjust_4100

	''' <summary>
	''' Scratch value that ReadValue and WriteValue use for the offset mapping of ComboBox2 and
	''' ComboBox5. It is a Byte, so the stored items 20 and 31 must lie in 0..255 to be assigned to
	''' it.
	''' </summary>
	Private selectIndex As Byte


    Private Sub Frm_SpeedAdjust_4100_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.EnabledChanged

        ' Runs only when the form becomes enabled again. ReadValueFlag picks the direction: True
        ' reloads the controls from the config list, and False copies the controls into it.
        If Me.Enabled = True Then
            If ReadValueFlag = True Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If

    End Sub

    Private Sub Frm_SpeedAdjust_4100_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Closing the form commits the edits to BigConfig_AdjSpeed, so no separate save step is
        ' needed.
        WriteValue()
    End Sub


	Private Sub Frm_SpeedAdjust_4100_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' The combo items must exist before ReadValue sets SelectedIndex, or assigning an index
		' would be out of range. ComboBox2 and ComboBox5 share the PT sensor lists, and ComboBox1
		' and ComboBox6 share the sensor lists.
		Call AddComboItem(ComboBox1, CorrelateSensorSet_C, CorrelateSensorSet_TW, CorrelateSensorSet_E)
        Call AddComboItem(ComboBox2, PT_CorrelateSensorSet_C, PT_CorrelateSensorSet_TW, PT_CorrelateSensorSet_E)

		Call AddComboItem(ComboBox3, PTType_C, PTType_TW, PTType_E)

		Call AddComboItem(ComboBox4, AdjSpeedType_C, AdjSpeedType_TW, AdjSpeedType_E)
		Call AddComboItem(ComboBox5, PT_CorrelateSensorSet_C, PT_CorrelateSensorSet_TW, PT_CorrelateSensorSet_E)
		Call AddComboItem(ComboBox6, CorrelateSensorSet_C, CorrelateSensorSet_TW, CorrelateSensorSet_E)
		GroupBox7.Visible = True
		Call Linguister()
		' ReadValue runs after the items and captions are in place, and the timer starts last so
		' that the live labels update only once the controls are populated.
		Call ReadValue()
		Timer1.Enabled = True

	End Sub

	Private Sub ReadValue()
		With BigConfig_AdjSpeed
			' Setting SelectedIndex or Checked raises the change handlers below, so the group
			' enabling for ComboBox4, ComboBox3 and CheckBox1 is applied while the values load.
			' Stored flags are read as nonzero = checked.
			ComboBox4.SelectedIndex = .ConfigList(6).IndataValue
			EditConfig_7.CValue = .ConfigList(12).IndataValue
            CheckBox4.Checked = IIf(.ConfigList(0).IndataValue = 0, False, True)
            EditConfig_9.CValue = .ConfigList(25).IndataValue
            EditConfig_11.CValue = .ConfigList(23).IndataValue
            EditConfig_10.CValue = .ConfigList(24).IndataValue
            EditConfig_8.CValue = .ConfigList(22).IndataValue

            EditConfig_14.CValue = .ConfigList(1).IndataValue
            EditConfig_15.CValue = .ConfigList(2).IndataValue

            EditConfig_5.CValue = .ConfigList(3).IndataValue
            EditConfig_6.CValue = .ConfigList(21).IndataValue
            ' ComboBox3 is set before CheckBox1, so its handler may clear CheckBox1. Items 13 and
            ' 17 are then applied again directly to CheckBox1, Panel1 and Panel2.
            ComboBox3.SelectedIndex = .ConfigList(17).IndataValue

            CheckBox1.Checked = IIf(.ConfigList(13).IndataValue = 0, False, True)
            EditConfig_1.CValue = .ConfigList(14).IndataValue
            EditConfig_2.CValue = .ConfigList(15).IndataValue
            ComboBox1.SelectedIndex = .ConfigList(16).IndataValue

            Panel1.Enabled = IIf(.ConfigList(13).IndataValue = 0, False, True)

            EditConfig_3.CValue = .ConfigList(18).IndataValue
            EditConfig_4.CValue = .ConfigList(19).IndataValue
            selectIndex = .ConfigList(20).IndataValue
            ' A stored 0 selects item 0, and any other stored value v selects item v - 2. For
            ' example, a stored 3 selects item 1. WriteValue adds the 2 back.
            ComboBox2.SelectedIndex = IIf(selectIndex = 0, selectIndex, selectIndex - 2)

            Panel2.Enabled = IIf(.ConfigList(17).IndataValue = 0, False, True)

            CheckBox2.Checked = IIf(.ConfigList(26).IndataValue = 0, False, True)
            CheckBox3.Checked = IIf(.ConfigList(27).IndataValue = 0, False, True)

            selectIndex = .ConfigList(31).IndataValue
			' ComboBox5 uses the same offset rule as ComboBox2, applied to item 31.
			ComboBox5.SelectedIndex = IIf(selectIndex = 0, selectIndex, selectIndex - 2)
			ComboBox6.SelectedIndex = .ConfigList(30).IndataValue

		End With
	End Sub

    Private Sub WriteValue()
        With BigConfig_AdjSpeed
			' Reverses ReadValue field by field. Checkboxes are stored as 1 or 0, and combo
			' indices are stored directly except for ComboBox2 and ComboBox5.
			.ConfigList(6).IndataValue = ComboBox4.SelectedIndex
			.ConfigList(12).IndataValue = EditConfig_7.CValue
			.ConfigList(0).IndataValue = IIf(CheckBox4.Checked = True, 1, 0)
			.ConfigList(25).IndataValue = EditConfig_9.CValue
			.ConfigList(23).IndataValue = EditConfig_11.CValue
			.ConfigList(24).IndataValue = EditConfig_10.CValue
			.ConfigList(22).IndataValue = EditConfig_8.CValue
			.ConfigList(1).IndataValue = EditConfig_14.CValue
			.ConfigList(2).IndataValue = EditConfig_15.CValue

			.ConfigList(3).IndataValue = EditConfig_5.CValue
			.ConfigList(21).IndataValue = EditConfig_6.CValue
            .ConfigList(17).IndataValue = ComboBox3.SelectedIndex

            .ConfigList(13).IndataValue = IIf(CheckBox1.Checked = True, 1, 0)
			.ConfigList(14).IndataValue = EditConfig_1.CValue
			.ConfigList(15).IndataValue = EditConfig_2.CValue
			.ConfigList(16).IndataValue = ComboBox1.SelectedIndex

			.ConfigList(18).IndataValue = EditConfig_3.CValue
			.ConfigList(19).IndataValue = EditConfig_4.CValue
			selectIndex = ComboBox2.SelectedIndex
			' Item 0 is stored as 0, and any other item k is stored as k + 2. For example, item 1
			' is stored as 3, which ReadValue maps back to item 1.
			.ConfigList(20).IndataValue = IIf(selectIndex = 0, selectIndex, selectIndex + 2)

			.ConfigList(26).IndataValue = IIf(CheckBox2.Checked = True, 1, 0)
			.ConfigList(27).IndataValue = IIf(CheckBox3.Checked = True, 1, 0)

            selectIndex = ComboBox5.SelectedIndex
            ' Same +2 mapping for ComboBox5 into item 31.
            .ConfigList(31).IndataValue = IIf(selectIndex = 0, selectIndex, selectIndex + 2)
            .ConfigList(30).IndataValue = ComboBox6.SelectedIndex

		End With
	End Sub


    '油门调速设置
	Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        ' Types 0 and 1 disable the ratio field and GroupBox3, and type 2 enables them. Any other
        ' index leaves both unchanged. GroupBox8 (relay control) is enabled only for type 1.
        If ComboBox4.SelectedIndex = 0 Or ComboBox4.SelectedIndex = 1 Then
            EditConfig_7.Enabled = False
            GroupBox3.Enabled = False
		ElseIf ComboBox4.SelectedIndex = 2 Then
            EditConfig_7.Enabled = True
            GroupBox3.Enabled = True
        End If
        If ComboBox4.SelectedIndex = 1 Then
			GroupBox8.Enabled = True
		Else
			GroupBox8.Enabled = False
		End If
	End Sub

	Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
		' If either error flag is set, the labels show dashes instead of stale readings.
		If ComData_Err = True Or Com_Err = True Then
			Lbl_3.Text = "- - -"
			Lbl_4.Text = "- - -"
			Lbl_5.Text = "- - -"
			Lbl_6.Text = "- - -"
		Else
			' The readings are scaled from ModValue. Items 25 and 24 are in hundredths, so 150 is
			' shown as "1.50" and "1.50s". Item 23 is a whole percent, and item 22 is in tenths,
			' so 25 is shown as "2.5%".
			Lbl_3.Text = Format(BigConfig_AdjSpeed.ConfigList(25).ModValue / 100, "0.00")
			Lbl_4.Text = CUInt(BigConfig_AdjSpeed.ConfigList(23).ModValue) & "%"
			Lbl_5.Text = Format(BigConfig_AdjSpeed.ConfigList(24).ModValue / 100, "0.00") & "s"
			Lbl_6.Text = Format(BigConfig_AdjSpeed.ConfigList(22).ModValue / 10, "0.0") & "%"
		End If
	End Sub


    Private Sub Linguister()

        ' Any language other than Chinese or TW falls through to the English captions. The caption
        ' of EditConfig_7 also depends on whether ModName equals "HEM4000".
        If Language = _Language.Chinese Then
            GroupBox7.Text = "调速设置"
            Label9.Text = "调速接口类型"
            If ModName = "HEM4000" Then
                EditConfig_7.CName = "调速步进系数"
            Else
                EditConfig_7.CName = "CAN调速步进系数"
            End If
            EditConfig_5.CName = "升速速率"
            EditConfig_6.CName = "降速速率"

            GroupBox8.Text = "调速控制(继电器)"
            CheckBox2.Text = "继电器稳速使能"
            CheckBox4.Text = "怠速调速使能设置"
            EditConfig_9.CName = "响应"
            EditConfig_11.CName = "增益"
            EditConfig_10.CName = "稳定度"
            EditConfig_8.CName = "不工作区"
            Button3.Text = "设置"
            Button4.Text = "设置"
            Button5.Text = "设置"
            Button6.Text = "设置"

            EditConfig_14.CName = "调速上限额速百分比"
            EditConfig_15.CName = "调速上限值"

            Label3.Text = "油门调速设置"
            CheckBox1.Text = "电位器调速"
            EditConfig_1.CName = "起始电阻值"
            EditConfig_2.CName = "最大电阻值"
            Label1.Text = "本地传感器通道选择"
            Label4.Text = "远程传感器通道选择"
            GroupBox2.Text = "油门调速"
            EditConfig_3.CName = "怠速电压"
            EditConfig_4.CName = "额速电压"
            Label2.Text = "本地传感器通道选择"
            Label5.Text = "远程传感器通道选择"
            CheckBox3.Text = "油门电机使能"
        ElseIf Language = _Language.TW Then
            GroupBox7.Text = "調速設置"
            Label9.Text = "調速接口類型"
            If ModName = "HEM4000" Then
                EditConfig_7.CName = "調速步進係數"
            Else
                EditConfig_7.CName = "CAN調速步進係數"
            End If
            EditConfig_5.CName = "升速速率"
            EditConfig_6.CName = "降速速率"

            GroupBox8.Text = "調速控制(繼電器)"
            CheckBox2.Text = "繼電器穩速使能"
            CheckBox4.Text = "怠速調速使能設置"
            EditConfig_9.CName = "響應"
            EditConfig_11.CName = "增益"
            EditConfig_10.CName = "穩定度"
            EditConfig_8.CName = "不工作區"
            Button3.Text = "設置"
            Button4.Text = "設置"
            Button5.Text = "設置"
            Button6.Text = "設置"

            EditConfig_14.CName = "調速上限額速百分比"
            EditConfig_15.CName = "調速上限值"

            Label3.Text = "油門調速設置"
            CheckBox1.Text = "電位器調速"
            EditConfig_1.CName = "起始電阻值"
            EditConfig_2.CName = "最大電阻值"
            Label1.Text = "本地傳感器通道選擇"
            Label4.Text = "遠程傳感器通道選擇"
            GroupBox2.Text = "油門調速"
            EditConfig_3.CName = "起始值"
            EditConfig_4.CName = "最大值"
            Label2.Text = "本地傳感器通道選擇"
            Label5.Text = "遠程傳感器通道選擇"
            CheckBox3.Text = "油門電機使能"
        Else
            GroupBox7.Text = "Adjust Speed Set"
            Label9.Text = "Adj Speed Type"
            If ModName = "HEM4000" Then
                EditConfig_7.CName = "Adj Speed Ratio"
            Else
                EditConfig_7.CName = "CAN Adj Speed Ratio"
            End If
            EditConfig_5.CName = "Raise Speed Rate"
            EditConfig_6.CName = "Drop Speed Rate"

            GroupBox8.Text = "Relay Control"
            CheckBox2.Text = "PT Stable Speed"
            CheckBox4.Text = "Idle Speed AdjSpeed"
            EditConfig_9.CName = "Response"
            EditConfig_11.CName = "Gain"
            EditConfig_10.CName = "Stability"
            EditConfig_8.CName = "Dead Band"
            Button3.Text = "Set"
            Button4.Text = "Set"
            Button5.Text = "Set"
            Button6.Text = "Set"

            EditConfig_14.CName = "SpeedLimit Percentage"
            EditConfig_15.CName = "Speed Limit Value"

            Label3.Text = "PT AdjSpeed Set"
            CheckBox1.Text = "RP Adjust Speed "
            EditConfig_1.CName = "RP Start Value"
            EditConfig_2.CName = "RP Max Value"
            Label1.Text = "POT Local Ch"
            Label4.Text = "POT Remote Ch"
            GroupBox2.Text = "PT "
            EditConfig_3.CName = "PT Idle Volt"
            EditConfig_4.CName = "PT Rated Volt"
            Label2.Text = "Throttle Local Ch"
            Label5.Text = "Throttle Remote Ch"
            CheckBox3.Text = "PT Motor Enable"
        End If

    End Sub

	Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
		' A new one-element buffer receives the edited value before WriteJZData is assigned the
		' target address. Button6 writes item 22, Button4 item 23, Button5 item 24 and Button3
		' item 25, which are the same items the timer displays.
		JZDataBuf = New Long(0) {}
		JZDataBuf(0) = EditConfig_8.CValue
		With ComCmd
			.WriteJZData = 0 + BigConfig_AdjSpeed.ConfigList(22).Address
		End With
	End Sub

	Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
		JZDataBuf = New Long(0) {}
		JZDataBuf(0) = EditConfig_11.CValue
		With ComCmd
			.WriteJZData = 0 + BigConfig_AdjSpeed.ConfigList(23).Address
		End With
	End Sub

	Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
		JZDataBuf = New Long(0) {}
		JZDataBuf(0) = EditConfig_10.CValue
		With ComCmd
			.WriteJZData = 0 + BigConfig_AdjSpeed.ConfigList(24).Address
		End With
	End Sub

	Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
		JZDataBuf = New Long(0) {}
		JZDataBuf(0) = EditConfig_9.CValue
		With ComCmd
			.WriteJZData = 0 + BigConfig_AdjSpeed.ConfigList(25).Address
		End With
	End Sub

	Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox7.MouseEnter, GroupBox8.MouseEnter
		' Wired to MouseEnter of GroupBox7 and GroupBox8, not to Enter. Hovering over either group
		' moves the focus to CheckBox0.
		CheckBox0.Focus()
	End Sub

	Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
		' Panel1 (the potentiometer fields) is usable only while CheckBox1 is checked.
		Panel1.Enabled = CheckBox1.Checked
	End Sub

	Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
		' Types 1 and 2 enable the throttle group, then force potentiometer speed control off and
		' lock its checkbox. Any other type unlocks CheckBox1 and restores Panel1 from its current
		' state.
		If ComboBox3.SelectedIndex = 1 Or ComboBox3.SelectedIndex = 2 Then
			GroupBox2.Enabled = True
			Panel2.Enabled = True
			CheckBox1.Checked = False
			CheckBox1.Enabled = False
			Panel1.Enabled = False
		Else
			GroupBox2.Enabled = False
			Panel2.Enabled = False
			CheckBox1.Enabled = True
			Panel1.Enabled = CheckBox1.Checked
		End If
	End Sub
End Class
