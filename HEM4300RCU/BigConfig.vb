' Holds a block of consecutive device configuration registers as a list of Config entries and
' moves them between the device and memory. The constructor seeds each entry's three values from
' one default array. ReadConfig and ReadModValue fill entries from InData after a block read, and
' WriteConfig writes, one register at a time, each entry whose IndataValue differs from ModValue
' while advancing ProgressBar. Shared state includes RealTimeData, InData, CancelFlag and the
' BigConfig_Engine and BigConfig_Module instances, which get special length and index rules.
Imports SmartGenHEM.Common

Public Class BigConfig
    Private _Addr As UInt32
    Property Addr() As UInt32
        Get
            Return _Addr
        End Get
        Set(ByVal value As UInt32)
            _Addr = value
        End Set
    End Property
    Private _Name As String
    Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property
    Private _ReadValue As Boolean
    Property IfRWValue() As Boolean
        Get
            Return _ReadValue
        End Get
        Set(ByVal value As Boolean)
            _ReadValue = value
        End Set
    End Property
    Private _ConfigList As New List(Of Config)
    Property ConfigList() As List(Of Config)
        Get
            Return _ConfigList
        End Get
        Set(ByVal value As List(Of Config))
            _ConfigList = value
        End Set
    End Property

    ''' <summary>
    ''' Entries get consecutive addresses starting at BigConfigAddr, so entry i maps to register
    ''' Addr + i. InitValue must hold at least ConfigNum items or indexing throws. All three values
    ''' start equal, so nothing is pending to write until IndataValue is changed.
    ''' </summary>
    Sub New(ByVal InitValue() As UInt16, ByVal BigConfigAddr As UInt32, ByVal ConfigNum As Int16, ByVal _Name As String)
        Addr = BigConfigAddr
        Name = _Name
        Dim i As Int32
        For i = 0 To ConfigNum - 1
            Dim srcConfig As New Config
            srcConfig.InitValue = InitValue(i)
            srcConfig.IndataValue = InitValue(i)
            srcConfig.ModValue = InitValue(i)
            srcConfig.Address = Addr + i
            ConfigList.Add(srcConfig)
        Next
    End Sub


    '----------Read Config-----------
    Public Function ReadConfig(Optional ByVal limitLength As Integer = -1) As Boolean
        Dim readLength As Integer = 0
        readLength = ConfigList.Count
        Dim additionalInfo As String = ""
        If ConfigList Is Nothing Then Return False

        debugPrint("" & _Name, False)

        ' A positive limitLength no larger than the list shortens the read. For the engine block
        ' the RealTimeData(69) checks then override it whatever limitLength was: a value of 17
        ' forces 70 registers and 18 forces 90.
        If (limitLength > 0) And (limitLength <= ConfigList.Count) Then readLength = limitLength
        If Me Is BigConfig_Engine And RealTimeData(69) < 18 Then readLength = 70
        If Me Is BigConfig_Engine And RealTimeData(69) >= 18 And RealTimeData(69) < 19 Then readLength = 90

        ' On success InData holds the words read, one per entry from index 0. Both IndataValue and
        ' ModValue are set, so the entry shows no pending change, and a marker is logged where the
        ' device value differs from the default.
        If ReadWriteData(ModAddr, 3, Addr, readLength, 0) Then
            For i As Integer = 0 To readLength - 1
                ' For the engine block with RealTimeData(69) below 32, entries 74 to 78 keep their
                ' earlier values here and are also skipped by WriteConfig.
                If Me Is BigConfig_Engine And RealTimeData(69) < 32 Then
                    If i >= 74 And i <= 78 Then Continue For
                End If

                ConfigList(i).IndataValue = InData(i)
                ConfigList(i).ModValue = InData(i)

                additionalInfo = IIf(ConfigList(i).InitValue.Equals(ConfigList(i).IndataValue), "", vbTab & "我们不一样")

                debugPrint(ConfigList(i).Address & vbTab & ConfigList(i).InitValue & vbTab & ConfigList(i).IndataValue & additionalInfo, False)
            Next
            Return True
        End If
        Return False
    End Function

    Public Function ReadModValue(Optional ByVal limitLength As Integer = -1) As Boolean
        Dim readLength As Integer = 0
        readLength = ConfigList.Count
        Dim additionalInfo As String = ""
        If ConfigList Is Nothing Then Return False
        If (limitLength > 0) And (limitLength <= ConfigList.Count) Then readLength = limitLength
        If Me Is BigConfig_Engine And RealTimeData(69) < 18 Then readLength = 70
        If Me Is BigConfig_Engine And RealTimeData(69) >= 18 And RealTimeData(69) < 19 Then readLength = 90

        ' Unlike ReadConfig, only ModValue is refreshed, so edits already made in IndataValue
        ' survive and WriteConfig will send any entry whose edited value differs from what the
        ' device now holds.
        If (ReadWriteData(ModAddr, 3, Addr, readLength, 0)) Then
            For i As Integer = 0 To readLength - 1
                ConfigList(i).ModValue = InData(i)

                additionalInfo = IIf(ConfigList(i).ModValue.Equals(ConfigList(i).InitValue), "", vbTab & "我们不一样")

                debugPrint(ConfigList(i).Address & vbTab & ConfigList(i).InitValue & vbTab & ConfigList(i).ModValue & additionalInfo, False)
            Next
            Return True
        End If
        Return False
    End Function

    Public Function WriteConfig(ByVal BarValue As Byte, ByVal AvgBar As Byte, Optional ByVal limitLength As Integer = -1) As Boolean
        Dim writeLength As Integer = 0
        writeLength = ConfigList.Count
        If (limitLength > 0) And (limitLength <= ConfigList.Count) Then writeLength = limitLength


        ' k spreads AvgBar progress units over the entries. With AvgBar 50 and writeLength 100, k
        ' is 0.5 and entry 4 sets the bar to BarValue + 2.
        Dim k As Double = AvgBar / writeLength
        For i As Int16 = 0 To writeLength - 1
            ' Entries whose IndataValue equals ModValue are not written but still advance the
            ' progress bar.
            If Not (ConfigList(i).IndataValue = ConfigList(i).ModValue) Then
                debugPrint("写入参数地址" & ConfigList(i).Address & vbTab & "新值是" & ConfigList(i).IndataValue & vbTab & "旧值是" & ConfigList(i).ModValue, False)

                If Me Is BigConfig_Module Then
                    If i = 3 And Not IFWriteContrPassword Then Continue For                   '写入控制器密码检测是否允许
                End If
                If (Me Is BigConfig_Engine And RealTimeData(69) < 18) And ConfigList(i).Address >= Mod_Enum_HEM4300RCU.Addr_Config_Engine + 70 Then Continue For '检测不同版本时可能存在的设置数量不同的情况
                ' For the engine block, the entry at offset 90 is written only when
                ' RealTimeData(69) is from 19 to 30 inclusive.
                If (Me Is BigConfig_Engine And (RealTimeData(69) < 19 Or RealTimeData(69) > 30)) And ConfigList(i).Address = Mod_Enum_HEM4300RCU.Addr_Config_Engine + 90 Then Continue For
                If Me Is BigConfig_Engine And RealTimeData(69) < 32 Then
                    If i >= 74 And i <= 78 Then Continue For
                End If

                If Not CancelFlag Then
                    ' Each changed entry is written singly with code 6 to its own address, sending
                    ' IndataValue. If the write fails a message box is shown, and unless it
                    ' returns vbRetry, which repeats the same entry, the method returns False and
                    ' later entries are not written.
                    If Not ReadWriteData(0, 6, ConfigList(i).Address, ConfigList(i).IndataValue, 0) Then
                        If MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.OkCancel Or MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation Or MsgBoxStyle.Critical) = vbRetry Then i = i - 1 Else Return False
                    End If
                Else : If CancelFlag Then Return False '取消
                End If
            End If
            ' CancelFlag is cleared before returning so the next call does not stop at once.
            If CancelFlag Then
                CancelFlag = False
                Return False
            End If
            ProgressBar.Value = BarValue + CInt(i * k)
        Next
        Return True
    End Function

    ''' <summary>
    ''' Resets only the pending values to defaults and keeps ModValue, so a following WriteConfig
    ''' sends exactly the entries whose last read device value differs from the default.
    ''' </summary>
    Public Sub InitValue()
        For Each c As Config In ConfigList
            c.IndataValue = c.InitValue
        Next
    End Sub
End Class
''' <summary>
''' One register entry: WriteConfig treats IndataValue as the value to send and ModValue as the last
''' value read, and writes only when they differ.
''' </summary>
Public Class Config
    Private _Name As String
    Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property
    ''' <summary>
    ''' Address is 16-bit while BigConfig.Addr is 32-bit, so Addr + i must fit in UInt16 when the
    ''' constructor assigns it.
    ''' </summary>
    Private _Address As UInt16
    Property Address() As UInt16
        Get
            Return _Address
        End Get
        Set(ByVal value As UInt16)
            _Address = value
        End Set
    End Property
    Private _InitValue As UInt16
    Property InitValue() As UInt16
        Get
            Return _InitValue
        End Get
        Set(ByVal value As UInt16)
            _InitValue = value
        End Set
    End Property
    Private _ModValue As UInt16
    Property ModValue() As UInt16
        Get
            Return _ModValue
        End Get
        Set(ByVal value As UInt16)
            _ModValue = value
        End Set
    End Property
    Private _IndataValue As UInt16
    Property IndataValue() As UInt16
        Get
            Return _IndataValue
        End Get
        Set(ByVal value As UInt16)
            _IndataValue = value
        End Set
    End Property
End Class
