Imports SmartGenHEM
''' <summary>
''' Base of the settings pages that list their settings from a table. A page adds its sections
''' and rows in AddRows, each row bound to one word of a BigConfig group; this class keeps the
''' pages' contract for all of them: Load fills the controls from IndataValue, EnabledChanged
''' reloads them when ReadValueFlag is set and otherwise stores them, FormClosed stores them.
''' The page's title is its Text, the tree node's text in the current language.
''' </summary>
Public Class Frm_ConfigPage

    ''' <summary>
    ''' One setting (Group set) or one caption (Group Nothing). Names holds the Chinese, TW and
    ''' English texts, in that order.
    ''' </summary>
    Private Class Row
        Public Group As BigConfig
        Public Index As Integer
        Public Signed As Boolean
        Public Ctl As Control
        Public Caption As Control
        Public Names() As String
    End Class
    Private ReadOnly Rows As New List(Of Row)
    Private ReadOnly Sections As New List(Of GroupBox)

    ''' <summary>
    ''' Value boxes of every row start at the place EditConfig_ gives its own box, so the rows line
    ''' up.
    ''' </summary>
    Private Const RowWidth As Integer = 742
    Private Const RowHeight As Integer = 29
    Private Const BoxLeft As Integer = 259
    ''' <summary>
    ''' One font of each size serves every row of every page.
    ''' </summary>
    Private Shared ReadOnly RowFont As New Font("宋体", 9.0!)
    Private Shared ReadOnly BoxFont As New Font("宋体", 10.5!)

    Private Sub Frm_ConfigPage_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_ConfigPage_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    Private Sub Frm_ConfigPage_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The rows are built first, because the combo lists and the names follow the language.
        Me.SuspendLayout()
        AddRows()
        Arrange()
        Me.ResumeLayout()
        Linguister()
        ReadValue()
    End Sub

    ''' <summary>
    ''' Stacks the sections in GroupBox1, each as high as its rows, and sizes the frame to them.
    ''' </summary>
    Private Sub Arrange()
        Dim Y As Integer = 26
        For Each Box As GroupBox In Sections
            Dim Body As Control = Box.Controls(0)
            Body.Height = RowHeight * Body.Controls.Count
            Box.SetBounds(12, Y, 759, Body.Bottom + 8)
            Y += Box.Height + 6
        Next
        GroupBox1.Height = Y + 6
        Panel1.Height = GroupBox1.Bottom + 10
    End Sub

    ''' <summary>
    ''' Builds the page's sections and rows. Called once, on Load, after Text is set.
    ''' </summary>
    Protected Overridable Sub AddRows()
    End Sub

    Protected Overridable Sub ReadValue()
        Try
            For Each R As Row In Rows
                If R.Group Is Nothing Then Continue For
                Dim V As UInt16 = R.Group.ConfigList(R.Index).IndataValue
                If TypeOf R.Ctl Is EditConfig_ Then
                    CType(R.Ctl, EditConfig_).CValue = If(R.Signed, Cint16(V), V)
                ElseIf TypeOf R.Ctl Is ComboBox Then
                    ' A code past the list shows no selection and is left as it is by WriteValue.
                    Dim Combo As ComboBox = R.Ctl
                    Combo.SelectedIndex = If(V < Combo.Items.Count, CInt(V), -1)
                ElseIf TypeOf R.Ctl Is CheckBox Then
                    CType(R.Ctl, CheckBox).Checked = (V <> 0)
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Protected Overridable Sub WriteValue()
        Try
            For Each R As Row In Rows
                If R.Group Is Nothing Then Continue For
                If TypeOf R.Ctl Is EditConfig_ Then
                    Dim Edit As EditConfig_ = R.Ctl
                    R.Group.ConfigList(R.Index).IndataValue = If(R.Signed, Cuint16(Edit.CValue), Edit.CValue)
                ElseIf TypeOf R.Ctl Is ComboBox Then
                    Dim Combo As ComboBox = R.Ctl
                    If Combo.SelectedIndex >= 0 Then R.Group.ConfigList(R.Index).IndataValue = Combo.SelectedIndex
                ElseIf TypeOf R.Ctl Is CheckBox Then
                    ' Checkbox states are stored as 1 or 0.
                    R.Group.ConfigList(R.Index).IndataValue = IIf(CType(R.Ctl, CheckBox).Checked, 1, 0)
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Sets every caption from its three texts; any language other than the two Chinese ones
    ''' gets English.
    ''' </summary>
    Private Sub Linguister()
        Dim L As Integer
        If Language = _Language.Chinese Then
            L = 0
        ElseIf Language = _Language.TW Then
            L = 1
        Else
            L = 2
        End If
        GroupBox1.Text = Me.Text
        For Each R As Row In Rows
            If TypeOf R.Caption Is EditConfig_ Then
                CType(R.Caption, EditConfig_).CName = R.Names(L)
            Else
                R.Caption.Text = R.Names(L)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Adds a framed section and returns the panel its rows go into. With a Group and an
    ''' EnableIndex, the frame's caption is a checkbox stored at that index, and the rows are
    ''' usable only while it is checked; their values are still stored. Arrange sizes it after
    ''' AddRows.
    ''' </summary>
    Protected Function AddSection(ByVal C As String, ByVal TW As String, ByVal E As String, Optional ByVal Group As BigConfig = Nothing, Optional ByVal EnableIndex As Integer = -1) As Panel
        Dim Box As New GroupBox With {.Font = BoxFont, .ForeColor = Color.Blue}
        Dim Body As New Panel With {.Location = New Point(6, 22), .Width = RowWidth}
        Box.Controls.Add(Body)
        GroupBox1.Controls.Add(Box)
        Sections.Add(Box)
        If Group IsNot Nothing Then
            ' Checked at first, as the pages' designers have it, so that reading a 0 disables the
            ' rows.
            Dim Chk As New CheckBox With {.AutoSize = True, .Location = New Point(10, 0), .Checked = True}
            Box.Controls.Add(Chk)
            AddHandler Chk.CheckedChanged, Sub() Body.Enabled = Chk.Checked
            Rows.Add(New Row With {.Group = Group, .Index = EnableIndex, .Ctl = Chk, .Caption = Chk, .Names = New String() {C, TW, E}})
        Else
            Rows.Add(New Row With {.Caption = Box, .Names = New String() {C, TW, E}})
        End If
        Return Body
    End Function

    ''' <summary>
    ''' Puts a row under the rows already in its section.
    ''' </summary>
    Private Sub PlaceRow(ByVal Body As Control, ByVal Line As Control)
        Line.SetBounds(0, RowHeight * Body.Controls.Count, RowWidth, RowHeight)
        Body.Controls.Add(Line)
    End Sub

    ''' <summary>
    ''' Adds a number kept with Point decimals (stored as the shown value times 10^Point) between
    ''' Min and Max. Signed values are stored as 16-bit two's complement.
    ''' </summary>
    Protected Function AddEdit(ByVal Body As Control, ByVal Group As BigConfig, ByVal Index As Integer, ByVal C As String, ByVal TW As String, ByVal E As String,
                               ByVal Unit As String, ByVal Min As Double, ByVal Max As Double, Optional ByVal Point As Integer = 0, Optional ByVal Signed As Boolean = False) As EditConfig_
        Dim Edit As New EditConfig_ With {.CNTScale = CLng(10 ^ Point), .CNumIncrement = 1 / 10 ^ Point, .CNumPoint = Point,
                                          .CViewStyle = EditConfig_.CVType.Integer_, .CRangeRightMove = 20, .Font = RowFont,
                                          .ForeColor = Color.Black}
        SetRange(Edit, Unit, Min, Max)
        PlaceRow(Body, Edit)
        Rows.Add(New Row With {.Group = Group, .Index = Index, .Signed = Signed, .Ctl = Edit, .Caption = Edit, .Names = New String() {C, TW, E}})
        Return Edit
    End Function

    ''' <summary>
    ''' Sets an editor's unit, limits and range text, as "(0-60.0)V".
    ''' </summary>
    Protected Sub SetRange(ByVal Edit As EditConfig_, ByVal Unit As String, ByVal Min As Double, ByVal Max As Double)
        Dim F As String = "F" & CInt(Edit.CNumPoint)
        Edit.CUnit = Unit
        Edit.CNumMin = Min
        Edit.CNumMax = Max
        Edit.CTrackMin = Min * Edit.CNTScale
        Edit.CTrackMax = Max * Edit.CNTScale
        Edit.CRange = "(" & Min.ToString(F) & "-" & Max.ToString(F) & ")" & Unit
    End Sub

    ''' <summary>
    ''' Adds a choice list filled from a _C/_TW/_E triple; the stored code is the item's index.
    ''' </summary>
    Protected Function AddCombo(ByVal Body As Control, ByVal Group As BigConfig, ByVal Index As Integer, ByVal C As String, ByVal TW As String, ByVal E As String,
                                ByVal Str_C() As String, ByVal Str_TW() As String, ByVal Str_E() As String) As ComboBox
        Dim Lbl As Label = Nothing
        Dim Combo As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Size = New Size(260, 22), .MaxDropDownItems = 25}
        AddLine(Body, Combo, Lbl)
        AddComboItem(Combo, Str_C, Str_TW, Str_E)
        SetCombobox_DroplistWidth(Combo)
        Rows.Add(New Row With {.Group = Group, .Index = Index, .Ctl = Combo, .Caption = Lbl, .Names = New String() {C, TW, E}})
        Return Combo
    End Function

    ''' <summary>
    ''' Adds a checkbox on its own line. With no Group the page reads and stores it itself.
    ''' </summary>
    Protected Function AddCheck(ByVal Body As Control, ByVal Group As BigConfig, ByVal Index As Integer, ByVal C As String, ByVal TW As String, ByVal E As String) As CheckBox
        Dim Line As New Panel
        Dim Chk As New CheckBox With {.AutoSize = True, .Location = New Point(0, 6), .Font = RowFont, .ForeColor = Color.Black}
        Line.Controls.Add(Chk)
        PlaceRow(Body, Line)
        Rows.Add(New Row With {.Group = Group, .Index = Index, .Ctl = Chk, .Caption = Chk, .Names = New String() {C, TW, E}})
        Return Chk
    End Function

    ''' <summary>
    ''' Adds a text box for a label of up to 20 bytes; the page reads and stores it itself.
    ''' </summary>
    Protected Function AddText(ByVal Body As Control, ByVal C As String, ByVal TW As String, ByVal E As String) As TextBox
        Dim Lbl As Label = Nothing
        Dim Txt As New TextBox With {.Size = New Size(260, 22)}
        AddLine(Body, Txt, Lbl)
        AddHandler Txt.TextChanged, Sub(s As Object, ev As EventArgs) ChkTxtMaxByte(s, 20)
        Rows.Add(New Row With {.Caption = Lbl, .Names = New String() {C, TW, E}})
        Return Txt
    End Function

    Private Sub AddLine(ByVal Body As Control, ByVal Box As Control, ByRef Lbl As Label)
        Dim Line As New Panel
        Lbl = New Label With {.AutoSize = True, .Location = New Point(0, 8), .Font = RowFont, .ForeColor = Color.Black}
        Box.Font = BoxFont
        Box.ForeColor = Color.Black
        Box.Location = New Point(BoxLeft, 3)
        Line.Controls.Add(Lbl)
        Line.Controls.Add(Box)
        PlaceRow(Body, Line)
    End Sub

    ''' <summary>
    ''' Sets label n of the sixteen that Common_HEM4100.GetLabel numbers: flexible sensors 1 to 6
    ''' (0-5), digital inputs 1 to 5 (6-10), maintenance 1 to 5 (11-15).
    ''' </summary>
    Protected Shared Sub SetLabelText(ByVal n As Integer, ByVal Str As String)
        ' An edited label may hold characters the controller lacks: the next write sends them.
        If Str <> GetLabel(n) Then WriteZKFlag = True
        Select Case n
            Case 0 : Config_string.传感器3字符串 = Str
            Case 1 : Config_string.传感器4字符串 = Str
            Case 2 : Config_string.传感器5字符串 = Str
            Case 3 : Config_string.传感器6字符串 = Str
            Case 4 : Config_string.传感器7字符串 = Str
            Case 5 : Config_string.传感器8字符串 = Str
            Case 6 : Config_string.开关量输入口1显示字符串 = Str
            Case 7 : Config_string.开关量输入口2显示字符串 = Str
            Case 8 : Config_string.开关量输入口3显示字符串 = Str
            Case 9 : Config_string.开关量输入口4显示字符串 = Str
            Case 10 : Config_string.开关量输入口5显示字符串 = Str
            Case 11 : Config_string.维护1标签 = Str
            Case 12 : Config_string.维护2标签 = Str
            Case 13 : Config_string.维护3标签 = Str
            Case 14 : Config_string.维护4标签 = Str
            Case 15 : Config_string.维护5标签 = Str
        End Select
    End Sub

    ''' <summary>
    ''' The relay output function list of the model: HEM4000 has its own numbering.
    ''' </summary>
    Protected Shared Function OutputList(ByVal L As Integer) As String()
        If ModName = "HEM4000" Then
            Return {Output4000_C, Output4000_TW, Output4000_E}(L)
        End If
        Return {Output_C, Output_TW, Output_E}(L)
    End Function

End Class
