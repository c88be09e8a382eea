<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Calibrate_DateTime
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
        Me.LblC_12 = New System.Windows.Forms.Label()
        Me.LblV_12 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.TimeSet_Command = New System.Windows.Forms.Button()
        Me.PCTime_Command = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LblC_21 = New System.Windows.Forms.Label()
        Me.LblV_21 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.LblC_22 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.LblC_23 = New System.Windows.Forms.Label()
        Me.RuntimeSet_Command = New System.Windows.Forms.Button()
        Me.LblC_24 = New System.Windows.Forms.Label()
        Me.LblV_22 = New System.Windows.Forms.Label()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.RunNumSet_Command = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LblC_11)
        Me.GroupBox1.Controls.Add(Me.LblV_11)
        Me.GroupBox1.Controls.Add(Me.LblC_12)
        Me.GroupBox1.Controls.Add(Me.LblV_12)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1.Controls.Add(Me.TimeSet_Command)
        Me.GroupBox1.Controls.Add(Me.PCTime_Command)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(600, 140)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "日期/时间"
        '
        'LblC_11
        '
        Me.LblC_11.AutoSize = True
        Me.LblC_11.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_11.ForeColor = System.Drawing.Color.Black
        Me.LblC_11.Location = New System.Drawing.Point(12, 30)
        Me.LblC_11.Name = "LblC_11"
        Me.LblC_11.Text = "模块日期"
        '
        'LblV_11
        '
        Me.LblV_11.AutoSize = True
        Me.LblV_11.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblV_11.ForeColor = System.Drawing.Color.Purple
        Me.LblV_11.Location = New System.Drawing.Point(150, 30)
        Me.LblV_11.Name = "LblV_11"
        Me.LblV_11.Text = "- - -"
        '
        'LblC_12
        '
        Me.LblC_12.AutoSize = True
        Me.LblC_12.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_12.ForeColor = System.Drawing.Color.Black
        Me.LblC_12.Location = New System.Drawing.Point(12, 60)
        Me.LblC_12.Name = "LblC_12"
        Me.LblC_12.Text = "模块时间"
        '
        'LblV_12
        '
        Me.LblV_12.AutoSize = True
        Me.LblV_12.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblV_12.ForeColor = System.Drawing.Color.Purple
        Me.LblV_12.Location = New System.Drawing.Point(150, 60)
        Me.LblV_12.Name = "LblV_12"
        Me.LblV_12.Text = "- - -"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker1.Location = New System.Drawing.Point(300, 26)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(150, 23)
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker2.Location = New System.Drawing.Point(300, 56)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.ShowUpDown = True
        Me.DateTimePicker2.Size = New System.Drawing.Size(150, 23)
        '
        'TimeSet_Command
        '
        Me.TimeSet_Command.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TimeSet_Command.ForeColor = System.Drawing.Color.Black
        Me.TimeSet_Command.Location = New System.Drawing.Point(470, 26)
        Me.TimeSet_Command.Name = "TimeSet_Command"
        Me.TimeSet_Command.Size = New System.Drawing.Size(110, 54)
        Me.TimeSet_Command.Text = "设置"
        Me.TimeSet_Command.UseVisualStyleBackColor = True
        '
        'PCTime_Command
        '
        Me.PCTime_Command.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.PCTime_Command.ForeColor = System.Drawing.Color.Black
        Me.PCTime_Command.Location = New System.Drawing.Point(300, 96)
        Me.PCTime_Command.Name = "PCTime_Command"
        Me.PCTime_Command.Size = New System.Drawing.Size(280, 30)
        Me.PCTime_Command.Text = "与电脑时间同步"
        Me.PCTime_Command.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LblC_21)
        Me.GroupBox2.Controls.Add(Me.LblV_21)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox2.Controls.Add(Me.LblC_22)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox2.Controls.Add(Me.LblC_23)
        Me.GroupBox2.Controls.Add(Me.RuntimeSet_Command)
        Me.GroupBox2.Controls.Add(Me.LblC_24)
        Me.GroupBox2.Controls.Add(Me.LblV_22)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox2.Controls.Add(Me.RunNumSet_Command)
        Me.GroupBox2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(6, 152)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(600, 120)
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "累计数据"
        '
        'LblC_21
        '
        Me.LblC_21.AutoSize = True
        Me.LblC_21.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_21.ForeColor = System.Drawing.Color.Black
        Me.LblC_21.Location = New System.Drawing.Point(12, 34)
        Me.LblC_21.Name = "LblC_21"
        Me.LblC_21.Text = "累计运行时间"
        '
        'LblV_21
        '
        Me.LblV_21.AutoSize = True
        Me.LblV_21.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblV_21.ForeColor = System.Drawing.Color.Purple
        Me.LblV_21.Location = New System.Drawing.Point(150, 34)
        Me.LblV_21.Name = "LblV_21"
        Me.LblV_21.Text = "- - -"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.NumericUpDown1.Location = New System.Drawing.Point(300, 30)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(80, 23)
        '
        'LblC_22
        '
        Me.LblC_22.AutoSize = True
        Me.LblC_22.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_22.ForeColor = System.Drawing.Color.Black
        Me.LblC_22.Location = New System.Drawing.Point(382, 34)
        Me.LblC_22.Name = "LblC_22"
        Me.LblC_22.Text = "时"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.NumericUpDown2.Location = New System.Drawing.Point(410, 30)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(50, 23)
        '
        'LblC_23
        '
        Me.LblC_23.AutoSize = True
        Me.LblC_23.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_23.ForeColor = System.Drawing.Color.Black
        Me.LblC_23.Location = New System.Drawing.Point(462, 34)
        Me.LblC_23.Name = "LblC_23"
        Me.LblC_23.Text = "分"
        '
        'RuntimeSet_Command
        '
        Me.RuntimeSet_Command.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.RuntimeSet_Command.ForeColor = System.Drawing.Color.Black
        Me.RuntimeSet_Command.Location = New System.Drawing.Point(500, 28)
        Me.RuntimeSet_Command.Name = "RuntimeSet_Command"
        Me.RuntimeSet_Command.Size = New System.Drawing.Size(80, 28)
        Me.RuntimeSet_Command.Text = "设置"
        Me.RuntimeSet_Command.UseVisualStyleBackColor = True
        '
        'LblC_24
        '
        Me.LblC_24.AutoSize = True
        Me.LblC_24.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_24.ForeColor = System.Drawing.Color.Black
        Me.LblC_24.Location = New System.Drawing.Point(12, 78)
        Me.LblC_24.Name = "LblC_24"
        Me.LblC_24.Text = "累计开机次数"
        '
        'LblV_22
        '
        Me.LblV_22.AutoSize = True
        Me.LblV_22.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblV_22.ForeColor = System.Drawing.Color.Purple
        Me.LblV_22.Location = New System.Drawing.Point(150, 78)
        Me.LblV_22.Name = "LblV_22"
        Me.LblV_22.Text = "- - -"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.NumericUpDown3.Location = New System.Drawing.Point(300, 74)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(160, 23)
        '
        'RunNumSet_Command
        '
        Me.RunNumSet_Command.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.RunNumSet_Command.ForeColor = System.Drawing.Color.Black
        Me.RunNumSet_Command.Location = New System.Drawing.Point(500, 72)
        Me.RunNumSet_Command.Name = "RunNumSet_Command"
        Me.RunNumSet_Command.Size = New System.Drawing.Size(80, 28)
        Me.RunNumSet_Command.Text = "设置"
        Me.RunNumSet_Command.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Frm_Calibrate_DateTime
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(612, 278)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "Frm_Calibrate_DateTime"
        Me.Text = "Frm_Calibrate_DateTime"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_11 As System.Windows.Forms.Label
    Friend WithEvents LblV_11 As System.Windows.Forms.Label
    Friend WithEvents LblC_12 As System.Windows.Forms.Label
    Friend WithEvents LblV_12 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TimeSet_Command As System.Windows.Forms.Button
    Friend WithEvents PCTime_Command As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_21 As System.Windows.Forms.Label
    Friend WithEvents LblV_21 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LblC_22 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LblC_23 As System.Windows.Forms.Label
    Friend WithEvents RuntimeSet_Command As System.Windows.Forms.Button
    Friend WithEvents LblC_24 As System.Windows.Forms.Label
    Friend WithEvents LblV_22 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RunNumSet_Command As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
