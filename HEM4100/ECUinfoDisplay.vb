' Binds a set of checkboxes to three engine configuration entries, which control which ECU
' readings are displayed. On load, the form groups the checkboxes into two ordered arrays, sets
' captions for the current language, and then reads the stored values. ReadValue unpacks entry 43
' into CheckBox0 and the bits of entries 45 and 44 into the two arrays. WriteValue packs the
' checkboxes back into the same entries. The arrays must be filled in Load before either routine
' runs, or their loops hit Nothing.
Option Strict On
Option Explicit On
Imports SmartGenHEM.Common
Public Class ECUinfoDisplay
    Private sucessIndex As Byte
    ''' <summary>
    ''' Holds sixteen checkboxes, where array position i stands for bit i of configuration entry 45.
    ''' </summary>
    Private checkBoxs1 As CheckBox()
    ''' <summary>
    ''' Holds four checkboxes, where array position i stands for bit i of configuration entry 44.
    ''' </summary>
    Private checkBoxs2 As CheckBox()
    ''' <summary>
    ''' When the form becomes enabled, the shared ReadValueFlag decides whether to refresh from the
    ''' config or push the checkboxes into it. Disabling the form does nothing.
    ''' </summary>
    Private Sub ECUinfoDisplay_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled = True Then
            If ReadValueFlag = True Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closing the form always writes, so edits reach the config even without an enable change.
    ''' </summary>
    Private Sub ECUinfoDisplay_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    Private Sub ECUinfoDisplay_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Array order fixes the bit mapping: CheckBox1 is bit 0 and CheckBox16 is bit 15.
        ' Reordering the array changes what the stored value means.
        checkBoxs1 = {CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6, CheckBox7, CheckBox8, CheckBox9, CheckBox10, CheckBox11, CheckBox12, CheckBox13, CheckBox14, CheckBox15, CheckBox16}
        checkBoxs2 = {CheckBox17, CheckBox18, CheckBox19, CheckBox20}
        Linguister()
        ReadValue()

    End Sub

    Private Sub ReadValue()

        ' Only an exact value of 1 checks CheckBox0; any other value leaves it unchecked.
        CheckBox0.Checked = CType(IIf(BigConfig_Engine.ConfigList(43).IndataValue = 1, True, False), Boolean)
        Dim value As UInt16 = BigConfig_Engine.ConfigList(45).IndataValue
        For i As UInt16 = 0 To CUShort(checkBoxs1.Length - 1)
            ' For example, a value of 5 (binary 101) checks indexes 0 and 2, which are CheckBox1
            ' and CheckBox3.
            checkBoxs1(i).Checked = ((value >> i) And 1) = 1
            debugPrint(i & " " & value & " " & ((value >> i) And 1), False)
        Next
        ' Only the low four bits of entry 44 are read. Higher bits are not shown, and WriteValue
        ' rebuilds the entry from zero.
        value = BigConfig_Engine.ConfigList(44).IndataValue
        For i As UInt16 = 0 To CUShort(checkBoxs2.Length - 1)
            checkBoxs2(i).Checked = ((value >> i) And 1) = 1
            debugPrint(i & " " & value & " " & ((value >> i) And 1), False)
        Next
    End Sub

    Private Sub WriteValue()
        ' Stores 1 or 0 so that ReadValue's test for exactly 1 reads it back.
        BigConfig_Engine.ConfigList(43).IndataValue = CType(IIf(CheckBox0.Checked = True, 1, 0), UInt16)
        Dim value As UInt16 = UInt16.MaxValue
        Dim go As Boolean = False
        value = 0
        go = False
        For i As UInt16 = 0 To CUShort(checkBoxs1.Length - 1)
            If checkBoxs1(i).Checked = True Then


                ' Each power of two is added at most once, so sixteen checked boxes total 65535,
                ' which fits UInt16. For example, CheckBox1 and CheckBox3 checked give 1 + 4 = 5,
                ' the value ReadValue decodes above.
                value = CType(value + 2 ^ i, UInt16)
            End If
            debugPrint(i & " " & value, False)
        Next
        debugPrint(" " & go, False)
        ' Assigned once after the loop, so the entry receives all sixteen bits together.
        BigConfig_Engine.ConfigList(45).IndataValue = value
        value = 0
        go = False
        For i As UInt16 = 0 To CUShort(checkBoxs2.Length - 1)
            If checkBoxs2(i).Checked = True Then
                ' Same packing as above over four bits, giving at most 15.
                value = CType(value + 2 ^ i, UInt16)
            End If
            debugPrint(i & " " & value, False)
        Next
        debugPrint(" " & go, False)
        BigConfig_Engine.ConfigList(44).IndataValue = value
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

    End Sub

    ''' <summary>
    ''' Keeps CheckBox2 checked whenever CheckBox3 is unchecked.
    ''' </summary>
    Private Sub CheckBox2_Click(ByVal sender As Object, ByVal e As EventArgs)
        If CheckBox3.Checked = False Then
            CheckBox2.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Sets captions from the shared Language value: Chinese, TW, and any other value falls through
    ''' to English. Only text changes, never the bit order.
    ''' </summary>
    Private Sub Linguister()
        If Language = _Language.Chinese Then
            GroupBox1.Text = "ECU信息显示设置"
            CheckBox0.Text = ("ECU信息智能显示")
            CheckBox1.Text = ("机油温度")
            CheckBox2.Text = ("燃油温度")
            CheckBox3.Text = ("燃油压力")
            CheckBox4.Text = ("进气口温度")
            CheckBox5.Text = ("排气口温度")
            CheckBox6.Text = ("涡轮压力")
            CheckBox7.Text = ("冷却液压力")
            CheckBox8.Text = ("冷却液位")
            CheckBox9.Text = ("燃油消耗")
            CheckBox10.Text = ("累计燃油消耗")
            CheckBox11.Text = ("发动机负载率")
            CheckBox12.Text = ("发动机运行")
            CheckBox13.Text = ("进气压力")
            CheckBox14.Text = ("节气门开度")
            CheckBox15.Text = ("燃气压力")
            CheckBox16.Text = ("尾气氧含量")
            CheckBox17.Text = ("涡前温度")
            CheckBox18.Text = ("燃料阀位置")
            CheckBox19.Text = ("尿素液位")
            CheckBox20.Text = ("D+电压")
        ElseIf Language = _Language.TW Then
            GroupBox1.Text = "ECU資訊顯示設置"
            CheckBox0.Text = ("ECU資訊智能顯示")
            CheckBox1.Text = ("機油溫度")
            CheckBox2.Text = ("燃油溫度")
            CheckBox3.Text = ("燃油壓力")
            CheckBox4.Text = ("進氣口溫度")
            CheckBox5.Text = ("排氣口溫度")
            CheckBox6.Text = ("渦輪壓力")
            CheckBox7.Text = ("冷卻液壓力")
            CheckBox8.Text = ("冷卻液位")
            CheckBox9.Text = ("燃油消耗")
            CheckBox10.Text = ("累計燃油消耗")
            CheckBox11.Text = ("發動機負載率")
            CheckBox12.Text = ("發動機運行")
            CheckBox13.Text = ("進氣壓力")
            CheckBox14.Text = ("節氣門開度")
            CheckBox15.Text = ("燃氣壓力")
            CheckBox16.Text = ("尾氣氧含量")
            CheckBox17.Text = ("渦前溫度")
            CheckBox18.Text = ("燃料閥位置")
            CheckBox19.Text = ("尿素液位")
            CheckBox20.Text = ("D+電壓")
        Else
            GroupBox1.Text = "ECU Info Display Set"
            CheckBox0.Text = ("ECU Info Smart Show")
            CheckBox1.Text = ("Oil Temp")
            CheckBox2.Text = ("Fuel Temp")
            CheckBox3.Text = ("Fuel Pres.")
            CheckBox4.Text = ("Inlet Temp")
            CheckBox5.Text = ("Exhaust Temp")
            CheckBox6.Text = ("Turbo Pres.")
            CheckBox7.Text = ("Coolant Pres.")
            CheckBox8.Text = ("Coolant Level")
            CheckBox9.Text = ("Fuel Used")
            CheckBox10.Text = ("Sum Fuel Used")
            CheckBox11.Text = ("Load Ratio")
            CheckBox12.Text = ("Engine Hours")
            CheckBox13.Text = ("Int Pressure")
            CheckBox14.Text = ("Throttle Angle")
            CheckBox15.Text = ("Gas Pressure")
            CheckBox16.Text = ("Exhaust Oxygen")
            CheckBox17.Text = ("Turb Int Temp")
            CheckBox18.Text = ("Fuel Position")
            CheckBox19.Text = ("DEF Level")
            CheckBox20.Text = ("D+ Voltage")

        End If
    End Sub
End Class
