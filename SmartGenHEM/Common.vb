Imports System.Windows.Forms

''' <summary>
''' Base of the model classes (HEM4100, HEM4300RCU ...) and holder of the state that the main
''' window, the model layers and the pages share: the link, the command flags that the pages set
''' and Main_BigCycle serves, the language and the window parts the cycle updates.
''' </summary>
Public Class Common

    Public Enum _Language
        Chinese = 0
        English = 1
        TW = 2
    End Enum

    ' Bits 1 to 4 of BitData(0), in the order the cycles test them.
    Public Enum _AlarmType
        关机
        停机
        预警
        全关
        全停机
    End Enum

    Public Enum _ComType
        COM
        USB
    End Enum

    ''' <summary>Requests from the window and the pages, served one at a time by Main_BigCycle.</summary>
    Public Class _ComCmd
        Public isOpen As Boolean
        Public RConfig, WConfig, WriteClearFlash, WriteChars, RLCDDisPlay, RModeConfig, ReadUcode As Boolean
        Public ReadEventLog, ClrEventLog, WriteLangString, WritePicture, WritePicturePIC As Boolean
        Public ReadMonitorData, ReadJZData As Boolean
        Public RData As Integer
        ' Monitor register the calibration write starts at; 0 when nothing is to be written.
        Public WriteJZData As ULong
        ' Coil number plus one; 0 when no remote command is waiting.
        Public RemoteControl As Integer
    End Class

    Public Shared ModName As String = ""
    Public Shared ContrMonitorName As String = ""
    ' Model and firmware version the controller reports in each poll.
    Public Shared MonitorName As String = ""
    Public Shared MonitorVerson As UInt16
    Public Shared CurVersion As UInt16
    Public Shared Language As _Language = _Language.Chinese
    Public Shared ComCmd As New _ComCmd

    Public Shared COM As New System.IO.Ports.SerialPort
    Public Shared _BaudRate As Integer = 9600
    Public Shared _StopBits As IO.Ports.StopBits = IO.Ports.StopBits.One
    Public Shared ModAddr As Byte = 1
    Public Shared Com_Err As Boolean = True
    Public Shared Com_Refresh, Com_Hold, ComData_Err As Boolean
    Public Shared USB_Com As Boolean
    ' Rolling code that stands in the address byte of the USB frames.
    Public Shared YzCode As Byte

    Public Shared CRCH, CRCL As Byte

    Public Shared fr As Form
    Public Shared frmMain As Form
    Public Shared Frm_MDI As Form
    Public Shared TopLable As Label
    Public Shared ProgressBar As ProgressBar
    Public Shared BtnCancel As Control
    Public Shared CancelFlag, ReadOrNot, WriteZKFlag As Boolean
    Public Shared AlarmType As _AlarmType
    Public Shared MaintenanceCount As Integer
    ' Start-up pictures, 272 rows of 480 RGB565 pixels.
    Public Shared PicData4300(271, 479) As UInt16
    Public Shared PicData4300PIC(271, 479) As UInt16

    Public Shared ReadOnly Property ComStyle As _ComType
        Get
            Return If(USB_Com, _ComType.USB, _ComType.COM)
        End Get
    End Property

    ''' <summary>Adds one byte to the Modbus CRC-16 in CRCH/CRCL; the caller presets both to &amp;HFF.</summary>
    Public Shared Sub Calc_CRC(ByVal b As Byte)
        Dim crc As Integer = (CInt(CRCH) << 8) Or CRCL
        crc = crc Xor b
        For i As Integer = 0 To 7
            If (crc And 1) = 1 Then
                crc = (crc >> 1) Xor &HA001
            Else
                crc >>= 1
            End If
        Next
        CRCH = CByte(crc >> 8)
        CRCL = CByte(crc And &HFF)
    End Sub

    Public Shared Sub getModTypeAndVersion(ByVal ModType As UInt16, ByVal Version As UInt16)
        MonitorName = "HEM" & ModType
        MonitorVerson = Version
    End Sub

    Public Shared Function BitByteN(ByVal D As UInt16, ByVal Bit As Integer) As Boolean
        Return ((D >> Bit) And 1) = 1
    End Function

    ''' <summary>Text Index of the table for the current language, or Def past its end.</summary>
    Public Shared Function GetLanString(ByVal Index As Integer, ByVal C() As String, ByVal TW() As String, ByVal E() As String, ByVal Def As String) As String
        Dim T() As String = If(Language = _Language.Chinese, C, If(Language = _Language.TW, TW, E))
        If T Is Nothing OrElse Index < 0 OrElse Index >= T.Length Then Return Def
        Return T(Index)
    End Function

    Public Shared Sub debugPrint(ByVal msg As String, Optional ByVal exceptionFlag As Boolean = False)
        Debug.Print(msg)
    End Sub

    Public Shared Sub debugConnectionPrint(ByVal msg As String, ByVal exceptionFlag As Boolean)
        debugPrint(msg, exceptionFlag)
    End Sub

    Public Overridable Sub LoadTree(ByRef TV As TreeView)
        TV.Nodes.Clear()
    End Sub

    Public Overridable Sub TreeViewEvents(ByVal e As TreeViewEventArgs)
    End Sub

    Public Overridable Function SaveFile(ByVal FileName As String) As Boolean
        Return False
    End Function

    Public Overridable Function LoadFile(ByVal FileName As String) As Boolean
        Return False
    End Function

    ''' <summary>Runs once per tick of the main window's timer, before the model's own cycle.</summary>
    Public Overridable Sub Main_Cycle()
        Com_Err = Not (USB_Com OrElse COM.IsOpen)
    End Sub

End Class
