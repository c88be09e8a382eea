''' <summary>
''' The controller's event log and the model and version it reports. Read and Clear only raise
''' the requests; WorkMain Cases 7 and 8 serve them and Common_HEM4100 raises ReadOverEvent and
''' Clear_Event when they are done.
''' </summary>
Public Class Frm_Event

    Private Sub Frm_Event_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddHandler Common_HEM4100.ReadOverEvent, AddressOf ShowRecords
        AddHandler Common_HEM4100.Clear_Event, AddressOf ClearRecords
        Call Linguister()
        ' Records read before the page was opened are listed at once.
        Call ShowRecords()
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' The module's events outlive the page, so their handlers are taken off here.
    ''' </summary>
    Private Sub Frm_Event_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Timer1.Enabled = False
        RemoveHandler Common_HEM4100.ReadOverEvent, AddressOf ShowRecords
        RemoveHandler Common_HEM4100.Clear_Event, AddressOf ClearRecords
    End Sub

    ''' <summary>
    ''' Model and version follow each poll (getModTypeAndVersion).
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If ComData_Err Or Com_Err Or MonitorName = "" Then
            LblV_11.Text = "- - -"
            LblV_12.Text = "- - -"
        Else
            LblV_11.Text = MonitorName
            LblV_12.Text = "V" & MonitorVerson
        End If
    End Sub

    ''' <summary>
    ''' Lists EventRecord, newest first as ReadEventlog leaves it. Records after a code without
    ''' text keep no fields and are not listed.
    ''' </summary>
    Private Sub ShowRecords()
        ListView1.Items.Clear()
        If EventRecord Is Nothing Then Exit Sub
        Dim n As Integer = 0
        For Each Rec As _EventRecord In EventRecord
            If Rec.EventItem Is Nothing Then Continue For
            n += 1
            ListView1.Items.Add(New ListViewItem(New String() {CStr(n), Rec.EventType, Rec.EventItem, Rec.EventDate, Rec.EventTime, Rec.EventValue}))
        Next
    End Sub

    Private Sub ClearRecords()
        EventRecord = New _EventRecord() {}
        ListView1.Items.Clear()
    End Sub

    Private Sub Btn_Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Read.Click
        ' ReadEventlog moves the bar and Case 7 hides it again.
        Common.ProgressBar.Value = 0
        Common.ProgressBar.Visible = True
        ComCmd.ReadEventLog = True
    End Sub

    ''' <summary>
    ''' Case 8 asks for the password before it clears the log.
    ''' </summary>
    Private Sub Btn_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Clear.Click
        ComCmd.ClrEventLog = True
    End Sub

    Private Sub Linguister()

        If Language = _Language.Chinese Then
            GroupBox1.Text = "模块信息"
            LblC_11.Text = "型号"
            LblC_12.Text = "版本"
            GroupBox2.Text = "历史记录"
            ColumnHeader1.Text = "序号"
            ColumnHeader2.Text = "类型"
            ColumnHeader3.Text = "事件"
            ColumnHeader4.Text = "日期"
            ColumnHeader5.Text = "时间"
            ColumnHeader6.Text = "数值"
            Btn_Read.Text = "读取记录"
            Btn_Clear.Text = "清除记录"
        ElseIf Language = _Language.TW Then
            GroupBox1.Text = "模塊信息"
            LblC_11.Text = "型號"
            LblC_12.Text = "版本"
            GroupBox2.Text = "歷史記錄"
            ColumnHeader1.Text = "序號"
            ColumnHeader2.Text = "類型"
            ColumnHeader3.Text = "事件"
            ColumnHeader4.Text = "日期"
            ColumnHeader5.Text = "時間"
            ColumnHeader6.Text = "數值"
            Btn_Read.Text = "讀取記錄"
            Btn_Clear.Text = "清除記錄"
        Else
            GroupBox1.Text = "Module Info"
            LblC_11.Text = "Model"
            LblC_12.Text = "Version"
            GroupBox2.Text = "Event Log"
            ColumnHeader1.Text = "No."
            ColumnHeader2.Text = "Type"
            ColumnHeader3.Text = "Event"
            ColumnHeader4.Text = "Date"
            ColumnHeader5.Text = "Time"
            ColumnHeader6.Text = "Value"
            Btn_Read.Text = "Read Log"
            Btn_Clear.Text = "Clear Log"
        End If

    End Sub
End Class
