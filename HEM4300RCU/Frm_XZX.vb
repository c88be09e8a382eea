''' <summary>
''' Edits three alternative engine-speed configuration sets held in BigConfig_XZX.ConfigList. Each
''' set has an enable flag, four numeric values and a load output selection. On load the captions
''' are localised, the combo boxes are filled, and the stored values are copied into the controls.
''' Data moves between the form and the shared list only through ReadValue and WriteValue, and the
''' shared ReadValueFlag chooses the direction when the form is re-enabled. Changing a rated speed
''' or a percentage value rebuilds the display text of the dependent fields, so each percentage also
''' shows its speed in r/min.
''' </summary>
Public Class Frm_XZX
   ''' <summary>
   ''' Captions and combo items are set before ReadValue, so each combo box already holds its items
   ''' when SelectedIndex is assigned from a stored value.
   ''' </summary>
   Private Sub Frm_XZX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
      Linguister()

      AddComboItem(ComboBox1, LoadSelect_C, LoadSelect_TW, LoadSelect_E)
      AddComboItem(ComboBox2, LoadSelect_C, LoadSelect_TW, LoadSelect_E)
      AddComboItem(ComboBox3, LoadSelect_C, LoadSelect_TW, LoadSelect_E)

      Call ReadValue()
   End Sub

   ''' <summary>
   ''' Only the change to enabled acts; disabling the form does nothing. ReadValueFlag is not set in
   ''' this form, and its value at the moment of re-enabling decides the direction: True reloads the
   ''' controls from the list, and False pushes the controls' current values into it.
   ''' </summary>
   Private Sub Frm_XZX_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
      If Me.Enabled = True Then
         If ReadValueFlag = True Then
            Call ReadValue()
         Else
            Call WriteValue()
         End If
      End If
   End Sub

   ''' <summary>
   ''' Every close copies the controls back into the list, so the list always holds the last edited
   ''' values.
   ''' </summary>
   Private Sub Frm_XZX_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
      Call WriteValue()
   End Sub

#Region "自定义过程和函数"
   ''' <summary>
   ''' Set 1 uses list indices 0 to 5, set 2 uses 10 to 15 and set 3 uses 20 to 25; this form never
   ''' touches indices 6 to 9 or 16 to 19. In sets 2 and 3 the controls are numbered in reverse, for
   ''' example EditConfig_8 holds index 11 and EditConfig_5 holds index 14, and WriteValue uses the
   ''' same mapping.
   ''' </summary>
   Private Sub ReadValue()
      ' Only a stored value of exactly 1 checks the box; 0 or any other value leaves it unchecked.
      ' Assigning Checked raises CheckedChanged when the state actually changes, and that handler
      ' enables or disables the set's panel.
      CheckBox1.Checked = IIf(BigConfig_XZX.ConfigList(0).IndataValue = 1, True, False)
      EditConfig_1.CValue = BigConfig_XZX.ConfigList(1).IndataValue
      EditConfig_2.CValue = BigConfig_XZX.ConfigList(2).IndataValue
      EditConfig_3.CValue = BigConfig_XZX.ConfigList(3).IndataValue
      EditConfig_4.CValue = BigConfig_XZX.ConfigList(4).IndataValue
      ' The stored value is used directly as an item position, so it must lie between -1 and the
      ' item count minus one, or the ComboBox throws ArgumentOutOfRangeException.
      ComboBox1.SelectedIndex = BigConfig_XZX.ConfigList(5).IndataValue

      CheckBox2.Checked = IIf(BigConfig_XZX.ConfigList(10).IndataValue = 1, True, False)
      EditConfig_8.CValue = BigConfig_XZX.ConfigList(11).IndataValue
      EditConfig_7.CValue = BigConfig_XZX.ConfigList(12).IndataValue
      EditConfig_6.CValue = BigConfig_XZX.ConfigList(13).IndataValue
      EditConfig_5.CValue = BigConfig_XZX.ConfigList(14).IndataValue
      ComboBox2.SelectedIndex = BigConfig_XZX.ConfigList(15).IndataValue

      CheckBox3.Checked = IIf(BigConfig_XZX.ConfigList(20).IndataValue = 1, True, False)
      EditConfig_12.CValue = BigConfig_XZX.ConfigList(21).IndataValue
      EditConfig_11.CValue = BigConfig_XZX.ConfigList(22).IndataValue
      EditConfig_10.CValue = BigConfig_XZX.ConfigList(23).IndataValue
      EditConfig_9.CValue = BigConfig_XZX.ConfigList(24).IndataValue
      ComboBox3.SelectedIndex = BigConfig_XZX.ConfigList(25).IndataValue
   End Sub

   Private Sub WriteValue()
      ' Writes 1 or 0, which matches the test in ReadValue.
      BigConfig_XZX.ConfigList(0).IndataValue = IIf(CheckBox1.Checked = True, 1, 0)
      BigConfig_XZX.ConfigList(1).IndataValue = EditConfig_1.CValue
      BigConfig_XZX.ConfigList(2).IndataValue = EditConfig_2.CValue
      BigConfig_XZX.ConfigList(3).IndataValue = EditConfig_3.CValue
      BigConfig_XZX.ConfigList(4).IndataValue = EditConfig_4.CValue
      ' SelectedIndex is -1 when nothing is selected, and that -1 is stored unchanged.
      BigConfig_XZX.ConfigList(5).IndataValue = ComboBox1.SelectedIndex

      BigConfig_XZX.ConfigList(10).IndataValue = IIf(CheckBox2.Checked = True, 1, 0)
      BigConfig_XZX.ConfigList(11).IndataValue = EditConfig_8.CValue
      BigConfig_XZX.ConfigList(12).IndataValue = EditConfig_7.CValue
      BigConfig_XZX.ConfigList(13).IndataValue = EditConfig_6.CValue
      BigConfig_XZX.ConfigList(14).IndataValue = EditConfig_5.CValue
      BigConfig_XZX.ConfigList(15).IndataValue = ComboBox2.SelectedIndex

      BigConfig_XZX.ConfigList(20).IndataValue = IIf(CheckBox3.Checked = True, 1, 0)
      BigConfig_XZX.ConfigList(21).IndataValue = EditConfig_12.CValue
      BigConfig_XZX.ConfigList(22).IndataValue = EditConfig_11.CValue
      BigConfig_XZX.ConfigList(23).IndataValue = EditConfig_10.CValue
      BigConfig_XZX.ConfigList(24).IndataValue = EditConfig_9.CValue
      BigConfig_XZX.ConfigList(25).IndataValue = ComboBox3.SelectedIndex
   End Sub

   ''' <summary>
   ''' Any language other than Chinese or TW falls through to the English captions. All three sets
   ''' use the same field captions and differ only in their checkbox text.
   ''' </summary>
   Private Sub Linguister()
      If (SmartGenHEM.Common.Language = SmartGenHEM.Common._Language.Chinese) Then
         GroupBox1.Text = "选择性配置"
         CheckBox1.Text = "选择性配置1"
         CheckBox2.Text = "选择性配置2"
         CheckBox3.Text = "选择性配置3"
         EditConfig_1.CName = "发动机额定转速"
         EditConfig_2.CName = "发动机怠速"
         EditConfig_3.CName = "负载率过高维持转速"
         EditConfig_4.CName = "调速上限"
         EditConfig_8.CName = "发动机额定转速"
         EditConfig_7.CName = "发动机怠速"
         EditConfig_6.CName = "负载率过高维持转速"
         EditConfig_5.CName = "调速上限"
         EditConfig_12.CName = "发动机额定转速"
         EditConfig_11.CName = "发动机怠速"
         EditConfig_10.CName = "负载率过高维持转速"
         EditConfig_9.CName = "调速上限"

         Label1.Text = "加载输出选择"
         Label2.Text = "加载输出选择"
         Label3.Text = "加载输出选择"
      ElseIf (SmartGenHEM.Common.Language = SmartGenHEM.Common._Language.TW) Then
         GroupBox1.Text = "選擇性配置"
         CheckBox1.Text = "選擇性配置1"
         CheckBox2.Text = "選擇性配置2"
         CheckBox3.Text = "選擇性配置3"
         EditConfig_1.CName = "發動機額定轉速"
         EditConfig_2.CName = "發動機怠速"
         EditConfig_3.CName = "負載率過高維持轉速"
         EditConfig_4.CName = "調速上限"
         EditConfig_8.CName = "發動機額定轉速"
         EditConfig_7.CName = "發動機怠速"
         EditConfig_6.CName = "負載率過高維持轉速"
         EditConfig_5.CName = "調速上限"
         EditConfig_12.CName = "發動機額定轉速"
         EditConfig_11.CName = "發動機怠速"
         EditConfig_10.CName = "負載率過高維持轉速"
         EditConfig_9.CName = "調速上限"

         Label1.Text = "加載輸出選擇"
         Label2.Text = "加載輸出選擇"
         Label3.Text = "加載輸出選擇"
      Else
         GroupBox1.Text = "Alt. Config Set"
         CheckBox1.Text = "Alt. Config 1 Set"
         CheckBox2.Text = "Alt. Config 2 Set"
         CheckBox3.Text = "Alt. Config 3 Set"
         EditConfig_1.CName = "Engine Rated Speed"
         EditConfig_2.CName = "Engine Idle Speed"
         EditConfig_3.CName = "Overload KeepSpeed"
         EditConfig_4.CName = "AdjSpeed UpperLimit"
         EditConfig_8.CName = "Engine Rated Speed"
         EditConfig_7.CName = "Engine Idle Speed"
         EditConfig_6.CName = "Overload KeepSpeed"
         EditConfig_5.CName = "AdjSpeed UpperLimit"
         EditConfig_12.CName = "Engine Rated Speed"
         EditConfig_11.CName = "Engine Idle Speed"
         EditConfig_10.CName = "Overload KeepSpeed"
         EditConfig_9.CName = "AdjSpeed UpperLimit"

         Label1.Text = "Load Output Select"
         Label2.Text = "Load Output Select"
         Label3.Text = "Load Output Select"
      End If
   End Sub

   ''' <summary>
   ''' Greys out the set's fields while its enable box is cleared. The values stay in the controls
   ''' and are still written back by WriteValue.
   ''' </summary>
   Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
      Panel1.Enabled = CheckBox1.Checked
   End Sub

   Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
      Panel2.Enabled = CheckBox2.Checked
   End Sub

   Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
      Panel3.Enabled = CheckBox3.Checked
   End Sub

   ''' <summary>
   ''' Both percentage fields of set 1 take their r/min figure from the rated speed in EditConfig_1,
   ''' so changing it refreshes both displays.
   ''' </summary>
   Private Sub EditConfig_1_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_1.CValueChange
      ' The value is in tenths of a percent of the rated speed. For a rated speed of 1500 and a
      ' value of 600, the text is "60%(900r/min)", because 600/10 = 60 and 1500*600/1000 = 900.
      ' CLng rounds halves to even, so 1500*333/1000 = 499.5 shows as 500.
      EditConfig_2.CView = EditConfig_2.CValue / 10 & "%(" & CLng(EditConfig_1.CValue * EditConfig_2.CValue / 1000) & "r/min)"
      EditConfig_3.CView = EditConfig_3.CValue / 10 & "%(" & CLng(EditConfig_1.CValue * EditConfig_3.CValue / 1000) & "r/min)"
   End Sub

   ''' <summary>
   ''' Updates only its own display, using the set's current rated speed from EditConfig_1.
   ''' </summary>
   Private Sub EditConfig_2_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_2.CValueChange
      EditConfig_2.CView = EditConfig_2.CValue / 10 & "%(" & CLng(EditConfig_1.CValue * EditConfig_2.CValue / 1000) & "r/min)"
   End Sub

   Private Sub EditConfig_3_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_3.CValueChange
      EditConfig_3.CView = EditConfig_3.CValue / 10 & "%(" & CLng(EditConfig_1.CValue * EditConfig_3.CValue / 1000) & "r/min)"
   End Sub

   ''' <summary>
   ''' Does the same calculation for set 2, where EditConfig_8 is the rated speed and EditConfig_7
   ''' and EditConfig_6 are the percentage fields.
   ''' </summary>
   Private Sub EditConfig_8_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_8.CValueChange
      EditConfig_7.CView = EditConfig_7.CValue / 10 & "%(" & CLng(EditConfig_8.CValue * EditConfig_7.CValue / 1000) & "r/min)"
      EditConfig_6.CView = EditConfig_6.CValue / 10 & "%(" & CLng(EditConfig_8.CValue * EditConfig_6.CValue / 1000) & "r/min)"
   End Sub

   Private Sub EditConfig_7_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_7.CValueChange
      EditConfig_7.CView = EditConfig_7.CValue / 10 & "%(" & CLng(EditConfig_8.CValue * EditConfig_7.CValue / 1000) & "r/min)"
   End Sub

   Private Sub EditConfig_6_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_6.CValueChange
      EditConfig_6.CView = EditConfig_6.CValue / 10 & "%(" & CLng(EditConfig_8.CValue * EditConfig_6.CValue / 1000) & "r/min)"
   End Sub

   ''' <summary>
   ''' Does the same for set 3, where EditConfig_12 is the rated speed and EditConfig_11 and
   ''' EditConfig_10 are the percentages.
   ''' </summary>
   Private Sub EditConfig_12_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_12.CValueChange
      EditConfig_11.CView = EditConfig_11.CValue / 10 & "%(" & CLng(EditConfig_12.CValue * EditConfig_11.CValue / 1000) & "r/min)"
      EditConfig_10.CView = EditConfig_10.CValue / 10 & "%(" & CLng(EditConfig_12.CValue * EditConfig_10.CValue / 1000) & "r/min)"
   End Sub

   Private Sub EditConfig_11_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_11.CValueChange
      EditConfig_11.CView = EditConfig_11.CValue / 10 & "%(" & CLng(EditConfig_12.CValue * EditConfig_11.CValue / 1000) & "r/min)"
   End Sub

   ''' <summary>
   ''' Like the other percentage handlers, it rebuilds only this field's text against the set's
   ''' rated speed in EditConfig_12.
   ''' </summary>
   Private Sub EditConfig_10_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_10.CValueChange
      EditConfig_10.CView = EditConfig_10.CValue / 10 & "%(" & CLng(EditConfig_12.CValue * EditConfig_10.CValue / 1000) & "r/min)"
   End Sub
#End Region
End Class
