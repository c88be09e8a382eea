Imports SmartGenHEM
''' <summary>
''' Module settings: BigConfig_Module 0-9, and 10 on HEM4000 (its module group is read with 11
''' words). Item 3 is the controller password, written only while IFWriteContrPassword is set.
''' </summary>
Public Class Frm_Module
    ''' <summary>
    ''' The checkbox is added with no config block and index -1, so its state is carried by
    ''' IFWriteContrPassword through ReadValue and WriteValue below, not by a config word.
    ''' </summary>
    Private ChkPassword As CheckBox
    Private EditPassword As EditConfig_

    Protected Overrides Sub AddRows()
        Dim Body As Panel = AddSection("模块设置", "模塊設置", "Module Set")
        AddCombo(Body, BigConfig_Module, 0, "开机模式", "開機模式", "Power On Mode", SDModule_C, SDModule_TW, SDModule_E)
        AddEdit(Body, BigConfig_Module, 1, "模块地址", "模塊地址", "Module Address", "", 1, 254)
        AddEdit(Body, BigConfig_Module, 2, "故障显示画面切换时间", "故障顯示畫面切換時間", "Fault Screen Switch Time", "s", 0, 3600)
        ' Word 3 is skipped here because the password edit is added in its own section below.
        AddCombo(Body, BigConfig_Module, 4, "语言", "語言", "Language", Language_4100_C, Language_4100_TW, Language_4100_E)
        AddEdit(Body, BigConfig_Module, 5, "冷起动次数报警", "冷起動次數報警", "Cold Start Attempts Alarm", "", 0, 100)
        AddEdit(Body, BigConfig_Module, 6, "热起动次数报警", "熱起動次數報警", "Hot Start Attempts Alarm", "", 0, 100)
        AddEdit(Body, BigConfig_Module, 7, "起动最大次数", "起動最大次數", "Max Start Attempts", "", 0, 100)
        AddEdit(Body, BigConfig_Module, 8, "总工作请求时间", "總工作請求時間", "Total Run Request Time", "h", 0, 65535)
        AddEdit(Body, BigConfig_Module, 9, "模块工作请求时间", "模塊工作請求時間", "Module Run Request Time", "h", 0, 65535)
        ' Only HEM4000 reads the eleventh word; LoadFile keeps it within 3600.
        If ModName = "HEM4000" Then
            AddEdit(Body, BigConfig_Module, 10, "故障当量", "故障當量", "Fault Equivalent", "", 0, 3600)
        End If

        Body = AddSection("密码设置", "密碼設置", "Password Set")
        ChkPassword = AddCheck(Body, Nothing, -1, "写入控制器密码", "寫入控制器密碼", "Write Controller Password")
        EditPassword = AddEdit(Body, BigConfig_Module, 3, "控制器密码", "控制器密碼", "Controller Password", "", 0, 9999)
        ' The password edit is enabled only while the checkbox is ticked, so the password can be
        ' edited only when it is set to be written.
        AddHandler ChkPassword.CheckedChanged, Sub() EditPassword.Enabled = ChkPassword.Checked
    End Sub

    Protected Overrides Sub ReadValue()
        MyBase.ReadValue()
        ChkPassword.Checked = IFWriteContrPassword
        ' Enabled is also set directly, because CheckedChanged does not fire when Checked already
        ' equals IFWriteContrPassword.
        EditPassword.Enabled = IFWriteContrPassword
    End Sub

    Protected Overrides Sub WriteValue()
        MyBase.WriteValue()
        ' Only the flag is stored here, so the next ReadValue restores the checkbox and the edit's
        ' enabled state.
        IFWriteContrPassword = ChkPassword.Checked
    End Sub

End Class
