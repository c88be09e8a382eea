Imports SmartGenHEM
''' <summary>
''' Settings page for the curves of the programmable sensors 1 to 6 (sensors 3 to 8 of
''' BigConfig_Sensor): row k edits 传感器N曲线类型 (N = k + 3), and its button opens Frm_curve for
''' that sensor. Frm_curve stores the eight points in BigConfig_Sensor and sets the row's combo to
''' the stored curve it saved (1, 2 or 3).
''' </summary>
Public Class Frm_Sensor_Curve
    ''' <summary>
    ''' Filled in Load; row k of each array belongs to programmable sensor k + 1.
    ''' </summary>
    Dim Lbls() As Label
    Dim Combos() As ComboBox
    Dim Btns() As Button
    ''' <summary>
    ''' The kind (0 not used, 1 temperature, 2 pressure, 3 level, 4 vibration) and curve type
    ''' entries of sensors 3 to 8.
    ''' </summary>
    Private ReadOnly KindEntry() As Config_Sensor = {Config_Sensor.传感器3类型, Config_Sensor.传感器4类型, Config_Sensor.传感器5类型, Config_Sensor.传感器6类型, Config_Sensor.传感器7类型, Config_Sensor.传感器8类型}
    Private ReadOnly CurveEntry() As Config_Sensor = {Config_Sensor.传感器3曲线类型, Config_Sensor.传感器4曲线类型, Config_Sensor.传感器5曲线类型, Config_Sensor.传感器6曲线类型, Config_Sensor.传感器7曲线类型, Config_Sensor.传感器8曲线类型}

    Private Sub Frm_Sensor_Curve_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_Sensor_Curve_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    Private Sub Frm_Sensor_Curve_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Lbls = New Label() {Label1, Label2, Label3, Label4, Label5, Label6}
        Combos = New ComboBox() {ComboBox1, ComboBox2, ComboBox3, ComboBox4, ComboBox5, ComboBox6}
        Btns = New Button() {Button1, Button2, Button3, Button4, Button5, Button6}
        Linguister()
        ReadValue()
    End Sub

    ''' <summary>
    ''' The sensor's kind picks the curve list; a sensor not used has no list and its row is
    ''' disabled. A stored type past the list's end leaves the combo empty.
    ''' </summary>
    Private Sub ReadValue()
        For k As Integer = 0 To 5
            Dim Kind As Integer = BigConfig_Sensor.ConfigList(KindEntry(k)).IndataValue
            Select Case Kind
                Case 1
                    AddComboItem(Combos(k), TemperatureCureType_C, TemperatureCureType_TW, TemperatureCureType_E)
                Case 2
                    AddComboItem(Combos(k), PressureCureType_C, PressureCureType_TW, PressureCureType_E)
                Case 3
                    AddComboItem(Combos(k), LevelCureType_C, LevelCureType_TW, LevelCureType_E)
                Case 4
                    ' The vibration list that, like the three above, offers the custom resistance,
                    ' 4-20mA and voltage curves at 1 to 3.
                    AddComboItem(Combos(k), ZDTypeRes_C, ZDTypeRes_TW, ZDTypeRes_E)
                Case Else
                    Combos(k).Items.Clear()
            End Select
            Lbls(k).Text = SensorCaption(k, Kind)
            Combos(k).Enabled = Combos(k).Items.Count > 0
            Btns(k).Enabled = Combos(k).Enabled
            Dim CurveNum As Integer = BigConfig_Sensor.ConfigList(CurveEntry(k)).IndataValue
            Combos(k).SelectedIndex = IIf(CurveNum < Combos(k).Items.Count, CurveNum, -1)
        Next
    End Sub

    ''' <summary>
    ''' Rows with nothing selected keep their stored curve type.
    ''' </summary>
    Private Sub WriteValue()
        For k As Integer = 0 To 5
            If Combos(k).SelectedIndex >= 0 Then
                BigConfig_Sensor.ConfigList(CurveEntry(k)).IndataValue = Combos(k).SelectedIndex
            End If
        Next
    End Sub

    ''' <summary>
    ''' "可编程传感器k--温度传感器" and its translations. The caption carries the sensor's one digit,
    ''' which Frm_curve reads back (GetsNumber) to pick sensor k + 2.
    ''' </summary>
    Private Function SensorCaption(ByVal k As Integer, ByVal Kind As Integer) As String
        Dim Caption As String
        If Common.Language = Common._Language.Chinese Then
            Caption = "可编程传感器" & CStr(k + 1)
        ElseIf Common.Language = Common._Language.TW Then
            Caption = "可編程傳感器" & CStr(k + 1)
        Else
            Caption = "Programmable Sensor " & CStr(k + 1)
        End If
        If Kind >= 1 And Kind <= 4 Then
            Caption &= "--" & GetLanString(Kind, SensorType_C, SensorType_TW, SensorType_E, "")
        End If
        Return Caption
    End Function

    ''' <summary>
    ''' Opens the curve dialog for the row's sensor. The general curve (Y in mm/s) serves the
    ''' vibration sensor.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click
        Dim k As Integer = Array.IndexOf(Btns, sender)
        Select Case BigConfig_Sensor.ConfigList(KindEntry(k)).IndataValue
            Case 1
                Curve_Type = CurveType.温度曲线
            Case 2
                Curve_Type = CurveType.油压曲线
            Case 3
                Curve_Type = CurveType.液位曲线
            Case Else
                Curve_Type = CurveType.流量曲线_常规
        End Select
        Curve_Caption = Lbls(k).Text
        Curve_CommBox = Combos(k)
        Dim CurveForm As New Frm_curve
        CurveForm.ShowDialog()
    End Sub

    Private Sub Linguister()
        If Common.Language = Common._Language.Chinese Then
            GroupBox1.Text = "传感器曲线设置"
            For Each Btn As Button In Btns
                Btn.Text = "曲线设置"
            Next
        ElseIf Common.Language = Common._Language.TW Then
            GroupBox1.Text = "傳感器曲綫設置"
            For Each Btn As Button In Btns
                Btn.Text = "曲綫設置"
            Next
        Else
            GroupBox1.Text = "Sensor Curve Set"
            For Each Btn As Button In Btns
                Btn.Text = "Curve..."
            Next
        End If
    End Sub
End Class
