Imports SmartGenHEM
''' <summary>
''' Combined outputs n and n + 1 (1-2, 3-4 or 5-6, from the page's title): BigConfig_Output, six
''' words each from 48 + 6 * (n - 1), after the six custom periods. Each output closes on
''' (OR condition 1 or OR condition 2) and the AND condition; each condition is an output function
''' and whether it counts while active or while inactive.
''' </summary>
Public Class Frm_Out_Relay_Com

    Protected Overrides Sub AddRows()
        ' The title holds both numbers, as "1-2", so GetsNumber gives 12.
        Dim First As Integer = GetsNumber(Me.Text) \ 10
        For n As Integer = First To First + 1
            Dim B As Integer = 48 + 6 * (n - 1)
            Dim Body As Panel = AddSection("自定义组合输出" & n, "自定義組合輸出" & n, "Custom Combined " & n)
            AddCombo(Body, BigConfig_Output, B, "或条件1", "或條件1", "OR Condition 1", OutputList(0), OutputList(1), OutputList(2))
            AddCombo(Body, BigConfig_Output, B + 1, "或条件1有效类型", "或條件1有效類型", "OR Condition 1 Closes When", OutputAndAV_C, OutputAndAV_TW, OutputAndAV_E)
            AddCombo(Body, BigConfig_Output, B + 2, "或条件2", "或條件2", "OR Condition 2", OutputList(0), OutputList(1), OutputList(2))
            AddCombo(Body, BigConfig_Output, B + 3, "或条件2有效类型", "或條件2有效類型", "OR Condition 2 Closes When", OutputAndAV_C, OutputAndAV_TW, OutputAndAV_E)
            AddCombo(Body, BigConfig_Output, B + 4, "与条件", "與條件", "AND Condition", OutputList(0), OutputList(1), OutputList(2))
            AddCombo(Body, BigConfig_Output, B + 5, "与条件有效类型", "與條件有效類型", "AND Condition Closes When", OutputAndAV_C, OutputAndAV_TW, OutputAndAV_E)
        Next
    End Sub

End Class
