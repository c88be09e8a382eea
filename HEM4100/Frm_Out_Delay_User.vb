Imports SmartGenHEM
''' <summary>
''' Custom period output n of 6, n taken from the page's title: BigConfig_Output, six words from
''' 12 + 6 * (n - 1): the engine state the period belongs to (+0), the delay from the start of
''' that state (+1) and how long the output stays on (+2). +3 to +5 are kept as they are.
''' </summary>
Public Class Frm_Out_Delay_User

    Protected Overrides Sub AddRows()
        Dim n As Integer = GetsNumber(Me.Text)
        Dim B As Integer = 12 + 6 * (n - 1)
        Dim Body As Panel = AddSection("时间段设置", "時間段設置", "Period Set")
        AddCombo(Body, BigConfig_Output, B, "输出时间段", "輸出時間段", "Output Period", GensState4100_C, GensState4100_TW, GensState4100_E)
        AddEdit(Body, BigConfig_Output, B + 1, "延时输出时间", "延時輸出時間", "Delay", "s", 0, 3600)
        AddEdit(Body, BigConfig_Output, B + 2, "输出时间", "輸出時間", "Output Time", "s", 0, 3600)
    End Sub

End Class
