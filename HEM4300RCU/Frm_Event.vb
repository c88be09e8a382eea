''' <summary>
''' The controller's event log. Read and Clear only raise the requests; WorkMain Cases 7 and 8
''' serve them (Case 8 behind the module password), and Common_HEM4300RCU raises ReadOverEvent
''' and Clear_Event when they are done.
''' </summary>
Public Class Frm_Event

    ''' <summary>
    ''' Handlers are added on each Load and removed on FormClosed, so each open instance of this
    ''' page holds one subscription to each event.
    ''' </summary>
    Private Sub Frm_Event_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddHandler Common_HEM4300RCU.ReadOverEvent, AddressOf ShowRecords
        AddHandler Common_HEM4300RCU.Clear_Event, AddressOf ClearRecords
        Call Linguister()
        ' Records read before the page was opened are listed at once.
        Call ShowRecords()
    End Sub

    ''' <summary>
    ''' The module's events outlive the page, so their handlers are taken off here.
    ''' </summary>
    Private Sub Frm_Event_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        RemoveHandler Common_HEM4300RCU.ReadOverEvent, AddressOf ShowRecords
        RemoveHandler Common_HEM4300RCU.Clear_Event, AddressOf ClearRecords
    End Sub

    ''' <summary>
    ''' Lists EventRecord, newest first as ReadEventlog leaves it, one row per record with the
    ''' values the controller stored with it.
    ''' </summary>
    Private Sub ShowRecords()
        ' Each call rebuilds the list from scratch, so repeated ReadOverEvent raises never leave
        ' duplicate rows.
        ListView1.Items.Clear()
        ' If no log has been read yet, the view is simply left empty.
        If EventRecord Is Nothing Then Exit Sub
        ' n is the 1-based row number in the first column; since the records are newest first, row
        ' 1 is the newest record.
        Dim n As Integer = 0
        For Each Rec As _EventRecord In EventRecord
            n += 1
            ' The order of these sixteen values must match ColumnHeader1 to ColumnHeader16 set in
            ' Linguister. Each SPN/FMI pair shares one column, so SPN 100 with FMI 1 shows as
            ' "100/1".
            ListView1.Items.Add(New ListViewItem(New String() {CStr(n), Rec.EventType, Rec.EventItem, Rec.EventDate, Rec.EventTime,
                                                               Rec.EventSpeed, Rec.EventWaterTemp, Rec.EventPress, Rec.EventAI1, Rec.EventAI2, Rec.EventAI3,
                                                               Rec.EventBatter, Rec.EventLoad, Rec.EventSPN & "/" & Rec.EventFMI,
                                                               Rec.EventSPN2 & "/" & Rec.EventFMI2, Rec.EventSPN3 & "/" & Rec.EventFMI3}))
        Next
    End Sub

    Private Sub ClearRecords()
        ' An empty array rather than Nothing, so a later ShowRecords walks zero records instead of
        ' taking the Nothing exit.
        EventRecord = New _EventRecord() {}
        ListView1.Items.Clear()
    End Sub

    Private Sub Btn_Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Read.Click
        ' ReadEventlog moves the bar and Case 7 hides it again.
        Common.ProgressBar.Value = 0
        Common.ProgressBar.Visible = True
        ComCmd.ReadEventLog = True
    End Sub

    Private Sub Btn_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Clear.Click
        ' The rows are not removed here. They stay until Clear_Event calls ClearRecords, so the
        ' view empties only once the clear is reported.
        ComCmd.ClrEventLog = True
    End Sub

    Private Sub Linguister()

        ' Any language other than Chinese or TW falls through to the English texts.
        If Language = _Language.Chinese Then
            GroupBox1.Text = "历史记录"
            ColumnHeader1.Text = "序号"
            ColumnHeader2.Text = "类型"
            ColumnHeader3.Text = "事件"
            ColumnHeader4.Text = "日期"
            ColumnHeader5.Text = "时间"
            ColumnHeader6.Text = "转速"
            ColumnHeader7.Text = "水温"
            ColumnHeader8.Text = "油压"
            ColumnHeader9.Text = "模拟量1"
            ColumnHeader10.Text = "模拟量2"
            ColumnHeader11.Text = "模拟量3"
            ColumnHeader12.Text = "电池电压"
            ColumnHeader13.Text = "负载"
            ColumnHeader14.Text = "SPN1/FMI1"
            ColumnHeader15.Text = "SPN2/FMI2"
            ColumnHeader16.Text = "SPN3/FMI3"
            Btn_Read.Text = "读取记录"
            Btn_Clear.Text = "清除记录"
        ElseIf Language = _Language.TW Then
            GroupBox1.Text = "歷史記錄"
            ColumnHeader1.Text = "序號"
            ColumnHeader2.Text = "類型"
            ColumnHeader3.Text = "事件"
            ColumnHeader4.Text = "日期"
            ColumnHeader5.Text = "時間"
            ColumnHeader6.Text = "轉速"
            ColumnHeader7.Text = "水溫"
            ColumnHeader8.Text = "油壓"
            ColumnHeader9.Text = "模擬量1"
            ColumnHeader10.Text = "模擬量2"
            ColumnHeader11.Text = "模擬量3"
            ColumnHeader12.Text = "電池電壓"
            ColumnHeader13.Text = "負載"
            ColumnHeader14.Text = "SPN1/FMI1"
            ColumnHeader15.Text = "SPN2/FMI2"
            ColumnHeader16.Text = "SPN3/FMI3"
            Btn_Read.Text = "讀取記錄"
            Btn_Clear.Text = "清除記錄"
        Else
            GroupBox1.Text = "Event Log"
            ColumnHeader1.Text = "No."
            ColumnHeader2.Text = "Type"
            ColumnHeader3.Text = "Event"
            ColumnHeader4.Text = "Date"
            ColumnHeader5.Text = "Time"
            ColumnHeader6.Text = "Speed"
            ColumnHeader7.Text = "Water Temp"
            ColumnHeader8.Text = "Oil Press"
            ColumnHeader9.Text = "AI1"
            ColumnHeader10.Text = "AI2"
            ColumnHeader11.Text = "AI3"
            ColumnHeader12.Text = "Battery"
            ColumnHeader13.Text = "Load"
            ColumnHeader14.Text = "SPN1/FMI1"
            ColumnHeader15.Text = "SPN2/FMI2"
            ColumnHeader16.Text = "SPN3/FMI3"
            Btn_Read.Text = "Read Log"
            Btn_Clear.Text = "Clear Log"
        End If

    End Sub
End Class
