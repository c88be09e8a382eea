Imports SmartGenHEM
''' <summary>
''' Relay outputs 1 to 6: BigConfig_Output 0-11, two words each, the output type (N/O or N/C)
''' and then the function, whose list is the model's own (HEM4000 numbers them differently).
''' The words from 12 on hold the custom period and combined outputs.
''' </summary>
Public Class Frm_Output

    Protected Overrides Sub AddRows()
        For n As Integer = 1 To 6
            Dim Body As Panel = AddSection("输出口" & n, "輸出口" & n, "Relay Output " & n)
            AddCombo(Body, BigConfig_Output, 2 * n - 1, "功能", "功能", "Function", OutputList(0), OutputList(1), OutputList(2))
            AddCombo(Body, BigConfig_Output, 2 * n - 2, "输出类型", "輸出類型", "Output Type", OutputAV_C, OutputAV_TW, OutputAV_E)
        Next
    End Sub

End Class
