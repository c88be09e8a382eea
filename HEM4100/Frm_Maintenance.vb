Imports SmartGenHEM
''' <summary>
''' The five maintenance reminders: BigConfig_Maintenance, twenty words each from 20 * (n - 1):
''' enable (+0), maintenance time (+1) and its action (+2), a first and a second earlier notice
''' with their actions (+3 to +6), what the time is counted by (+7), and the label (+10, ten
''' words, kept as 维护n标签). +8 and +9 are kept as they are.
''' </summary>
Public Class Frm_Maintenance
    Private ReadOnly TxtLabel(4) As TextBox

    Protected Overrides Sub AddRows()
        For n As Integer = 1 To 5
            Dim B As Integer = 20 * (n - 1)
            Dim Body As Panel = AddSection("维护" & n, "維護" & n, "Maintenance " & n, BigConfig_Maintenance, B)
            AddEdit(Body, BigConfig_Maintenance, B + 1, "维护时间", "維護時間", "Maintenance Time", "h", 0, 65535)
            AddCombo(Body, BigConfig_Maintenance, B + 2, "到期动作", "到期動作", "Due Action", MaintainActionType_C, MaintainActionType_TW, MaintainActionType_E)
            AddEdit(Body, BigConfig_Maintenance, B + 3, "第一次提前提示时间", "第一次提前提示時間", "First Notice Before", "h", 0, 65535)
            AddCombo(Body, BigConfig_Maintenance, B + 4, "第一次提示动作", "第一次提示動作", "First Notice Action", MaintainActionType_C, MaintainActionType_TW, MaintainActionType_E)
            AddEdit(Body, BigConfig_Maintenance, B + 5, "第二次提前提示时间", "第二次提前提示時間", "Second Notice Before", "h", 0, 65535)
            AddCombo(Body, BigConfig_Maintenance, B + 6, "第二次提示动作", "第二次提示動作", "Second Notice Action", MaintainActionType_C, MaintainActionType_TW, MaintainActionType_E)
            AddCombo(Body, BigConfig_Maintenance, B + 7, "计时方式", "計時方式", "Counted By", ClockType_C, ClockType_TW, ClockType_E)
            TxtLabel(n - 1) = AddText(Body, "维护标签", "維護標籤", "Label")
        Next
    End Sub

    Protected Overrides Sub ReadValue()
        MyBase.ReadValue()
        For n As Integer = 0 To 4
            TxtLabel(n).Text = GetLabel(11 + n)
        Next
    End Sub

    Protected Overrides Sub WriteValue()
        MyBase.WriteValue()
        For n As Integer = 0 To 4
            SetLabelText(11 + n, TxtLabel(n).Text)
        Next
    End Sub

End Class
