' Edits a block of entries in BigConfig_Engine.ConfigList (indices 21 to 33, 39 and 40) through
' check boxes and EditConfig_ controls, labelled as charge alternator fail, battery rated voltage,
' over and under voltage warnings and battery undervolt detection. On load the form sets its
' labels in the current language, then copies list values into the controls. Closing the form
' copies the values back, and re-enabling it does one or the other depending on ReadValueFlag.
' Each check box maps to a 0/1 list entry and switches its panel on or off. The percentage edits
' show their value converted to volts against the rated voltage edit.
Imports SmartGenHEM

Public Class Frm_Volt

    ''' <summary>
    ''' Runs only when the form becomes enabled: ReadValueFlag true reloads the controls from
    ''' ConfigList, and false stores the controls into it, so the flag must be set before the form
    ''' is re-enabled.
    ''' </summary>
    Private Sub Frm_Volt_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If (Me.Enabled = True) Then
            If (ReadValueFlag = True) Then
                Call ReadValue()
            Else
                Call WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Whatever the controls hold at close is stored, so edits are kept however the window is
    ''' closed.
    ''' </summary>
    Private Sub Frm_Volt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Call WriteValue()
    End Sub

    ''' <summary>
    ''' Labels are set first, then the controls are filled from ConfigList.
    ''' </summary>
    Private Sub Frm_Volt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Linguister()
        Call ReadValue()
    End Sub

    ''' <summary>
    ''' A check box is checked for any nonzero entry, such as 2 or -1 as well as 1. An exception,
    ''' such as an index outside ConfigList, stops the copy at that point and is shown in a message
    ''' box naming this form, so earlier controls hold new values and later ones old.
    ''' </summary>
    Private Sub ReadValue()
        Try
            CheckBox5.Checked = (BigConfig_Engine.ConfigList(30).IndataValue <> 0)
            EditConfig_5.CValue = BigConfig_Engine.ConfigList(31).IndataValue
            EditConfig_6.CValue = BigConfig_Engine.ConfigList(32).IndataValue
            EditConfig_7.CValue = BigConfig_Engine.ConfigList(33).IndataValue

            EditConfig_1.CValue = BigConfig_Engine.ConfigList(21).IndataValue

            CheckBox2.Checked = (BigConfig_Engine.ConfigList(22).IndataValue <> 0)
            EditConfig_2.CValue = BigConfig_Engine.ConfigList(23).IndataValue
            EditConfig_3.CValue = BigConfig_Engine.ConfigList(24).IndataValue
            EditConfig_4.CValue = BigConfig_Engine.ConfigList(25).IndataValue

            CheckBox1.Checked = (BigConfig_Engine.ConfigList(26).IndataValue <> 0)
            EditConfig_8.CValue = BigConfig_Engine.ConfigList(27).IndataValue
            EditConfig_9.CValue = BigConfig_Engine.ConfigList(28).IndataValue
            EditConfig_10.CValue = BigConfig_Engine.ConfigList(29).IndataValue

            ' Indices 34 to 38 are skipped; only 39 and 40 follow.
            CheckBox3.Checked = (BigConfig_Engine.ConfigList(39).IndataValue <> 0)
            EditConfig_11.CValue = BigConfig_Engine.ConfigList(40).IndataValue
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Writes to the same indices ReadValue reads. Every value is written whether or not its check
    ''' box is ticked, so a disabled group still stores its current numbers. Check boxes are stored
    ''' as exactly 1 or 0, so a stored 2, read in as checked, comes back as 1.
    ''' </summary>
    Private Sub WriteValue()
        BigConfig_Engine.ConfigList(30).IndataValue = IIf(CheckBox5.Checked, 1, 0)
        BigConfig_Engine.ConfigList(31).IndataValue = EditConfig_5.CValue
        BigConfig_Engine.ConfigList(32).IndataValue = EditConfig_6.CValue
        BigConfig_Engine.ConfigList(33).IndataValue = EditConfig_7.CValue

        BigConfig_Engine.ConfigList(21).IndataValue = EditConfig_1.CValue

        BigConfig_Engine.ConfigList(22).IndataValue = IIf(CheckBox2.Checked, 1, 0)
        BigConfig_Engine.ConfigList(23).IndataValue = EditConfig_2.CValue
        BigConfig_Engine.ConfigList(24).IndataValue = EditConfig_3.CValue
        BigConfig_Engine.ConfigList(25).IndataValue = EditConfig_4.CValue

        BigConfig_Engine.ConfigList(26).IndataValue = IIf(CheckBox1.Checked, 1, 0)
        BigConfig_Engine.ConfigList(27).IndataValue = EditConfig_8.CValue
        BigConfig_Engine.ConfigList(28).IndataValue = EditConfig_9.CValue
        BigConfig_Engine.ConfigList(29).IndataValue = EditConfig_10.CValue

        BigConfig_Engine.ConfigList(39).IndataValue = IIf(CheckBox3.Checked, 1, 0)
        BigConfig_Engine.ConfigList(40).IndataValue = EditConfig_11.CValue

    End Sub

    ''' <summary>
    ''' Shared by the four percentage edits. It shows the value followed by a voltage: the value
    ''' times EditConfig_1's value divided by 1000, to one decimal. For example, 120 with
    ''' EditConfig_1 at 240 gives 120*240/1000 = 28.8, shown as "120%(28.8V)".
    ''' </summary>
    Private Sub EditConfig_2_myTrackBar1_ValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_2.CValueChange, EditConfig_3.CValueChange, EditConfig_8.CValueChange, EditConfig_9.CValueChange
        ' The cast of sender holds only because the Handles list names EditConfig_ controls.
        Dim ThisObj As EditConfig_ = sender
        ThisObj.CView = ThisObj.CValue & "%(" & Format(ThisObj.CValue * EditConfig_1.CValue / 1000, "0.0") & "V)"
    End Sub

    ''' <summary>
    ''' When the rated value changes, all four percentage displays are rebuilt with the same formula
    ''' so their volt figures follow it. For example, EditConfig_2 at 120 goes from 28.8V to 14.4V
    ''' when the rated value drops from 240 to 120.
    ''' </summary>
    Private Sub EditConfig_1_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_1.CValueChange
        EditConfig_2.CView = EditConfig_2.CValue & "%(" & Format(EditConfig_2.CValue * EditConfig_1.CValue / 1000, "0.0") & "V)"
        EditConfig_3.CView = EditConfig_3.CValue & "%(" & Format(EditConfig_3.CValue * EditConfig_1.CValue / 1000, "0.0") & "V)"
        EditConfig_8.CView = EditConfig_8.CValue & "%(" & Format(EditConfig_8.CValue * EditConfig_1.CValue / 1000, "0.0") & "V)"
        EditConfig_9.CView = EditConfig_9.CValue & "%(" & Format(EditConfig_9.CValue * EditConfig_1.CValue / 1000, "0.0") & "V)"
    End Sub

    ''' <summary>
    ''' Each check box gates its own panel. Setting Checked in ReadValue fires this only when the
    ''' state actually changes.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        Panel10.Enabled = CheckBox5.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Panel4.Enabled = CheckBox2.Checked
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Panel3.Enabled = CheckBox1.Checked
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        Panel2.Enabled = CheckBox3.Checked
    End Sub

    ''' <summary>
    ''' The Chinese and TW branches set the same controls in simplified and traditional characters.
    ''' Any other language value falls through to the English labels.
    ''' </summary>
    Private Sub Linguister()
        If Common.Language = Common._Language.Chinese Then
            CheckBox5.Text = "充电失败设置"
            EditConfig_5.CName = "设置值"
            EditConfig_6.CName = "返回值"
            EditConfig_7.CName = "延时值"

            GroupBox3.Text = "电池电压"
            EditConfig_1.CName = "电池额定电压"

            CheckBox2.Text = "过压警告"
            EditConfig_2.CName = "设置值"
            EditConfig_3.CName = "返回值"
            EditConfig_4.CName = "延时值"

            CheckBox1.Text = "欠压警告"
            EditConfig_8.CName = "设置值"
            EditConfig_9.CName = "返回值"
            EditConfig_10.CName = "延时值"

            CheckBox3.Text = "电池亏电检测设置"
            EditConfig_11.CName = "设置值"
        ElseIf Common.Language = Common._Language.TW Then
            CheckBox5.Text = "充電失敗設置"
            EditConfig_5.CName = "設置值"
            EditConfig_6.CName = "返回值"
            EditConfig_7.CName = "延時值"

            GroupBox3.Text = "電池電壓"
            EditConfig_1.CName = "電池額定電壓"

            CheckBox2.Text = "過壓警告"
            EditConfig_2.CName = "設置值"
            EditConfig_3.CName = "返回值"
            EditConfig_4.CName = "延時值"

            CheckBox1.Text = "欠壓警告"
            EditConfig_8.CName = "設置值"
            EditConfig_9.CName = "返回值"
            EditConfig_10.CName = "延時值"

            CheckBox3.Text = "電池虧電檢測設置"
            EditConfig_11.CName = "設置值"
        Else
            CheckBox5.Text = "Charge Alternator Fail"
            EditConfig_5.CName = "Set Value"
            EditConfig_6.CName = "Return"
            EditConfig_7.CName = "Delay"

            GroupBox3.Text = "Battery Voltage"
            EditConfig_1.CName = "Battery Rated Voltage"

            CheckBox2.Text = "Over Volt Warn"
            EditConfig_2.CName = "Set Value"
            EditConfig_3.CName = "Return"
            EditConfig_4.CName = "Delay"

            CheckBox1.Text = "Under Volt Warn"
            EditConfig_8.CName = "Set Value"
            EditConfig_9.CName = "Return"
            EditConfig_10.CName = "Delay"

            CheckBox3.Text = "Bat.Undervolt Detect"
            EditConfig_11.CName = "Set Value"
        End If
    End Sub

End Class
