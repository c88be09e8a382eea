Imports HidSharp

''' <summary>
''' The USB link: the controller as a HID device, chosen by VendorID and ProductID. A frame goes
''' out as one output report and a reply comes back as one input report; byte 0 of a report is
''' the report ID (0) and the frame follows it. Each model part names it after itself
''' (USB_HID_HEM4100, USB_HID_HEM4300RCU).
''' </summary>
Public Class USB_HID

    Public Shared VendorID As Integer = &H483
    Public Shared ProductID As Integer = &H5750

    Private Shared Stream As HidStream

    ''' <summary>
    ''' Opens the device on first use, or again after an error closed it.
    ''' </summary>
    Private Shared Function OpenDevice() As Boolean
        If Stream IsNot Nothing Then Return True
        Dim Dev As HidDevice = DeviceList.Local.GetHidDeviceOrNull(VendorID, ProductID)
        If Dev Is Nothing Then Return False
        If Not Dev.TryOpen(Stream) Then
            Stream = Nothing
            Return False
        End If
        Return True
    End Function

    Private Shared Sub CloseDevice()
        If Stream IsNot Nothing Then Stream.Dispose()
        Stream = Nothing
    End Sub

    ''' <summary>
    ''' Sends Data in one output report. Returns the number of frame bytes sent, 0 on failure.
    ''' </summary>
    Public Shared Function WriteReport(ByVal Data() As Byte) As Integer
        Try
            If Not OpenDevice() Then Return 0
            Dim Report(Math.Max(Stream.Device.GetMaxOutputReportLength(), Data.Length + 1) - 1) As Byte
            Array.Copy(Data, 0, Report, 1, Data.Length)
            Stream.Write(Report)
            Return Data.Length
        Catch ex As Exception
            CloseDevice()
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Waits at most 10 ms for an input report and copies its frame into Data, which the caller
    ''' sized to the reply it expects. True when a report arrived.
    ''' </summary>
    Public Shared Function ReadReport(ByVal Data() As Byte) As Boolean
        Try
            If Not OpenDevice() Then Return False
            Stream.ReadTimeout = 10
            Dim Report() As Byte = Stream.Read()
            Array.Copy(Report, 1, Data, 0, Math.Min(Data.Length, Report.Length - 1))
            Return True
        Catch ex As TimeoutException
            Return False
        Catch ex As Exception
            CloseDevice()
            Return False
        End Try
    End Function

End Class
