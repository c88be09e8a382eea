Imports System.Windows.Forms
Imports HEM4100

''' <summary>
''' What the HEM4100/HEM4000 job tests share: the main window's parts the cycle uses (progress
''' bar, Cancel button, title, MDI area), the model made as the main window makes it, its tree,
''' its cycle run as the main window's timer runs it, and the dialogs it opens answered as a user
''' would.
''' </summary>
Public MustInherit Class HEM4100_Job
    Implements IDisposable

    Protected ReadOnly Window As New Frm_Main
    Protected Model As Global.HEM4100.HEM4100
    Protected ReadOnly Tree As New TreeView
    Protected ReadOnly Answers As New Dialogs

    Public Sub New()
        Window.Show()
        Common.CancelFlag = False
        Common.USB_Com = False
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        If Common.fr IsNot Nothing Then Common.fr.Close()
        Common.fr = Nothing
        Answers.Dispose()
        Window.Dispose()
        Common.Language = Common._Language.Chinese
    End Sub

    ''' <summary>
    ''' The model as the main window's model menu makes it, while the link is closed, so it starts
    ''' from the defaults; the cycle starts with its reset (WorkMain Case 1), as on a new link.
    ''' </summary>
    Protected Sub Choose(ByVal Name As String)
        Model = New Global.HEM4100.HEM4100(Name)
        Model.LoadTree(Tree)
        Common.MonitorName = ""
        Common.MonitorVerson = 0
        Config_string = New _Config_string
        Monitor_string = New _Monitor_string
        ReadValueFlag = False
        WorkNum = 0
    End Sub

    ''' <summary>Opens the page of a tree node as the main window's tree does.</summary>
    Protected Function Open(ByVal Key As String) As Form
        Model.TreeViewEvents(New TreeViewEventArgs(Tree.Nodes.Find(Key, True)(0)))
        Return Common.fr
    End Function

    ''' <summary>Runs the model's cycle as the main window's timer does, until Done.</summary>
    Protected Sub Serve(ByVal Done As Func(Of Boolean))
        Dim Deadline As Date = Date.Now.AddSeconds(60)
        Do Until Done()
            Assert.True(Date.Now < Deadline, "the cycle did not serve the request")
            Model.Main_Cycle()
            Application.DoEvents()
        Loop
    End Sub

    ''' <summary>Runs the cycle until its next poll has read the monitor block.</summary>
    Protected Sub Poll()
        RealTimeData(REALTIME_Data.模块型号) = 0
        Serve(Function() RealTimeData(REALTIME_Data.模块型号) <> 0)
    End Sub

    ''' <summary>The main window's Controller menu: read or write the configuration.</summary>
    Protected Sub ReadConfiguration()
        Poll()
        Common.ComCmd.RConfig = True
        Serve(Function() Not Common.ComCmd.RConfig)
    End Sub

    Protected Sub WriteConfiguration()
        Poll()
        Common.ComCmd.WConfig = True
        Serve(Function() Not Common.ComCmd.WConfig)
    End Sub

    ''' <summary>The registers the controller holds, read through the part's own read.</summary>
    Protected Shared Function Held(ByVal Address As Integer, ByVal Count As Integer) As UShort()
        Assert.True(ReadWriteData(Common.ModAddr, 3, Address, Count, 0))
        Return InData.Take(Count).ToArray()
    End Function

    ''' <summary>Sets a register of the controller, as its own keys or another program would.</summary>
    Protected Shared Sub Hold(ByVal Address As Integer, ByVal Value As Integer)
        Assert.True(ReadWriteData(0, 6, Address, Value, 0))
    End Sub

    Protected Shared Function Control(Of T As Control)(ByVal Page As Form, ByVal Name As String) As T
        Return CType(Page.Controls.Find(Name, True)(0), T)
    End Function

    ''' <summary>
    ''' The controls of type T on a page, in the order of its rows; the rows the settings pages
    ''' build have no names.
    ''' </summary>
    Protected Shared Function Rows(Of T As Control)(ByVal Parent As Control) As List(Of T)
        Dim Found As New List(Of T)
        For Each C As Control In Parent.Controls
            If TypeOf C Is T Then
                Found.Add(C)
            ElseIf Not TypeOf C Is EditConfig_ Then
                Found.AddRange(Rows(Of T)(C))
            End If
        Next
        Return Found
    End Function

    Protected Shared Function Labels(ByVal Page As Form) As List(Of TextBox)
        Return Rows(Of TextBox)(Page)
    End Function

    ''' <summary>Empties the log once the lines of the requests so far have come.</summary>
    Protected Shared Sub ClearLog(ByVal Link As Controller)
        LogNow(Link)
        SyncLock Link.Log
            Link.Log.Clear()
        End SyncLock
    End Sub

    ''' <summary>
    ''' The stand-in's request log so far. Its lines come a little after its replies, so a last
    ''' read of a register nothing else reads marks the end.
    ''' </summary>
    Protected Shared Function LogNow(ByVal Link As Controller) As String
        Static Mark As Integer
        Mark += 1
        Dim Address As Integer = 9000 + Mark Mod 1000
        Assert.True(ReadWriteData(Common.ModAddr, 3, Address, 1, 0))
        Dim Deadline As Date = Date.Now.AddSeconds(5)
        Do
            SyncLock Link.Log
                If Link.Log.ToString().Contains("read at " & Address & ", count 1") OrElse Date.Now > Deadline Then Return Link.Log.ToString()
            End SyncLock
            Threading.Thread.Sleep(10)
        Loop
    End Function

    ''' <summary>The single-register writes in the log, as "register = value".</summary>
    Protected Shared Function Writes(ByVal Log As String) As String()
        Return Log.Split({vbLf, vbCr}, StringSplitOptions.RemoveEmptyEntries).
            Where(Function(L) L.Contains("fn6: register")).
            Select(Function(L) L.Substring(L.IndexOf("register ") + 9)).ToArray()
    End Function

End Class

''' <summary>
''' The main window's .hgm files: HEM4100.SaveFile and LoadFile, with the labels, the limits the
''' load keeps and the files it refuses.
''' </summary>
Public Class HEM4100_FileTests
    Inherits HEM4100_Job

    Private ReadOnly FileName As String = IO.Path.Combine(IO.Path.GetTempPath(), "hem4100-test-" & Process.GetCurrentProcess().Id & ".hgm")

    Public Overrides Sub Dispose()
        IO.File.Delete(FileName)
        MyBase.Dispose()
    End Sub

    <Fact>
    Public Sub A_saved_file_loads_back_with_its_labels_and_another_models_is_refused()
        Choose("HEM4000")
        ' The save takes the open page's edits.
        Labels(Open("Input"))(0).Text = "消防 pump"
        BigConfig_Module.ConfigList(10).IndataValue = 1800
        BigConfig_BackUp.ConfigList(2).IndataValue = 310
        BigConfig_Sensor.ConfigList(395).IndataValue = 7
        Config_string.传感器8字符串 = "Tank"
        Config_string.维护5标签 = "Belt"
        Assert.False(Model.SaveFile(IO.Path.ChangeExtension(FileName, ".xml")))
        Assert.True(Model.SaveFile(FileName))

        ' Opened by the other model of the part: the file's model is taken, and the open page
        ' shows the file's label.
        Choose("HEM4100")
        ' The back-up group's defaults are HEM4000's alone; HEM4100 does not keep them.
        Assert.Equal(CUShort(0), BigConfig_BackUp.ConfigList(9).InitValue)
        Dim Page As Form = Open("Input")
        Labels(Page)(0).Text = ""
        Config_string.开关量输入口1显示字符串 = ""
        Common.WriteZKFlag = False
        Assert.True(Model.LoadFile(FileName))
        ' The next write sends the labels' characters the controller lacks.
        Assert.True(Common.WriteZKFlag)
        Assert.Equal("HEM4000", Common.ModName)
        Assert.StartsWith("HEM4000", Common.frmMain.Text)
        Assert.Equal(CUShort(1800), BigConfig_Module.ConfigList(10).IndataValue)
        Assert.Equal(CUShort(310), BigConfig_BackUp.ConfigList(2).IndataValue)
        Assert.Equal(CUShort(7), BigConfig_Sensor.ConfigList(395).IndataValue)
        Assert.Equal("Tank", Config_string.传感器8字符串)
        Assert.Equal("Belt", Config_string.维护5标签)
        Assert.Equal("消防 pump", Labels(Page)(0).Text)

        ' A file of another model, or no controller file at all, changes nothing.
        IO.File.WriteAllText(FileName, IO.File.ReadAllText(FileName).Replace("<ConName>HEM4000<", "<ConName>HEM4300RCU<"))
        Config_string.维护5标签 = ""
        Assert.False(Model.LoadFile(FileName))
        IO.File.WriteAllText(FileName, "<Other />")
        Assert.False(Model.LoadFile(FileName))
        Assert.Equal("HEM4000", Common.ModName)
        Assert.Equal("", Config_string.维护5标签)
    End Sub

    <Fact>
    Public Sub Loading_keeps_the_speed_limits_of_HEM4100_and_module_10_of_HEM4000_in_range()
        ' The open page holds neither setting.
        Choose("HEM4100")
        Open("Timer")
        Dim Limits As BigConfig = BigConfig_AdjSpeed
        For Each Case_ As Integer() In {New Integer() {100, 1000, 100, 1000}, New Integer() {300, 4000, 300, 4000},
                                        New Integer() {99, 999, Limits.ConfigList(1).InitValue, Limits.ConfigList(2).InitValue},
                                        New Integer() {301, 4001, Limits.ConfigList(1).InitValue, Limits.ConfigList(2).InitValue}}
            Limits.ConfigList(1).IndataValue = Case_(0)
            Limits.ConfigList(2).IndataValue = Case_(1)
            Assert.True(Model.SaveFile(FileName))
            Assert.True(Model.LoadFile(FileName))
            Assert.Equal(CUShort(Case_(2)), Limits.ConfigList(1).IndataValue)
            Assert.Equal(CUShort(Case_(3)), Limits.ConfigList(2).IndataValue)
        Next

        Choose("HEM4000")
        Open("Timer")
        For Each Case_ As Integer() In {New Integer() {3600, 3600}, New Integer() {3601, BigConfig_Module.ConfigList(10).InitValue}}
            BigConfig_Module.ConfigList(10).IndataValue = Case_(0)
            Assert.True(Model.SaveFile(FileName))
            Assert.True(Model.LoadFile(FileName))
            Assert.Equal(CUShort(Case_(1)), BigConfig_Module.ConfigList(10).IndataValue)
        Next
    End Sub

End Class
