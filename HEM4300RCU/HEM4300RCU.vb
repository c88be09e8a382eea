Imports SmartGenHEM
''' <summary>
''' The HEM4300RCU model: its tree of pages, the page each node opens and its communication cycle.
''' It has no configuration file.
''' </summary>
Public Class HEM4300RCU
    Inherits Common
    Public Sub New(ByVal _Name As String)

        ModName = _Name
        ContrMonitorName = _Name
        ' Defaults are loaded while the port is closed, so values already read from a connected
        ' controller are not overwritten. They are loaded in any case before the first use, since
        ' WorkMain_HEM4300RCU sizes itself from BigConfig_Module.
        If ComCmd.isOpen = False Or BigConfig_Module Is Nothing Then
            Call InitValue_HEM4300RCU.SetInitvalue()
        End If
    End Sub
    Public Overrides Sub LoadTree(ByRef TV As System.Windows.Forms.TreeView)

        TV.Nodes.Clear()
        ' The node keys are the same in every language and only the display text changes.
        ' TreeViewEvents selects pages by these keys.
        Select Case Language
            Case _Language.Chinese
                TV.Nodes.Add("Config", "模块配置")
                With TV.Nodes("Config").Nodes
                    .Add("AdjSpeed", "调速设置")
                    .Add("ECUinfoDisplay", "ECU信息显示设置")
                    .Add("XZX", "选择性配置")
                    .Add("Sensor Correlate", "燃油位及出水压力关联设置")
                    .Add("Sensor Curve", "传感器曲线设置")
                    .Add("Maintenance", "维护设置")
                End With
                With TV.Nodes("Config").Nodes("Maintenance").Nodes
                    .Add("Maintenance 1-3", "维护1-3")
                    .Add("Maintenance 4-6", "维护4-6")
                    .Add("Maintenance 7-9", "维护7-9")
                    .Add("Maintenance 10-12", "维护10-12")
                    .Add("Maintenance 13-15", "维护13-15")
                End With
                TV.Nodes.Add("Monitor", "模块监控")
                With TV.Nodes("Monitor").Nodes
                    .Add("Engine Status", "发动机状态")
                    .Add("Event Log", "历史记录")
                End With
                TV.Nodes.Add("Adjust", "模块校准")
                With TV.Nodes("Adjust").Nodes
                    .Add("TimeAdjust", "日期/时间及累计数据")
                End With
            Case _Language.TW
                TV.Nodes.Add("Config", "模塊配置")
                With TV.Nodes("Config").Nodes
                    .Add("AdjSpeed", "調速設置")
                    .Add("ECUinfoDisplay", "ECU信息顯示設置")
                    .Add("XZX", "選擇性配置")
                    .Add("Sensor Correlate", "燃油位及出水壓力關聯設置")
                    .Add("Sensor Curve", "傳感器曲綫設置")
                    .Add("Maintenance", "維護設置")
                End With
                With TV.Nodes("Config").Nodes("Maintenance").Nodes
                    .Add("Maintenance 1-3", "維護1-3")
                    .Add("Maintenance 4-6", "維護4-6")
                    .Add("Maintenance 7-9", "維護7-9")
                    .Add("Maintenance 10-12", "維護10-12")
                    .Add("Maintenance 13-15", "維護13-15")
                End With
                TV.Nodes.Add("Monitor", "模塊監控")
                With TV.Nodes("Monitor").Nodes
                    .Add("Engine Status", "發動機狀態")
                    .Add("Event Log", "歷史記錄")
                End With
                TV.Nodes.Add("Adjust", "模塊校準")
                With TV.Nodes("Adjust").Nodes
                    .Add("TimeAdjust", "日期/時間及累計數據")
                End With
            Case Else
                TV.Nodes.Add("Config", "Module Config")
                With TV.Nodes("Config").Nodes
                    .Add("AdjSpeed", "Adjust Speed Set")
                    .Add("ECUinfoDisplay", "ECU Info Display Set")
                    .Add("XZX", "Alternative Config")
                    .Add("Sensor Correlate", "Fuel/Outlet Press Correlate")
                    .Add("Sensor Curve", "Sensor Curve Set")
                    .Add("Maintenance", "Maintenance")
                End With
                With TV.Nodes("Config").Nodes("Maintenance").Nodes
                    .Add("Maintenance 1-3", "Maintenance 1-3")
                    .Add("Maintenance 4-6", "Maintenance 4-6")
                    .Add("Maintenance 7-9", "Maintenance 7-9")
                    .Add("Maintenance 10-12", "Maintenance 10-12")
                    .Add("Maintenance 13-15", "Maintenance 13-15")
                End With
                TV.Nodes.Add("Monitor", "Module Monitoring")
                With TV.Nodes("Monitor").Nodes
                    .Add("Engine Status", "Engine Status")
                    .Add("Event Log", "Event Log")
                End With
                TV.Nodes.Add("Adjust", "Module Calibrate")
                With TV.Nodes("Adjust").Nodes
                    .Add("TimeAdjust", "Data/Time and Accumulation")
                End With
        End Select
        TV.Nodes(0).Expand()
        TV.SelectedNode = TV.Nodes(0)

    End Sub

    Public Overrides Sub TreeViewEvents(ByVal e As System.Windows.Forms.TreeViewEventArgs)
        ' Only one page is open under the MDI parent at a time.
        If fr IsNot Nothing Then
            fr.Close()
        End If
        TopLable.Text = e.Node.Text

        Select Case e.Node.Name
            ' A parent node opens the same page as its first child.
            Case "Config", "AdjSpeed"
                fr = New Frm_SpeedAdjust_4300
            Case "ECUinfoDisplay"
                fr = New Frm_ECU
            Case "XZX"
                fr = New Frm_XZX
            Case "Sensor Correlate"
                fr = New Frm_Sensor_Flow
            Case "Sensor Curve"
                fr = New Frm_Sensor_Curve
            ' Each maintenance page shows three reminders; MaintenanceCount picks the page.
            ' Frm_Maintain serves them: it loads, reloads and stores its page and puts the labels
            ' into the table, where Frm_Maintenance has no load and no wired handler.
            Case "Maintenance", "Maintenance 1-3"
                MaintenanceCount = 0
                fr = New Frm_Maintain
            Case "Maintenance 4-6"
                MaintenanceCount = 1
                fr = New Frm_Maintain
            Case "Maintenance 7-9"
                MaintenanceCount = 2
                fr = New Frm_Maintain
            Case "Maintenance 10-12"
                MaintenanceCount = 3
                fr = New Frm_Maintain
            Case "Maintenance 13-15"
                MaintenanceCount = 4
                fr = New Frm_Maintain
            Case "Monitor", "Engine Status"
                fr = New Frm_GensState
            Case "Event Log"
                fr = New Frm_Event
            Case "Adjust", "TimeAdjust"
                fr = New Frm_Calibrate_DateTime
            Case Else

        End Select
        If fr Is Nothing Then
            Exit Sub
        End If
        ' The page's title is the node's text, so it follows the selected language.
        fr.Text = e.Node.Text
        ' The page scrolls inside the MDI area. It is not auto-sized: a maximized page fills that
        ' area anyway, and an auto-sized maximized MDI child lays itself out without end under Mono.
        fr.AutoScroll = True
        fr.MdiParent = Frm_MDI

        ' The page opens maximized with no control box, so the tree is the way to switch pages.
        fr.ControlBox = False
        fr.WindowState = FormWindowState.Maximized
        fr.Show()
    End Sub

    Public Overrides Sub Main_Cycle()
        ' The shared base cycle runs before the HEM4300RCU cycle.
        MyBase.Main_Cycle()
        WorkMain_HEM4300RCU.Main_BigCycle()
    End Sub

End Class
