Imports SmartGenHEM
''' <summary>
''' The curve dialog the sensor pages open: the eight points of one curve in BigConfig_Sensor,
''' X (what the sensor gives) in eight words and Y (the value shown) in the eight that follow.
''' The page sets Curve_Caption (its title), Curve_Type and Curve_CommBox (its curve type list)
''' first. A number 1 to 6 in the caption is the flexible sensor; otherwise the temperature curve
''' type gives sensor 1 and the others sensor 2 (oil pressure), and the outlet pressure flow curve
''' lies at 292. OK stores the points; Cancel leaves them.
''' </summary>
Public Class Frm_curve
    Private ReadOnly XNums(7), YNums(7) As NumericUpDown
    Private XFirst, YFirst As Integer
    ''' <summary>
    ''' Current and voltage curves keep X in tenths (mA, V).
    ''' </summary>
    Private XScale As Integer = 1
    ''' <summary>
    ''' Y is a signed word except on the flow curve.
    ''' </summary>
    Private YSigned As Boolean = True

    Private Sub Frm_curve_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim n As Integer = GetsNumber(Curve_Caption)
        If Curve_Type = CurveType.流量曲线_出水压力 Then
            XFirst = 292
            YFirst = 300
            YSigned = False
        Else
            Dim B As Integer
            If n >= 1 And n <= 6 Then
                B = Frm_Sensor.SensorBlock(n - 1)
            ElseIf Curve_Type = CurveType.温度曲线 Then
                B = 0
            Else
                B = 52
            End If
            XFirst = B + 18
            YFirst = B + 26
            If Curve_CommBox IsNot Nothing AndAlso (Curve_CommBox.SelectedIndex = 2 Or Curve_CommBox.SelectedIndex = 3) Then XScale = 10
        End If

        For i As Integer = 0 To 7
            XNums(i) = New NumericUpDown With {.Width = 120}
            YNums(i) = New NumericUpDown With {.Width = 120}
            TableLayoutPanel1.Controls.Add(New Label With {.Text = CStr(i + 1), .AutoSize = True, .Anchor = AnchorStyles.Left}, 0, i + 1)
            TableLayoutPanel1.Controls.Add(XNums(i), 1, i + 1)
            TableLayoutPanel1.Controls.Add(YNums(i), 2, i + 1)
            ' Limits and values are set once the boxes are on the form, and the decimals last, so
            ' the text shows every value, 0 included.
            XNums(i).Maximum = 65535D / XScale
            XNums(i).Increment = 1D / XScale
            XNums(i).Value = BigConfig_Sensor.ConfigList(XFirst + i).IndataValue / XScale
            XNums(i).DecimalPlaces = IIf(XScale = 1, 0, 1)
            If YSigned Then
                YNums(i).Minimum = -32768
                YNums(i).Maximum = 32767
                YNums(i).Value = Cint16(BigConfig_Sensor.ConfigList(YFirst + i).IndataValue)
            Else
                YNums(i).Maximum = 65535
                YNums(i).Value = BigConfig_Sensor.ConfigList(YFirst + i).IndataValue
            End If
            YNums(i).DecimalPlaces = 0
        Next
        Linguister()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        For i As Integer = 0 To 7
            BigConfig_Sensor.ConfigList(XFirst + i).IndataValue = CUShort(XNums(i).Value * XScale)
            If YSigned Then
                BigConfig_Sensor.ConfigList(YFirst + i).IndataValue = Cuint16(CShort(YNums(i).Value))
            Else
                BigConfig_Sensor.ConfigList(YFirst + i).IndataValue = CUShort(YNums(i).Value)
            End If
        Next
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' X is named after the curve type (resistance, current or voltage), Y after the sensor.
    ''' Any language other than the two Chinese ones gets English.
    ''' </summary>
    Private Sub Linguister()
        Dim XUnit As String = "Ω", YUnit As String
        If Curve_CommBox IsNot Nothing Then
            Label1.Text = Curve_CommBox.Text
            If Curve_CommBox.SelectedIndex = 2 Then XUnit = "mA"
            If Curve_CommBox.SelectedIndex = 3 Then XUnit = "V"
        End If
        Select Case Curve_Type
            Case CurveType.温度曲线
                YUnit = "℃"
            Case CurveType.液位曲线
                YUnit = "%"
            Case CurveType.流量曲线_出水压力
                XUnit = "kPa"
                YUnit = "m³/h"
            Case Else
                YUnit = "kPa"
        End Select

        If Language = _Language.Chinese Then
            Me.Text = Curve_Caption & " - 曲线"
            If Curve_CommBox Is Nothing Then Label1.Text = "出水压力与流量曲线"
            Label2.Text = "点"
            Label3.Text = IIf(XUnit = "kPa", "出水压力", IIf(XUnit = "Ω", "电阻", IIf(XUnit = "mA", "电流", "电压"))) & "(" & XUnit & ")"
            Label4.Text = IIf(XUnit = "kPa", "流量", "数值") & "(" & YUnit & ")"
            Button1.Text = "确定"
            Button2.Text = "取消"
        ElseIf Language = _Language.TW Then
            Me.Text = Curve_Caption & " - 曲綫"
            If Curve_CommBox Is Nothing Then Label1.Text = "出水壓力與流量曲綫"
            Label2.Text = "點"
            Label3.Text = IIf(XUnit = "kPa", "出水壓力", IIf(XUnit = "Ω", "電阻", IIf(XUnit = "mA", "電流", "電壓"))) & "(" & XUnit & ")"
            Label4.Text = IIf(XUnit = "kPa", "流量", "數值") & "(" & YUnit & ")"
            Button1.Text = "確定"
            Button2.Text = "取消"
        Else
            Me.Text = Curve_Caption & " - Curve"
            If Curve_CommBox Is Nothing Then Label1.Text = "Outlet Pressure to Flow Curve"
            Label2.Text = "Point"
            Label3.Text = IIf(XUnit = "kPa", "Outlet Pressure", IIf(XUnit = "Ω", "Resistance", IIf(XUnit = "mA", "Current", "Voltage"))) & "(" & XUnit & ")"
            Label4.Text = IIf(XUnit = "kPa", "Flow", "Value") & "(" & YUnit & ")"
            Button1.Text = "OK"
            Button2.Text = "Cancel"
        End If
    End Sub

End Class
