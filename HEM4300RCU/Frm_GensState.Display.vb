' Drives the generator status form: it resets the view, picks text for the current Language, turns
' raw RealTimeData values into sensor readings, and turns button and picture-box clicks into
' commands by setting ComCmd.RemoteControl. Load runs Linguister, enables Timer1, nests the
' command picture boxes and copies label captions into InputStr, OutputStr, WHStr, ConfigSensorStr
' and AlarmLbl. InitView writes InputStr, OutputStr and WHStr back onto those labels, so it relies
' on Load having filled them. The BigConfig_* lists decide which strings, units and remote buttons
' appear. Closing stops Timer1 and clears ComCmd.ReadMonitorData.
Imports SmartGenHEM.Common

Partial Public Class Frm_GensState
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Empties the shutdown, alarm and ZhiShi lists, so the next fill starts from nothing.
    ''' </summary>
    Public Sub AlarmsDisplay()
        ListShutDown.Clear()
        ListAlarm.Clear()
        ListZhiShi.Clear()
    End Sub

    Private Function getStr(ByVal index As Integer) As String
        ' Only Chinese and TW are tested here, so any other Language value falls through to the
        ' English table.
        If Language = _Language.Chinese Then
            Return Mode4300_C(index)
        ElseIf Language = _Language.TW Then
            Return Mode4300_TW(index)
        Else
            Return Mode4300_E(index)
        End If
    End Function

    Private Function GetInputString(Index As Config_Input, MonitorStr As String, ID As Byte) As String
        Dim TempStr As String
        ' The configured function number (ModValue) of the chosen input is the index into the text
        ' table for the current language.
        If Language = _Language.Chinese Then
            TempStr = Input_C(BigConfig_Input.ConfigList(Index).ModValue)
        ElseIf Language = _Language.TW Then
            TempStr = Input_TW(BigConfig_Input.ConfigList(Index).ModValue)
        Else
            TempStr = Input_E(BigConfig_Input.ConfigList(Index).ModValue)
        End If

        ' Mid from position 4 drops the first three characters and keeps the rest, so ID 3 with
        ' "abcUser" gives "3  User". Under three characters, Length - 3 is negative and Mid
        ' throws.
        TempStr = CStr(ID) + "  " + Mid(TempStr, 4, TempStr.Length - 3)
        ' When the function number is 1, a non-blank MonitorStr replaces the table text but keeps
        ' the same ID prefix. A blank or all-space MonitorStr falls back to the table text.
        If BigConfig_Input.ConfigList(Index).ModValue = 1 Then
            Return IIf(Trim(MonitorStr) = "", TempStr, CStr(ID) + "  " + MonitorStr)
        Else
            Return TempStr
        End If
    End Function

    Private Function GetOutputString(Index As Config_Output, ID As Byte) As String
        Dim TempStr As String
        If Language = _Language.Chinese Then
            TempStr = Output_C(BigConfig_Output.ConfigList(Index).ModValue)
        ElseIf Language = _Language.TW Then
            TempStr = Output_TW(BigConfig_Output.ConfigList(Index).ModValue)
        Else
            TempStr = Output_E(BigConfig_Output.ConfigList(Index).ModValue)
        End If
        ' Unlike inputs, four leading characters are dropped here, so ID 2 with "abcdRelay" gives
        ' "2  Relay". Strings under four characters make Mid throw.
        TempStr = CStr(ID) + "  " + Mid(TempStr, 5, TempStr.Length - 4)
        Return TempStr
    End Function

    Private Sub RemoteOutput(Index As Config_Output, btn1 As Windows.Forms.Button, Btn2 As Windows.Forms.Button)

        ' The pair of remote buttons is shown only when the output's function number is 24 and
        ' hidden for every other value.
        If BigConfig_Output.ConfigList(Index).ModValue = 24 Then
            btn1.Visible = True
            Btn2.Visible = True
        Else
            btn1.Visible = False
            Btn2.Visible = False
        End If
    End Sub

    Private Sub ReadConfigSensor(AuxSensorNum As UInt16, SensorType As Config_Sensor, CurveType As Config_Sensor, CurveUnit As Config_Sensor, SensorValue As JianKong, LblC As Label, LblV As Label)
        ' A type or curve value of 0 means the sensor is not configured, so both labels are greyed
        ' and the value shows the placeholder.
        If BigConfig_Sensor.ConfigList(SensorType).ModValue = 0 Or BigConfig_Sensor.ConfigList(CurveType).ModValue = 0 Then
            LblC.Enabled = False
            LblV.Enabled = False
            LblV.Text = "- - -"
        Else
            ' This is reset on every configured call, so the flow reading in Case 4 always carries
            ' mm/s.
            FlexibleFlowUnit = "mm/s"
            LblC.Enabled = True
            LblV.Enabled = True
            Select Case BigConfig_Sensor.ConfigList(SensorType).ModValue
                Case 1
                    ' Throughout this Select, raw &H7FFF shows "++++" and &H7FFE shows "####" in
                    ' place of digits. Type values outside 1 to 4 leave both labels enabled but
                    ' LblV's text unchanged.
                    If RealTimeData(SensorValue) = &H7FFF Then
                        LblV.Text = "++++℃,++++℉"
                    ElseIf RealTimeData(SensorValue) = &H7FFE Then
                        LblV.Text = "####℃,####℉"
                    Else
                        ' Fahrenheit is 32 + C × 1.8, rounded by the "###" format. If Cint16 gives
                        ' 25, the label reads "25℃,77℉".
                        LblV.Text = CStr(Cint16(RealTimeData(SensorValue))) + ("℃,") + _
                                    Format(32 + Cint16(RealTimeData(SensorValue)) * 1.8, "###") + "℉"
                    End If


                Case 2
                    ' With curve unit 3 the raw value is read as tenths of a MPa (bar), so raw 5
                    ' gives "0.5MPa(5.0bar)72.5psi,".
                    If BigConfig_Sensor.ConfigList(CurveUnit).ModValue = 3 Then
                        If RealTimeData(SensorValue) = &H7FFF Then
                            LblV.Text = "++++MPa,++++bar,++++psi"
                        ElseIf RealTimeData(SensorValue) = &H7FFE Then
                            LblV.Text = "####MPa,####bar,####psi"
                        Else
                            LblV.Text = Format(RealTimeData(SensorValue) / 10, "0.0") + "MPa(" + Format(RealTimeData(SensorValue), "0.0") + "bar)" + _
                                         Format(RealTimeData(SensorValue) * 14.5, "0.0") + "psi,"
                        End If
                    Else
                        If RealTimeData(SensorValue) = &H7FFF Then
                            LblV.Text = "++++kPa,++++bar,++++psi"
                        ElseIf RealTimeData(SensorValue) = &H7FFE Then
                            LblV.Text = "####kPa,####bar,####psi"
                        Else
                            ' In all other units the raw value is kPa, so raw 300 gives
                            ' "300kPa,3.00bar,43.50psi".
                            LblV.Text = CStr(CUInt(RealTimeData(SensorValue))) + "kPa," + _
                                        Format(RealTimeData(SensorValue) / 100, "0.00") + "bar," + _
                                        Format(RealTimeData(SensorValue) * 0.145, "0.00") + "psi"
                        End If
                    End If

                Case 3
                    If RealTimeData(SensorValue) = &H7FFF Then
                        LblV.Text = "++++%"
                    ElseIf RealTimeData(SensorValue) = &H7FFE Then
                        LblV.Text = "####%"
                    Else
                        ' Level is shown as the raw value with a percent sign and no scaling.
                        LblV.Text = CStr(CUInt(RealTimeData(SensorValue))) + "%"
                    End If

                Case 4
                    If RealTimeData(SensorValue) = &H7FFF Then
                        LblV.Text = "++++" + FlexibleFlowUnit
                    ElseIf RealTimeData(SensorValue) = &H7FFE Then
                        LblV.Text = "####" + FlexibleFlowUnit
                    Else
                        LblV.Text = CStr(CUInt(RealTimeData(SensorValue))) + FlexibleFlowUnit
                    End If

            End Select
        End If
    End Sub


    'Initialize the View of the Form
    Private Sub InitView()
        Dim lbl As Label
        ' Every control in GroupBox1, 2, 3, 5, 11 and 12 is cast to Label by this loop, so
        ' placing any other kind of control in those boxes throws InvalidCastException when the
        ' view is reset. GroupBox6 also holds PictureBox277, so only its labels are taken.
        For Each lbl In GroupBox1.Controls
            If lbl.Name.StartsWith("LblV") Then lbl.Text = "- - -"
        Next

        For Each lbl In GroupBox2.Controls
            If lbl.Name.StartsWith("LblV") Then lbl.Text = "- - -"
        Next
        For Each lbl In GroupBox3.Controls
            If lbl.Name.StartsWith("LblV") Then lbl.Text = "- - -"
        Next

        For Each lbl In GroupBox5.Controls
            If lbl.Name.StartsWith("LblV") Then lbl.Text = "- - -"
        Next

        For Each lbl In GroupBox11.Controls
            If lbl.Name.StartsWith("LblV") Then lbl.Text = "- - -"
        Next

        For Each lbl In GroupBox12.Controls
            If lbl.Name.StartsWith("LblV") Then lbl.Text = "- - -"
        Next

        For Each lbl In GroupBox6.Controls.OfType(Of Label)()
            If lbl.Name.StartsWith("LblV") Then lbl.Text = "- - -"
        Next

        ' LblV_101 and LblV_102 get date- and time-shaped placeholders, not the dash used by the
        ' other value labels.
        PictureBox277.Image = My.Resources.开关_断
        LblV_101.Text = "XX-XX-XX"
        LblV_102.Text = "XX:XX:XX"
        Dim pic As PictureBox
        ' Like the GroupBox loops, this cast needs every control in Panel_Input, and later
        ' Panel_Output, to be a PictureBox.
        For Each pic In Panel_Input.Controls
            pic.Image = My.Resources.开关_断
        Next
        Pic_Stop.Image = My.Resources.急停_断
        For Each pic In Panel_Output.Controls
            pic.Image = My.Resources.Green_Ulight
        Next
        Pic_Start.Image = My.Resources.Green_Ulight


        ' These captions were copied from the same labels in Load, so this restores the text they
        ' had at Load.
        LblC_41.Text = InputStr(0)
        LblC_42.Text = InputStr(1)
        LblC_43.Text = InputStr(2)
        LblC_44.Text = InputStr(3)
        LblC_45.Text = InputStr(4)

        LblC_81.Text = OutputStr(0)
        LblC_82.Text = OutputStr(1)
        LblC_83.Text = OutputStr(2)
        LblC_84.Text = OutputStr(3)
        LblC_85.Text = OutputStr(4)
        LblC_86.Text = OutputStr(5)

        LblC_1201.Text = WHStr(0)
        LblC_1202.Text = WHStr(1)
        LblC_1203.Text = WHStr(2)
        LblC_1204.Text = WHStr(3)
        LblC_1205.Text = WHStr(4)
        LblC_1206.Text = WHStr(5)
        LblC_1207.Text = WHStr(6)
        LblC_1208.Text = WHStr(7)
        LblC_1209.Text = WHStr(8)
        LblC_1210.Text = WHStr(9)
        LblC_1211.Text = WHStr(10)
        LblC_1212.Text = WHStr(11)
        LblC_1213.Text = WHStr(12)
        LblC_1214.Text = WHStr(13)
        LblC_1215.Text = WHStr(14)

        ' Only alarm labels 1, 4 and 5 are hidden here, matching the AlarmLbl slots 0, 3 and 4
        ' that Load fills.
        ListBox1.Visible = False

        ListBox4.Visible = False
        ListBox5.Visible = False
        Lbl_Alarm1.Visible = False


        Lbl_Alarm4.Visible = False
        Lbl_Alarm5.Visible = False

        ' The four LEDs start grey until live data updates them.
        PictureBox6.Image = My.Resources.Led_Q_gray
        PictureBox7.Image = My.Resources.Led_Q_gray
        PictureBox8.Image = My.Resources.Led_Q_gray
        PictureBox9.Image = My.Resources.Led_Q_gray


    End Sub


    Private Sub Frm_GensState_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing the form clears the ReadMonitorData flag. The timer is stopped too, since the
        ' form does not dispose it and a later tick would set the flag again.
        Timer1.Enabled = False
        ComCmd.ReadMonitorData = False

    End Sub


    Private Sub Frm_GensState_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Linguister runs before the captions are copied below, so the stored strings are the
        ' label texts at that point.
        Linguister()
        Timer1.Enabled = True


        ' Making each small picture box a child of a larger one places its Location (3, 2)
        ' relative to that parent. A Transparent BackColor then shows the parent's image through
        ' it.
        PictureBox1.Controls.Add(PictureBox10)
        PictureBox2.Controls.Add(PictureBox11)
        PictureBox3.Controls.Add(PictureBox12)
        PictureBox4.Controls.Add(PictureBox13)
        PictureBox5.Controls.Add(PictureBox14)

        PictureBox15.Controls.Add(PictureBox16)

        PictureBox17.Controls.Add(PictureBox18)

        PictureBox10.Location = New Point(3, 2)
        PictureBox11.Location = New Point(3, 2)
        PictureBox12.Location = New Point(3, 2)
        PictureBox13.Location = New Point(3, 2)
        PictureBox14.Location = New Point(3, 2)
        PictureBox16.Location = New Point(3, 2)
        PictureBox18.Location = New Point(3, 2)

        ConfigSensorStr(0) = LblC_22.Text
        ConfigSensorStr(1) = LblC_23.Text
        ConfigSensorStr(2) = LblC_24.Text
        ConfigSensorStr(3) = LblC_25.Text
        ConfigSensorStr(4) = LblC_26.Text
        ConfigSensorStr(5) = LblC_27.Text


        InputStr(0) = LblC_41.Text
        InputStr(1) = LblC_42.Text
        InputStr(2) = LblC_43.Text
        InputStr(3) = LblC_44.Text
        InputStr(4) = LblC_45.Text
        ' The input captions are widened to a fixed 200 pixels so longer names built by
        ' GetInputString are not cut off.
        LblC_41.Width = 200
        LblC_42.Width = 200
        LblC_43.Width = 200
        LblC_44.Width = 200
        LblC_45.Width = 200

        OutputStr(0) = LblC_81.Text
        OutputStr(1) = LblC_82.Text
        OutputStr(2) = LblC_83.Text
        OutputStr(3) = LblC_84.Text
        OutputStr(4) = LblC_85.Text
        OutputStr(5) = LblC_86.Text

        AlarmLbl(0) = Lbl_Alarm1.Text
        AlarmLbl(3) = Lbl_Alarm4.Text
        AlarmLbl(4) = Lbl_Alarm5.Text

        WHStr(0) = LblC_1201.Text
        WHStr(1) = LblC_1202.Text
        WHStr(2) = LblC_1203.Text
        WHStr(3) = LblC_1204.Text
        WHStr(4) = LblC_1205.Text

        WHStr(5) = LblC_1206.Text
        WHStr(6) = LblC_1207.Text
        WHStr(7) = LblC_1208.Text
        WHStr(8) = LblC_1209.Text
        WHStr(9) = LblC_1210.Text
        WHStr(10) = LblC_1211.Text
        WHStr(11) = LblC_1212.Text
        WHStr(12) = LblC_1213.Text
        WHStr(13) = LblC_1214.Text
        WHStr(14) = LblC_1215.Text

    End Sub


    Private Sub Btn_11_Click(sender As Object, e As EventArgs) Handles Btn_82.Click, Btn_81.Click, Btn_72.Click, Btn_71.Click, Btn_62.Click, Btn_61.Click, Btn_52.Click, Btn_51.Click, Btn_42.Click, Btn_41.Click, Btn_32.Click, Btn_31.Click, Btn_22.Click, Btn_21.Click, Btn_12.Click, Btn_11.Click
        Try
            Dim btn As Button = CType(sender, Button)
            ' Every button ending in 1 sends its command with RemoteContorlFlag 1. Its partner
            ' ending in 2 sends the same command with the flag set back to 0.
            RemoteContorlFlag = 1
            ' WorkNum is moved to 3 unless it is already 4, which is left untouched.
            If Not WorkNum = 4 Then WorkNum = 3
            ' Buttons are matched by Name string, so two controls sharing a name would both take
            ' the first matching branch.
            Select Case btn.Name
                Case Btn_11.Name
                    ComCmd.RemoteControl = RemoteCom.FuHe1Tai1Tai

                Case Btn_12.Name
                    RemoteContorlFlag = 0
                    ComCmd.RemoteControl = RemoteCom.FuHe1Tai1Tai

                Case Btn_21.Name
                    ComCmd.RemoteControl = RemoteCom.FuHe2Tai1Tai

                Case Btn_22.Name
                    RemoteContorlFlag = 0
                    ComCmd.RemoteControl = RemoteCom.FuHe2Tai1Tai

                Case Btn_31.Name
                    ComCmd.RemoteControl = RemoteCom.FuHe1Tai2Tai

                Case Btn_32.Name
                    RemoteContorlFlag = 0
                    ComCmd.RemoteControl = RemoteCom.FuHe1Tai2Tai

                Case Btn_41.Name
                    ComCmd.RemoteControl = RemoteCom.FuHe2Tai2Tai

                Case Btn_42.Name
                    RemoteContorlFlag = 0
                    ComCmd.RemoteControl = RemoteCom.FuHe2Tai2Tai

                Case Btn_51.Name
                    ComCmd.RemoteControl = RemoteCom.LiangHeFuHe1WeMei

                Case Btn_52.Name
                    RemoteContorlFlag = 0
                    ComCmd.RemoteControl = RemoteCom.LiangHeFuHe1WeMei

                Case Btn_61.Name
                    ComCmd.RemoteControl = RemoteCom.LiangHeFuHe2WeMei

                Case Btn_62.Name
                    RemoteContorlFlag = 0
                    ComCmd.RemoteControl = RemoteCom.LiangHeFuHe2WeMei

                Case Btn_71.Name
                    ComCmd.RemoteControl = RemoteCom.LiangHeFuHe1WeNoMei

                Case Btn_72.Name
                    RemoteContorlFlag = 0
                    ComCmd.RemoteControl = RemoteCom.LiangHeFuHe1WeNoMei

                Case Btn_81.Name
                    ComCmd.RemoteControl = RemoteCom.LiangHeFuHe2WeNoMei

                Case Btn_82.Name
                    RemoteContorlFlag = 0
                    ComCmd.RemoteControl = RemoteCom.LiangHeFuHe2WeNoMei

            End Select

        Catch ex As Exception
            ' Any exception is reported in a message box titled ModName instead of being rethrown,
            ' so the click handler never fails the form.
            MsgBox(ex.ToString, MsgBoxStyle.Information, ModName)
        End Try

    End Sub

    Private Sub PictureBox10_Click(sender As Object, e As EventArgs) Handles PictureBox10.Click, PictureBox14.Click, PictureBox16.Click, PictureBox18.Click
        Dim btn As PictureBox = CType(sender, PictureBox)
        ' Each of the four nested picture boxes maps to a single command, and only the last
        ' click's command stays in ComCmd.RemoteControl.
        Select Case btn.Name
            Case PictureBox10.Name
                ComCmd.RemoteControl = RemoteCom.StopMachine

            Case PictureBox14.Name
                ComCmd.RemoteControl = RemoteCom.Start

            Case PictureBox16.Name
                ComCmd.RemoteControl = RemoteCom.LiangHeFuHe

            Case PictureBox18.Name
                ComCmd.RemoteControl = RemoteCom.StopAlarm
        End Select
    End Sub
    Private Sub PictureBox10_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox10.MouseDown, PictureBox14.MouseDown, PictureBox16.MouseDown, PictureBox18.MouseDown
        Dim btn As PictureBox = CType(sender, PictureBox)
        ' Pressing shows a stronger tint (alpha 100) than hovering (alpha 50), giving press
        ' feedback.
        btn.BackColor = Color.FromArgb(100, 172, 0, 247)

    End Sub

    Private Sub SetTip(ByRef pic As PictureBox, str_C As String, str_TW As String, str_E As String)
        ' Follows the same language choice as getStr, with English as the fallback for any other
        ' Language.
        If Language = _Language.Chinese Then
            ToolTip1.SetToolTip(pic, str_C)
        ElseIf Language = _Language.TW Then
            ToolTip1.SetToolTip(pic, str_TW)
        Else
            ToolTip1.SetToolTip(pic, str_E)
        End If
    End Sub
    Private Sub PictureBox10_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox10.MouseEnter, PictureBox14.MouseEnter, PictureBox16.MouseEnter, PictureBox18.MouseEnter
        Dim btn As PictureBox = CType(sender, PictureBox)
        btn.BackColor = Color.FromArgb(50, 172, 0, 247)
        btn.Cursor = Cursors.Hand
        Select Case btn.Name
            Case PictureBox10.Name
                SetTip(btn, "停机", "停機", "Stop")
            Case PictureBox14.Name
                SetTip(btn, "开机", "開機", "Start")
            Case PictureBox16.Name
                ' The load/unload and alarm-reset tips pass the same Chinese text for all three
                ' languages.
                SetTip(btn, "加卸载", "加卸载", "加卸载")
            Case PictureBox18.Name
                SetTip(btn, "报警复位", "报警复位", "报警复位")
        End Select
    End Sub

    Private Sub PictureBox10_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox10.MouseLeave, PictureBox14.MouseLeave, PictureBox16.MouseLeave, PictureBox18.MouseLeave
        Dim btn As PictureBox = CType(sender, PictureBox)
        ' Transparent lets the parent picture box's image show through again once the pointer
        ' leaves.
        btn.BackColor = Color.Transparent
    End Sub
    Private Sub PictureBox10_MouseUp(sender As Object, e As MouseEventArgs) Handles PictureBox10.MouseUp, PictureBox14.MouseUp, PictureBox16.MouseUp, PictureBox18.MouseUp
        Dim btn As PictureBox = CType(sender, PictureBox)
        ' Releasing returns to the hover tint, since the pointer is still over the control.
        btn.BackColor = Color.FromArgb(50, 172, 0, 247)
    End Sub

    Private Sub Frm_GensState_Resize(sender As Object, e As EventArgs) Handles Me.Resize

        If Me.Width > Panel1.Width Then
            ' Centres Panel1 horizontally, for example form width 1000 and panel width 800 give
            ' Left 100. CInt rounds halves to even, so 100.5 gives 100.
            Panel1.Left = CInt((Me.Width - Panel1.Width) / 2)
        Else
            ' When the form is not wider than the panel, the panel is pinned 10 pixels from the
            ' left edge.
            Panel1.Left = 10

        End If

    End Sub


End Class
