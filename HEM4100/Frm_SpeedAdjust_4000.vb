' Edits the speed-adjust settings held in the shared BigConfig_AdjSpeed.ConfigList and shows their
' live values next to the editors. ReadValue copies each entry's IndataValue into a control, and
' WriteValue copies the controls back. Load, Enabled changes and FormClosed decide when each of
' these runs. Timer1 refreshes read-only labels from each entry's ModValue and from RealTimeData.
' The Set buttons send one edited value at a time by filling JZDataBuf and then assigning the
' entry's Address to ComCmd.WriteJZData.
Imports SmartGenHEM
Imports SmartGenHEM.Common

Public Class Frm_SpeedAdjust_4000
    ''' <summary>
    ''' Runs only when the form becomes enabled again. The shared ReadValueFlag then picks the
    ''' direction: reload the controls from ConfigList, or push the controls back into it.
    ''' </summary>
    Private Sub Frm_SpeedAdjust_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closing always stores the edited values back into ConfigList, so edits that were never sent
    ''' with a Set button still end up in IndataValue.
    ''' </summary>
    Private Sub Frm_SpeedAdjust_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    ''' <summary>
    ''' The combo boxes must be filled before ReadValue assigns their SelectedIndex. An index past
    ''' the end of an empty list would raise an exception, and ReadValue's handler would report it.
    ''' </summary>
    Private Sub Frm_SpeedAdjust_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddComboItem(ComboBox1, ParaSet_HEM4300.AdjustSpeedInterface_C, ParaSet_HEM4300.AdjustSpeedInterface_TW, ParaSet_HEM4300.AdjustSpeedInterface_E)
        AddComboItem(ComboBox2, ParaSet_HEM4300.AdjustSpeedTarget_C, ParaSet_HEM4300.AdjustSpeedTarget_TW, ParaSet_HEM4300.AdjustSpeedTarget_E)
        ' ComboBox4 gets a different item list when the module name is exactly "HEM4000". Its
        ' SelectedIndex therefore means different things for the two lists.
        If Common.ModName = "HEM4000" Then
            AddComboItem(ComboBox4, ParaSet_HEM4300.AdjSpeedType4000_C, ParaSet_HEM4300.AdjSpeedType4000_TW, ParaSet_HEM4300.AdjSpeedType4000_E)
        Else
            AddComboItem(ComboBox4, ParaSet_HEM4300.AdjSpeedType_C, ParaSet_HEM4300.AdjSpeedType_TW, ParaSet_HEM4300.AdjSpeedType_E)
        End If

        Linguister()
        ReadValue()
        ' The timer is started last, so the first tick happens after the controls hold loaded
        ' values.
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Reads entries out of ConfigList order; each control is tied to a fixed entry index. If any
    ''' assignment throws, the rest are skipped and a message box names this method.
    ''' </summary>
    Private Sub ReadValue()
        Try
            ' Any nonzero IndataValue checks the box, and WriteValue stores 1 or 0 back.
            CheckBox1.Checked = BigConfig_AdjSpeed.ConfigList(9).IndataValue
            ComboBox1.SelectedIndex = BigConfig_AdjSpeed.ConfigList(6).IndataValue
            ComboBox2.SelectedIndex = BigConfig_AdjSpeed.ConfigList(5).IndataValue
            EditConfig_3.CValue = BigConfig_AdjSpeed.ConfigList(25).IndataValue
            EditConfig_4.CValue = BigConfig_AdjSpeed.ConfigList(23).IndataValue
            EditConfig_5.CValue = BigConfig_AdjSpeed.ConfigList(24).IndataValue
            EditConfig_6.CValue = BigConfig_AdjSpeed.ConfigList(22).IndataValue
            EditConfig_1.CValue = BigConfig_AdjSpeed.ConfigList(7).IndataValue
            EditConfig_2.CValue = BigConfig_AdjSpeed.ConfigList(8).IndataValue
            EditConfig_7.CValue = BigConfig_AdjSpeed.ConfigList(10).IndataValue
            EditConfig_8.CValue = BigConfig_AdjSpeed.ConfigList(11).IndataValue
            ' Entry 4 goes to EditConfig_9, the value shown inside GroupBox5, which ComboBox2
            ' enables or disables.
            EditConfig_9.CValue = BigConfig_AdjSpeed.ConfigList(4).IndataValue
            EditConfig_10.CValue = BigConfig_AdjSpeed.ConfigList(12).IndataValue
            ' Entry 6 also fed ComboBox1 above, and entry 12 feeds both EditConfig_10 and
            ' EditConfig_11. Each pair of controls starts from the same stored value.
            ComboBox4.SelectedIndex = BigConfig_AdjSpeed.ConfigList(6).IndataValue
            EditConfig_11.CValue = BigConfig_AdjSpeed.ConfigList(12).IndataValue
        Catch ex As Exception
            MsgBox(ex.Message + vbCr + "Error:" + Me.Name + ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors ReadValue with the same index for each control. Entries written twice keep the later
    ''' value.
    ''' </summary>
    Private Sub WriteValue()
        Try
            ' IIf returns Object, so the stored value is the boxed 1 or 0.
            BigConfig_AdjSpeed.ConfigList(9).IndataValue = IIf(CheckBox1.Checked, 1, 0)
            BigConfig_AdjSpeed.ConfigList(6).IndataValue = ComboBox1.SelectedIndex
            BigConfig_AdjSpeed.ConfigList(5).IndataValue = ComboBox2.SelectedIndex
            BigConfig_AdjSpeed.ConfigList(25).IndataValue = EditConfig_3.CValue
            BigConfig_AdjSpeed.ConfigList(23).IndataValue = EditConfig_4.CValue
            BigConfig_AdjSpeed.ConfigList(24).IndataValue = EditConfig_5.CValue
            BigConfig_AdjSpeed.ConfigList(22).IndataValue = EditConfig_6.CValue
            BigConfig_AdjSpeed.ConfigList(7).IndataValue = EditConfig_1.CValue
            BigConfig_AdjSpeed.ConfigList(8).IndataValue = EditConfig_2.CValue
            BigConfig_AdjSpeed.ConfigList(10).IndataValue = EditConfig_7.CValue
            BigConfig_AdjSpeed.ConfigList(11).IndataValue = EditConfig_8.CValue
            BigConfig_AdjSpeed.ConfigList(4).IndataValue = EditConfig_9.CValue
            BigConfig_AdjSpeed.ConfigList(12).IndataValue = EditConfig_10.CValue

            ' Entries 6 and 12 were already written above from ComboBox1 and EditConfig_10. These
            ' later assignments replace them, so ComboBox4 and EditConfig_11 decide what is
            ' stored.
            BigConfig_AdjSpeed.ConfigList(6).IndataValue = ComboBox4.SelectedIndex
            BigConfig_AdjSpeed.ConfigList(12).IndataValue = EditConfig_11.CValue
        Catch ex As Exception
            MsgBox(ex.Message + vbCr + "Error:" + Me.Name + ".WriteValue", MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' Shows what the module reports (ModValue), not what the user typed (IndataValue). The editors
    ''' and these labels can therefore differ until a value is sent and read back.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' When either communication error flag is set, every live label shows dashes rather than
        ' stale numbers.
        If ComData_Err Or Com_Err Then
            LblV_1.Text = "- - -"
            LblV_2.Text = "- - -"
            LblV_3.Text = "- - -"
            Lbl_3.Text = "- - -"
            Lbl_4.Text = "- - -"
            Lbl_5.Text = "- - -"
            Lbl_6.Text = "- - -"
            Lbl_1.Text = "- - -"
            Lbl_2.Text = "- - -"
            Lbl_7.Text = "- - -"
            Lbl_8.Text = "- - -"
        Else
            ' Stored values are scaled integers. Entry 25 is divided by 100, so 150 shows as
            ' "1.50". Entry 24 works the same way with "s", so 250 shows as "2.50s". Entry 22 is
            ' divided by 10, so 35 shows as "3.5%". Entries 7 and 8 are also divided by 10.
            Lbl_3.Text = Format(BigConfig_AdjSpeed.ConfigList(25).ModValue / 100, "0.00")
            ' Entries 23, 10 and 11 are shown unscaled as whole-number percentages.
            Lbl_4.Text = CStr(CUInt(BigConfig_AdjSpeed.ConfigList(23).ModValue)) & "%"
            Lbl_5.Text = Format(BigConfig_AdjSpeed.ConfigList(24).ModValue / 100, "0.00") & "s"
            Lbl_6.Text = Format(BigConfig_AdjSpeed.ConfigList(22).ModValue / 10, "0.0") & "%"
            Lbl_1.Text = Format(BigConfig_AdjSpeed.ConfigList(7).ModValue / 10, "0.0")
            Lbl_2.Text = Format(BigConfig_AdjSpeed.ConfigList(8).ModValue / 10, "0.0")
            Lbl_7.Text = CStr(CUInt(BigConfig_AdjSpeed.ConfigList(10).ModValue)) & "%"
            Lbl_8.Text = CStr(CUInt(BigConfig_AdjSpeed.ConfigList(11).ModValue)) & "%"

            ' The raw values &H7FFF and &H7FFE are shown as "++++" and "####" markers instead of a
            ' number. Any other value is printed as an unsigned integer. RealTimeData(2) and
            ' RealTimeData(18) are handled the same way below.
            If RealTimeData(16) = &H7FFF Then
                LblV_1.Text = "++++kPa"
            ElseIf RealTimeData(16) = &H7FFE Then
                LblV_1.Text = "####kPa"
            Else
                LblV_1.Text = CStr(CUInt(RealTimeData(16))) & "kPa"
            End If

            If RealTimeData(2) = &H7FFF Then
                LblV_2.Text = "++++ r/min "
            ElseIf RealTimeData(2) = &H7FFE Then
                LblV_2.Text = "#### r/min "
            Else
                LblV_2.Text = CStr(CUInt(RealTimeData(2))) & " r/min "
            End If

            ' With the first ComboBox2 item selected, the inlet reading is dashed out. This
            ' matches the disabled state that ComboBox2_SelectedIndexChanged gives LblV_3.
            If ComboBox2.SelectedIndex = 0 Then '不进行任何设置
                LblV_3.Text = "- - -"
            Else
                If RealTimeData(18) = &H7FFF Then
                    LblV_3.Text = "++++kPa"
                ElseIf RealTimeData(18) = &H7FFE Then
                    LblV_3.Text = "####kPa"
                Else
                    LblV_3.Text = CStr(CUInt(RealTimeData(18))) & "kPa"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each Set button sends a single value. JZDataBuf is resized to one element and filled first,
    ''' and the entry's Address is assigned to ComCmd.WriteJZData last. ConfigList itself is not
    ''' updated here, only by WriteValue.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ReDim JZDataBuf(0) '调速响应
        JZDataBuf(0) = EditConfig_3.CValue
        ' Entry 25 is the same index that ReadValue and WriteValue pair with EditConfig_3. Buttons
        ' 4 to 8 use entries 23, 24, 22, 7, 8, 10 and 11 in the same way.
        ComCmd.WriteJZData = 0 + BigConfig_AdjSpeed.ConfigList(25).Address
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ReDim JZDataBuf(0) '调速增益
        JZDataBuf(0) = EditConfig_4.CValue
        ComCmd.WriteJZData = 0 + BigConfig_AdjSpeed.ConfigList(23).Address
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ReDim JZDataBuf(0) '调速稳定度
        JZDataBuf(0) = EditConfig_5.CValue
        ComCmd.WriteJZData = 0 + BigConfig_AdjSpeed.ConfigList(24).Address
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ReDim JZDataBuf(0) '不工作区
        JZDataBuf(0) = EditConfig_6.CValue
        ComCmd.WriteJZData = 0 + BigConfig_AdjSpeed.ConfigList(22).Address
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ReDim JZDataBuf(0) '中心
        JZDataBuf(0) = EditConfig_1.CValue
        ComCmd.WriteJZData = 0 + BigConfig_AdjSpeed.ConfigList(7).Address
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ReDim JZDataBuf(0) '范围
        JZDataBuf(0) = EditConfig_2.CValue
        ComCmd.WriteJZData = 0 + BigConfig_AdjSpeed.ConfigList(8).Address
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ReDim JZDataBuf(0) '增益
        JZDataBuf(0) = EditConfig_7.CValue
        ComCmd.WriteJZData = 0 + BigConfig_AdjSpeed.ConfigList(10).Address
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ReDim JZDataBuf(0) '稳定度
        JZDataBuf(0) = EditConfig_8.CValue
        ComCmd.WriteJZData = 0 + BigConfig_AdjSpeed.ConfigList(11).Address
    End Sub

    ''' <summary>
    ''' Also fires when ReadValue sets SelectedIndex, so GroupBox5 and the inlet labels start in the
    ''' state that matches the stored value.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

        If ComboBox2.SelectedIndex = 0 Then '不进行任何设置
            LblC_3.Enabled = False
            LblV_3.Enabled = False
            GroupBox5.Enabled = False
        Else
            LblC_3.Enabled = True
            LblV_3.Enabled = True
            GroupBox5.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' Sets the captions and editor names for the current Language.
    ''' </summary>
    Private Sub Linguister()

        ' The EditConfig controls take their caption through CName, while the plain controls use
        ' Text.
        If Language = _Language.Chinese Then
            CheckBox1.Text = "GOV输出反向"
            GroupBox1.Text = "调速器类型"
            GroupBox3.Text = "调速控制(继电器)"
            Label1.Text = "调速接口类型"
            EditConfig_3.CName = "响应"
            EditConfig_4.CName = "增益"
            EditConfig_5.CName = "稳定度"
            EditConfig_6.CName = "不工作区"
            GroupBox2.Text = "调速控制(GOV)"
            EditConfig_1.CName = "GOV中心(SW1)"
            EditConfig_2.CName = "GOV范围(SW2)"
            EditConfig_7.CName = "增益"
            EditConfig_8.CName = "稳定度"
            Button3.Text = "设置"
            Button4.Text = "设置"
            Button5.Text = "设置"
            Button6.Text = "设置"
            Button1.Text = "设置"
            Button2.Text = "设置"
            Button7.Text = "设置"
            Button8.Text = "设置"
            LblC_1.Text = "出水压力"
            LblC_2.Text = "发动机转速"
            Label2.Text = "调速稳定对象"
            LblC_3.Text = "进水压力"
            GroupBox5.Text = "进水压力调速"
            EditConfig_9.CName = "稳定值"
            GroupBox6.Text = "手动调速步进"
            EditConfig_10.CName = "系数"
            GroupBox7.Text = "调速设置"
            Label9.Text = "调速接口类型"
            EditConfig_11.CName = "调速步进系数"
        ElseIf Language = _Language.TW Then
            CheckBox1.Text = "GOV輸出反向"
            GroupBox1.Text = "調速器類型"
            GroupBox3.Text = "調速控制(繼電器)"
            Label1.Text = "調速接口類型"
            EditConfig_3.CName = "響應"
            EditConfig_4.CName = "增益"
            EditConfig_5.CName = "穩定度"
            EditConfig_6.CName = "不工作區"
            GroupBox2.Text = "調速控制(GOV)"
            EditConfig_1.CName = "GOV中心(SW1)"
            EditConfig_2.CName = "GOV範圍(SW2)"
            EditConfig_7.CName = "增益"
            EditConfig_8.CName = "穩定度"
            Button3.Text = "設置"
            Button4.Text = "設置"
            Button5.Text = "設置"
            Button6.Text = "設置"
            Button1.Text = "設置"
            Button2.Text = "設置"
            Button7.Text = "設置"
            Button8.Text = "設置"
            LblC_1.Text = "出水壓力"
            LblC_2.Text = "發動機轉速"
            Label2.Text = "調速穩定對象"
            LblC_3.Text = "進水壓力"
            GroupBox5.Text = "進水壓力調速"
            EditConfig_9.CName = "穩定值"
            GroupBox6.Text = "手動調速步進"
            EditConfig_10.CName = "係數"
            GroupBox7.Text = "調速設置"
            Label9.Text = "調速接口類型"
            EditConfig_11.CName = "調速步進係數"
        Else
            CheckBox1.Text = "GOV Output Reverse"
            GroupBox1.Text = "Adjust Speed Type"
            GroupBox3.Text = "Relay Control"
            Label1.Text = "Adjust Speed Type"
            EditConfig_3.CName = "Response"
            EditConfig_4.CName = "Gain"
            EditConfig_5.CName = "Stability"
            EditConfig_6.CName = "Dead Band"
            GroupBox2.Text = "GOV Control"
            EditConfig_1.CName = "GOV SW1"
            EditConfig_2.CName = "GOV SW2"
            EditConfig_7.CName = "Gain"
            EditConfig_8.CName = "Stability"
            Button3.Text = "Set"
            Button4.Text = "Set"
            Button5.Text = "Set"
            Button6.Text = "Set"
            Button1.Text = "Set"
            Button2.Text = "Set"
            Button7.Text = "Set"
            Button8.Text = "Set"
            LblC_1.Text = "Outlet Pressure"
            LblC_2.Text = "Engine Speed"
            Label2.Text = "Adjust Speed Object"
            LblC_3.Text = "Inlet Pressure"
            GroupBox5.Text = "Inlet Pressure"
            EditConfig_9.CName = "Stability"
            GroupBox6.Text = "Manual Adjust Speed Step"
            EditConfig_10.CName = "Coefficient"
            GroupBox7.Text = "Adjust Speed Set"
            Label9.Text = "Adj Speed Type"
            EditConfig_11.CName = "Adj Speed Ratio"
        End If

    End Sub

End Class
