<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_SpeedAdjust_4100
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
		Me.GroupBox8 = New System.Windows.Forms.GroupBox
		Me.Panel3 = New System.Windows.Forms.Panel
		Me.CheckBox3 = New System.Windows.Forms.CheckBox
		Me.Lbl_6 = New System.Windows.Forms.Label
		Me.CheckBox2 = New System.Windows.Forms.CheckBox
		Me.Lbl_5 = New System.Windows.Forms.Label
		Me.Lbl_4 = New System.Windows.Forms.Label
		Me.Lbl_3 = New System.Windows.Forms.Label
		Me.EditConfig_8 = New SmartGenHEM.EditConfig_
		Me.Button6 = New System.Windows.Forms.Button
		Me.EditConfig_9 = New SmartGenHEM.EditConfig_
		Me.Button5 = New System.Windows.Forms.Button
		Me.Button3 = New System.Windows.Forms.Button
		Me.Button4 = New System.Windows.Forms.Button
		Me.EditConfig_10 = New SmartGenHEM.EditConfig_
		Me.EditConfig_11 = New SmartGenHEM.EditConfig_
		Me.GroupBox7 = New System.Windows.Forms.GroupBox
		Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel
		Me.Panel5 = New System.Windows.Forms.Panel
		Me.Label9 = New System.Windows.Forms.Label
		Me.CheckBox4 = New System.Windows.Forms.CheckBox
		Me.ComboBox4 = New System.Windows.Forms.ComboBox
		Me.EditConfig_14 = New SmartGenHEM.EditConfig_
		Me.EditConfig_15 = New SmartGenHEM.EditConfig_
		Me.EditConfig_7 = New SmartGenHEM.EditConfig_
		Me.EditConfig_5 = New SmartGenHEM.EditConfig_
		Me.EditConfig_6 = New SmartGenHEM.EditConfig_
		Me.GroupBox3 = New System.Windows.Forms.GroupBox
		Me.Label3 = New System.Windows.Forms.Label
		Me.ComboBox3 = New System.Windows.Forms.ComboBox
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.CheckBox1 = New System.Windows.Forms.CheckBox
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.Label1 = New System.Windows.Forms.Label
		Me.EditConfig_2 = New SmartGenHEM.EditConfig_
		Me.ComboBox1 = New System.Windows.Forms.ComboBox
		Me.EditConfig_1 = New SmartGenHEM.EditConfig_
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.Panel2 = New System.Windows.Forms.Panel
		Me.Label2 = New System.Windows.Forms.Label
		Me.EditConfig_4 = New SmartGenHEM.EditConfig_
		Me.ComboBox2 = New System.Windows.Forms.ComboBox
		Me.EditConfig_3 = New SmartGenHEM.EditConfig_
		Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
		Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
		Me.CheckBox0 = New System.Windows.Forms.CheckBox
		Me.Label4 = New System.Windows.Forms.Label
		Me.ComboBox5 = New System.Windows.Forms.ComboBox
		Me.Label5 = New System.Windows.Forms.Label
		Me.ComboBox6 = New System.Windows.Forms.ComboBox
		Me.GroupBox8.SuspendLayout()
		Me.Panel3.SuspendLayout()
		Me.GroupBox7.SuspendLayout()
		Me.FlowLayoutPanel3.SuspendLayout()
		Me.Panel5.SuspendLayout()
		Me.GroupBox3.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me.Panel1.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		Me.Panel2.SuspendLayout()
		Me.FlowLayoutPanel1.SuspendLayout()
		Me.SuspendLayout()
		'
		'GroupBox8
		'
		Me.GroupBox8.Controls.Add(Me.Panel3)
		Me.GroupBox8.Font = New System.Drawing.Font("宋体", 10.5!)
		Me.GroupBox8.ForeColor = System.Drawing.Color.Blue
		Me.GroupBox8.Location = New System.Drawing.Point(3, 574)
		Me.GroupBox8.Name = "GroupBox8"
		Me.GroupBox8.Size = New System.Drawing.Size(829, 184)
		Me.GroupBox8.TabIndex = 34
		Me.GroupBox8.TabStop = False
		'
		'Panel3
		'
		Me.Panel3.Controls.Add(Me.CheckBox3)
		Me.Panel3.Controls.Add(Me.Lbl_6)
		Me.Panel3.Controls.Add(Me.CheckBox2)
		Me.Panel3.Controls.Add(Me.Lbl_5)
		Me.Panel3.Controls.Add(Me.Lbl_4)
		Me.Panel3.Controls.Add(Me.Lbl_3)
		Me.Panel3.Controls.Add(Me.EditConfig_8)
		Me.Panel3.Controls.Add(Me.Button6)
		Me.Panel3.Controls.Add(Me.EditConfig_9)
		Me.Panel3.Controls.Add(Me.Button5)
		Me.Panel3.Controls.Add(Me.Button3)
		Me.Panel3.Controls.Add(Me.Button4)
		Me.Panel3.Controls.Add(Me.EditConfig_10)
		Me.Panel3.Controls.Add(Me.EditConfig_11)
		Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
		Me.Panel3.Location = New System.Drawing.Point(3, 19)
		Me.Panel3.Name = "Panel3"
		Me.Panel3.Size = New System.Drawing.Size(823, 162)
		Me.Panel3.TabIndex = 65
		'
		'CheckBox3
		'
		Me.CheckBox3.AutoSize = True
		Me.CheckBox3.ForeColor = System.Drawing.Color.Black
		Me.CheckBox3.Location = New System.Drawing.Point(193, 131)
		Me.CheckBox3.Name = "CheckBox3"
		Me.CheckBox3.Size = New System.Drawing.Size(124, 18)
		Me.CheckBox3.TabIndex = 20
		Me.CheckBox3.Text = "继电器自动稳速"
		Me.CheckBox3.UseVisualStyleBackColor = True
		'
		'Lbl_6
		'
		Me.Lbl_6.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lbl_6.ForeColor = System.Drawing.Color.Purple
		Me.Lbl_6.Location = New System.Drawing.Point(728, 13)
		Me.Lbl_6.Name = "Lbl_6"
		Me.Lbl_6.Size = New System.Drawing.Size(83, 15)
		Me.Lbl_6.TabIndex = 17
		Me.Lbl_6.Text = "- - -"
		Me.Lbl_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'CheckBox2
		'
		Me.CheckBox2.AutoSize = True
		Me.CheckBox2.ForeColor = System.Drawing.Color.Black
		Me.CheckBox2.Location = New System.Drawing.Point(10, 131)
		Me.CheckBox2.Name = "CheckBox2"
		Me.CheckBox2.Size = New System.Drawing.Size(124, 18)
		Me.CheckBox2.TabIndex = 8
		Me.CheckBox2.Text = "继电器自动稳速"
		Me.CheckBox2.UseVisualStyleBackColor = True
		'
		'Lbl_5
		'
		Me.Lbl_5.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lbl_5.ForeColor = System.Drawing.Color.Purple
		Me.Lbl_5.Location = New System.Drawing.Point(729, 72)
		Me.Lbl_5.Name = "Lbl_5"
		Me.Lbl_5.Size = New System.Drawing.Size(83, 15)
		Me.Lbl_5.TabIndex = 16
		Me.Lbl_5.Text = "- - -"
		Me.Lbl_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl_4
		'
		Me.Lbl_4.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lbl_4.ForeColor = System.Drawing.Color.Purple
		Me.Lbl_4.Location = New System.Drawing.Point(728, 41)
		Me.Lbl_4.Name = "Lbl_4"
		Me.Lbl_4.Size = New System.Drawing.Size(83, 15)
		Me.Lbl_4.TabIndex = 19
		Me.Lbl_4.Text = "- - -"
		Me.Lbl_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl_3
		'
		Me.Lbl_3.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lbl_3.ForeColor = System.Drawing.Color.Purple
		Me.Lbl_3.Location = New System.Drawing.Point(729, 102)
		Me.Lbl_3.Name = "Lbl_3"
		Me.Lbl_3.Size = New System.Drawing.Size(83, 15)
		Me.Lbl_3.TabIndex = 18
		Me.Lbl_3.Text = "- - -"
		Me.Lbl_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'EditConfig_8
		'
		Me.EditConfig_8.CName = "不工作区"
		Me.EditConfig_8.CNTScale = CType(10, Long)
		Me.EditConfig_8.CNumIncrement = 1
		Me.EditConfig_8.CNumMax = 10
		Me.EditConfig_8.CNumMin = 0
		Me.EditConfig_8.CNumPoint = 1
		Me.EditConfig_8.CNumRightMove = -20
		Me.EditConfig_8.CRange = "(0-10.0)%"
		Me.EditConfig_8.CRangeRightMove = -25
		Me.EditConfig_8.CTrackMax = 100
		Me.EditConfig_8.CTrackMin = 0
		Me.EditConfig_8.CUnit = "%"
		Me.EditConfig_8.CValue = CType(0, Long)
		Me.EditConfig_8.CView = "CView"
		Me.EditConfig_8.CViewStyle = SmartGenHEM.EditConfig_.CVType.CSmallView
		Me.EditConfig_8.Font = New System.Drawing.Font("宋体", 9.0!)
		Me.EditConfig_8.Location = New System.Drawing.Point(10, 6)
		Me.EditConfig_8.Margin = New System.Windows.Forms.Padding(0)
		Me.EditConfig_8.Name = "EditConfig_8"
		Me.EditConfig_8.Size = New System.Drawing.Size(636, 29)
		Me.EditConfig_8.TabIndex = 9
		'
		'Button6
		'
		Me.Button6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button6.ForeColor = System.Drawing.Color.Black
		Me.Button6.Location = New System.Drawing.Point(652, 6)
		Me.Button6.Name = "Button6"
		Me.Button6.Size = New System.Drawing.Size(73, 28)
		Me.Button6.TabIndex = 15
		Me.Button6.Text = "Set"
		Me.Button6.UseVisualStyleBackColor = True
		'
		'EditConfig_9
		'
		Me.EditConfig_9.CName = "响应"
		Me.EditConfig_9.CNTScale = CType(100, Long)
		Me.EditConfig_9.CNumIncrement = 1
		Me.EditConfig_9.CNumMax = 4
		Me.EditConfig_9.CNumMin = 0.25
		Me.EditConfig_9.CNumPoint = 2
		Me.EditConfig_9.CNumRightMove = -20
		Me.EditConfig_9.CRange = "(0.25-4.00)"
		Me.EditConfig_9.CRangeRightMove = -25
		Me.EditConfig_9.CTrackMax = 400
		Me.EditConfig_9.CTrackMin = 25
		Me.EditConfig_9.CUnit = ""
		Me.EditConfig_9.CValue = CType(25, Long)
		Me.EditConfig_9.CView = "CView"
		Me.EditConfig_9.CViewStyle = SmartGenHEM.EditConfig_.CVType.CSmallView
		Me.EditConfig_9.Font = New System.Drawing.Font("宋体", 9.0!)
		Me.EditConfig_9.Location = New System.Drawing.Point(10, 95)
		Me.EditConfig_9.Margin = New System.Windows.Forms.Padding(0)
		Me.EditConfig_9.Name = "EditConfig_9"
		Me.EditConfig_9.Size = New System.Drawing.Size(636, 29)
		Me.EditConfig_9.TabIndex = 8
		'
		'Button5
		'
		Me.Button5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button5.ForeColor = System.Drawing.Color.Black
		Me.Button5.Location = New System.Drawing.Point(652, 66)
		Me.Button5.Name = "Button5"
		Me.Button5.Size = New System.Drawing.Size(73, 28)
		Me.Button5.TabIndex = 13
		Me.Button5.Text = "Set"
		Me.Button5.UseVisualStyleBackColor = True
		'
		'Button3
		'
		Me.Button3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button3.ForeColor = System.Drawing.Color.Black
		Me.Button3.Location = New System.Drawing.Point(652, 96)
		Me.Button3.Name = "Button3"
		Me.Button3.Size = New System.Drawing.Size(73, 28)
		Me.Button3.TabIndex = 12
		Me.Button3.Text = "Set"
		Me.Button3.UseVisualStyleBackColor = True
		'
		'Button4
		'
		Me.Button4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button4.ForeColor = System.Drawing.Color.Black
		Me.Button4.Location = New System.Drawing.Point(652, 36)
		Me.Button4.Name = "Button4"
		Me.Button4.Size = New System.Drawing.Size(73, 28)
		Me.Button4.TabIndex = 14
		Me.Button4.Text = "Set"
		Me.Button4.UseVisualStyleBackColor = True
		'
		'EditConfig_10
		'
		Me.EditConfig_10.CName = "稳定度"
		Me.EditConfig_10.CNTScale = CType(100, Long)
		Me.EditConfig_10.CNumIncrement = 1
		Me.EditConfig_10.CNumMax = 1.6
		Me.EditConfig_10.CNumMin = 0.05
		Me.EditConfig_10.CNumPoint = 2
		Me.EditConfig_10.CNumRightMove = -20
		Me.EditConfig_10.CRange = "(0.05-1.60)s"
		Me.EditConfig_10.CRangeRightMove = -25
		Me.EditConfig_10.CTrackMax = 160
		Me.EditConfig_10.CTrackMin = 5
		Me.EditConfig_10.CUnit = "s"
		Me.EditConfig_10.CValue = CType(5, Long)
		Me.EditConfig_10.CView = "CView"
		Me.EditConfig_10.CViewStyle = SmartGenHEM.EditConfig_.CVType.CSmallView
		Me.EditConfig_10.Font = New System.Drawing.Font("宋体", 9.0!)
		Me.EditConfig_10.Location = New System.Drawing.Point(10, 66)
		Me.EditConfig_10.Margin = New System.Windows.Forms.Padding(0)
		Me.EditConfig_10.Name = "EditConfig_10"
		Me.EditConfig_10.Size = New System.Drawing.Size(636, 29)
		Me.EditConfig_10.TabIndex = 10
		'
		'EditConfig_11
		'
		Me.EditConfig_11.CName = "增益"
		Me.EditConfig_11.CNTScale = CType(1, Long)
		Me.EditConfig_11.CNumIncrement = 1
		Me.EditConfig_11.CNumMax = 100
		Me.EditConfig_11.CNumMin = 0.0!
		Me.EditConfig_11.CNumPoint = 0
		Me.EditConfig_11.CNumRightMove = -20
		Me.EditConfig_11.CRange = "(0-100)%"
		Me.EditConfig_11.CRangeRightMove = -25
		Me.EditConfig_11.CTrackMax = 100
		Me.EditConfig_11.CTrackMin = 0
		Me.EditConfig_11.CUnit = "%"
		Me.EditConfig_11.CValue = CType(0, Long)
		Me.EditConfig_11.CView = "CView"
		Me.EditConfig_11.CViewStyle = SmartGenHEM.EditConfig_.CVType.CSmallView
		Me.EditConfig_11.Font = New System.Drawing.Font("宋体", 9.0!)
		Me.EditConfig_11.Location = New System.Drawing.Point(10, 36)
		Me.EditConfig_11.Margin = New System.Windows.Forms.Padding(0)
		Me.EditConfig_11.Name = "EditConfig_11"
		Me.EditConfig_11.Size = New System.Drawing.Size(636, 29)
		Me.EditConfig_11.TabIndex = 11
		'
		'GroupBox7
		'
		Me.GroupBox7.Controls.Add(Me.FlowLayoutPanel3)
		Me.GroupBox7.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.GroupBox7.ForeColor = System.Drawing.Color.Blue
		Me.GroupBox7.Location = New System.Drawing.Point(3, 3)
		Me.GroupBox7.Name = "GroupBox7"
		Me.GroupBox7.Size = New System.Drawing.Size(853, 808)
		Me.GroupBox7.TabIndex = 33
		Me.GroupBox7.TabStop = False
		Me.GroupBox7.Text = "调速设置"
		'
		'FlowLayoutPanel3
		'
		Me.FlowLayoutPanel3.Controls.Add(Me.Panel5)
		Me.FlowLayoutPanel3.Controls.Add(Me.EditConfig_14)
		Me.FlowLayoutPanel3.Controls.Add(Me.EditConfig_15)
		Me.FlowLayoutPanel3.Controls.Add(Me.EditConfig_7)
		Me.FlowLayoutPanel3.Controls.Add(Me.EditConfig_5)
		Me.FlowLayoutPanel3.Controls.Add(Me.EditConfig_6)
		Me.FlowLayoutPanel3.Controls.Add(Me.GroupBox3)
		Me.FlowLayoutPanel3.Controls.Add(Me.GroupBox8)
		Me.FlowLayoutPanel3.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
		Me.FlowLayoutPanel3.Location = New System.Drawing.Point(11, 27)
		Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
		Me.FlowLayoutPanel3.Size = New System.Drawing.Size(836, 763)
		Me.FlowLayoutPanel3.TabIndex = 56
		'
		'Panel5
		'
		Me.Panel5.Controls.Add(Me.Label9)
		Me.Panel5.Controls.Add(Me.CheckBox4)
		Me.Panel5.Controls.Add(Me.ComboBox4)
		Me.Panel5.Location = New System.Drawing.Point(0, 0)
		Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
		Me.Panel5.Name = "Panel5"
		Me.Panel5.Size = New System.Drawing.Size(788, 28)
		Me.Panel5.TabIndex = 0
		'
		'Label9
		'
		Me.Label9.AutoSize = True
		Me.Label9.Font = New System.Drawing.Font("宋体", 10.5!)
		Me.Label9.ForeColor = System.Drawing.Color.Black
		Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label9.Location = New System.Drawing.Point(8, 6)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(91, 14)
		Me.Label9.TabIndex = 53
		Me.Label9.Text = "调速接口类型"
		'
		'CheckBox4
		'
		Me.CheckBox4.AutoSize = True
		Me.CheckBox4.Font = New System.Drawing.Font("宋体", 10.5!)
		Me.CheckBox4.ForeColor = System.Drawing.Color.Black
		Me.CheckBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.CheckBox4.Location = New System.Drawing.Point(458, 4)
		Me.CheckBox4.Name = "CheckBox4"
		Me.CheckBox4.Size = New System.Drawing.Size(110, 18)
		Me.CheckBox4.TabIndex = 1
		Me.CheckBox4.Text = "怠速调速使能"
		Me.CheckBox4.UseVisualStyleBackColor = True
		'
		'ComboBox4
		'
		Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox4.Font = New System.Drawing.Font("宋体", 10.5!)
		Me.ComboBox4.FormattingEnabled = True
		Me.ComboBox4.Location = New System.Drawing.Point(164, 2)
		Me.ComboBox4.MaxDropDownItems = 25
		Me.ComboBox4.Name = "ComboBox4"
		Me.ComboBox4.Size = New System.Drawing.Size(201, 22)
		Me.ComboBox4.TabIndex = 54
		'
		'EditConfig_14
		'
		Me.EditConfig_14.CName = "调速上限额速百分比"
		Me.EditConfig_14.CNTScale = CType(1, Long)
		Me.EditConfig_14.CNumIncrement = 1
		Me.EditConfig_14.CNumMax = 300
		Me.EditConfig_14.CNumMin = 100
		Me.EditConfig_14.CNumPoint = 0
		Me.EditConfig_14.CNumRightMove = 30
		Me.EditConfig_14.CRange = "(100-300)%"
		Me.EditConfig_14.CRangeRightMove = 0
		Me.EditConfig_14.CTrackMax = 300
		Me.EditConfig_14.CTrackMin = 100
		Me.EditConfig_14.CUnit = "%"
		Me.EditConfig_14.CValue = CType(100, Long)
		Me.EditConfig_14.CView = "CView"
		Me.EditConfig_14.CViewStyle = SmartGenHEM.EditConfig_.CVType.CSmallView
		Me.EditConfig_14.Font = New System.Drawing.Font("宋体", 9.0!)
		Me.EditConfig_14.Location = New System.Drawing.Point(6, 28)
		Me.EditConfig_14.Margin = New System.Windows.Forms.Padding(6, 0, 0, 0)
		Me.EditConfig_14.Name = "EditConfig_14"
		Me.EditConfig_14.Size = New System.Drawing.Size(732, 29)
		Me.EditConfig_14.TabIndex = 55
		'
		'EditConfig_15
		'
		Me.EditConfig_15.CName = "调速上限值"
		Me.EditConfig_15.CNTScale = CType(1, Long)
		Me.EditConfig_15.CNumIncrement = 1
		Me.EditConfig_15.CNumMax = 4000
		Me.EditConfig_15.CNumMin = 1000
		Me.EditConfig_15.CNumPoint = 0
		Me.EditConfig_15.CNumRightMove = 30
		Me.EditConfig_15.CRange = "(1000-4000)r/min"
		Me.EditConfig_15.CRangeRightMove = 0
		Me.EditConfig_15.CTrackMax = 4000
		Me.EditConfig_15.CTrackMin = 1000
		Me.EditConfig_15.CUnit = "rpm"
		Me.EditConfig_15.CValue = CType(1000, Long)
		Me.EditConfig_15.CView = "CView"
		Me.EditConfig_15.CViewStyle = SmartGenHEM.EditConfig_.CVType.CSmallView
		Me.EditConfig_15.Font = New System.Drawing.Font("宋体", 9.0!)
		Me.EditConfig_15.Location = New System.Drawing.Point(6, 57)
		Me.EditConfig_15.Margin = New System.Windows.Forms.Padding(6, 0, 0, 0)
		Me.EditConfig_15.Name = "EditConfig_15"
		Me.EditConfig_15.Size = New System.Drawing.Size(732, 29)
		Me.EditConfig_15.TabIndex = 55
		'
		'EditConfig_7
		'
		Me.EditConfig_7.CName = "调速步进系数"
		Me.EditConfig_7.CNTScale = CType(1, Long)
		Me.EditConfig_7.CNumIncrement = 1
		Me.EditConfig_7.CNumMax = 1000
		Me.EditConfig_7.CNumMin = 0.0!
		Me.EditConfig_7.CNumPoint = 0
		Me.EditConfig_7.CNumRightMove = 30
		Me.EditConfig_7.CRange = "(0-1000)"
		Me.EditConfig_7.CRangeRightMove = 0
		Me.EditConfig_7.CTrackMax = 1000
		Me.EditConfig_7.CTrackMin = 0
		Me.EditConfig_7.CUnit = ""
		Me.EditConfig_7.CValue = CType(10, Long)
		Me.EditConfig_7.CView = "CView"
		Me.EditConfig_7.CViewStyle = SmartGenHEM.EditConfig_.CVType.CSmallView
		Me.EditConfig_7.Font = New System.Drawing.Font("宋体", 9.0!)
		Me.EditConfig_7.Location = New System.Drawing.Point(6, 86)
		Me.EditConfig_7.Margin = New System.Windows.Forms.Padding(6, 0, 0, 0)
		Me.EditConfig_7.Name = "EditConfig_7"
		Me.EditConfig_7.Size = New System.Drawing.Size(703, 29)
		Me.EditConfig_7.TabIndex = 55
		'
		'EditConfig_5
		'
		Me.EditConfig_5.CName = "升速速率"
		Me.EditConfig_5.CNTScale = CType(1, Long)
		Me.EditConfig_5.CNumIncrement = 1
		Me.EditConfig_5.CNumMax = 2000
		Me.EditConfig_5.CNumMin = 30
		Me.EditConfig_5.CNumPoint = 0
		Me.EditConfig_5.CNumRightMove = 30
		Me.EditConfig_5.CRange = "(30-2000)r/s"
		Me.EditConfig_5.CRangeRightMove = 0
		Me.EditConfig_5.CTrackMax = 2000
		Me.EditConfig_5.CTrackMin = 30
		Me.EditConfig_5.CUnit = ""
		Me.EditConfig_5.CValue = CType(30, Long)
		Me.EditConfig_5.CView = "CView"
		Me.EditConfig_5.CViewStyle = SmartGenHEM.EditConfig_.CVType.CSmallView
		Me.EditConfig_5.Font = New System.Drawing.Font("宋体", 9.0!)
		Me.EditConfig_5.Location = New System.Drawing.Point(6, 115)
		Me.EditConfig_5.Margin = New System.Windows.Forms.Padding(6, 0, 0, 0)
		Me.EditConfig_5.Name = "EditConfig_5"
		Me.EditConfig_5.Size = New System.Drawing.Size(703, 29)
		Me.EditConfig_5.TabIndex = 55
		'
		'EditConfig_6
		'
		Me.EditConfig_6.CName = "降速速率"
		Me.EditConfig_6.CNTScale = CType(1, Long)
		Me.EditConfig_6.CNumIncrement = 1
		Me.EditConfig_6.CNumMax = 2000
		Me.EditConfig_6.CNumMin = 30
		Me.EditConfig_6.CNumPoint = 0
		Me.EditConfig_6.CNumRightMove = 30
		Me.EditConfig_6.CRange = "(30-2000)r/s"
		Me.EditConfig_6.CRangeRightMove = 0
		Me.EditConfig_6.CTrackMax = 2000
		Me.EditConfig_6.CTrackMin = 30
		Me.EditConfig_6.CUnit = ""
		Me.EditConfig_6.CValue = CType(30, Long)
		Me.EditConfig_6.CView = "CView"
		Me.EditConfig_6.CViewStyle = SmartGenHEM.EditConfig_.CVType.CSmallView
		Me.EditConfig_6.Font = New System.Drawing.Font("宋体", 9.0!)
		Me.EditConfig_6.Location = New System.Drawing.Point(6, 144)
		Me.EditConfig_6.Margin = New System.Windows.Forms.Padding(6, 0, 0, 0)
		Me.EditConfig_6.Name = "EditConfig_6"
		Me.EditConfig_6.Size = New System.Drawing.Size(703, 29)
		Me.EditConfig_6.TabIndex = 55
		'
		'GroupBox3
		'
		Me.GroupBox3.Controls.Add(Me.Label3)
		Me.GroupBox3.Controls.Add(Me.ComboBox3)
		Me.GroupBox3.Controls.Add(Me.GroupBox1)
		Me.GroupBox3.Controls.Add(Me.GroupBox2)
		Me.GroupBox3.Location = New System.Drawing.Point(3, 176)
		Me.GroupBox3.Name = "GroupBox3"
		Me.GroupBox3.Size = New System.Drawing.Size(829, 392)
		Me.GroupBox3.TabIndex = 65
		Me.GroupBox3.TabStop = False
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.Font = New System.Drawing.Font("宋体", 10.5!)
		Me.Label3.ForeColor = System.Drawing.Color.Black
		Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label3.Location = New System.Drawing.Point(30, 25)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(91, 14)
		Me.Label3.TabIndex = 53
		Me.Label3.Text = "油门调速设置"
		'
		'ComboBox3
		'
		Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox3.Font = New System.Drawing.Font("宋体", 10.5!)
		Me.ComboBox3.FormattingEnabled = True
		Me.ComboBox3.Location = New System.Drawing.Point(186, 21)
		Me.ComboBox3.MaxDropDownItems = 25
		Me.ComboBox3.Name = "ComboBox3"
		Me.ComboBox3.Size = New System.Drawing.Size(201, 22)
		Me.ComboBox3.TabIndex = 54
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.CheckBox1)
		Me.GroupBox1.Controls.Add(Me.Panel1)
		Me.GroupBox1.Font = New System.Drawing.Font("宋体", 10.5!)
		Me.GroupBox1.Location = New System.Drawing.Point(18, 216)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(796, 160)
		Me.GroupBox1.TabIndex = 56
		Me.GroupBox1.TabStop = False
		'
		'CheckBox1
		'
		Me.CheckBox1.AutoSize = True
		Me.CheckBox1.Location = New System.Drawing.Point(12, 2)
		Me.CheckBox1.Name = "CheckBox1"
		Me.CheckBox1.Size = New System.Drawing.Size(96, 18)
		Me.CheckBox1.TabIndex = 1
		Me.CheckBox1.Text = "电位器调速"
		Me.CheckBox1.UseVisualStyleBackColor = True
		'
		'Panel1
		'
		Me.Panel1.Controls.Add(Me.Label5)
		Me.Panel1.Controls.Add(Me.ComboBox6)
		Me.Panel1.Controls.Add(Me.Label1)
		Me.Panel1.Controls.Add(Me.EditConfig_2)
		Me.Panel1.Controls.Add(Me.ComboBox1)
		Me.Panel1.Controls.Add(Me.EditConfig_1)
		Me.Panel1.Location = New System.Drawing.Point(3, 22)
		Me.Panel1.Margin = New System.Windows.Forms.Padding(0, 0, 3, 3)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(787, 128)
		Me.Panel1.TabIndex = 0
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Font = New System.Drawing.Font("宋体", 10.5!)
		Me.Label1.ForeColor = System.Drawing.Color.Black
		Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label1.Location = New System.Drawing.Point(9, 75)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(91, 14)
		Me.Label1.TabIndex = 53
		Me.Label1.Text = "调速接口类型"
		'
		'EditConfig_2
		'
		Me.EditConfig_2.CName = "最大电阻"
		Me.EditConfig_2.CNTScale = CType(1, Long)
		Me.EditConfig_2.CNumIncrement = 1
		Me.EditConfig_2.CNumMax = 5000
		Me.EditConfig_2.CNumMin = 0.0!
		Me.EditConfig_2.CNumPoint = 0
		Me.EditConfig_2.CNumRightMove = 30
		Me.EditConfig_2.CRange = "(0-5000)Ω"
		Me.EditConfig_2.CRangeRightMove = 0
		Me.EditConfig_2.CTrackMax = 5000
		Me.EditConfig_2.CTrackMin = 0
		Me.EditConfig_2.CUnit = "Ω"
		Me.EditConfig_2.CValue = CType(100, Long)
		Me.EditConfig_2.CView = "CView"
		Me.EditConfig_2.CViewStyle = SmartGenHEM.EditConfig_.CVType.CSmallView
		Me.EditConfig_2.Font = New System.Drawing.Font("宋体", 9.0!)
		Me.EditConfig_2.Location = New System.Drawing.Point(9, 39)
		Me.EditConfig_2.Margin = New System.Windows.Forms.Padding(6, 0, 0, 0)
		Me.EditConfig_2.Name = "EditConfig_2"
		Me.EditConfig_2.Size = New System.Drawing.Size(732, 29)
		Me.EditConfig_2.TabIndex = 55
		'
		'ComboBox1
		'
		Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox1.Font = New System.Drawing.Font("宋体", 10.5!)
		Me.ComboBox1.FormattingEnabled = True
		Me.ComboBox1.Location = New System.Drawing.Point(165, 71)
		Me.ComboBox1.MaxDropDownItems = 25
		Me.ComboBox1.Name = "ComboBox1"
		Me.ComboBox1.Size = New System.Drawing.Size(201, 22)
		Me.ComboBox1.TabIndex = 54
		'
		'EditConfig_1
		'
		Me.EditConfig_1.CName = "起始电阻"
		Me.EditConfig_1.CNTScale = CType(1, Long)
		Me.EditConfig_1.CNumIncrement = 1
		Me.EditConfig_1.CNumMax = 5000
		Me.EditConfig_1.CNumMin = 0.0!
		Me.EditConfig_1.CNumPoint = 0
		Me.EditConfig_1.CNumRightMove = 30
		Me.EditConfig_1.CRange = "(0-5000)Ω"
		Me.EditConfig_1.CRangeRightMove = 0
		Me.EditConfig_1.CTrackMax = 5000
		Me.EditConfig_1.CTrackMin = 0
		Me.EditConfig_1.CUnit = "Ω"
		Me.EditConfig_1.CValue = CType(100, Long)
		Me.EditConfig_1.CView = "CView"
		Me.EditConfig_1.CViewStyle = SmartGenHEM.EditConfig_.CVType.CSmallView
		Me.EditConfig_1.Font = New System.Drawing.Font("宋体", 9.0!)
		Me.EditConfig_1.Location = New System.Drawing.Point(9, 10)
		Me.EditConfig_1.Margin = New System.Windows.Forms.Padding(6, 0, 0, 0)
		Me.EditConfig_1.Name = "EditConfig_1"
		Me.EditConfig_1.Size = New System.Drawing.Size(732, 29)
		Me.EditConfig_1.TabIndex = 55
		'
		'GroupBox2
		'
		Me.GroupBox2.Controls.Add(Me.Panel2)
		Me.GroupBox2.Font = New System.Drawing.Font("宋体", 10.5!)
		Me.GroupBox2.Location = New System.Drawing.Point(18, 48)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Size = New System.Drawing.Size(796, 162)
		Me.GroupBox2.TabIndex = 56
		Me.GroupBox2.TabStop = False
		'
		'Panel2
		'
		Me.Panel2.Controls.Add(Me.Label4)
		Me.Panel2.Controls.Add(Me.ComboBox5)
		Me.Panel2.Controls.Add(Me.Label2)
		Me.Panel2.Controls.Add(Me.EditConfig_4)
		Me.Panel2.Controls.Add(Me.ComboBox2)
		Me.Panel2.Controls.Add(Me.EditConfig_3)
		Me.Panel2.Location = New System.Drawing.Point(3, 22)
		Me.Panel2.Margin = New System.Windows.Forms.Padding(0, 0, 3, 3)
		Me.Panel2.Name = "Panel2"
		Me.Panel2.Size = New System.Drawing.Size(787, 134)
		Me.Panel2.TabIndex = 0
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!)
		Me.Label2.ForeColor = System.Drawing.Color.Black
		Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label2.Location = New System.Drawing.Point(9, 75)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(91, 14)
		Me.Label2.TabIndex = 53
		Me.Label2.Text = "调速接口类型"
		'
		'EditConfig_4
		'
		Me.EditConfig_4.CName = "最大值"
		Me.EditConfig_4.CNTScale = CType(100, Long)
		Me.EditConfig_4.CNumIncrement = 0.01
		Me.EditConfig_4.CNumMax = 5
		Me.EditConfig_4.CNumMin = 0.0!
		Me.EditConfig_4.CNumPoint = 2
		Me.EditConfig_4.CNumRightMove = 30
		Me.EditConfig_4.CRange = "(0-5.00)V"
		Me.EditConfig_4.CRangeRightMove = 0
		Me.EditConfig_4.CTrackMax = 500
		Me.EditConfig_4.CTrackMin = 0
		Me.EditConfig_4.CUnit = "V"
		Me.EditConfig_4.CValue = CType(0, Long)
		Me.EditConfig_4.CView = "CView"
		Me.EditConfig_4.CViewStyle = SmartGenHEM.EditConfig_.CVType.CSmallView
		Me.EditConfig_4.Font = New System.Drawing.Font("宋体", 9.0!)
		Me.EditConfig_4.Location = New System.Drawing.Point(9, 39)
		Me.EditConfig_4.Margin = New System.Windows.Forms.Padding(6, 0, 0, 0)
		Me.EditConfig_4.Name = "EditConfig_4"
		Me.EditConfig_4.Size = New System.Drawing.Size(732, 29)
		Me.EditConfig_4.TabIndex = 55
		'
		'ComboBox2
		'
		Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox2.Font = New System.Drawing.Font("宋体", 10.5!)
		Me.ComboBox2.FormattingEnabled = True
		Me.ComboBox2.Location = New System.Drawing.Point(165, 71)
		Me.ComboBox2.MaxDropDownItems = 25
		Me.ComboBox2.Name = "ComboBox2"
		Me.ComboBox2.Size = New System.Drawing.Size(201, 22)
		Me.ComboBox2.TabIndex = 54
		'
		'EditConfig_3
		'
		Me.EditConfig_3.CName = "起始值"
		Me.EditConfig_3.CNTScale = CType(100, Long)
		Me.EditConfig_3.CNumIncrement = 0.01
		Me.EditConfig_3.CNumMax = 5
		Me.EditConfig_3.CNumMin = 0.0!
		Me.EditConfig_3.CNumPoint = 2
		Me.EditConfig_3.CNumRightMove = 30
		Me.EditConfig_3.CRange = "(0-5.00)V"
		Me.EditConfig_3.CRangeRightMove = 0
		Me.EditConfig_3.CTrackMax = 500
		Me.EditConfig_3.CTrackMin = 0
		Me.EditConfig_3.CUnit = "V"
		Me.EditConfig_3.CValue = CType(0, Long)
		Me.EditConfig_3.CView = "CView"
		Me.EditConfig_3.CViewStyle = SmartGenHEM.EditConfig_.CVType.CSmallView
		Me.EditConfig_3.Font = New System.Drawing.Font("宋体", 9.0!)
		Me.EditConfig_3.Location = New System.Drawing.Point(9, 10)
		Me.EditConfig_3.Margin = New System.Windows.Forms.Padding(6, 0, 0, 0)
		Me.EditConfig_3.Name = "EditConfig_3"
		Me.EditConfig_3.Size = New System.Drawing.Size(732, 29)
		Me.EditConfig_3.TabIndex = 55
		'
		'FlowLayoutPanel1
		'
		Me.FlowLayoutPanel1.Anchor = System.Windows.Forms.AnchorStyles.Top
		Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox7)
		Me.FlowLayoutPanel1.Location = New System.Drawing.Point(262, 3)
		Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
		Me.FlowLayoutPanel1.Size = New System.Drawing.Size(866, 829)
		Me.FlowLayoutPanel1.TabIndex = 29
		'
		'CheckBox0
		'
		Me.CheckBox0.Anchor = System.Windows.Forms.AnchorStyles.Top
		Me.CheckBox0.AutoSize = True
		Me.CheckBox0.Checked = True
		Me.CheckBox0.CheckState = System.Windows.Forms.CheckState.Checked
		Me.CheckBox0.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.CheckBox0.ForeColor = System.Drawing.Color.Black
		Me.CheckBox0.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.CheckBox0.Location = New System.Drawing.Point(51, 99)
		Me.CheckBox0.Name = "CheckBox0"
		Me.CheckBox0.Size = New System.Drawing.Size(15, 14)
		Me.CheckBox0.TabIndex = 64
		Me.CheckBox0.UseVisualStyleBackColor = True
		Me.CheckBox0.Visible = False
		'
		'Label4
		'
		Me.Label4.AutoSize = True
		Me.Label4.Font = New System.Drawing.Font("宋体", 10.5!)
		Me.Label4.ForeColor = System.Drawing.Color.Black
		Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label4.Location = New System.Drawing.Point(9, 103)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(91, 14)
		Me.Label4.TabIndex = 56
		Me.Label4.Text = "调速接口类型"
		'
		'ComboBox5
		'
		Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox5.Font = New System.Drawing.Font("宋体", 10.5!)
		Me.ComboBox5.FormattingEnabled = True
		Me.ComboBox5.Location = New System.Drawing.Point(165, 99)
		Me.ComboBox5.MaxDropDownItems = 25
		Me.ComboBox5.Name = "ComboBox5"
		Me.ComboBox5.Size = New System.Drawing.Size(201, 22)
		Me.ComboBox5.TabIndex = 57
		'
		'Label5
		'
		Me.Label5.AutoSize = True
		Me.Label5.Font = New System.Drawing.Font("宋体", 10.5!)
		Me.Label5.ForeColor = System.Drawing.Color.Black
		Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label5.Location = New System.Drawing.Point(9, 103)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(91, 14)
		Me.Label5.TabIndex = 56
		Me.Label5.Text = "调速接口类型"
		'
		'ComboBox6
		'
		Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox6.Font = New System.Drawing.Font("宋体", 10.5!)
		Me.ComboBox6.FormattingEnabled = True
		Me.ComboBox6.Location = New System.Drawing.Point(165, 99)
		Me.ComboBox6.MaxDropDownItems = 25
		Me.ComboBox6.Name = "ComboBox6"
		Me.ComboBox6.Size = New System.Drawing.Size(201, 22)
		Me.ComboBox6.TabIndex = 57
		'
		'Frm_SpeedAdjust_4100
		'
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
		Me.AutoScroll = True
		Me.AutoSize = True
		Me.ClientSize = New System.Drawing.Size(1543, 1058)
		Me.Controls.Add(Me.FlowLayoutPanel1)
		Me.Controls.Add(Me.CheckBox0)
		Me.Name = "Frm_SpeedAdjust_4100"
		Me.Text = "Frm_SpeedAdjust_4100"
		Me.GroupBox8.ResumeLayout(False)
		Me.Panel3.ResumeLayout(False)
		Me.Panel3.PerformLayout()
		Me.GroupBox7.ResumeLayout(False)
		Me.FlowLayoutPanel3.ResumeLayout(False)
		Me.Panel5.ResumeLayout(False)
		Me.Panel5.PerformLayout()
		Me.GroupBox3.ResumeLayout(False)
		Me.GroupBox3.PerformLayout()
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		Me.Panel1.ResumeLayout(False)
		Me.Panel1.PerformLayout()
		Me.GroupBox2.ResumeLayout(False)
		Me.Panel2.ResumeLayout(False)
		Me.Panel2.PerformLayout()
		Me.FlowLayoutPanel1.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents EditConfig_7 As SmartGenHEM.EditConfig_
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
	Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
	Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
	Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
	Friend WithEvents Panel5 As System.Windows.Forms.Panel
	Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
	Friend WithEvents EditConfig_14 As SmartGenHEM.EditConfig_
	Friend WithEvents EditConfig_15 As SmartGenHEM.EditConfig_
	Friend WithEvents CheckBox0 As System.Windows.Forms.CheckBox
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
	Friend WithEvents EditConfig_2 As SmartGenHEM.EditConfig_
	Friend WithEvents EditConfig_1 As SmartGenHEM.EditConfig_
	Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents Panel2 As System.Windows.Forms.Panel
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents EditConfig_4 As SmartGenHEM.EditConfig_
	Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
	Friend WithEvents EditConfig_3 As SmartGenHEM.EditConfig_
	Friend WithEvents EditConfig_5 As SmartGenHEM.EditConfig_
	Friend WithEvents EditConfig_6 As SmartGenHEM.EditConfig_
	Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
	Friend WithEvents Panel3 As System.Windows.Forms.Panel
	Friend WithEvents Lbl_6 As System.Windows.Forms.Label
	Friend WithEvents Lbl_5 As System.Windows.Forms.Label
	Friend WithEvents Lbl_4 As System.Windows.Forms.Label
	Friend WithEvents Lbl_3 As System.Windows.Forms.Label
	Friend WithEvents EditConfig_8 As SmartGenHEM.EditConfig_
	Friend WithEvents Button6 As System.Windows.Forms.Button
	Friend WithEvents EditConfig_9 As SmartGenHEM.EditConfig_
	Friend WithEvents Button5 As System.Windows.Forms.Button
	Friend WithEvents Button3 As System.Windows.Forms.Button
	Friend WithEvents Button4 As System.Windows.Forms.Button
	Friend WithEvents EditConfig_10 As SmartGenHEM.EditConfig_
	Friend WithEvents EditConfig_11 As SmartGenHEM.EditConfig_
	Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
End Class
