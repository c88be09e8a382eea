Imports System.IO

' Tests share the program's Shared state (Common), so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the controller stand-in (stubs/start-controller.sh) with a model's settings file and
''' opens the program's COM on its port, as the main window's link does; stops both on Dispose.
''' The test host runs under LD_PRELOAD=stubs/libserialshim.so (test.sh sets it).
''' </summary>
Public Class Controller
    Implements IDisposable

    Public Shared ReadOnly Root As String = FindRoot()
    Private ReadOnly Script As Process
    Public Port As String
    Public ReadOnly Log As New Text.StringBuilder

    Public Sub New(ByVal Settings As String)
        Dim Info As New ProcessStartInfo("bash", """" & Path.Combine(Root, "stubs", "start-controller.sh") & """ """ & Path.Combine(Root, "stubs", Settings) & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        Info.EnvironmentVariables("HEM_PORT_DIR") = Path.Combine(Path.GetTempPath(), "hem-test-" & Process.GetCurrentProcess().Id)
        Script = New Process With {.StartInfo = Info}
        Dim Started As New Threading.ManualResetEvent(False)
        AddHandler Script.OutputDataReceived, Sub(s, e)
                                                  SyncLock Log
                                                      Log.AppendLine(e.Data)
                                                  End SyncLock
                                                  If e.Data IsNot Nothing AndAlso e.Data.StartsWith("PORT=") Then
                                                      Port = e.Data.Substring(5)
                                                      Started.Set()
                                                  End If
                                              End Sub
        Script.Start()
        Script.BeginOutputReadLine()
        If Not Started.WaitOne(60000) Then
            Dispose()
            Throw New InvalidOperationException("the controller stand-in did not start")
        End If
        Common.USB_Com = False
        Common.COM.PortName = Port
        Common.COM.BaudRate = Common._BaudRate
        Common.COM.Open()
        Common.ComCmd.isOpen = True
        Common.Com_Err = False
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Common.ComCmd.isOpen = False
        If Common.COM.IsOpen Then Common.COM.Close()
        If Not Script.HasExited Then Process.Start("kill", "-TERM " & Script.Id).WaitForExit()
        Script.WaitForExit(5000)
    End Sub

    Private Shared Function FindRoot() As String
        Dim D As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(D, "SmartGenHEM.slnx"))
            D = Path.GetDirectoryName(D.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        Return D
    End Function

End Class
