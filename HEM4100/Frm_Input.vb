Imports SmartGenHEM
''' <summary>
''' Digital inputs 1 to 5: BigConfig_Input, fifteen words each from 15 * (n - 1): function (+0),
''' active type (+1), arming (+2), action (+3), delay in tenths of a second (+4) and the label
''' (+5, ten words, kept as 开关量输入口n显示字符串, shown for the user configured function).
''' </summary>
Public Class Frm_Input
    Private ReadOnly TxtLabel(4) As TextBox

    Protected Overrides Sub AddRows()
        For n As Integer = 1 To 5
            Dim B As Integer = 15 * (n - 1)
            Dim Body As Panel = AddSection("输入口" & n, "輸入口" & n, "Digital Input " & n)
            AddCombo(Body, BigConfig_Input, B, "功能", "功能", "Function", Input_C, Input_TW, Input_E)
            AddCombo(Body, BigConfig_Input, B + 1, "有效类型", "有效類型", "Active Type", InputAV_C, InputAV_TW, InputAV_E)
            AddCombo(Body, BigConfig_Input, B + 2, "有效范围", "有效範圍", "Arming", InputRanage_C, InputRanage_TW, InputRanage_E)
            AddCombo(Body, BigConfig_Input, B + 3, "动作", "動作", "Action", InputAT_C, InputAT_TW, InputAT_E)
            AddEdit(Body, BigConfig_Input, B + 4, "延时值", "延時值", "Delay", "s", 0, 20, 1)
            TxtLabel(n - 1) = AddText(Body, "显示内容", "顯示內容", "Display Text")
        Next
    End Sub

    Protected Overrides Sub ReadValue()
        MyBase.ReadValue()
        For n As Integer = 0 To 4
            TxtLabel(n).Text = GetLabel(6 + n)
        Next
    End Sub

    Protected Overrides Sub WriteValue()
        MyBase.WriteValue()
        For n As Integer = 0 To 4
            SetLabelText(6 + n, TxtLabel(n).Text)
        Next
    End Sub

End Class
