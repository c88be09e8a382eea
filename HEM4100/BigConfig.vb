''' <summary>
''' One configuration group of the controller: ConfigNum settings at consecutive registers from
''' Addr. Each setting keeps its default (InitValue), the value the controller holds (ModValue) and
''' the edited value (IndataValue); WriteConfig sends only the settings whose two values differ.
''' </summary>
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
    ''' InitValue must hold at least ConfigNum entries. Each setting starts with the default as its
    ''' default, controller and edited value, at address Addr + i.
    ''' </summary>
    Sub New(ByVal InitValue() As UInt16, ByVal BigConfigAddr As UInt32, ByVal ConfigNum As Int16, ByVal _Name As String)
        Addr = BigConfigAddr
        Name = _Name
        For i As Int32 = 0 To ConfigNum - 1
            Dim srcConfig As New Config
            srcConfig.InitValue = InitValue(i)
            srcConfig.IndataValue = InitValue(i)
            srcConfig.ModValue = InitValue(i)
            srcConfig.Address = Addr + i
            ConfigList.Add(srcConfig)
        Next
    End Sub

    ''' <summary>
    ''' Reads the group (or its first limitLength settings) into both the edited and the controller
    ''' value, so WriteConfig sees no change until a page edits IndataValue.
    ''' </summary>
    Public Function ReadConfig(Optional ByVal limitLength As Integer = -1) As Boolean
        Dim readLength As Integer = ConfigList.Count
        If (limitLength > 0) And (limitLength <= ConfigList.Count) Then readLength = limitLength
        Common.debugPrint("" & _Name, False)
        If ReadWriteData(ModAddr, 3, Addr, readLength, 0) Then
            For i As Integer = 0 To readLength - 1
                ConfigList(i).IndataValue = InData(i)
                ConfigList(i).ModValue = InData(i)
            Next
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Refreshes only ModValue, so edited values survive and are compared against what the
    ''' controller now holds.
    ''' </summary>
    Public Function ReadModValue(Optional ByVal limitLength As Integer = -1) As Boolean
        Dim readLength As Integer = ConfigList.Count
        If (limitLength > 0) And (limitLength <= ConfigList.Count) Then readLength = limitLength
        If ReadWriteData(ModAddr, 3, Addr, readLength, 0) Then
            For i As Integer = 0 To readLength - 1
                ConfigList(i).ModValue = InData(i)
            Next
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Writes every changed setting with function 6 at address 0 and moves the progress bar from
    ''' BarValue over AvgBar. Module item 3, the password, is written only when
    ''' IFWriteContrPassword allows it. The Cancel button (CancelFlag) stops the write.
    ''' </summary>
    Public Function WriteConfig(ByVal BarValue As Byte, ByVal AvgBar As Byte, Optional ByVal limitLength As Integer = -1) As Boolean
        Dim writeLength As Integer = ConfigList.Count
        If (limitLength > 0) And (limitLength <= ConfigList.Count) Then writeLength = limitLength

        Dim k As Double = AvgBar / writeLength
        For i As Int16 = 0 To writeLength - 1
            If Not (ConfigList(i).IndataValue = ConfigList(i).ModValue) Then
                Common.debugPrint("写入参数地址" & ConfigList(i).Address & vbTab & "新值是" & ConfigList(i).IndataValue & vbTab & "旧值是" & ConfigList(i).ModValue, False)

                If Me Is BigConfig_Module And i = 3 And Not IFWriteContrPassword Then Continue For
                If CancelFlag Then
                    CancelFlag = False
                    Return False
                End If
                If Not ReadWriteData(0, 6, ConfigList(i).Address, ConfigList(i).IndataValue, 0) Then
                    ' Retry steps i back so the same setting is written again.
                    If MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.RetryCancel Or MsgBoxStyle.Exclamation) = MsgBoxResult.Retry Then i = i - 1 Else Return False
                End If
            End If
            If CancelFlag Then
                CancelFlag = False
                Return False
            End If
            Common.ProgressBar.Value = BarValue + CInt(i * k)
        Next
        Return True
    End Function
End Class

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
