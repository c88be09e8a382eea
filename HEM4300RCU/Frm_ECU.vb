' Binds three entries of the engine configuration list to check boxes on this form. Entry 47
' drives a single on/off box, entry 48 is a 16-bit mask spread over CheckBox1 to CheckBox16, and
' entry 49 is a mask whose low four bits map to CheckBox17 to CheckBox20. ReadValue copies the
' stored values into the boxes, and WriteValue packs the boxes back into the list. ReadValue runs
' on load and on re-enable, and WriteValue runs on closing and on re-enable, depending on
' ReadValueFlag.
Imports SmartGenHEM

Public Class Frm_ECU
    ''' <summary>
    ''' Index i of this array stands for bit i of entry 48.
    ''' </summary>
    Dim chks() As CheckBox
    Dim chks1() As CheckBox


    Private Sub Frm_ECU_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The arrays must be filled before ReadValue runs, because ReadValue indexes them.
        chks = New CheckBox() {Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8, Me.CheckBox9, Me.CheckBox10, Me.CheckBox11, Me.CheckBox12, Me.CheckBox13, Me.CheckBox14, Me.CheckBox15, Me.CheckBox16}
        chks1 = New CheckBox() {Me.CheckBox17, Me.CheckBox18, Me.CheckBox19, Me.CheckBox20, Me.CheckBox21}

        Linguister()

        ReadValue()


    End Sub
    ''' <summary>
    ''' Only acts when the form becomes enabled again. ReadValueFlag then chooses between reloading
    ''' the boxes from the list and saving them into it.
    ''' </summary>
    Private Sub Frm_ECU_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Saves the boxes on close so that edits reach the configuration list.
    ''' </summary>
    Private Sub Frm_ECU_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        WriteValue()

    End Sub
    Private Sub ReadValue()

        ' Only a stored value of exactly 1 checks the box; any other value clears it.
        CheckBox22.Checked = IIf(BigConfig_Engine.ConfigList(47).IndataValue = 1, True, False)


        Dim v As UInt16
        v = BigConfig_Engine.ConfigList(48).IndataValue
        For i As Byte = 0 To 15
            ' Shifts the mask right by i and tests the lowest bit. For example, v = 5 checks
            ' chks(0) and chks(2) and clears the rest.
            chks(i).Checked = CBool(v >> (i And 15) And 1)
        Next

        Dim v1 As UInt16
        v1 = BigConfig_Engine.ConfigList(49).IndataValue
        For i As Byte = 0 To 3
            ' Only the low four bits are read, into the first four entries of chks1.
            chks1(i).Checked = CBool(v1 >> (i And 15) And 1)
        Next
    End Sub
    Private Sub WriteValue()
        BigConfig_Engine.ConfigList(47).IndataValue = IIf(CheckBox22.Checked, 1, 0)

        Dim v As UInt16

        ' Walks from the highest bit down, so each doubling moves earlier bits up and chks(i) ends
        ' at bit i. With only CheckBox1 and CheckBox3 checked, the result is 5. The counter is
        ' signed so that a step of -1 can be held.
        For i As SByte = 15 To 0 Step -1

            v = v * 2 + IIf(chks(i).Checked, 1, 0)

        Next
        BigConfig_Engine.ConfigList(48).IndataValue = v


        Dim v1 As UInt16
        ' Starts from zero, so an unchecked box leaves its bit clear whatever mask it is ANDed
        ' with.
        v1 = 0

        v1 = IIf(chks1(0).Checked, v1 Or &H1, v1 And &HFFFE)
        v1 = IIf(chks1(1).Checked, v1 Or &H2, v1 And &HFFFD)
        v1 = IIf(chks1(2).Checked, v1 Or &H4, v1 And &HFFF7)
        v1 = IIf(chks1(3).Checked, v1 Or &H8, v1 And &HFFE7)


        BigConfig_Engine.ConfigList(49).IndataValue = v1

    End Sub
    Private Sub Linguister()
        ' Any language other than the two Chinese variants falls through to English captions.
        If Common.Language = Common._Language.Chinese Then
            CheckBox22.Text = "ECU数据显示"
            CheckBox1.Text = "D+电压"
            CheckBox2.Text = "机油温度"
            CheckBox3.Text = "燃油温度"
            CheckBox4.Text = "燃油压力"
            CheckBox5.Text = "进气口温度"
            CheckBox6.Text = "排气口温度"
            CheckBox7.Text = "涡轮压力"
            CheckBox8.Text = "冷却液压力"
            CheckBox9.Text = "冷却液位"
            CheckBox10.Text = "燃油消耗"
            CheckBox11.Text = "累计燃油消耗"
            CheckBox12.Text = "发动机负载率"
            CheckBox13.Text = "扭矩百分比"
            CheckBox14.Text = "燃油中有水"
            CheckBox15.Text = "尿素液位"
            CheckBox16.Text = "DPF烟尘负载率"
            CheckBox17.Text = "SCR进气温度"
            CheckBox18.Text = "SCR出口温度"
            CheckBox19.Text = "ECU累计运行时间"
            CheckBox20.Text = "DPF出口温度"
        ElseIf Common.Language = Common._Language.TW Then
            CheckBox22.Text = "ECU數據顯示"
            CheckBox1.Text = "D+電壓"
            CheckBox2.Text = "機油溫度"
            CheckBox3.Text = "燃油溫度"
            CheckBox4.Text = "燃油壓力"
            CheckBox5.Text = "進氣口溫度"
            CheckBox6.Text = "排氣口溫度"
            CheckBox7.Text = "渦輪壓力"
            CheckBox8.Text = "冷却液壓力"
            CheckBox9.Text = "冷却液位"
            CheckBox10.Text = "燃油消耗"
            CheckBox11.Text = "累計燃油消耗"
            CheckBox12.Text = "發動機負載率"
            CheckBox13.Text = "扭矩百分比"
            CheckBox14.Text = "燃油中有水"
            CheckBox15.Text = "尿素液位"
            CheckBox16.Text = "DPF烟塵負載率"
            CheckBox17.Text = "SCR進氣溫度"
            CheckBox18.Text = "SCR出口溫度"
            CheckBox19.Text = "ECU累計運行時間"
            CheckBox20.Text = "DPF出口溫度"
        Else
            CheckBox22.Text = "ECU Info Smart Show"
            CheckBox1.Text = "D+ Voltage"
            CheckBox2.Text = "Oil Temp"
            CheckBox3.Text = "Fuel Temp"
            CheckBox4.Text = "Fuel Press"
            CheckBox5.Text = "Inlet Temp"
            CheckBox6.Text = "Exhaust Temp"
            CheckBox7.Text = "Turbo Press"
            CheckBox8.Text = "Coolant Press"
            CheckBox9.Text = "CoolantLevel"
            CheckBox10.Text = "Fuel Used"
            CheckBox11.Text = "Sum Fuel Used"
            CheckBox12.Text = "Load Ratio"
            CheckBox13.Text = "Torque Percent"
            CheckBox14.Text = "Water In Fuel"
            CheckBox15.Text = "DEF Level"
            CheckBox16.Text = "DPF Soot Load"
            CheckBox17.Text = "SCR Intake Temp"
            CheckBox18.Text = "SCR Outlet Temp"
            CheckBox19.Text = "ECU Total Time"
            CheckBox20.Text = "DPF Outlet Temp"
        End If
    End Sub


    Private Sub CheckBox22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox22.CheckedChanged

    End Sub
End Class
