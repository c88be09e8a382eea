<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_SpeedAdjust_4000
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.EditConfig_11 = New SmartGenHEM.EditConfig_
        Me.Label9 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.EditConfig_1 = New SmartGenHEM.EditConfig_
        Me.EditConfig_8 = New SmartGenHEM.EditConfig_
        Me.EditConfig_7 = New SmartGenHEM.EditConfig_
        Me.EditConfig_2 = New SmartGenHEM.EditConfig_
        Me.Lbl_8 = New System.Windows.Forms.Label
        Me.Lbl_7 = New System.Windows.Forms.Label
        Me.Lbl_2 = New System.Windows.Forms.Label
        Me.Lbl_1 = New System.Windows.Forms.Label
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.EditConfig_10 = New SmartGenHEM.EditConfig_
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.EditConfig_9 = New SmartGenHEM.EditConfig_
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.LblV_2 = New System.Windows.Forms.Label
        Me.LblC_2 = New System.Windows.Forms.Label
        Me.LblV_3 = New System.Windows.Forms.Label
        Me.LblV_1 = New System.Windows.Forms.Label
        Me.LblC_3 = New System.Windows.Forms.Label
        Me.LblC_1 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Lbl_6 = New System.Windows.Forms.Label
        Me.Lbl_5 = New System.Windows.Forms.Label
        Me.Lbl_4 = New System.Windows.Forms.Label
        Me.Lbl_3 = New System.Windows.Forms.Label
        Me.EditConfig_6 = New SmartGenHEM.EditConfig_
        Me.Button6 = New System.Windows.Forms.Button
        Me.EditConfig_3 = New SmartGenHEM.EditConfig_
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.EditConfig_5 = New SmartGenHEM.EditConfig_
        Me.EditConfig_4 = New SmartGenHEM.EditConfig_
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.GroupBox7)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox6)
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(212, 11)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(828, 673)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Panel7)
        Me.GroupBox7.Controls.Add(Me.Label9)
        Me.GroupBox7.Controls.Add(Me.ComboBox4)
        Me.GroupBox7.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox7.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(815, 97)
        Me.GroupBox7.TabIndex = 34
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "调速设置"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.EditConfig_11)
        Me.Panel7.Location = New System.Drawing.Point(8, 56)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(719, 36)
        Me.Panel7.TabIndex = 34
        '
        'EditConfig_11
        '
        Me.EditConfig_11.CName = "调速步进系数"
        Me.EditConfig_11.CNTScale = CType(1, Long)
        Me.EditConfig_11.CNumIncrement = 1
        Me.EditConfig_11.CNumMax = 100
        Me.EditConfig_11.CNumMin = 0
        Me.EditConfig_11.CNumPoint = 0
        Me.EditConfig_11.CNumRightMove = CType(30, Long)
        Me.EditConfig_11.CRange = "(0-100)"
        Me.EditConfig_11.CRangeRightMove = CType(0, Long)
        Me.EditConfig_11.CTrackMax = 100
        Me.EditConfig_11.CTrackMin = 0
        Me.EditConfig_11.CUnit = ""
        Me.EditConfig_11.CValue = CType(10, Long)
        Me.EditConfig_11.CView = "CView"
        Me.EditConfig_11.CViewStyle = SmartGenHEM.EditConfig_.CVType.CView
        Me.EditConfig_11.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_11.Location = New System.Drawing.Point(10, 4)
        Me.EditConfig_11.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_11.Name = "EditConfig_11"
        Me.EditConfig_11.Size = New System.Drawing.Size(703, 29)
        Me.EditConfig_11.TabIndex = 55
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(19, 29)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(91, 14)
        Me.Label9.TabIndex = 53
        Me.Label9.Text = "调速接口类型"
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(175, 26)
        Me.ComboBox4.MaxDropDownItems = 25
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(201, 22)
        Me.ComboBox4.TabIndex = 54
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.Controls.Add(Me.EditConfig_1)
        Me.GroupBox2.Controls.Add(Me.EditConfig_8)
        Me.GroupBox2.Controls.Add(Me.EditConfig_7)
        Me.GroupBox2.Controls.Add(Me.EditConfig_2)
        Me.GroupBox2.Controls.Add(Me.Lbl_8)
        Me.GroupBox2.Controls.Add(Me.Lbl_7)
        Me.GroupBox2.Controls.Add(Me.Lbl_2)
        Me.GroupBox2.Controls.Add(Me.Lbl_1)
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.Controls.Add(Me.Button7)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(6, 106)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(815, 134)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "调速控制(GOV)"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("宋体", 11.0!, System.Drawing.FontStyle.Bold)
        Me.CheckBox1.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox1.Location = New System.Drawing.Point(12, 101)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(138, 19)
        Me.CheckBox1.TabIndex = 12
        Me.CheckBox1.Text = "调速输出反选择"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'EditConfig_1
        '
        Me.EditConfig_1.CName = "中心(SW1)"
        Me.EditConfig_1.CNTScale = CType(10, Long)
        Me.EditConfig_1.CNumIncrement = 0.1
        Me.EditConfig_1.CNumMax = 10
        Me.EditConfig_1.CNumMin = 0
        Me.EditConfig_1.CNumPoint = 1
        Me.EditConfig_1.CNumRightMove = CType(-20, Long)
        Me.EditConfig_1.CRange = "(0-10.0)V"
        Me.EditConfig_1.CRangeRightMove = CType(-25, Long)
        Me.EditConfig_1.CTrackMax = 100
        Me.EditConfig_1.CTrackMin = 0
        Me.EditConfig_1.CUnit = "V"
        Me.EditConfig_1.CValue = CType(50, Long)
        Me.EditConfig_1.CView = "CView"
        Me.EditConfig_1.CViewStyle = SmartGenHEM.EditConfig_.CVType.CView
        Me.EditConfig_1.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_1.Location = New System.Drawing.Point(8, 23)
        Me.EditConfig_1.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_1.Name = "EditConfig_1"
        Me.EditConfig_1.Size = New System.Drawing.Size(636, 29)
        Me.EditConfig_1.TabIndex = 10
        '
        'EditConfig_8
        '
        Me.EditConfig_8.CName = "稳定度"
        Me.EditConfig_8.CNTScale = CType(1, Long)
        Me.EditConfig_8.CNumIncrement = 1
        Me.EditConfig_8.CNumMax = 1000
        Me.EditConfig_8.CNumMin = 0
        Me.EditConfig_8.CNumPoint = 0
        Me.EditConfig_8.CNumRightMove = CType(-20, Long)
        Me.EditConfig_8.CRange = "(0-1000)%"
        Me.EditConfig_8.CRangeRightMove = CType(-25, Long)
        Me.EditConfig_8.CTrackMax = 1000
        Me.EditConfig_8.CTrackMin = 0
        Me.EditConfig_8.CUnit = "%"
        Me.EditConfig_8.CValue = CType(20, Long)
        Me.EditConfig_8.CView = "CView"
        Me.EditConfig_8.CViewStyle = SmartGenHEM.EditConfig_.CVType.CView
        Me.EditConfig_8.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_8.Location = New System.Drawing.Point(8, 183)
        Me.EditConfig_8.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_8.Name = "EditConfig_8"
        Me.EditConfig_8.Size = New System.Drawing.Size(636, 29)
        Me.EditConfig_8.TabIndex = 11
        Me.EditConfig_8.Visible = False
        '
        'EditConfig_7
        '
        Me.EditConfig_7.CName = "增益"
        Me.EditConfig_7.CNTScale = CType(1, Long)
        Me.EditConfig_7.CNumIncrement = 1
        Me.EditConfig_7.CNumMax = 1000
        Me.EditConfig_7.CNumMin = 0
        Me.EditConfig_7.CNumPoint = 0
        Me.EditConfig_7.CNumRightMove = CType(-20, Long)
        Me.EditConfig_7.CRange = "(0-1000)%"
        Me.EditConfig_7.CRangeRightMove = CType(-25, Long)
        Me.EditConfig_7.CTrackMax = 1000
        Me.EditConfig_7.CTrackMin = 0
        Me.EditConfig_7.CUnit = "%"
        Me.EditConfig_7.CValue = CType(20, Long)
        Me.EditConfig_7.CView = "CView"
        Me.EditConfig_7.CViewStyle = SmartGenHEM.EditConfig_.CVType.CView
        Me.EditConfig_7.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_7.Location = New System.Drawing.Point(8, 145)
        Me.EditConfig_7.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_7.Name = "EditConfig_7"
        Me.EditConfig_7.Size = New System.Drawing.Size(636, 29)
        Me.EditConfig_7.TabIndex = 8
        Me.EditConfig_7.Visible = False
        '
        'EditConfig_2
        '
        Me.EditConfig_2.CName = "范围(SW2)"
        Me.EditConfig_2.CNTScale = CType(10, Long)
        Me.EditConfig_2.CNumIncrement = 0.1
        Me.EditConfig_2.CNumMax = 10
        Me.EditConfig_2.CNumMin = 0
        Me.EditConfig_2.CNumPoint = 1
        Me.EditConfig_2.CNumRightMove = CType(-20, Long)
        Me.EditConfig_2.CRange = "(0-10.0)V"
        Me.EditConfig_2.CRangeRightMove = CType(-25, Long)
        Me.EditConfig_2.CTrackMax = 100
        Me.EditConfig_2.CTrackMin = 0
        Me.EditConfig_2.CUnit = "V"
        Me.EditConfig_2.CValue = CType(20, Long)
        Me.EditConfig_2.CView = "CView"
        Me.EditConfig_2.CViewStyle = SmartGenHEM.EditConfig_.CVType.CView
        Me.EditConfig_2.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_2.Location = New System.Drawing.Point(8, 58)
        Me.EditConfig_2.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_2.Name = "EditConfig_2"
        Me.EditConfig_2.Size = New System.Drawing.Size(636, 29)
        Me.EditConfig_2.TabIndex = 9
        '
        'Lbl_8
        '
        Me.Lbl_8.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_8.ForeColor = System.Drawing.Color.Purple
        Me.Lbl_8.Location = New System.Drawing.Point(727, 188)
        Me.Lbl_8.Name = "Lbl_8"
        Me.Lbl_8.Size = New System.Drawing.Size(83, 15)
        Me.Lbl_8.TabIndex = 7
        Me.Lbl_8.Text = "- - -"
        Me.Lbl_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_8.Visible = False
        '
        'Lbl_7
        '
        Me.Lbl_7.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_7.ForeColor = System.Drawing.Color.Purple
        Me.Lbl_7.Location = New System.Drawing.Point(727, 152)
        Me.Lbl_7.Name = "Lbl_7"
        Me.Lbl_7.Size = New System.Drawing.Size(83, 15)
        Me.Lbl_7.TabIndex = 7
        Me.Lbl_7.Text = "- - -"
        Me.Lbl_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_7.Visible = False
        '
        'Lbl_2
        '
        Me.Lbl_2.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_2.ForeColor = System.Drawing.Color.Purple
        Me.Lbl_2.Location = New System.Drawing.Point(727, 66)
        Me.Lbl_2.Name = "Lbl_2"
        Me.Lbl_2.Size = New System.Drawing.Size(83, 15)
        Me.Lbl_2.TabIndex = 7
        Me.Lbl_2.Text = "- - -"
        Me.Lbl_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_2.Visible = False
        '
        'Lbl_1
        '
        Me.Lbl_1.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_1.ForeColor = System.Drawing.Color.Purple
        Me.Lbl_1.Location = New System.Drawing.Point(727, 31)
        Me.Lbl_1.Name = "Lbl_1"
        Me.Lbl_1.Size = New System.Drawing.Size(83, 15)
        Me.Lbl_1.TabIndex = 7
        Me.Lbl_1.Text = "- - -"
        Me.Lbl_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_1.Visible = False
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.Location = New System.Drawing.Point(650, 181)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(73, 28)
        Me.Button8.TabIndex = 6
        Me.Button8.Text = "Set"
        Me.Button8.UseVisualStyleBackColor = True
        Me.Button8.Visible = False
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Location = New System.Drawing.Point(650, 145)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(73, 28)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "Set"
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.Visible = False
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(650, 59)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(73, 28)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Set"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(650, 24)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(73, 28)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Set"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.EditConfig_10)
        Me.GroupBox6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Location = New System.Drawing.Point(791, 450)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(815, 60)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "手动调速步进"
        Me.GroupBox6.Visible = False
        '
        'EditConfig_10
        '
        Me.EditConfig_10.CName = "系数"
        Me.EditConfig_10.CNTScale = CType(1, Long)
        Me.EditConfig_10.CNumIncrement = 1
        Me.EditConfig_10.CNumMax = 1000
        Me.EditConfig_10.CNumMin = 0
        Me.EditConfig_10.CNumPoint = 0
        Me.EditConfig_10.CNumRightMove = CType(-20, Long)
        Me.EditConfig_10.CRange = "(0-1000)"
        Me.EditConfig_10.CRangeRightMove = CType(-25, Long)
        Me.EditConfig_10.CTrackMax = 1000
        Me.EditConfig_10.CTrackMin = 0
        Me.EditConfig_10.CUnit = ""
        Me.EditConfig_10.CValue = CType(0, Long)
        Me.EditConfig_10.CView = "CView"
        Me.EditConfig_10.CViewStyle = SmartGenHEM.EditConfig_.CVType.CView
        Me.EditConfig_10.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_10.Location = New System.Drawing.Point(8, 22)
        Me.EditConfig_10.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_10.Name = "EditConfig_10"
        Me.EditConfig_10.Size = New System.Drawing.Size(636, 29)
        Me.EditConfig_10.TabIndex = 0
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.EditConfig_9)
        Me.GroupBox5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox5.Location = New System.Drawing.Point(799, 200)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(815, 60)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "进水压力调速"
        Me.GroupBox5.Visible = False
        '
        'EditConfig_9
        '
        Me.EditConfig_9.CName = "稳定值"
        Me.EditConfig_9.CNTScale = CType(1, Long)
        Me.EditConfig_9.CNumIncrement = 1
        Me.EditConfig_9.CNumMax = 2000
        Me.EditConfig_9.CNumMin = 0
        Me.EditConfig_9.CNumPoint = 0
        Me.EditConfig_9.CNumRightMove = CType(-20, Long)
        Me.EditConfig_9.CRange = "(0-2000)kPa"
        Me.EditConfig_9.CRangeRightMove = CType(-25, Long)
        Me.EditConfig_9.CTrackMax = 2000
        Me.EditConfig_9.CTrackMin = 0
        Me.EditConfig_9.CUnit = "kPa"
        Me.EditConfig_9.CValue = CType(0, Long)
        Me.EditConfig_9.CView = "CView"
        Me.EditConfig_9.CViewStyle = SmartGenHEM.EditConfig_.CVType.CView
        Me.EditConfig_9.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_9.Location = New System.Drawing.Point(8, 22)
        Me.EditConfig_9.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_9.Name = "EditConfig_9"
        Me.EditConfig_9.Size = New System.Drawing.Size(636, 29)
        Me.EditConfig_9.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LblV_2)
        Me.GroupBox4.Controls.Add(Me.LblC_2)
        Me.GroupBox4.Controls.Add(Me.LblV_3)
        Me.GroupBox4.Controls.Add(Me.LblV_1)
        Me.GroupBox4.Controls.Add(Me.LblC_3)
        Me.GroupBox4.Controls.Add(Me.LblC_1)
        Me.GroupBox4.Location = New System.Drawing.Point(99, 545)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(423, 118)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Visible = False
        '
        'LblV_2
        '
        Me.LblV_2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_2.ForeColor = System.Drawing.Color.Purple
        Me.LblV_2.Location = New System.Drawing.Point(285, 66)
        Me.LblV_2.Name = "LblV_2"
        Me.LblV_2.Size = New System.Drawing.Size(134, 22)
        Me.LblV_2.TabIndex = 11
        Me.LblV_2.Text = "0 r/min"
        Me.LblV_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC_2
        '
        Me.LblC_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_2.Location = New System.Drawing.Point(285, 31)
        Me.LblC_2.Name = "LblC_2"
        Me.LblC_2.Size = New System.Drawing.Size(134, 22)
        Me.LblC_2.TabIndex = 10
        Me.LblC_2.Text = "发动机转速"
        Me.LblC_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV_3
        '
        Me.LblV_3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_3.ForeColor = System.Drawing.Color.Purple
        Me.LblV_3.Location = New System.Drawing.Point(144, 66)
        Me.LblV_3.Name = "LblV_3"
        Me.LblV_3.Size = New System.Drawing.Size(134, 22)
        Me.LblV_3.TabIndex = 9
        Me.LblV_3.Text = "0.0 kPa"
        Me.LblV_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV_1
        '
        Me.LblV_1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_1.ForeColor = System.Drawing.Color.Purple
        Me.LblV_1.Location = New System.Drawing.Point(3, 66)
        Me.LblV_1.Name = "LblV_1"
        Me.LblV_1.Size = New System.Drawing.Size(134, 22)
        Me.LblV_1.TabIndex = 9
        Me.LblV_1.Text = "0.0 kPa"
        Me.LblV_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC_3
        '
        Me.LblC_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_3.Location = New System.Drawing.Point(144, 31)
        Me.LblC_3.Name = "LblC_3"
        Me.LblC_3.Size = New System.Drawing.Size(134, 22)
        Me.LblC_3.TabIndex = 8
        Me.LblC_3.Text = "进水压力"
        Me.LblC_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC_1
        '
        Me.LblC_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_1.Location = New System.Drawing.Point(3, 31)
        Me.LblC_1.Name = "LblC_1"
        Me.LblC_1.Size = New System.Drawing.Size(134, 22)
        Me.LblC_1.TabIndex = 8
        Me.LblC_1.Text = "出水压力"
        Me.LblC_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Lbl_6)
        Me.GroupBox3.Controls.Add(Me.Lbl_5)
        Me.GroupBox3.Controls.Add(Me.Lbl_4)
        Me.GroupBox3.Controls.Add(Me.Lbl_3)
        Me.GroupBox3.Controls.Add(Me.EditConfig_6)
        Me.GroupBox3.Controls.Add(Me.Button6)
        Me.GroupBox3.Controls.Add(Me.EditConfig_3)
        Me.GroupBox3.Controls.Add(Me.Button5)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Controls.Add(Me.EditConfig_5)
        Me.GroupBox3.Controls.Add(Me.EditConfig_4)
        Me.GroupBox3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(118, 266)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(796, 166)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "调速控制(继电器)"
        Me.GroupBox3.Visible = False
        '
        'Lbl_6
        '
        Me.Lbl_6.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_6.ForeColor = System.Drawing.Color.Purple
        Me.Lbl_6.Location = New System.Drawing.Point(726, 38)
        Me.Lbl_6.Name = "Lbl_6"
        Me.Lbl_6.Size = New System.Drawing.Size(83, 15)
        Me.Lbl_6.TabIndex = 7
        Me.Lbl_6.Text = "- - -"
        Me.Lbl_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_5
        '
        Me.Lbl_5.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_5.ForeColor = System.Drawing.Color.Purple
        Me.Lbl_5.Location = New System.Drawing.Point(727, 103)
        Me.Lbl_5.Name = "Lbl_5"
        Me.Lbl_5.Size = New System.Drawing.Size(83, 15)
        Me.Lbl_5.TabIndex = 7
        Me.Lbl_5.Text = "- - -"
        Me.Lbl_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_4
        '
        Me.Lbl_4.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_4.ForeColor = System.Drawing.Color.Purple
        Me.Lbl_4.Location = New System.Drawing.Point(726, 69)
        Me.Lbl_4.Name = "Lbl_4"
        Me.Lbl_4.Size = New System.Drawing.Size(83, 15)
        Me.Lbl_4.TabIndex = 7
        Me.Lbl_4.Text = "- - -"
        Me.Lbl_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_3
        '
        Me.Lbl_3.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_3.ForeColor = System.Drawing.Color.Purple
        Me.Lbl_3.Location = New System.Drawing.Point(727, 136)
        Me.Lbl_3.Name = "Lbl_3"
        Me.Lbl_3.Size = New System.Drawing.Size(83, 15)
        Me.Lbl_3.TabIndex = 7
        Me.Lbl_3.Text = "- - -"
        Me.Lbl_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EditConfig_6
        '
        Me.EditConfig_6.CName = "不工作区"
        Me.EditConfig_6.CNTScale = CType(10, Long)
        Me.EditConfig_6.CNumIncrement = 1
        Me.EditConfig_6.CNumMax = 10
        Me.EditConfig_6.CNumMin = 0
        Me.EditConfig_6.CNumPoint = 1
        Me.EditConfig_6.CNumRightMove = CType(-20, Long)
        Me.EditConfig_6.CRange = "(0-10.0)%"
        Me.EditConfig_6.CRangeRightMove = CType(-25, Long)
        Me.EditConfig_6.CTrackMax = 100
        Me.EditConfig_6.CTrackMin = 0
        Me.EditConfig_6.CUnit = "%"
        Me.EditConfig_6.CValue = CType(0, Long)
        Me.EditConfig_6.CView = "CView"
        Me.EditConfig_6.CViewStyle = SmartGenHEM.EditConfig_.CVType.CView
        Me.EditConfig_6.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_6.Location = New System.Drawing.Point(8, 31)
        Me.EditConfig_6.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_6.Name = "EditConfig_6"
        Me.EditConfig_6.Size = New System.Drawing.Size(636, 29)
        Me.EditConfig_6.TabIndex = 0
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Location = New System.Drawing.Point(649, 31)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(73, 28)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "Set"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'EditConfig_3
        '
        Me.EditConfig_3.CName = "响应"
        Me.EditConfig_3.CNTScale = CType(100, Long)
        Me.EditConfig_3.CNumIncrement = 1
        Me.EditConfig_3.CNumMax = 4
        Me.EditConfig_3.CNumMin = 0.25
        Me.EditConfig_3.CNumPoint = 2
        Me.EditConfig_3.CNumRightMove = CType(-20, Long)
        Me.EditConfig_3.CRange = "(0.25-4.00)"
        Me.EditConfig_3.CRangeRightMove = CType(-25, Long)
        Me.EditConfig_3.CTrackMax = 400
        Me.EditConfig_3.CTrackMin = 25
        Me.EditConfig_3.CUnit = ""
        Me.EditConfig_3.CValue = CType(25, Long)
        Me.EditConfig_3.CView = "CView"
        Me.EditConfig_3.CViewStyle = SmartGenHEM.EditConfig_.CVType.CView
        Me.EditConfig_3.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_3.Location = New System.Drawing.Point(8, 129)
        Me.EditConfig_3.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_3.Name = "EditConfig_3"
        Me.EditConfig_3.Size = New System.Drawing.Size(636, 29)
        Me.EditConfig_3.TabIndex = 0
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(650, 97)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(73, 28)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "Set"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(650, 130)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(73, 28)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "Set"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(649, 64)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(73, 28)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "Set"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'EditConfig_5
        '
        Me.EditConfig_5.CName = "稳定度"
        Me.EditConfig_5.CNTScale = CType(100, Long)
        Me.EditConfig_5.CNumIncrement = 1
        Me.EditConfig_5.CNumMax = 1.6
        Me.EditConfig_5.CNumMin = 0.05
        Me.EditConfig_5.CNumPoint = 2
        Me.EditConfig_5.CNumRightMove = CType(-20, Long)
        Me.EditConfig_5.CRange = "(0.05-1.60)s"
        Me.EditConfig_5.CRangeRightMove = CType(-25, Long)
        Me.EditConfig_5.CTrackMax = 160
        Me.EditConfig_5.CTrackMin = 5
        Me.EditConfig_5.CUnit = "s"
        Me.EditConfig_5.CValue = CType(5, Long)
        Me.EditConfig_5.CView = "CView"
        Me.EditConfig_5.CViewStyle = SmartGenHEM.EditConfig_.CVType.CView
        Me.EditConfig_5.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_5.Location = New System.Drawing.Point(8, 97)
        Me.EditConfig_5.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_5.Name = "EditConfig_5"
        Me.EditConfig_5.Size = New System.Drawing.Size(636, 29)
        Me.EditConfig_5.TabIndex = 0
        '
        'EditConfig_4
        '
        Me.EditConfig_4.CName = "增益"
        Me.EditConfig_4.CNTScale = CType(1, Long)
        Me.EditConfig_4.CNumIncrement = 1
        Me.EditConfig_4.CNumMax = 100
        Me.EditConfig_4.CNumMin = 0
        Me.EditConfig_4.CNumPoint = 0
        Me.EditConfig_4.CNumRightMove = CType(-20, Long)
        Me.EditConfig_4.CRange = "(0-100)%"
        Me.EditConfig_4.CRangeRightMove = CType(-25, Long)
        Me.EditConfig_4.CTrackMax = 100
        Me.EditConfig_4.CTrackMin = 0
        Me.EditConfig_4.CUnit = "%"
        Me.EditConfig_4.CValue = CType(0, Long)
        Me.EditConfig_4.CView = "CView"
        Me.EditConfig_4.CViewStyle = SmartGenHEM.EditConfig_.CVType.CView
        Me.EditConfig_4.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_4.Location = New System.Drawing.Point(8, 64)
        Me.EditConfig_4.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_4.Name = "EditConfig_4"
        Me.EditConfig_4.Size = New System.Drawing.Size(636, 29)
        Me.EditConfig_4.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(528, 555)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(386, 118)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "调速器类型"
        Me.GroupBox1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(29, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 14)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "调速稳定对象"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(29, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 14)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "调速接口类型"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(170, 70)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(185, 22)
        Me.ComboBox2.TabIndex = 10
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(170, 34)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(185, 22)
        Me.ComboBox1.TabIndex = 10
        '
        'Timer1
        '
        '
        'Frm_SpeedAdjust
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1250, 686)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_SpeedAdjust"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Frm_SpeedAdjust"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents LblV_1 As System.Windows.Forms.Label
    Friend WithEvents LblC_1 As System.Windows.Forms.Label
    Friend WithEvents LblV_2 As System.Windows.Forms.Label
    Friend WithEvents LblC_2 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents LblV_3 As System.Windows.Forms.Label
    Friend WithEvents LblC_3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_8 As System.Windows.Forms.Label
    Friend WithEvents Lbl_7 As System.Windows.Forms.Label
    Friend WithEvents Lbl_2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_1 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents EditConfig_1 As SmartGenHEM.EditConfig_
    Friend WithEvents EditConfig_8 As SmartGenHEM.EditConfig_
    Friend WithEvents EditConfig_7 As SmartGenHEM.EditConfig_
    Friend WithEvents EditConfig_2 As SmartGenHEM.EditConfig_
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_11 As SmartGenHEM.EditConfig_
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents EditConfig_10 As SmartGenHEM.EditConfig_
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents EditConfig_9 As SmartGenHEM.EditConfig_
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_6 As System.Windows.Forms.Label
    Friend WithEvents Lbl_5 As System.Windows.Forms.Label
    Friend WithEvents Lbl_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl_3 As System.Windows.Forms.Label
    Friend WithEvents EditConfig_6 As SmartGenHEM.EditConfig_
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents EditConfig_3 As SmartGenHEM.EditConfig_
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents EditConfig_5 As SmartGenHEM.EditConfig_
    Friend WithEvents EditConfig_4 As SmartGenHEM.EditConfig_
End Class
