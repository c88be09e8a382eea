' Connects the HEM4100 and HEM4000 controller models to the shared Common base. It builds a
' localized navigation tree, opens one MDI child form for the selected node, saves and loads the
' configuration lists as .hgm XML, and runs the periodic work cycle. ModName drives every
' model-specific branch: the constructor sets it, and LoadFile overwrites it with the file's
' ConName. The node Name keys are the link between LoadTree and TreeViewEvents, and they stay the
' same in every display language. SaveFile and LoadFile share the BigConfig section lists and the
' Config_string fields, and both set ReadValueFlag before toggling the open form fr.
Imports SmartGenHEM
Public Class HEM4100
    Inherits Common
    ''' <summary>
    ''' The name passed in becomes the model key that later methods test against "HEM4100" and
    ''' "HEM4000".
    ''' </summary>
    Public Sub New(ByVal _Name As String)

        ModName = _Name
        ContrMonitorName = _Name
        ' Defaults are seeded only while the communication port is closed, so values already in
        ' use during a live connection are not overwritten by creating this object.
        If ComCmd.isOpen = False Then
            Call InitValue_HEM4100.SetInitvalue()
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the whole tree from scratch, so calling it again after ModName changes gives the
    ''' tree for the new model. The three language branches add the same node Name keys in the same
    ''' order; only the display text differs, so TreeViewEvents works unchanged in any language.
    ''' </summary>
    Public Overrides Sub LoadTree(ByRef TV As System.Windows.Forms.TreeView)

        ' Clearing first keeps the keyed lookups below unique; without it a second Add("Config",
        ' ...) would create a duplicate key and TV.Nodes("Config") would return the first match.
        TV.Nodes.Clear()
        Select Case Language
            Case _Language.Chinese
                TV.Nodes.Add("Config", "模块配置")
                With TV.Nodes("Config").Nodes
                    .Add("Module", "模块设置")
                    .Add("Timer", "定时器设置")
                    .Add("Engine", "发动机设置")
                    .Add("Sensor", "传感器设置")
                    .Add("Input", "输入口设置")
                    .Add("Output", "输出口设置")
                    .Add("AdjSpend", "调速设置")
                    ' Only the HEM4100 model gets the ECU info display node; HEM4000 skips it, and
                    ' so has no way to reach the ECUinfoDisplay form from the tree.
                    If ModName = "HEM4100" Then
                        .Add("ECUinfoDisplay", "ECU信息显示设置")
                    End If
                    .Add("Maintenance", "维护设置")
                    .Add("Scheduled Run", "定时开机设置")
                    .Add("Scheduled Not Run", "定时不开机设置")
                End With
                ' Child groups are looked up by the keys just added, so these With blocks depend
                ' on the "Engine", "Sensor" and "Output" nodes existing above.
                With TV.Nodes("Config").Nodes("Engine").Nodes
                    .Add("EngineSet", "发动机选项")
                    .Add("EngineBat", "发动机电池电压")
                    .Add("EngineSpend", "发动机转速")
                End With
                With TV.Nodes("Config").Nodes("Sensor").Nodes
                    .Add("TemperatureSensor", "温度传感器")
                    .Add("PressureSensor", "油压传感器")
                    .Add("Flexible Sensor 1", "可编程传感器1")
                    .Add("Flexible Sensor 2", "可编程传感器2")
                    .Add("Flexible Sensor 3", "可编程传感器3")
                    .Add("Flexible Sensor 4", "可编程传感器4")
                    ' Flexible sensors 5 and 6 exist only for HEM4100; HEM4000 shows sensors 1 to
                    ' 4.
                    If ModName = "HEM4100" Then
                        .Add("Flexible Sensor 5", "可编程传感器5")
                        .Add("Flexible Sensor 6", "可编程传感器6")
                    End If
                    .Add("Fuel Level Correlate", "燃油位传感器关联设置")
                    .Add("Outlet Press Correlate", "出水压力关联设置")
                End With
                With TV.Nodes("Config").Nodes("Output").Nodes
                    .Add("Relay Outputs", "继电器输出口设置")
                    .Add("Custom Period 1", "自定义时间段输出1")
                    .Add("Custom Period 2", "自定义时间段输出2")
                    .Add("Custom Period 3", "自定义时间段输出3")
                    .Add("Custom Period 4", "自定义时间段输出4")
                    .Add("Custom Period 5", "自定义时间段输出5")
                    .Add("Custom Period 6", "自定义时间段输出6")
                    .Add("Custom Combined 1-2", "自定义组合输出1-2")
                    .Add("Custom Combined 3-4", "自定义组合输出3-4")
                    .Add("Custom Combined 5-6", "自定义组合输出5-6")
                End With
                TV.Nodes.Add("Monitor", "模块监控")
                With TV.Nodes("Monitor").Nodes
                    .Add("Engine Status", "发动机状态")
                    .Add("Event Log and Module Info", "历史记录及模块信息")
                End With
                TV.Nodes.Add("Adjust", "模块校准")
                With TV.Nodes("Adjust").Nodes
                    .Add("TimeAdjust", "日期/时间及累计数据")
                End With
            ' Traditional-Chinese branch, a mirror of the Simplified-Chinese one with the same
            ' keys and conditions.
            Case _Language.TW
                TV.Nodes.Add("Config", "模塊配置")
                With TV.Nodes("Config").Nodes
                    .Add("Module", "模塊設置")
                    .Add("Timer", "定時器設置")
                    .Add("Engine", "發動機設置")
                    .Add("Sensor", "傳感器設置")
                    .Add("Input", "輸入口設置")
                    .Add("Output", "輸出口設置")
                    .Add("AdjSpend", "調速設置")
                    If ModName = "HEM4100" Then
                        .Add("ECUinfoDisplay", "ECU信息顯示設置")
                    End If
                    .Add("Maintenance", "維護設置")
                    .Add("Scheduled Run", "定時開機設置")
                    .Add("Scheduled Not Run", "定時不開機設置")
                End With
                With TV.Nodes("Config").Nodes("Engine").Nodes
                    .Add("EngineSet", "發動機選項")
                    .Add("EngineBat", "發動機電池電壓")
                    .Add("EngineSpend", "發動機轉速")
                End With
                With TV.Nodes("Config").Nodes("Sensor").Nodes
                    .Add("TemperatureSensor", "溫度傳感器")
                    .Add("PressureSensor", "油壓傳感器")
                    .Add("Flexible Sensor 1", "可編程傳感器1")
                    .Add("Flexible Sensor 2", "可編程傳感器2")
                    .Add("Flexible Sensor 3", "可編程傳感器3")
                    .Add("Flexible Sensor 4", "可編程傳感器4")
                    If ModName = "HEM4100" Then
                        .Add("Flexible Sensor 5", "可編程傳感器5")
                        .Add("Flexible Sensor 6", "可編程傳感器6")
                    End If
                    .Add("Fuel Level Correlate", "燃油位傳感器關聯設置")
                    .Add("Outlet Press Correlate", "出水壓力關聯設置")
                End With
                With TV.Nodes("Config").Nodes("Output").Nodes
                    .Add("Relay Outputs", "繼電器輸出口設置")
                    .Add("Custom Period 1", "自定義時間段輸出1")
                    .Add("Custom Period 2", "自定義時間段輸出2")
                    .Add("Custom Period 3", "自定義時間段輸出3")
                    .Add("Custom Period 4", "自定義時間段輸出4")
                    .Add("Custom Period 5", "自定義時間段輸出5")
                    .Add("Custom Period 6", "自定義時間段輸出6")
                    .Add("Custom Combined 1-2", "自定義組合輸出1-2")
                    .Add("Custom Combined 3-4", "自定義組合輸出3-4")
                    .Add("Custom Combined 5-6", "自定義組合輸出5-6")
                End With
                TV.Nodes.Add("Monitor", "模塊監控")
                With TV.Nodes("Monitor").Nodes
                    .Add("Engine Status", "發動機狀態")
                    .Add("Event Log and Module Info", "歷史記錄及模塊信息")
                End With
                TV.Nodes.Add("Adjust", "模塊校準")
                With TV.Nodes("Adjust").Nodes
                    .Add("TimeAdjust", "日期/時間及累計數據")
                End With
            ' Any language other than the two Chinese values falls through to English labels.
            Case Else
                TV.Nodes.Add("Config", "Module Config")
                With TV.Nodes("Config").Nodes
                    .Add("Module", "Module Set")
                    .Add("Timer", "Timers Set")
                    .Add("Engine", "Engine Set")
                    .Add("Sensor", "Sensor Set")
                    .Add("Input", "Digital Inputs Set")
                    .Add("Output", "Relay Outputs Set")
                    .Add("AdjSpend", "Adjust Speed Set")
                    If ModName = "HEM4100" Then
                        .Add("ECUinfoDisplay", "ECU Info Display Set")
                    End If
                    .Add("Maintenance", "Maintenance")
                    .Add("Scheduled Run", "Scheduled Run")
                    .Add("Scheduled Not Run", "Scheduled Not Run")
                End With
                With TV.Nodes("Config").Nodes("Engine").Nodes
                    .Add("EngineSet", "Engine Options")
                    .Add("EngineBat", "Engine Battery Voltage")
                    .Add("EngineSpend", "Engine Speed ")
                End With
                With TV.Nodes("Config").Nodes("Sensor").Nodes
                    .Add("TemperatureSensor", "Temperature Sensor")
                    .Add("PressureSensor", "Oil Pressure Sensor")
                    .Add("Flexible Sensor 1", "Flexible Sensor 1")
                    .Add("Flexible Sensor 2", "Flexible Sensor 2")
                    .Add("Flexible Sensor 3", "Flexible Sensor 3")
                    .Add("Flexible Sensor 4", "Flexible Sensor 4")
                    If ModName = "HEM4100" Then
                        .Add("Flexible Sensor 5", "Flexible Sensor 5")
                        .Add("Flexible Sensor 6", "Flexible Sensor 6")
                    End If
                    .Add("Fuel Level Correlate", "Fuel Level Correlate")
                    .Add("Outlet Press Correlate", "Outlet Press Correlate")
                End With
                With TV.Nodes("Config").Nodes("Output").Nodes
                    .Add("Relay Outputs", "Relay Outputs")
                    .Add("Custom Period 1", "Custom Period 1")
                    .Add("Custom Period 2", "Custom Period 2")
                    .Add("Custom Period 3", "Custom Period 3")
                    .Add("Custom Period 4", "Custom Period 4")
                    .Add("Custom Period 5", "Custom Period 5")
                    .Add("Custom Period 6", "Custom Period 6")
                    .Add("Custom Combined 1-2", "Custom Combined 1-2")
                    .Add("Custom Combined 3-4", "Custom Combined 3-4")
                    .Add("Custom Combined 5-6", "Custom Combined 5-6")
                End With
                TV.Nodes.Add("Monitor", "Module Monitoring")
                With TV.Nodes("Monitor").Nodes
                    .Add("Engine Status", "Engine Status")
                    .Add("Event Log and Module Info", "Event Log and Module Info")
                End With
                TV.Nodes.Add("Adjust", "Module Calibrate")
                With TV.Nodes("Adjust").Nodes
                    .Add("TimeAdjust", "Data/Time and Accumulation")
                End With
                ' This test reads the first child of "Adjust", which the Add just above has
                ' already made "TimeAdjust".
                If TV.Nodes("Adjust").Nodes(0).Name = " " Then
                    With TV.Nodes("Adjust").Nodes
                        .Add("TimeAdjust", "Data/Time and Accumulation")
                    End With
                Else

                End If
        End Select
        ' Expanding and selecting the "Config" root leaves the tree ready for use and focuses the
        ' first group; setting SelectedNode can raise the TreeView's selection events.
        TV.Nodes(0).Expand()
        TV.SelectedNode = TV.Nodes(0)

    End Sub

    ''' <summary>
    ''' Maps the selected node's Name key to a child form and shows it inside Frm_MDI. fr is a
    ''' shared field holding the one open child form, so the previous form is closed before a new
    ''' one is made. A group node such as "Config" or "Sensor" opens the same form as its first
    ''' child.
    ''' </summary>
    Public Overrides Sub TreeViewEvents(ByVal e As System.Windows.Forms.TreeViewEventArgs)
        ' fr is Nothing until the first selection, so the first call skips the close.
        If fr IsNot Nothing Then
            fr.Close()
        End If
        ' The header label takes the node's display text, which is in the current language.
        TopLable.Text = e.Node.Text

        Select Case e.Node.Name
            Case "Config", "Module"
                fr = New Frm_Module
            Case "Timer"
                fr = New Frm_StateDelay
            ' HEM4100 gets its own engine form; every other ModName, including HEM4000, gets the
            ' generic one.
            Case "Engine", "EngineSet"
                If ModName = "HEM4100" Then
                    fr = New Frm_Engine4100
                Else
                    fr = New Frm_Engine

                End If
            Case "EngineBat"
                fr = New Frm_Volt
            Case "EngineSpend"
                fr = New Frm_Engine_Speed
            Case "ECUinfoDisplay"
                fr = New ECUinfoDisplay
            Case "Sensor", "TemperatureSensor"
                fr = New Frm_Sensor_Temp
            Case "PressureSensor"
                fr = New Frm_Sensor_Oil
            ' All six flexible-sensor nodes build the same Frm_Sensor type. The only per-node
            ' difference set here is the node text written to TopLable and fr.Text.
            Case "Flexible Sensor 1"
                fr = New Frm_Sensor
            Case "Flexible Sensor 2"
                fr = New Frm_Sensor
            Case "Flexible Sensor 3"
                fr = New Frm_Sensor
            Case "Flexible Sensor 4"
                fr = New Frm_Sensor
            Case "Flexible Sensor 5"
                fr = New Frm_Sensor
            Case "Flexible Sensor 6"
                fr = New Frm_Sensor
            Case "Fuel Level Correlate"
                fr = New Frm_Sensor_Fuel
            Case "Outlet Press Correlate"
                fr = New Frm_Sensor_Flow
            Case "Input"
                fr = New Frm_Input
            Case "Output", "Relay Outputs"
                fr = New Frm_Output
            ' The six custom-period nodes share Frm_Out_Delay_User, and the three combined nodes
            ' below share Frm_Out_Relay_Com, in the same way as the sensors.
            Case "Custom Period 1"
                fr = New Frm_Out_Delay_User
            Case "Custom Period 2"
                fr = New Frm_Out_Delay_User
            Case "Custom Period 3"
                fr = New Frm_Out_Delay_User
            Case "Custom Period 4"
                fr = New Frm_Out_Delay_User
            Case "Custom Period 5"
                fr = New Frm_Out_Delay_User
            Case "Custom Period 6"
                fr = New Frm_Out_Delay_User
            Case "Custom Combined 1-2"
                fr = New Frm_Out_Relay_Com
            Case "Custom Combined 3-4"
                fr = New Frm_Out_Relay_Com
            Case "Custom Combined 5-6"
                fr = New Frm_Out_Relay_Com
            Case "Scheduled Run"
                fr = New Frm_Start
            Case "Scheduled Not Run"
                fr = New Frm_Stop
            Case "Maintenance"
                fr = New Frm_Maintenance
            Case "AdjSpend"
                ' This test is the reverse of the engine one: only HEM4000 gets the 4000 speed
                ' form, and any other ModName gets the 4100 form.
                If ModName = "HEM4000" Then
                    fr = New Frm_SpeedAdjust_4000
                Else
                    fr = New Frm_SpeedAdjust_4100
                End If

            Case "Monitor", "Engine Status"
                fr = New Frm_GensState
            Case "Event Log and Module Info"
                fr = New Frm_Event
            Case "Adjust", "TimeAdjust"
                fr = New Frm_Calibrate_DateTime
            Case "DataAdjust"
                fr = New Frm_Calibrate_VoltCurrent

            Case Else

        End Select
        ' fr is still Nothing here only when no form has ever been created, for example when the
        ' first selection is an unmatched key.
        If fr Is Nothing Then

            Exit Sub
        End If
        ' The window caption matches the tree label, so a form shared by several nodes can show
        ' which node opened it.
        fr.Text = e.Node.Text
        fr.AutoScroll = True
        fr.AutoSize = True
        ' GrowAndShrink lets the form size itself to its controls, and AutoScroll adds scroll bars
        ' when those exceed the MDI client area.
        fr.AutoSizeMode = Windows.Forms.AutoSizeMode.GrowAndShrink
        fr.MdiParent = Frm_MDI


        ' Removing the control box and maximizing makes the child fill the MDI area, so only the
        ' tree can switch between forms.
        fr.ControlBox = False
        fr.WindowState = FormWindowState.Maximized
        fr.Show()
    End Sub

    ''' <summary>
    ''' Writes every BigConfig section and the label strings to an XML file and returns True only
    ''' after the writer has been flushed and disposed. Invalid names return False before anything
    ''' is touched. Writer or I/O exceptions are not caught here and propagate to the caller.
    ''' </summary>
    Public Overrides Function SaveFile(ByVal FileName As String) As Boolean

        Dim tempc As Integer = 0
        SaveFile = False
        ' The name must be at least five characters and end in ".hgm" in any letter case. For
        ' example, "a.HGM" has length 5 and Mid(..., 2, 4) gives ".HGM", which is lower-cased to
        ' ".hgm" and accepted; ".hgm" alone has length 4 and is rejected.
        If Microsoft.VisualBasic.Len(FileName) < 5 Then Exit Function
        If LCase(Mid(FileName, Len(FileName) - 3, 4)) <> ".hgm" Then Exit Function
        ' ReadValueFlag is cleared before the open form's Enabled property is toggled. The form
        ' ends up enabled, but its EnabledChanged event is raised twice while the flag is False.
        ReadValueFlag = False
        fr.Enabled = False
        fr.Enabled = True
        Dim settings As New System.Xml.XmlWriterSettings
        settings.Indent = True  '设置换行和缩进
        ' The Using block disposes the writer even if a write throws, which closes the file;
        ' SaveFile then stays False.
        Using writer As System.Xml.XmlWriter = System.Xml.XmlWriter.Create(FileName, settings) '创建文件
            writer.WriteStartElement("Controller")
            writer.WriteStartElement("Info")
            writer.WriteElementString("Version", Application.ProductVersion)
            writer.WriteElementString("ConName", ModName)

            ' IIf yields 1 or 0, which is written as the text "1" or "0"; LoadFile turns it back
            ' into a Boolean by testing Val = 1.
            writer.WriteElementString("IFWriteContrPassword", IIf(IFWriteContrPassword = True, 1, 0))
            writer.WriteEndElement()
            writer.WriteStartElement("Config")
            ' Each section element is named after its BigConfig.Name, which is the same name
            ' LoadBigConfig later searches for with "//" + Name.
            writer.WriteStartElement(BigConfig_Module.Name)
            tempc = 0


            ' HEM4100 numbers its module entries from N0000 using the list index, while HEM4000
            ' and the other sections number from N0001. The loader ignores these names and maps
            ' children to list entries by order, so both numberings load the same way.
            If ModName = "HEM4100" Then
                For i As Integer = 0 To BigConfig_Module.ConfigList.Count - 1
                    ' Format pads to four digits: index 7 gives "N0007". A list with 10000 or more
                    ' entries would produce five-digit names, which still load correctly because
                    ' only order matters.
                    writer.WriteStartElement("N" & Format(tempc, "0000"))
                    writer.WriteAttributeString("Value", BigConfig_Module.ConfigList(tempc).IndataValue)
                    writer.WriteEndElement()
                    tempc += 1
                Next
            ElseIf ModName = "HEM4000" Then

                For Each fg As Config In BigConfig_Module.ConfigList
                    tempc = tempc + 1

                    writer.WriteStartElement("N" & Format(tempc, "0000"))
                    writer.WriteAttributeString("Value", fg.IndataValue)
                    writer.WriteEndElement()
                Next
            End If

            writer.WriteEndElement()


            writer.WriteStartElement(BigConfig_Timer.Name)
            tempc = 0
            ' This and each later section use the same pattern: one N#### element per list entry,
            ' in list order, carrying IndataValue in a Value attribute.
            For Each fg As Config In BigConfig_Timer.ConfigList
                tempc = tempc + 1

                writer.WriteStartElement("N" & Format(tempc, "0000"))
                writer.WriteAttributeString("Value", fg.IndataValue)
                writer.WriteEndElement()
            Next
            writer.WriteEndElement()

            writer.WriteStartElement(BigConfig_Engine.Name)
            tempc = 0
            For Each fg As Config In BigConfig_Engine.ConfigList
                tempc = tempc + 1

                writer.WriteStartElement("N" & Format(tempc, "0000"))
                writer.WriteAttributeString("Value", fg.IndataValue)
                writer.WriteEndElement()
            Next
            writer.WriteEndElement()

            writer.WriteStartElement(BigConfig_Sensor.Name)
            tempc = 0
            For Each fg As Config In BigConfig_Sensor.ConfigList
                tempc = tempc + 1

                writer.WriteStartElement("N" & Format(tempc, "0000"))
                writer.WriteAttributeString("Value", fg.IndataValue)
                writer.WriteEndElement()
            Next
            writer.WriteEndElement()

            writer.WriteStartElement(BigConfig_Input.Name)
            tempc = 0
            For Each fg As Config In BigConfig_Input.ConfigList
                tempc = tempc + 1

                writer.WriteStartElement("N" & Format(tempc, "0000"))
                writer.WriteAttributeString("Value", fg.IndataValue)
                writer.WriteEndElement()
            Next
            writer.WriteEndElement()

            writer.WriteStartElement(BigConfig_Output.Name)
            tempc = 0
            For Each fg As Config In BigConfig_Output.ConfigList
                tempc = tempc + 1

                writer.WriteStartElement("N" & Format(tempc, "0000"))
                writer.WriteAttributeString("Value", fg.IndataValue)
                writer.WriteEndElement()
            Next
            writer.WriteEndElement()

            writer.WriteStartElement(BigConfig_AdjSpeed.Name)
            tempc = 0
            For Each fg As Config In BigConfig_AdjSpeed.ConfigList
                tempc = tempc + 1

                writer.WriteStartElement("N" & Format(tempc, "0000"))
                writer.WriteAttributeString("Value", fg.IndataValue)
                writer.WriteEndElement()
            Next
            writer.WriteEndElement()

            writer.WriteStartElement(BigConfig_Maintenance.Name)
            tempc = 0
            For Each fg As Config In BigConfig_Maintenance.ConfigList
                tempc = tempc + 1

                writer.WriteStartElement("N" & Format(tempc, "0000"))
                writer.WriteAttributeString("Value", fg.IndataValue)
                writer.WriteEndElement()
            Next
            writer.WriteEndElement()

            writer.WriteStartElement(BigConfig_BackUp.Name)
            tempc = 0
            For Each fg As Config In BigConfig_BackUp.ConfigList
                tempc = tempc + 1

                writer.WriteStartElement("N" & Format(tempc, "0000"))
                writer.WriteAttributeString("Value", fg.IndataValue)
                writer.WriteEndElement()
            Next
            writer.WriteEndElement()


            ' The label strings go in a Config_String element nested inside Config;
            ' LoadStringConfig finds it anywhere with "//Config_String".
            writer.WriteStartElement("Config_String")
            ' The file's sensor numbering is offset from the Config_string fields: file sensor 1
            ' stores 传感器3字符串, and so on up to sensor 6 storing 传感器8字符串. LoadStringConfig uses the
            ' same pairing, so a save-then-load round trip returns each string to its field.
            writer.WriteStartElement("可编程传感器1字符串")
            ' Prefixing "" turns a Nothing field into an empty string, so every attribute gets a
            ' string value.
            writer.WriteAttributeString("Value", "" & Config_string.传感器3字符串)
            writer.WriteEndElement()
            writer.WriteStartElement("可编程传感器2字符串")
            writer.WriteAttributeString("Value", "" & Config_string.传感器4字符串)
            writer.WriteEndElement()
            writer.WriteStartElement("可编程传感器3字符串")
            writer.WriteAttributeString("Value", "" & Config_string.传感器5字符串)
            writer.WriteEndElement()
            writer.WriteStartElement("可编程传感器4字符串")
            writer.WriteAttributeString("Value", "" & Config_string.传感器6字符串)
            writer.WriteEndElement()
            writer.WriteStartElement("可编程传感器5字符串")
            writer.WriteAttributeString("Value", "" & Config_string.传感器7字符串)
            writer.WriteEndElement()
            writer.WriteStartElement("可编程传感器6字符串")
            writer.WriteAttributeString("Value", "" & Config_string.传感器8字符串)
            writer.WriteEndElement()

            writer.WriteStartElement("开关量输入口1显示字符串")
            writer.WriteAttributeString("Value", "" & Config_string.开关量输入口1显示字符串)
            writer.WriteEndElement()
            writer.WriteStartElement("开关量输入口2显示字符串")
            writer.WriteAttributeString("Value", "" & Config_string.开关量输入口2显示字符串)
            writer.WriteEndElement()
            writer.WriteStartElement("开关量输入口3显示字符串")
            writer.WriteAttributeString("Value", "" & Config_string.开关量输入口3显示字符串)
            writer.WriteEndElement()
            writer.WriteStartElement("开关量输入口4显示字符串")
            writer.WriteAttributeString("Value", "" & Config_string.开关量输入口4显示字符串)
            writer.WriteEndElement()
            writer.WriteStartElement("开关量输入口5显示字符串")
            writer.WriteAttributeString("Value", "" & Config_string.开关量输入口5显示字符串)
            writer.WriteEndElement()
            writer.WriteStartElement("维护1标签")
            writer.WriteAttributeString("Value", "" & Config_string.维护1标签)
            writer.WriteEndElement()
            writer.WriteStartElement("维护2标签")
            writer.WriteAttributeString("Value", "" & Config_string.维护2标签)
            writer.WriteEndElement()
            writer.WriteStartElement("维护3标签")
            writer.WriteAttributeString("Value", "" & Config_string.维护3标签)
            writer.WriteEndElement()
            writer.WriteStartElement("维护4标签")
            writer.WriteAttributeString("Value", "" & Config_string.维护4标签)
            writer.WriteEndElement()
            writer.WriteStartElement("维护5标签")
            writer.WriteAttributeString("Value", "" & Config_string.维护5标签)
            writer.WriteEndElement()


            ' This closes Config_String; the next two calls close Config and then the Controller
            ' root.
            writer.WriteEndElement()


            writer.WriteEndElement()
            writer.WriteEndElement()

            writer.Flush() '确保流中的所有数据都写入文件

        End Using
        SaveFile = True

    End Function
    ''' <summary>
    ''' Reads an .hgm file back into the BigConfig lists and the Config_string fields. It returns
    ''' False if the file cannot be parsed, if ConName is missing or names an unknown model, or if
    ''' any step throws. A failure partway through leaves the earlier sections already updated,
    ''' because values are written into the shared lists as each section is read.
    ''' </summary>
    Public Overrides Function LoadFile(ByVal FileName As String) As Boolean
        Dim doc As New System.Xml.XmlDocument
        ' With no resolver, the document does not fetch external DTDs or entities while loading.
        doc.XmlResolver = Nothing
        Try
            Dim Nd As System.Xml.XmlNode

            doc.Load(FileName) '加载文件
            ' A file without ConName makes Nd Nothing, and reading InnerText then throws, so the
            ' Catch returns False.
            Nd = doc.SelectSingleNode("//ConName")
            If Nd.InnerText = "HEM4100" Then
                ModName = "HEM4100"
            ElseIf Nd.InnerText = "HEM4000" Then
                ModName = "HEM4000"
            Else
                Return False

            End If
            ' ModName is committed and the main window title updated before any section is read,
            ' so the rest of the load and the later UI use the file's model.
            ReadOrNot = True
            frmMain.Text = ModName & "  V" & Application.ProductVersion
            Nd = doc.SelectSingleNode("//IFWriteContrPassword")
            ' Only the value 1 counts as True; "0", empty text or non-numeric text all give False.
            IFWriteContrPassword = IIf(Val(Nd.InnerText) = 1, True, False)


            ' Each section is looked up by its own name, so this call order does not have to match
            ' the order in which SaveFile wrote them.
            LoadBigConfig(BigConfig_Timer, doc)
            LoadBigConfig(BigConfig_Engine, doc)
            LoadBigConfig(BigConfig_Module, doc)
            LoadBigConfig(BigConfig_Sensor, doc)
            LoadBigConfig(BigConfig_Input, doc)
            LoadBigConfig(BigConfig_Output, doc)
            LoadBigConfig(BigConfig_AdjSpeed, doc)
            LoadBigConfig(BigConfig_Maintenance, doc)
            LoadBigConfig(BigConfig_BackUp, doc)


            ' The range checks run after all sections are loaded, so they see the file's values.
            ' HEM4100 speed-adjust entry 1 must lie in 100 to 300, and entry 2 in 1000 to 4000;
            ' 350 for entry 1 is replaced by its InitValue, while 300 is kept.
            If ModName = "HEM4100" Then
                If BigConfig_AdjSpeed.ConfigList(1).IndataValue > 300 _
                        Or BigConfig_AdjSpeed.ConfigList(1).IndataValue < 100 Then
                    BigConfig_AdjSpeed.ConfigList(1).IndataValue = BigConfig_AdjSpeed.ConfigList(1).InitValue
                End If
                If BigConfig_AdjSpeed.ConfigList(2).IndataValue > 4000 _
                        Or BigConfig_AdjSpeed.ConfigList(2).IndataValue < 1000 Then
                    BigConfig_AdjSpeed.ConfigList(2).IndataValue = BigConfig_AdjSpeed.ConfigList(2).InitValue
                End If

            End If

            ' For HEM4000, module entry 10 above 3600 is reset to its InitValue. There is no lower
            ' bound, so 0 or a value that Val read as 0 is kept.
            If ModName = "HEM4000" Then

                If BigConfig_Module.ConfigList(10).IndataValue > 3600 Then
                    BigConfig_Module.ConfigList(10).IndataValue = BigConfig_Module.ConfigList(10).InitValue
                End If

            End If


            LoadStringConfig(doc)
            ' The file's labels may hold characters the controller lacks: the next write sends them.
            WriteZKFlag = True

            ' This is the reverse of SaveFile: ReadValueFlag is set to True before the Enabled
            ' toggle, so the open form's EnabledChanged handlers run while the flag shows that
            ' fresh values were read.
            ReadValueFlag = True
            fr.Enabled = False
            fr.Enabled = True
            Return True
        Catch ex As Exception
            Return False
        Finally
            ' Finally runs on both the success and the failure path, releasing the reference to
            ' the parsed document.
            doc = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Copies a section's child Value attributes into the list by position: the first child goes to
    ''' ConfigList(0), the second to ConfigList(1), and so on, whatever the element names are. A
    ''' missing section leaves the list untouched. Extra children beyond the list length are
    ''' ignored, and fewer children leave the remaining entries at their current values.
    ''' </summary>
    Private Sub LoadBigConfig(ByRef BigCon As BigConfig, ByVal xmlDoc As System.Xml.XmlDocument)
        Dim temp As Integer = 0

        Dim laq As System.Xml.XmlNode
        Dim lastonext As System.Xml.XmlNode

        laq = xmlDoc.SelectSingleNode("//" & BigCon.Name)
        If laq Is Nothing = True Then Exit Sub
        For Each lastonext In laq.ChildNodes
            If temp >= BigCon.ConfigList.Count Then Exit Sub
            ' Val parses leading numeric text and gives 0 for non-numeric text, so "12abc" becomes
            ' 12 and "abc" becomes 0. A child without a Value attribute throws here, and
            ' LoadFile's Catch then returns False.
            BigCon.ConfigList(temp).IndataValue = Val(lastonext.Attributes("Value").Value)

            temp += 1
        Next

    End Sub


    ''' <summary>
    ''' Assigns each recognised label element to its Config_string field by element name, so order
    ''' does not matter and missing elements keep their current strings. Unknown element names are
    ''' skipped; a recognised element without a Value attribute throws, and LoadFile's Catch handles
    ''' it.
    ''' </summary>
    Private Sub LoadStringConfig(ByVal xmlDoc As System.Xml.XmlDocument)
        Dim temp As Integer = 0
        Dim laq As System.Xml.XmlNode
        Dim lastonext As System.Xml.XmlNode

        laq = xmlDoc.SelectSingleNode("//Config_String")
        If laq Is Nothing = True Then Exit Sub
        For Each lastonext In laq.ChildNodes
            Select Case lastonext.Name
                ' The sensor labels use the same offset as SaveFile: file sensor n maps to field
                ' 传感器(n+2)字符串.
                Case "可编程传感器1字符串"
                    Config_string.传感器3字符串 = lastonext.Attributes("Value").Value
                Case "可编程传感器2字符串"
                    Config_string.传感器4字符串 = lastonext.Attributes("Value").Value
                Case "可编程传感器3字符串"
                    Config_string.传感器5字符串 = lastonext.Attributes("Value").Value
                Case "可编程传感器4字符串"
                    Config_string.传感器6字符串 = lastonext.Attributes("Value").Value
                Case "可编程传感器5字符串"
                    Config_string.传感器7字符串 = lastonext.Attributes("Value").Value
                Case "可编程传感器6字符串"
                    Config_string.传感器8字符串 = lastonext.Attributes("Value").Value
                Case "开关量输入口1显示字符串"
                    Config_string.开关量输入口1显示字符串 = lastonext.Attributes("Value").Value
                Case "开关量输入口2显示字符串"
                    Config_string.开关量输入口2显示字符串 = lastonext.Attributes("Value").Value
                Case "开关量输入口3显示字符串"
                    Config_string.开关量输入口3显示字符串 = lastonext.Attributes("Value").Value
                Case "开关量输入口4显示字符串"
                    Config_string.开关量输入口4显示字符串 = lastonext.Attributes("Value").Value
                Case "开关量输入口5显示字符串"
                    Config_string.开关量输入口5显示字符串 = lastonext.Attributes("Value").Value
                Case "维护1标签"
                    Config_string.维护1标签 = lastonext.Attributes("Value").Value
                Case "维护2标签"
                    Config_string.维护2标签 = lastonext.Attributes("Value").Value
                Case "维护3标签"
                    Config_string.维护3标签 = lastonext.Attributes("Value").Value
                Case "维护4标签"
                    Config_string.维护4标签 = lastonext.Attributes("Value").Value
                Case "维护5标签"
                    Config_string.维护5标签 = lastonext.Attributes("Value").Value
            End Select


            temp += 1
        Next

    End Sub
    ''' <summary>
    ''' Runs the base class's cycle first and then the model's own large cycle, once per call; the
    ''' framework is expected to call this repeatedly.
    ''' </summary>
    Public Overrides Sub Main_Cycle()
        MyBase.Main_Cycle()
        WorkMain_HEM4100.Main_BigCycle()
    End Sub


End Class
