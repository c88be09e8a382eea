<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_GensState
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
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LblC_11 = New System.Windows.Forms.Label()
        Me.LblV_11 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LblC_21 = New System.Windows.Forms.Label()
        Me.LblV_21 = New System.Windows.Forms.Label()
        Me.LblC_22 = New System.Windows.Forms.Label()
        Me.LblV_22 = New System.Windows.Forms.Label()
        Me.LblC_23 = New System.Windows.Forms.Label()
        Me.LblV_23 = New System.Windows.Forms.Label()
        Me.LblC_24 = New System.Windows.Forms.Label()
        Me.LblV_24 = New System.Windows.Forms.Label()
        Me.LblC_25 = New System.Windows.Forms.Label()
        Me.LblV_25 = New System.Windows.Forms.Label()
        Me.LblC_26 = New System.Windows.Forms.Label()
        Me.LblV_26 = New System.Windows.Forms.Label()
        Me.LblC_27 = New System.Windows.Forms.Label()
        Me.LblV_27 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LblC_31 = New System.Windows.Forms.Label()
        Me.LblV_31 = New System.Windows.Forms.Label()
        Me.LblC_32 = New System.Windows.Forms.Label()
        Me.LblV_32 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Pic_Stop = New System.Windows.Forms.PictureBox()
        Me.LblC_40 = New System.Windows.Forms.Label()
        Me.Pic_Input1 = New System.Windows.Forms.PictureBox()
        Me.LblC_41 = New System.Windows.Forms.Label()
        Me.Pic_Input2 = New System.Windows.Forms.PictureBox()
        Me.LblC_42 = New System.Windows.Forms.Label()
        Me.Pic_Input3 = New System.Windows.Forms.PictureBox()
        Me.LblC_43 = New System.Windows.Forms.Label()
        Me.Pic_Input4 = New System.Windows.Forms.PictureBox()
        Me.LblC_44 = New System.Windows.Forms.Label()
        Me.Pic_Input5 = New System.Windows.Forms.PictureBox()
        Me.LblC_45 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Pic_Output1 = New System.Windows.Forms.PictureBox()
        Me.LblC_51 = New System.Windows.Forms.Label()
        Me.Pic_Output2 = New System.Windows.Forms.PictureBox()
        Me.LblC_52 = New System.Windows.Forms.Label()
        Me.Pic_Output3 = New System.Windows.Forms.PictureBox()
        Me.LblC_53 = New System.Windows.Forms.Label()
        Me.Pic_Output4 = New System.Windows.Forms.PictureBox()
        Me.LblC_54 = New System.Windows.Forms.Label()
        Me.Pic_Output5 = New System.Windows.Forms.PictureBox()
        Me.LblC_55 = New System.Windows.Forms.Label()
        Me.Pic_Output6 = New System.Windows.Forms.PictureBox()
        Me.LblC_56 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Lbl_Alarm1 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Lbl_Alarm2 = New System.Windows.Forms.Label()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Btn_Stop = New System.Windows.Forms.Button()
        Me.Btn_Start = New System.Windows.Forms.Button()
        Me.Btn_Manual = New System.Windows.Forms.Button()
        Me.Btn_Auto = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Pic_Stop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Input1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Input2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Input3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Input4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Input5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.Pic_Output1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Output2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Output3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Output4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Output5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Output6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LblC_11)
        Me.GroupBox1.Controls.Add(Me.LblV_11)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(450, 60)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "发动机状态"
        '
        'LblC_11
        '
        Me.LblC_11.AutoSize = True
        Me.LblC_11.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_11.ForeColor = System.Drawing.Color.Black
        Me.LblC_11.Location = New System.Drawing.Point(12, 28)
        Me.LblC_11.Name = "LblC_11"
        Me.LblC_11.Text = "发动机状态"
        '
        'LblV_11
        '
        Me.LblV_11.AutoSize = True
        Me.LblV_11.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblV_11.ForeColor = System.Drawing.Color.Purple
        Me.LblV_11.Location = New System.Drawing.Point(160, 28)
        Me.LblV_11.Name = "LblV_11"
        Me.LblV_11.Text = "- - -"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LblC_21)
        Me.GroupBox2.Controls.Add(Me.LblV_21)
        Me.GroupBox2.Controls.Add(Me.LblC_22)
        Me.GroupBox2.Controls.Add(Me.LblV_22)
        Me.GroupBox2.Controls.Add(Me.LblC_23)
        Me.GroupBox2.Controls.Add(Me.LblV_23)
        Me.GroupBox2.Controls.Add(Me.LblC_24)
        Me.GroupBox2.Controls.Add(Me.LblV_24)
        Me.GroupBox2.Controls.Add(Me.LblC_25)
        Me.GroupBox2.Controls.Add(Me.LblV_25)
        Me.GroupBox2.Controls.Add(Me.LblC_26)
        Me.GroupBox2.Controls.Add(Me.LblV_26)
        Me.GroupBox2.Controls.Add(Me.LblC_27)
        Me.GroupBox2.Controls.Add(Me.LblV_27)
        Me.GroupBox2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(6, 72)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(450, 230)
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "发动机信息"
        '
        'LblC_21
        '
        Me.LblC_21.AutoSize = True
        Me.LblC_21.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_21.ForeColor = System.Drawing.Color.Black
        Me.LblC_21.Location = New System.Drawing.Point(12, 28)
        Me.LblC_21.Name = "LblC_21"
        Me.LblC_21.Text = "发动机转速"
        '
        'LblV_21
        '
        Me.LblV_21.AutoSize = True
        Me.LblV_21.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblV_21.ForeColor = System.Drawing.Color.Purple
        Me.LblV_21.Location = New System.Drawing.Point(160, 28)
        Me.LblV_21.Name = "LblV_21"
        Me.LblV_21.Text = "- - -"
        '
        'LblC_22
        '
        Me.LblC_22.AutoSize = True
        Me.LblC_22.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_22.ForeColor = System.Drawing.Color.Black
        Me.LblC_22.Location = New System.Drawing.Point(12, 56)
        Me.LblC_22.Name = "LblC_22"
        Me.LblC_22.Text = "电池电压"
        '
        'LblV_22
        '
        Me.LblV_22.AutoSize = True
        Me.LblV_22.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblV_22.ForeColor = System.Drawing.Color.Purple
        Me.LblV_22.Location = New System.Drawing.Point(160, 56)
        Me.LblV_22.Name = "LblV_22"
        Me.LblV_22.Text = "- - -"
        '
        'LblC_23
        '
        Me.LblC_23.AutoSize = True
        Me.LblC_23.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_23.ForeColor = System.Drawing.Color.Black
        Me.LblC_23.Location = New System.Drawing.Point(12, 84)
        Me.LblC_23.Name = "LblC_23"
        Me.LblC_23.Text = "充电机电压"
        '
        'LblV_23
        '
        Me.LblV_23.AutoSize = True
        Me.LblV_23.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblV_23.ForeColor = System.Drawing.Color.Purple
        Me.LblV_23.Location = New System.Drawing.Point(160, 84)
        Me.LblV_23.Name = "LblV_23"
        Me.LblV_23.Text = "- - -"
        '
        'LblC_24
        '
        Me.LblC_24.AutoSize = True
        Me.LblC_24.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_24.ForeColor = System.Drawing.Color.Black
        Me.LblC_24.Location = New System.Drawing.Point(12, 112)
        Me.LblC_24.Name = "LblC_24"
        Me.LblC_24.Text = "发动机温度"
        '
        'LblV_24
        '
        Me.LblV_24.AutoSize = True
        Me.LblV_24.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblV_24.ForeColor = System.Drawing.Color.Purple
        Me.LblV_24.Location = New System.Drawing.Point(160, 112)
        Me.LblV_24.Name = "LblV_24"
        Me.LblV_24.Text = "- - -"
        '
        'LblC_25
        '
        Me.LblC_25.AutoSize = True
        Me.LblC_25.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_25.ForeColor = System.Drawing.Color.Black
        Me.LblC_25.Location = New System.Drawing.Point(12, 140)
        Me.LblC_25.Name = "LblC_25"
        Me.LblC_25.Text = "发动机油压"
        '
        'LblV_25
        '
        Me.LblV_25.AutoSize = True
        Me.LblV_25.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblV_25.ForeColor = System.Drawing.Color.Purple
        Me.LblV_25.Location = New System.Drawing.Point(160, 140)
        Me.LblV_25.Name = "LblV_25"
        Me.LblV_25.Text = "- - -"
        '
        'LblC_26
        '
        Me.LblC_26.AutoSize = True
        Me.LblC_26.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_26.ForeColor = System.Drawing.Color.Black
        Me.LblC_26.Location = New System.Drawing.Point(12, 168)
        Me.LblC_26.Name = "LblC_26"
        Me.LblC_26.Text = "出水压力"
        '
        'LblV_26
        '
        Me.LblV_26.AutoSize = True
        Me.LblV_26.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblV_26.ForeColor = System.Drawing.Color.Purple
        Me.LblV_26.Location = New System.Drawing.Point(160, 168)
        Me.LblV_26.Name = "LblV_26"
        Me.LblV_26.Text = "- - -"
        '
        'LblC_27
        '
        Me.LblC_27.AutoSize = True
        Me.LblC_27.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_27.ForeColor = System.Drawing.Color.Black
        Me.LblC_27.Location = New System.Drawing.Point(12, 196)
        Me.LblC_27.Name = "LblC_27"
        Me.LblC_27.Text = "进水压力"
        '
        'LblV_27
        '
        Me.LblV_27.AutoSize = True
        Me.LblV_27.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblV_27.ForeColor = System.Drawing.Color.Purple
        Me.LblV_27.Location = New System.Drawing.Point(160, 196)
        Me.LblV_27.Name = "LblV_27"
        Me.LblV_27.Text = "- - -"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LblC_31)
        Me.GroupBox3.Controls.Add(Me.LblV_31)
        Me.GroupBox3.Controls.Add(Me.LblC_32)
        Me.GroupBox3.Controls.Add(Me.LblV_32)
        Me.GroupBox3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(6, 308)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(450, 88)
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "运行"
        '
        'LblC_31
        '
        Me.LblC_31.AutoSize = True
        Me.LblC_31.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_31.ForeColor = System.Drawing.Color.Black
        Me.LblC_31.Location = New System.Drawing.Point(12, 28)
        Me.LblC_31.Name = "LblC_31"
        Me.LblC_31.Text = "累计运行"
        '
        'LblV_31
        '
        Me.LblV_31.AutoSize = True
        Me.LblV_31.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblV_31.ForeColor = System.Drawing.Color.Purple
        Me.LblV_31.Location = New System.Drawing.Point(160, 28)
        Me.LblV_31.Name = "LblV_31"
        Me.LblV_31.Text = "- - -"
        '
        'LblC_32
        '
        Me.LblC_32.AutoSize = True
        Me.LblC_32.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_32.ForeColor = System.Drawing.Color.Black
        Me.LblC_32.Location = New System.Drawing.Point(12, 56)
        Me.LblC_32.Name = "LblC_32"
        Me.LblC_32.Text = "累计开机次数"
        '
        'LblV_32
        '
        Me.LblV_32.AutoSize = True
        Me.LblV_32.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblV_32.ForeColor = System.Drawing.Color.Purple
        Me.LblV_32.Location = New System.Drawing.Point(160, 56)
        Me.LblV_32.Name = "LblV_32"
        Me.LblV_32.Text = "- - -"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Pic_Stop)
        Me.GroupBox4.Controls.Add(Me.LblC_40)
        Me.GroupBox4.Controls.Add(Me.Pic_Input1)
        Me.GroupBox4.Controls.Add(Me.LblC_41)
        Me.GroupBox4.Controls.Add(Me.Pic_Input2)
        Me.GroupBox4.Controls.Add(Me.LblC_42)
        Me.GroupBox4.Controls.Add(Me.Pic_Input3)
        Me.GroupBox4.Controls.Add(Me.LblC_43)
        Me.GroupBox4.Controls.Add(Me.Pic_Input4)
        Me.GroupBox4.Controls.Add(Me.LblC_44)
        Me.GroupBox4.Controls.Add(Me.Pic_Input5)
        Me.GroupBox4.Controls.Add(Me.LblC_45)
        Me.GroupBox4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(462, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(230, 210)
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "输入口"
        '
        'Pic_Stop
        '
        Me.Pic_Stop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_Stop.Location = New System.Drawing.Point(12, 26)
        Me.Pic_Stop.Name = "Pic_Stop"
        Me.Pic_Stop.Size = New System.Drawing.Size(20, 20)
        Me.Pic_Stop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_Stop.TabStop = False
        '
        'LblC_40
        '
        Me.LblC_40.AutoSize = True
        Me.LblC_40.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_40.ForeColor = System.Drawing.Color.Black
        Me.LblC_40.Location = New System.Drawing.Point(40, 28)
        Me.LblC_40.Name = "LblC_40"
        Me.LblC_40.Text = "紧急停机"
        '
        'Pic_Input1
        '
        Me.Pic_Input1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_Input1.Location = New System.Drawing.Point(12, 56)
        Me.Pic_Input1.Name = "Pic_Input1"
        Me.Pic_Input1.Size = New System.Drawing.Size(20, 20)
        Me.Pic_Input1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_Input1.TabStop = False
        '
        'LblC_41
        '
        Me.LblC_41.AutoSize = True
        Me.LblC_41.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_41.ForeColor = System.Drawing.Color.Black
        Me.LblC_41.Location = New System.Drawing.Point(40, 58)
        Me.LblC_41.Name = "LblC_41"
        Me.LblC_41.Text = "输入口 1"
        '
        'Pic_Input2
        '
        Me.Pic_Input2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_Input2.Location = New System.Drawing.Point(12, 86)
        Me.Pic_Input2.Name = "Pic_Input2"
        Me.Pic_Input2.Size = New System.Drawing.Size(20, 20)
        Me.Pic_Input2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_Input2.TabStop = False
        '
        'LblC_42
        '
        Me.LblC_42.AutoSize = True
        Me.LblC_42.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_42.ForeColor = System.Drawing.Color.Black
        Me.LblC_42.Location = New System.Drawing.Point(40, 88)
        Me.LblC_42.Name = "LblC_42"
        Me.LblC_42.Text = "输入口 2"
        '
        'Pic_Input3
        '
        Me.Pic_Input3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_Input3.Location = New System.Drawing.Point(12, 116)
        Me.Pic_Input3.Name = "Pic_Input3"
        Me.Pic_Input3.Size = New System.Drawing.Size(20, 20)
        Me.Pic_Input3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_Input3.TabStop = False
        '
        'LblC_43
        '
        Me.LblC_43.AutoSize = True
        Me.LblC_43.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_43.ForeColor = System.Drawing.Color.Black
        Me.LblC_43.Location = New System.Drawing.Point(40, 118)
        Me.LblC_43.Name = "LblC_43"
        Me.LblC_43.Text = "输入口 3"
        '
        'Pic_Input4
        '
        Me.Pic_Input4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_Input4.Location = New System.Drawing.Point(12, 146)
        Me.Pic_Input4.Name = "Pic_Input4"
        Me.Pic_Input4.Size = New System.Drawing.Size(20, 20)
        Me.Pic_Input4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_Input4.TabStop = False
        '
        'LblC_44
        '
        Me.LblC_44.AutoSize = True
        Me.LblC_44.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_44.ForeColor = System.Drawing.Color.Black
        Me.LblC_44.Location = New System.Drawing.Point(40, 148)
        Me.LblC_44.Name = "LblC_44"
        Me.LblC_44.Text = "输入口 4"
        '
        'Pic_Input5
        '
        Me.Pic_Input5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_Input5.Location = New System.Drawing.Point(12, 176)
        Me.Pic_Input5.Name = "Pic_Input5"
        Me.Pic_Input5.Size = New System.Drawing.Size(20, 20)
        Me.Pic_Input5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_Input5.TabStop = False
        '
        'LblC_45
        '
        Me.LblC_45.AutoSize = True
        Me.LblC_45.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_45.ForeColor = System.Drawing.Color.Black
        Me.LblC_45.Location = New System.Drawing.Point(40, 178)
        Me.LblC_45.Name = "LblC_45"
        Me.LblC_45.Text = "输入口 5"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Pic_Output1)
        Me.GroupBox5.Controls.Add(Me.LblC_51)
        Me.GroupBox5.Controls.Add(Me.Pic_Output2)
        Me.GroupBox5.Controls.Add(Me.LblC_52)
        Me.GroupBox5.Controls.Add(Me.Pic_Output3)
        Me.GroupBox5.Controls.Add(Me.LblC_53)
        Me.GroupBox5.Controls.Add(Me.Pic_Output4)
        Me.GroupBox5.Controls.Add(Me.LblC_54)
        Me.GroupBox5.Controls.Add(Me.Pic_Output5)
        Me.GroupBox5.Controls.Add(Me.LblC_55)
        Me.GroupBox5.Controls.Add(Me.Pic_Output6)
        Me.GroupBox5.Controls.Add(Me.LblC_56)
        Me.GroupBox5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox5.Location = New System.Drawing.Point(698, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(230, 210)
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "输出口"
        '
        'Pic_Output1
        '
        Me.Pic_Output1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_Output1.Location = New System.Drawing.Point(12, 26)
        Me.Pic_Output1.Name = "Pic_Output1"
        Me.Pic_Output1.Size = New System.Drawing.Size(20, 20)
        Me.Pic_Output1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_Output1.TabStop = False
        '
        'LblC_51
        '
        Me.LblC_51.AutoSize = True
        Me.LblC_51.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_51.ForeColor = System.Drawing.Color.Black
        Me.LblC_51.Location = New System.Drawing.Point(40, 28)
        Me.LblC_51.Name = "LblC_51"
        Me.LblC_51.Text = "输出口 1"
        '
        'Pic_Output2
        '
        Me.Pic_Output2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_Output2.Location = New System.Drawing.Point(12, 56)
        Me.Pic_Output2.Name = "Pic_Output2"
        Me.Pic_Output2.Size = New System.Drawing.Size(20, 20)
        Me.Pic_Output2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_Output2.TabStop = False
        '
        'LblC_52
        '
        Me.LblC_52.AutoSize = True
        Me.LblC_52.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_52.ForeColor = System.Drawing.Color.Black
        Me.LblC_52.Location = New System.Drawing.Point(40, 58)
        Me.LblC_52.Name = "LblC_52"
        Me.LblC_52.Text = "输出口 2"
        '
        'Pic_Output3
        '
        Me.Pic_Output3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_Output3.Location = New System.Drawing.Point(12, 86)
        Me.Pic_Output3.Name = "Pic_Output3"
        Me.Pic_Output3.Size = New System.Drawing.Size(20, 20)
        Me.Pic_Output3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_Output3.TabStop = False
        '
        'LblC_53
        '
        Me.LblC_53.AutoSize = True
        Me.LblC_53.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_53.ForeColor = System.Drawing.Color.Black
        Me.LblC_53.Location = New System.Drawing.Point(40, 88)
        Me.LblC_53.Name = "LblC_53"
        Me.LblC_53.Text = "输出口 3"
        '
        'Pic_Output4
        '
        Me.Pic_Output4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_Output4.Location = New System.Drawing.Point(12, 116)
        Me.Pic_Output4.Name = "Pic_Output4"
        Me.Pic_Output4.Size = New System.Drawing.Size(20, 20)
        Me.Pic_Output4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_Output4.TabStop = False
        '
        'LblC_54
        '
        Me.LblC_54.AutoSize = True
        Me.LblC_54.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_54.ForeColor = System.Drawing.Color.Black
        Me.LblC_54.Location = New System.Drawing.Point(40, 118)
        Me.LblC_54.Name = "LblC_54"
        Me.LblC_54.Text = "输出口 4"
        '
        'Pic_Output5
        '
        Me.Pic_Output5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_Output5.Location = New System.Drawing.Point(12, 146)
        Me.Pic_Output5.Name = "Pic_Output5"
        Me.Pic_Output5.Size = New System.Drawing.Size(20, 20)
        Me.Pic_Output5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_Output5.TabStop = False
        '
        'LblC_55
        '
        Me.LblC_55.AutoSize = True
        Me.LblC_55.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_55.ForeColor = System.Drawing.Color.Black
        Me.LblC_55.Location = New System.Drawing.Point(40, 148)
        Me.LblC_55.Name = "LblC_55"
        Me.LblC_55.Text = "输出口 5"
        '
        'Pic_Output6
        '
        Me.Pic_Output6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_Output6.Location = New System.Drawing.Point(12, 176)
        Me.Pic_Output6.Name = "Pic_Output6"
        Me.Pic_Output6.Size = New System.Drawing.Size(20, 20)
        Me.Pic_Output6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_Output6.TabStop = False
        '
        'LblC_56
        '
        Me.LblC_56.AutoSize = True
        Me.LblC_56.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_56.ForeColor = System.Drawing.Color.Black
        Me.LblC_56.Location = New System.Drawing.Point(40, 178)
        Me.LblC_56.Name = "LblC_56"
        Me.LblC_56.Text = "输出口 6"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Lbl_Alarm1)
        Me.GroupBox6.Controls.Add(Me.ListBox1)
        Me.GroupBox6.Controls.Add(Me.Lbl_Alarm2)
        Me.GroupBox6.Controls.Add(Me.ListBox2)
        Me.GroupBox6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Location = New System.Drawing.Point(462, 222)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(466, 174)
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "报警"
        '
        'Lbl_Alarm1
        '
        Me.Lbl_Alarm1.AutoSize = True
        Me.Lbl_Alarm1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Lbl_Alarm1.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Alarm1.Location = New System.Drawing.Point(10, 24)
        Me.Lbl_Alarm1.Name = "Lbl_Alarm1"
        Me.Lbl_Alarm1.Text = "停机报警"
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ListBox1.ForeColor = System.Drawing.Color.Red
        Me.ListBox1.IntegralHeight = False
        Me.ListBox1.Location = New System.Drawing.Point(10, 46)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(220, 118)
        '
        'Lbl_Alarm2
        '
        Me.Lbl_Alarm2.AutoSize = True
        Me.Lbl_Alarm2.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Lbl_Alarm2.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Alarm2.Location = New System.Drawing.Point(240, 24)
        Me.Lbl_Alarm2.Name = "Lbl_Alarm2"
        Me.Lbl_Alarm2.Text = "警告"
        '
        'ListBox2
        '
        Me.ListBox2.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ListBox2.ForeColor = System.Drawing.Color.DarkOrange
        Me.ListBox2.IntegralHeight = False
        Me.ListBox2.Location = New System.Drawing.Point(240, 46)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(216, 118)
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Btn_Stop)
        Me.GroupBox7.Controls.Add(Me.Btn_Start)
        Me.GroupBox7.Controls.Add(Me.Btn_Manual)
        Me.GroupBox7.Controls.Add(Me.Btn_Auto)
        Me.GroupBox7.Controls.Add(Me.Button1)
        Me.GroupBox7.Controls.Add(Me.Button2)
        Me.GroupBox7.Controls.Add(Me.Button3)
        Me.GroupBox7.Controls.Add(Me.Button4)
        Me.GroupBox7.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox7.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox7.Location = New System.Drawing.Point(6, 402)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(922, 100)
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "远程控制"
        '
        'Btn_Stop
        '
        Me.Btn_Stop.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Btn_Stop.ForeColor = System.Drawing.Color.Black
        Me.Btn_Stop.Location = New System.Drawing.Point(12, 26)
        Me.Btn_Stop.Name = "Btn_Stop"
        Me.Btn_Stop.Size = New System.Drawing.Size(130, 28)
        Me.Btn_Stop.Text = "停机"
        Me.Btn_Stop.UseVisualStyleBackColor = True
        '
        'Btn_Start
        '
        Me.Btn_Start.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Btn_Start.ForeColor = System.Drawing.Color.Black
        Me.Btn_Start.Location = New System.Drawing.Point(152, 26)
        Me.Btn_Start.Name = "Btn_Start"
        Me.Btn_Start.Size = New System.Drawing.Size(130, 28)
        Me.Btn_Start.Text = "开机"
        Me.Btn_Start.UseVisualStyleBackColor = True
        '
        'Btn_Manual
        '
        Me.Btn_Manual.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Btn_Manual.ForeColor = System.Drawing.Color.Black
        Me.Btn_Manual.Location = New System.Drawing.Point(292, 26)
        Me.Btn_Manual.Name = "Btn_Manual"
        Me.Btn_Manual.Size = New System.Drawing.Size(130, 28)
        Me.Btn_Manual.Text = "手动模式"
        Me.Btn_Manual.UseVisualStyleBackColor = True
        '
        'Btn_Auto
        '
        Me.Btn_Auto.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Btn_Auto.ForeColor = System.Drawing.Color.Black
        Me.Btn_Auto.Location = New System.Drawing.Point(432, 26)
        Me.Btn_Auto.Name = "Btn_Auto"
        Me.Btn_Auto.Size = New System.Drawing.Size(130, 28)
        Me.Btn_Auto.Text = "自动模式"
        Me.Btn_Auto.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(12, 62)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 28)
        Me.Button1.Text = "升速*1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(152, 62)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(130, 28)
        Me.Button2.Text = "升速*10"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(292, 62)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(130, 28)
        Me.Button3.Text = "降速*1"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(432, 62)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(130, 28)
        Me.Button4.Text = "降速*10"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Frm_GensState
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(934, 508)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox7)
        Me.Name = "Frm_GensState"
        Me.Text = "Frm_GensState"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Pic_Stop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Input1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Input2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Input3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Input4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Input5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.Pic_Output1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Output2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Output3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Output4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Output5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Output6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_11 As System.Windows.Forms.Label
    Friend WithEvents LblV_11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_21 As System.Windows.Forms.Label
    Friend WithEvents LblV_21 As System.Windows.Forms.Label
    Friend WithEvents LblC_22 As System.Windows.Forms.Label
    Friend WithEvents LblV_22 As System.Windows.Forms.Label
    Friend WithEvents LblC_23 As System.Windows.Forms.Label
    Friend WithEvents LblV_23 As System.Windows.Forms.Label
    Friend WithEvents LblC_24 As System.Windows.Forms.Label
    Friend WithEvents LblV_24 As System.Windows.Forms.Label
    Friend WithEvents LblC_25 As System.Windows.Forms.Label
    Friend WithEvents LblV_25 As System.Windows.Forms.Label
    Friend WithEvents LblC_26 As System.Windows.Forms.Label
    Friend WithEvents LblV_26 As System.Windows.Forms.Label
    Friend WithEvents LblC_27 As System.Windows.Forms.Label
    Friend WithEvents LblV_27 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_31 As System.Windows.Forms.Label
    Friend WithEvents LblV_31 As System.Windows.Forms.Label
    Friend WithEvents LblC_32 As System.Windows.Forms.Label
    Friend WithEvents LblV_32 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_Stop As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_40 As System.Windows.Forms.Label
    Friend WithEvents Pic_Input1 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_41 As System.Windows.Forms.Label
    Friend WithEvents Pic_Input2 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_42 As System.Windows.Forms.Label
    Friend WithEvents Pic_Input3 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_43 As System.Windows.Forms.Label
    Friend WithEvents Pic_Input4 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_44 As System.Windows.Forms.Label
    Friend WithEvents Pic_Input5 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_45 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_Output1 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_51 As System.Windows.Forms.Label
    Friend WithEvents Pic_Output2 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_52 As System.Windows.Forms.Label
    Friend WithEvents Pic_Output3 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_53 As System.Windows.Forms.Label
    Friend WithEvents Pic_Output4 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_54 As System.Windows.Forms.Label
    Friend WithEvents Pic_Output5 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_55 As System.Windows.Forms.Label
    Friend WithEvents Pic_Output6 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_56 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_Alarm1 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Lbl_Alarm2 As System.Windows.Forms.Label
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_Stop As System.Windows.Forms.Button
    Friend WithEvents Btn_Start As System.Windows.Forms.Button
    Friend WithEvents Btn_Manual As System.Windows.Forms.Button
    Friend WithEvents Btn_Auto As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
