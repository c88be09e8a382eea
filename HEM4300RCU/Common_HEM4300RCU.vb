' Shared helpers for a program that talks to a controller with Modbus-style request frames, over
' either a serial port (COM) or USB HID as chosen by USB_Com, and turns the returned 16-bit
' registers into display text. ReadWriteData sends 8-byte requests and splits large function 3
' reads into chunks. For each reply it waits on the one-shot Tmr_Rxd timer, checks the checksum
' kept in CRCH/CRCL by Calc_CRC, and unpacks the data into InData or RealTimeData. ReadWritePic
' does the same for function 9 and 10 block transfers, which use 4-byte addresses and a hex-string
' payload. Both set Com_Hold for the duration and ComData_Err afterwards, and they share YzCode,
' the checksum pair and Tmr_Rxd_Flag, so transfers must not overlap. ReadEventlog, ClearEvent and
' ReadModulePassword build on ReadWriteData and read its result from InData straight after each
' call, while the rest format readings, pick language text and write logs.
#Const DEBUG = True
Imports System.Text
Imports SmartGenHEM.Common
Module Common_HEM4300RCU

    ''' <summary>
    ''' Raised from the Finally block of ReadEventlog, so listeners hear it after every call,
    ''' whether the read succeeded, a transfer failed or something threw.
    ''' </summary>
    Public Event ReadOverEvent()
    ''' <summary>
    ''' Raised by ClearEvent only after both clearing writes report success.
    ''' </summary>
    Public Event Clear_Event()

    ''' <summary>
    ''' Gates ordinary (non-exception) messages in debugPrint; when False they are neither printed
    ''' nor logged.
    ''' </summary>
    Public debugFlag As Boolean = True
    ''' <summary>
    ''' When True, debugPrint fills in the log file paths and appends ordinary messages to Log.txt,
    ''' but only if that file already exists.
    ''' </summary>
    Public debugLogFile As Boolean = True
    ''' <summary>
    ''' When True, messages passed with exceptionFlag go to Error.txt; when False they are handled
    ''' like ordinary messages.
    ''' </summary>
    Public debugException As Boolean = True
#Region "modbus通讯"
    ''' <summary>
    ''' 主动指令的modbus协议
    ''' </summary>
    ''' <param name="Addr">模块地址，一般为默认1</param>
    ''' <param name="FunNum">功能码，读0x01/0x03/0x04，写0x05/0x06</param>
    ''' <param name="StartAddr">连续的多个寄存器中的首个寄存器地址，0x0000起</param>
    ''' <param name="DataLeng">连续的多个寄存器中的寄存器个数</param>
    ''' <param name="ByteNum">返回数据的字节数，为0时按功能码计算</param>
    ''' <returns>值为True表示modbus指令下的通讯成功，False表示通讯失败</returns>
    Public Function ReadWriteData(ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As Integer, _
                            ByVal DataLeng As UInt16, Optional ByVal ByteNum As UInt16 = 0) As Boolean
        SmartGenHEM.Common.debugPrint("#############880 波特率" & COM.BaudRate & "停止位" & CInt(COM.StopBits), False)
        Dim TXData() As Byte
        ' UShort16 is the most registers sent in one request and CurrNum the count in the current
        ' request. QuotientLen is the register offset already covered by earlier requests, which
        ' is also the InData index where this request's words start. PackageNum is the number of
        ' data bytes expected in the reply.
        Dim PackageNum, CurrNum, dataindex, UShort16, QuotientLen As UInt16
        Dim RecOver As Boolean
        Dim TrialNum As Int16
        Dim index As Byte

        SmartGenHEM.Common.debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "ReadWriteData功能码" & CStr(FunNum) & "起始地址" & vbTab _
                    & CStr(StartAddr) & "长度" & CStr(DataLeng), False)
        QuotientLen = 0
        PackageNum = 0
        ' Set once per call, so the three attempts are shared by all chunks of a split read rather
        ' than renewed for each chunk.
        TrialNum = 3
        ' Position in the reply of the first data byte: 3 after address, function and byte count,
        ' or 4 for the value echoed by a single write.
        index = 3
        ' Any run-time error, such as a serial write timeout or an index outside a buffer, jumps
        ' to L1, which records the outcome from RecOver and releases Com_Hold.
        On Error GoTo L1
        ' Marks the link busy for the whole multi-request transfer; L1 sets it back to False.
        Com_Hold = True
        Do
            ' Chunk size depends on the link: 93 registers per request over USB HID, 40 at 2400 or
            ' 4800 baud, and 120 at other baud rates.
            If USB_Com Then
                UShort16 = 93
                ' Over USB the address byte carries a rolling counter instead of the Addr
                ' argument. The counter runs 1 to 255, restarts at 1 after 255, and advances once
                ' per chunk.
                If YzCode = 255 Then YzCode = 0
                YzCode += CByte(1)
                Addr = YzCode
            ElseIf _BaudRate = 2400 Or _BaudRate = 4800 Then
                UShort16 = 40
            Else
                UShort16 = 120
            End If

            ' Only function 3 is split. For example, reading 200 registers over USB sends requests
            ' of 93, 93 and 14 registers to StartAddr, StartAddr+93 and StartAddr+186. Other
            ' function codes send DataLeng in one request.
            If DataLeng > UShort16 And FunNum = 3 Then
                CurrNum = UShort16
            Else
                CurrNum = DataLeng
            End If
            Do
                RecOver = False
                ' Com_Err, set outside this function, aborts before anything is sent; L1 then
                ' reports failure.
                If Com_Err Then GoTo L1
                ' With no ByteNum from the caller, the reply length is derived from the function
                ' code; it counts address, function code and the two checksum bytes along with the
                ' data.
                If ByteNum = 0 Then
                    ' Coil replies pack eight coils per byte after a byte-count byte. Up to 8
                    ' coils gives 6 bytes, 9 to 16 gives 7, and beyond that ceil(n/8)+5: 20 coils
                    ' give 2+1+5 = 8 bytes, 3 of them data.
                    If FunNum = 1 Then
                        If CurrNum <= 8 Then
                            ByteNum = 6
                        ElseIf CurrNum > 8 And CurrNum <= 16 Then
                            ByteNum = 7
                        Else
                            ByteNum = CurrNum \ 8 + IIf(CurrNum Mod 8 <> 0, 1, 0) + 5
                        End If
                        PackageNum = ByteNum - 5
                        index = 3
                    ElseIf FunNum = 3 Or FunNum = 4 Then
                        '03读命令 响应报文也给出了寄存器的字节数
                        ByteNum = CurrNum * 2 + 5
                        PackageNum = ByteNum - 5
                        index = 3
                    ElseIf FunNum = 5 Then '05写入命令，返回和写入命令相同报文
                        ' The 8-byte echo is address, function, two address bytes, two value bytes
                        ' and the checksum; PackageNum 2 from index 4 takes the echoed value as
                        ' one word.
                        ByteNum = 8
                        PackageNum = ByteNum - 6
                        index = 4
                    ElseIf FunNum = 6 Then  '06写入命令，返回和写入命令相同报文
                        ByteNum = 8
                        PackageNum = ByteNum - 6
                        index = 4
                    End If
                Else
                    ' A caller-supplied length is used as given. Function 12 is taken to have two
                    ' header bytes before its data and four overhead bytes in all; every other
                    ' code has three header bytes and five overhead bytes.
                    If FunNum = 12 Then
                        PackageNum = ByteNum - 4
                        index = 2
                    Else
                        PackageNum = ByteNum - 5
                        index = 3
                    End If
                End If

                ' The request frame is always 8 bytes: address, function, start register high/low
                ' (advanced by QuotientLen for later chunks), count high/low, then the checksum
                ' low byte first. For functions 5 and 6 the count field carries the value to
                ' write, taken from DataLeng. Example: StartAddr 10002 with QuotientLen 93 is
                ' register 10095 = &H276F, sent as &H27, &H6F.
                ReDim TXData(7)
                TXData(0) = Addr
                TXData(1) = FunNum
                TXData(2) = CByte(StartAddr + QuotientLen >> 8)
                TXData(3) = CByte((StartAddr + QuotientLen And &HFF))
                TXData(4) = CByte(CurrNum >> 8)
                TXData(5) = CByte(CurrNum And &HFF)
                ' The running checksum in CRCH/CRCL must be reset to &HFF/&HFF before Calc_CRC is
                ' fed the frame bytes in order; the same pair is reset again below to check the
                ' reply.
                CRCH = &HFF
                CRCL = &HFF
                Calc_CRC(TXData(0))
                Calc_CRC(TXData(1))
                Calc_CRC(TXData(2))
                Calc_CRC(TXData(3))
                Calc_CRC(TXData(4))
                Calc_CRC(TXData(5))
                TXData(6) = CRCL
                TXData(7) = CRCH

                If USB_Com Then
                    ' A USB write that returns 0 is retried once after 5 ms; a second 0 goes to L1
                    ' with RecOver still False.
                    If USB_HID_HEM4300RCU.WriteReport(TXData) = 0 Then
                        Threading.Thread.Sleep(5)
                        If USB_HID_HEM4300RCU.WriteReport(TXData) = 0 Then
                            GoTo L1
                        End If
                    End If
                Else
                    ' Both buffers are emptied before sending, so leftovers from an earlier
                    ' exchange cannot be counted in BytesToRead below.
                    COM.WriteTimeout = 1000
                    COM.ReadTimeout = 2000
                    COM.DiscardOutBuffer()
                    COM.DiscardInBuffer()
                    COM.Write(TXData, 0, 8)
                End If
                ' Reached when no reply length could be derived, that is a function code other
                ' than 1, 3, 4, 5 or 6 with ByteNum 0. The frame is sent and False returned
                ' without waiting.
                If ByteNum = 0 Then Return RecOver
                ' The send buffer is reused as the receive buffer, sized to exactly the expected
                ' reply.
                ReDim TXData(ByteNum - 1)
                ' Tmr_Rxd_Tick sets Tmr_Rxd_Flag once 2000 ms pass. The polling loops below pump
                ' the message queue with DoEvents while they wait, so the UI stays live and can
                ' re-enter other handlers meanwhile.
                Tmr_Rxd_Flag = False : Tmr_Rxd.Interval = 2000 : Tmr_Rxd.Enabled = True
                If USB_Com Then
                    Do Until Tmr_Rxd_Flag
                        If USB_HID_HEM4300RCU.ReadReport(TXData) Then
                            Exit Do
                        End If
                        Application.DoEvents()
                    Loop
                    Tmr_Rxd.Enabled = False
                Else
                    Do Until Tmr_Rxd_Flag
                        ' The serial wait ends only when a poll sees exactly ByteNum bytes
                        ' buffered; otherwise it runs until the timer fires. The data is read only
                        ' if the count is still exactly ByteNum, so the checksum comparison below
                        ' decides the attempt.
                        If COM.BytesToRead = ByteNum Then Exit Do
                        Application.DoEvents()
                    Loop
                    Tmr_Rxd.Enabled = False
                    If COM.BytesToRead = ByteNum Then
                        COM.Read(TXData, 0, CInt(ByteNum))
                    End If
                End If
                ' The checksum is recomputed over all but the last two bytes and compared with the
                ' received low byte, then the high byte.
                CRCH = &HFF
                CRCL = &HFF
                For dataindex = 0 To ByteNum - 3
                    Calc_CRC(TXData(dataindex))
                    Application.DoEvents()
                Next

                ' Grows InData to hold every word up to this chunk while keeping the words of
                ' earlier chunks. Example: the second chunk of 93 registers has PackageNum 186 and
                ' QuotientLen 93, so the upper bound is 186/2-1+93 = 185, i.e. 186 words.
                ReDim Preserve InData(CInt(PackageNum / 2 - 1 + QuotientLen))
                If (TXData(ByteNum - 2) = CRCL And TXData(ByteNum - 1) = CRCH) Then
                    ' Coil bytes are copied as received into RealTimeData from index 0, without
                    ' the QuotientLen offset used for registers.
                    If FunNum = 1 Then
                        For dataindex = 0 To PackageNum - 1
                            RealTimeData(dataindex) = TXData(dataindex + index)
                        Next
                    Else
                        ' Registers arrive high byte first, and each pair becomes one word: &H01,
                        ' &HF4 gives 500, stored at InData(QuotientLen + dataindex/2).
                        For dataindex = 0 To PackageNum - 1 Step 2
                            InData(CInt(dataindex / 2 + QuotientLen)) = TXData(dataindex + index)
                            InData(CInt(dataindex / 2 + QuotientLen)) = (InData(CInt(dataindex / 2 + QuotientLen)) << 8) + TXData(dataindex + index + 1)
                        Next
                    End If
                    RecOver = True
                End If
                ' A failed attempt re-enters the inner Do, which rebuilds and resends the same
                ' chunk while attempts remain.
                If Not (RecOver) Then
                    TrialNum -= 1
                    If TrialNum > 0 Then
                        Continue Do
                    End If
                End If
                Exit Do
            Loop
            ' For a split read, moves on to the next chunk. ByteNum is cleared so the next reply
            ' length is recomputed from that chunk's CurrNum.
            If DataLeng > UShort16 And FunNum <> 1 And FunNum <> 5 And FunNum <> 6 Then
                QuotientLen += UShort16 '连续写入的，有多少个寄存器
                DataLeng -= UShort16
                ByteNum = 0
            Else
                Exit Do
            End If
        Loop
' Common exit for completion, errors and aborts: ComData_Err mirrors the final RecOver and
' Com_Hold is released.
L1:
        If Not (RecOver) Then
            ComData_Err = True
            debugConnectionPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "ComData_Err = True", False)
        Else
            ComData_Err = False
        End If
        Com_Hold = False
        Return RecOver
    End Function

#End Region

#Region "图片处理"
    ''' <summary>
    ''' 往中控单元写图片等
    ''' </summary>
    ''' <param name="Addr">mdbus的从站地址</param>
    ''' <param name="FunNum">功能码，9或10</param>
    ''' <param name="StartAddr">本次写的地址</param>
    ''' <param name="DataLeng">写入的字节数</param>
    ''' <param name="ByteNum">要写入的十六进制字符串数据</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ReadWritePic(ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As UInt64, _
                             ByVal DataLeng As Int32, Optional ByVal ByteNum As String = "0", Optional ByVal startProgressBar As Int32 = -1, Optional ByVal endProgressBar As Int32 = -1) As Boolean
        Dim TXData() As Byte
        Dim UI16Len, PackageNum, CurrNum, dataindex, DataNum, rwindex As UInt16
        Dim RecOver As Boolean

        Dim TrialNum As Byte
        Dim numpb As Int16
        Dim index As Byte
        Dim addrindex As Integer

        SmartGenHEM.Common.debugPrint("#######开机界面操作", False)
        SmartGenHEM.Common.debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "ReadWritePic功能码" & CStr(FunNum) & "起始地址" & vbTab & CStr(StartAddr) _
                    & "长度" & CStr(DataLeng) & "内容" & ByteNum, False)
        ' Here CurrNum is the byte offset already sent. ByteNum holds the payload as hex text, two
        ' characters per byte, read from character offset 2*CurrNum.
        ReDim TXData(0)
        rwindex = 0
        ' Set once, so the three attempts are shared by all frames of one call; running out of
        ' them ends the whole transfer.
        TrialNum = 3
        index = 3
        PackageNum = 0
        CurrNum = 0
        addrindex = DataLeng
        On Error GoTo L1
        Com_Hold = True
        ' Each frame carries at most 48 bytes; the last frame takes whatever is left.
        UI16Len = 48

        If startProgressBar <> -1 Then
            ' numpb is the number of frames, used to scale progress: DataLeng 100 gives
            ' ceil(100/48) = 3.
            numpb = IIf(DataLeng <= UI16Len, 1, Math.Ceiling(DataLeng / UI16Len))
        End If
        Do
            ' Over USB the address byte is replaced by the rolling counter, 1 to 255, advanced
            ' once per frame as in ReadWriteData.
            If USB_Com Then
                If YzCode = 255 Then YzCode = 0
                YzCode += CByte(1)
                Addr = YzCode
            End If
            If DataLeng > UI16Len Then
                DataNum = UI16Len '每次写入的字节数
            Else
                DataNum = DataLeng
            End If

            Do
                RecOver = False
                If Com_Err Then GoTo L1
                ' The function 9 frame is 10 bytes: address, function, 4-byte target address high
                ' byte first (StartAddr plus bytes already done), 2-byte length, then the checksum
                ' low byte first. Example: StartAddr &H10000 with CurrNum 48 sends 00 01 00 30.
                If FunNum = 9 Then
                    ReDim TXData(9)
                    TXData(0) = Addr
                    TXData(1) = FunNum
                    TXData(2) = CByte(StartAddr + CurrNum >> 24)
                    TXData(3) = CByte((StartAddr + CurrNum >> 16) And &HFF)
                    TXData(4) = CByte((StartAddr + CurrNum >> 8) And &HFF)
                    TXData(5) = CByte((StartAddr + CurrNum) And &HFF)
                    TXData(6) = CByte(DataNum >> 8)
                    TXData(7) = CByte(DataNum And &HFF)
                    CRCH = &HFF
                    CRCL = &HFF
                    For dataindex = 0 To 7
                        Calc_CRC(TXData(dataindex))
                    Next
                    TXData(8) = CRCL
                    TXData(9) = CRCH
                ElseIf FunNum = 10 Then       '10写入
                    ' The function 10 frame is 9+DataNum bytes: address, function, 4-byte address,
                    ' 1-byte length, DataNum payload bytes and the checksum. Payload byte i comes
                    ' from hex characters 2*(CurrNum+i) and the next one, so the first byte of the
                    ' second frame reads characters 96 and 97.
                    ReDim TXData(8 + DataNum)
                    TXData(0) = Addr
                    TXData(1) = FunNum
                    TXData(2) = CByte(StartAddr + CurrNum >> 24)
                    TXData(3) = CByte((StartAddr + CurrNum >> 16) And &HFF)
                    TXData(4) = CByte((StartAddr + CurrNum >> 8) And &HFF)
                    TXData(5) = CByte((StartAddr + CurrNum) And &HFF)
                    TXData(6) = CByte(DataNum)
                    If DataNum = 0 Then
                        TXData(7) = CByte("&h" + ByteNum.Substring(2 * CurrNum, 2))
                    ElseIf DataNum >= 1 Then
                        For dataindex = 0 To DataNum - 1
                            TXData(7 + dataindex) = CByte("&h" + ByteNum.Substring(2 * dataindex + CurrNum * 2, 2))
                        Next
                    End If
                    CRCH = &HFF
                    CRCL = &HFF
                    ' The checksum covers bytes 0 to 6+DataNum, everything before the two checksum
                    ' positions.
                    For dataindex = 0 To 8 + DataNum - 2
                        Calc_CRC(TXData(dataindex))
                    Next
                    TXData(7 + DataNum) = CRCL
                    TXData(8 + DataNum) = CRCH
                End If
                SmartGenHEM.Common.debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "ReadWritePic发送数据" & vbTab & ByteArray2HexString(TXData), False)
                ' Unlike ReadWriteData there is no second USB write attempt; a 0 result ends the
                ' transfer as failed.
                If USB_Com Then
                    If USB_HID_HEM4300RCU.WriteReport(TXData) = 0 Then
                        GoTo L1
                    End If
                Else
                    COM.WriteTimeout = 1000
                    COM.ReadTimeout = 2000
                    COM.DiscardOutBuffer()
                    COM.DiscardInBuffer()
                    COM.Write(TXData, 0, TXData.Length)
                End If
                ' Expected reply sizes are 10 bytes for function 9 and 9 bytes for function 10;
                ' the serial wait below needs exactly that many.
                If FunNum = 9 Then
                    ReDim TXData(9)
                ElseIf FunNum = 10 Then
                    ReDim TXData(8)
                End If
                ' The reply timeout here is 1000 ms, against 2000 ms in ReadWriteData.
                Tmr_Rxd_Flag = False : Tmr_Rxd.Interval = 1000 : Tmr_Rxd.Enabled = True
                If USB_Com Then
                    Do Until Tmr_Rxd_Flag
                        If USB_HID_HEM4300RCU.ReadReport(TXData) Then
                            Exit Do
                        End If
                        If Tmr_Rxd_Flag Then  '读取超时时退出
                            Exit Do
                        End If
                        Application.DoEvents()
                    Loop
                    Tmr_Rxd.Enabled = False
                Else
                    Do Until Tmr_Rxd_Flag
                        If COM.BytesToRead = TXData.Length Then
                            Exit Do
                        End If
                        Application.DoEvents()
                    Loop
                    Tmr_Rxd.Enabled = False
                    If COM.BytesToRead = TXData.Length Then
                        COM.Read(TXData, 0, TXData.Length)
                    End If
                End If
                SmartGenHEM.Common.debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "ReadWriteData收到数据" & vbTab & ByteArray2HexString(TXData), False)
                CRCH = &HFF
                CRCL = &HFF
                For dataindex = 0 To TXData.Length - 3
                    Calc_CRC(TXData(dataindex))
                    Application.DoEvents()
                Next
                ' A function 10 reply counts as success once the wait ends, without its checksum
                ' being compared. Function 9 needs a matching checksum, and its reply bytes are
                ' only logged.
                If (FunNum = 10) Or (TXData(TXData.Length - 2) = CRCL And TXData(TXData.Length - 1) = CRCH) Then
                    RecOver = True
                End If
                ' On failure the frame is resent while attempts remain. Once none remain, control
                ' jumps straight to L1 and later frames are not sent.
                If Not (RecOver) Then
                    TrialNum -= CByte(1)
                    If TrialNum > 0 Then
                        Continue Do
                    End If
                    GoTo L1
                End If
                Exit Do
            Loop
            If startProgressBar <> -1 Then
                ' Progress after each frame is start + floor(framesDone*(end-start)/numpb).
                ' Example: start 10, end 90 and numpb 3 after the second frame (CurrNum 48) give
                ' 10 + floor(2*80/3) = 63.
                ProgressBar.Value = startProgressBar + Math.Floor(((CurrNum \ UI16Len + 1) * (endProgressBar - startProgressBar)) / numpb)
            End If
            ' DataLeng counts the bytes still to send.
            If DataLeng > UI16Len Then
                CurrNum += UI16Len
                DataLeng -= UI16Len
            Else
                Exit Do
            End If
        Loop
' ComData_Err mirrors the final RecOver and Com_Hold is released, as in ReadWriteData.
L1:
        If Not (RecOver) Then
            ComData_Err = True
            ComData_Err = True
        Else
            ComData_Err = False
            ComData_Err = False
        End If
        Com_Hold = False

        Return RecOver
    End Function
#End Region

#Region "通讯接收超时"
    ''' <summary>
    ''' One-shot receive timeout shared by both transfer functions; each sets Interval and enables
    ''' it before a wait and disables it afterwards.
    ''' </summary>
    Public WithEvents Tmr_Rxd As New Timers.Timer
    ''' <summary>
    ''' Handles Elapsed by raising the flag the polling loops watch and stopping the timer, so it
    ''' fires once per arming.
    ''' </summary>
    Sub Tmr_Rxd_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tmr_Rxd.Elapsed
        Tmr_Rxd_Flag = True
        Tmr_Rxd.Enabled = False
    End Sub
#End Region

#Region "中英繁转换接口"
    ''' <summary>
    ''' 获得中英文说明
    ''' </summary>
    ''' <param name="inftxt"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Info(ByVal inftxt As ParaSet_HEM4300.info_Text) As String
        ' Chinese and TW select their own tables; any other Language value falls back to the
        ' English table.
        If Language = _Language.Chinese Then
            Return (ParaSet_HEM4300RCU.info_Text_C(inftxt))
        ElseIf Language = _Language.TW Then
            Return (ParaSet_HEM4300RCU.info_Text_TW(inftxt))
        Else
            Return (ParaSet_HEM4300RCU.info_Text_E(inftxt))
        End If
    End Function
    ''' <summary>
    ''' 更改下拉列表的语言
    ''' </summary>
    ''' <param name="Combo">要修改的列表框</param>
    ''' <param name="Str_C">中文字典</param>
    ''' <param name="Str_TW">繁体字典</param>
    ''' <param name="Str_E">英文字典</param>
    ''' <remarks></remarks>
    Public Sub AddComboItem(ByRef Combo As System.Windows.Forms.ComboBox, _
                      ByVal Str_C As String(), ByVal Str_TW As String(), ByVal Str_E As String())
        ' Cleared first, so each call replaces the list; any current selection is lost.
        Combo.Items.Clear()
        If Language = _Language.Chinese Then
            Combo.Items.AddRange(Str_C)
        ElseIf Language = _Language.TW Then
            Combo.Items.AddRange(Str_TW)
        Else
            Combo.Items.AddRange(Str_E)
        End If
    End Sub

#End Region

    ''' <summary>
    ''' 把秒数转换为时间字符串
    ''' </summary>
    Public Function DisTime(ByVal Sec As UInt32, Optional ByVal multiple As Decimal = 1D) As String
        ' Formatting uses the scaled total. Int truncates for the larger units, while Mod keeps
        ' any fraction in the seconds part.
        Dim TotalSec As Decimal = multiple * Sec
        ' Examples: 45 gives "45s", 90 gives "1min 30s", 3600 gives "1h ", 3605 gives "1h 5s" and
        ' 3725 gives "1h 2min 5s". With multiple 0.5 and Sec 123, the total 61.5 gives "1min
        ' 1.5s".
        If TotalSec < 60 Then
            Return CStr(TotalSec) & "s"
        ElseIf TotalSec < 3600 Then
            If TotalSec Mod 60 = 0 Then
                Return CStr(Int(TotalSec) \ 60) & "min "
            Else
                Return CStr(Int(TotalSec) \ 60) & "min " & CStr(TotalSec Mod 60) & "s"
            End If
        ElseIf TotalSec < 86400 Then
            If Int(TotalSec Mod 3600) \ 60 = 0 Then
                If TotalSec Mod 3600 Mod 60 = 0 Then
                    Return CStr(Int(TotalSec) \ 3600) & "h "
                Else
                    Return CStr(Int(TotalSec) \ 3600) & "h " & CStr(TotalSec Mod 3600 Mod 60) & "s"
                End If
            Else
                If TotalSec Mod 3600 Mod 60 = 0 Then
                    Return CStr(Int(TotalSec) \ 3600) & "h " & CStr(Int(TotalSec Mod 3600) \ 60) & "min "
                Else
                    Return CStr(Int(TotalSec) \ 3600) & "h " & CStr(Int(TotalSec Mod 3600) \ 60) & "min " & CStr(TotalSec Mod 3600 Mod 60) & "s"
                End If
            End If
        Else
            ' From one day up every unit is printed even when zero: 90061 gives "1d 1h 1min 1s"
            ' and 86400 gives "1d 0h 0min 0s".
            Return CStr(Int(TotalSec) \ 86400) & "d " & CStr(Int(TotalSec Mod 86400) \ 3600) & "h " & CStr(Int(TotalSec Mod 86400 Mod 3600) \ 60) & "min " & CStr(TotalSec Mod 86400 Mod 3600 Mod 60) & "s"
        End If
    End Function

    ''' <summary>
    ''' Maps a code between paired states. With selected True, 0 becomes 2, 3 becomes 5 and 6
    ''' becomes 4; with selected False, 1 and 2 become 0, 4 becomes 6 and 5 becomes 3. Any other
    ''' code comes back unchanged, as an Integer boxed in Object.
    ''' </summary>
    Public Function SetStartValue(ByVal num As UInt16, ByVal selected As Boolean) As Object
        If selected Then
            Select Case num
                Case 0
                    Return 2
                Case 3
                    Return 5
                Case 6
                    Return 4
                Case Else
                    Return num
            End Select
        End If
        Select Case num
            Case 1
                Return 0
            Case 2
                Return 0
            Case 4
                Return 6
            Case 5
                Return 3
            Case Else
                Return num
        End Select
    End Function

    ''' <summary>
    ''' Result of ReadModulePassword: 0 when the read fails, 1 when the password is accepted, and 2
    ''' when the password dialog is not confirmed with OK.
    ''' </summary>
    Public Enum ReadPWResult
        通讯失败 = 0
        密码正确 = 1
        密码错误 = 2
    End Enum


    ''' <summary>
    ''' Reads the event log in two steps: a 2-register header at 10000, then 21 registers per record
    ''' from 10002. It fills EventRecord with display strings in the current language, and returns
    ''' False if either read fails or anything throws.
    ''' </summary>
    Public Function ReadEventlog() As Boolean
        Dim EventNum As String = ""
        Dim DataByte As Byte
        Dim Temp As Int16
        Dim Temp2 As Int16
        Dim Index1, Index2 As Int16
        Dim UnitStr As String

        Try
            ProgressBar.Value = 40
            If Not ReadWriteData(ModAddr, 3, 10000, 2) Then : Return False : End If

            ProgressBar.Value = 60

            ' Each ReadWriteData call overwrites InData from index 0, so both header words are
            ' copied out before the second read.
            Index2 = InData(0) '实际历史记录数 
            Temp2 = InData(1) '历史事件存储区最新事件位置 
            ' An empty log leaves EventRecord as a zero-length array and returns True.
            If Index2 = 0 Then
                ReDim EventRecord(-1)
                Return True
            End If
            ReDim EventRecord(Index2 - 1)
            ' Records take 21 registers each, and ReadWriteData splits long reads. For example, 10
            ' records are 210 registers, sent on serial as 120 + 90 at baud rates other than 2400
            ' and 4800.
            If Not ReadWriteData(ModAddr, 3, 10002, CUShort(21 * Index2)) Then : Return False : End If

            ProgressBar.Value = 85

            Temp = 0
            ' Index1 steps over the 21-word blocks in InData, while Temp counts records.
            For Index1 = 0 To Index2 * 21 - 1 Step 21
                ' Word 0 holds the event category in its high byte and the specific event in its
                ' low byte.
                DataByte = CByte(InData(Index1) Mod 256)
                Select Case CByte(InData(Index1) >> 8)
                    Case 0 '开停机事件
                        EventRecord(Temp).EventType = Info(ParaSet_HEM4300.info_Text.开停机事件)
                        If DataByte = 0 Then
                            EventNum = GetString("手动开机", "手動開機", "Manual Start")
                        ElseIf DataByte = 1 Then
                            EventNum = GetString("手动停机", "手動停機", "Manual Stop")
                        ElseIf DataByte = 2 Then
                            EventNum = GetString("自动停机", "自動停機", "Auto Stop")
                        ElseIf DataByte = 3 Then
                            EventNum = GetString("远程开机", "遠程開機", "Remote Start")
                        ElseIf DataByte = 4 Then
                            EventNum = GetString("外部钥匙开机", "外部鑰匙開機", "External Key Start")
                        ElseIf DataByte = 5 Then
                            EventNum = GetString("外部钥匙停机", "外部鑰匙停機", "External Key Stop")
                        ElseIf DataByte = 6 Then
                            EventNum = GetString("远程停机", "遠程停機", "Remote Stop")
                        Else
                            EventNum = GetString("", "", "")
                        End If
                    Case 1 '停机报警事件
                        EventRecord(Temp).EventType = Info(ParaSet_HEM4300.info_Text.停机报警事件)
                        ' Shutdown alarm text comes from per-language tables indexed by the low
                        ' byte, through GetLanString.
                        EventNum = GetLanString(DataByte, ParaSet_HEM4300RCU.Alarm_ShutDown_C, ParaSet_HEM4300RCU.Alarm_ShutDown_TW, ParaSet_HEM4300RCU.Alarm_ShutDown_E, "")
                End Select
                EventRecord(Temp).EventItem = EventNum
                ' Word 1's low byte is the two-digit year, prefixed with "20", and its high byte
                ' the month; word 2's low byte is the day. Right(...,2) keeps the last two digits.
                EventRecord(Temp).EventDate = "20" & Right(Format(InData(Index1 + 1) Mod 256, "00"), 2) & "-" _
                                         & Right(Format(InData(Index1 + 1) >> 8, "00"), 2) & "-" _
                                         & Right(Format(InData(Index1 + 2) Mod 256, "00"), 2)

                ' Word 2's high byte is the hour, and word 3's low and high bytes are the minute
                ' and second.
                EventRecord(Temp).EventTime = Format(InData(Index1 + 2) >> 8, "00") & ":" & Format(InData(Index1 + 3) Mod 256, "00") & ":" & Format(InData(Index1 + 3) >> 8, "00")

                ' Speed is shown unsigned, while water temperature and pressure go through the
                ' signed conversion in GetMonitorValueU.
                EventRecord(Temp).EventSpeed = GetMonitorValueUC(InData(Index1 + 4)) & "rpm"

                EventRecord(Temp).EventWaterTemp = GetMonitorValueU(InData(Index1 + 5)) & "℃"
                EventRecord(Temp).EventPress = GetMonitorValueU(InData(Index1 + 6)) & "kPa"

                '从参数集中获取采集量单位
                UnitStr = ""
                ' The unit of each analog input comes from configuration items 106, 155 and 204
                ' respectively: 1 is °C, 2 kPa, 3 %, 4 mm/s, and anything else gives no unit.
                If BigConfig_Sensor.ConfigList(106).ModValue = 1 Then
                    UnitStr = "°C"
                ElseIf BigConfig_Sensor.ConfigList(106).ModValue = 2 Then
                    UnitStr = "kPa"
                ElseIf BigConfig_Sensor.ConfigList(106).ModValue = 3 Then
                    UnitStr = "%"
                ElseIf BigConfig_Sensor.ConfigList(106).ModValue = 4 Then
                    UnitStr = "mm/s"
                Else
                    UnitStr = ""
                End If
                EventRecord(Temp).EventAI1 = GetMonitorValueU(InData(Index1 + 7)) & UnitStr
                '从参数集中获取采集量单位
                UnitStr = ""
                If BigConfig_Sensor.ConfigList(155).ModValue = 1 Then
                    UnitStr = "°C"
                ElseIf BigConfig_Sensor.ConfigList(155).ModValue = 2 Then
                    UnitStr = "kPa"
                ElseIf BigConfig_Sensor.ConfigList(155).ModValue = 3 Then
                    UnitStr = "%"
                ElseIf BigConfig_Sensor.ConfigList(155).ModValue = 4 Then
                    UnitStr = "mm/s"
                Else
                    UnitStr = ""
                End If
                EventRecord(Temp).EventAI2 = GetMonitorValueU(InData(Index1 + 8)) & UnitStr
                '从参数集中获取采集量单位
                UnitStr = ""
                If BigConfig_Sensor.ConfigList(204).ModValue = 1 Then
                    UnitStr = "°C"
                ElseIf BigConfig_Sensor.ConfigList(204).ModValue = 2 Then
                    UnitStr = "kPa"
                ElseIf BigConfig_Sensor.ConfigList(204).ModValue = 3 Then
                    UnitStr = "%"
                ElseIf BigConfig_Sensor.ConfigList(204).ModValue = 4 Then
                    UnitStr = "mm/s"
                Else
                    UnitStr = ""
                End If
                EventRecord(Temp).EventAI3 = GetMonitorValueU(InData(Index1 + 9)) & UnitStr

                ' Battery voltage is stored in tenths of a volt, so 245 becomes "24.5V".
                EventRecord(Temp).EventBatter = Format(InData(Index1 + 10) / 10, "0.0") & "V"
                EventRecord(Temp).EventLoad = IIf(InData(Index1 + 11) = 1, "Load", "UnLoad")

                ' Each SPN spans two words, with the high word second: word 12 = &H1234 and word
                ' 13 = 1 give 65536 + 4660 = 70196. Words 14, 17 and 20 hold the matching FMI
                ' values.
                EventRecord(Temp).EventSPN = CStr(InData(Index1 + 13) * 65536 + InData(Index1 + 12))
                EventRecord(Temp).EventFMI = CStr(InData(Index1 + 14))
                EventRecord(Temp).EventSPN2 = CStr(InData(Index1 + 16) * 65536 + InData(Index1 + 15))
                EventRecord(Temp).EventFMI2 = CStr(InData(Index1 + 17))
                EventRecord(Temp).EventSPN3 = CStr(InData(Index1 + 19) * 65536 + InData(Index1 + 18))
                EventRecord(Temp).EventFMI3 = CStr(InData(Index1 + 20))
                Temp += 1
            Next

            ProgressBar.Value = 95
            ' Below 99 records, the whole list is reversed. At 99 or more, Temp2 splits it: with
            ' Index2 99 and Temp2 3, records 0..2 become 2,1,0 and records 3..98 follow as 98..3.
            ' Temp2 0 reverses the whole list.
            If Index2 < 99 Then
                Array.Reverse(EventRecord)
            Else
                If Temp2 = 0 Then
                    Array.Reverse(EventRecord)
                Else
                    Array.Reverse(EventRecord, 0, Temp2)
                    Array.Reverse(EventRecord, Temp2, Index2 - Temp2)
                End If
            End If

            Return True
        Catch ex As Exception
            Return False
        Finally
            RaiseEvent ReadOverEvent()
        End Try
    End Function
    ''' <summary>
    ''' Same language rule as Info: anything other than Chinese or TW gets the English text.
    ''' </summary>
    Private Function GetString(ByVal str_C As String, ByVal str_TW As String, ByVal str_E As String) As String
        If Language = _Language.Chinese Then
            Return str_C
        ElseIf Language = _Language.TW Then
            Return str_TW
        Else
            Return str_E
        End If
    End Function
    Public Function ClearEvent() As Boolean
        ' Writes 0 to register 10000 and then 10001 with function 6, skipping the second write if
        ' the first fails. The address argument is 0 rather than ModAddr; over USB it is replaced
        ' by the rolling counter.
        If Not ReadWriteData(0, 6, 10000, 0) Then : Return False : End If '清除事件
        If Not ReadWriteData(0, 6, 10001, 0) Then : Return False : End If
        RaiseEvent Clear_Event()
        Return True
    End Function

    Public Function ReadModulePassword() As ReadPWResult
        Dim InPWFrm As InPW
        ' Reads one register at Addr_Config_Module + 3 into ContrPassword. A failed read returns
        ' 通讯失败 without showing any dialog.
        If Not ReadWriteData(ModAddr, 3, Addr_Config_Module + 3, 1) Then : Return ReadPWResult.通讯失败 : End If '读取密码
        ContrPassword = InData(0)
        ' A match with SoftPassword skips the prompt. Otherwise only the InPW dialog result
        ' decides, with OK counting as correct.
        If ContrPassword <> SoftPassword Then
            InPWFrm = New InPW
            If InPWFrm.ShowDialog() = DialogResult.OK Then
                Return ReadPWResult.密码正确
            Else
                Return ReadPWResult.密码错误
            End If
        Else
            Return ReadPWResult.密码正确
        End If
    End Function

#Region "字符输入辅助函数"
    ''' <summary>
    ''' sender is late bound, so any control with Text and SelectionStart members works. Length is
    ''' counted in bytes of the system default ANSI encoding, so one character may count as two
    ''' bytes.
    ''' </summary>
    Public Sub ChkTxtMaxByte(ByVal sender As Object, Optional ByVal MaxByte As Integer = 16)
        Dim Bnum As Integer, i As Integer, len As Integer
        If Encoding.Default.GetBytes(sender.Text).Length > MaxByte Then
            Bnum = sender.SelectionStart
            ' Prefixes are scanned from MaxByte/2 characters up; with characters of one or two
            ' bytes, no shorter prefix can reach the limit. A prefix of exactly MaxByte bytes is
            ' kept, and one that passes it is cut back by a character so a two-byte character is
            ' not split. Example: MaxByte 16 with all two-byte characters keeps 8 characters.
            For i = Int(MaxByte / 2) To MaxByte
                len = Encoding.Default.GetBytes(Left(sender.Text, i)).Length
                If len = MaxByte Then
                    sender.Text = Left(sender.Text, i)
                    ' The caret goes back to where it was before the cut.
                    sender.SelectionStart = Bnum
                    Exit For
                ElseIf len > MaxByte Then
                    sender.Text = Left(sender.Text, i - 1)
                    sender.SelectionStart = Bnum
                    Exit For
                End If
            Next
        End If
    End Sub
#End Region


#Region "提取汉字里的阿拉伯数字"
    ''' <summary>
    ''' Digits are joined as text and converted back into the Integer tmp at each step: "a1b2c3"
    ''' gives 1, then 12, then 123. Text without digits returns 0, and a leading zero is dropped.
    ''' The return type is Object.
    ''' </summary>
    Public Function GetsNumber(ByVal str As String) '//在汉字中提取数字
        Dim tmp As Integer 'tmp存储截取到的数字 
        Dim i As Integer
        Dim MyChar As String   '存储截取的单个字符 
        Dim curLen As Integer

        curLen = Len(str)
        For i = 1 To curLen
            MyChar = Mid(str, i, 1) '循环检测单个字符
            ' Only characters with codes 48 to 57, the ASCII digits, are taken.
            If Asc(MyChar) <= 57 And Asc(MyChar) >= 48 Then '数字的ascii码范围 
                tmp = tmp & Val(MyChar)
            End If
        Next
        Return (tmp)
    End Function

#End Region

#Region "16位数据类型转换"
    ''' <summary>
    ''' uint16转int16
    ''' </summary>
    ''' <param name="Data"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Cint16(ByVal Data As UInt16) As Int16
        ' Reinterprets the 16 bits as two's complement: &HFFFF gives -1 and &H8000 gives -32768,
        ' while values below &H8000 are unchanged.
        If Data >= &H8000 Then
            Return (Data - &H10000)
        Else
            Return (Data)
        End If
    End Function

    ''' <summary>
    ''' 小数有正负
    ''' </summary>
    ''' <param name="monitorValue"></param>
    ''' <param name="Point"></param>
    ''' <param name="OnlyValue">True则返回数值，False则返回空闲状态和不采集状态</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetMonitorValue(ByVal monitorValue As UInt16, Optional ByVal Point As Int32 = -1, Optional ByVal OnlyValue As Boolean = False) As String
        ' &H7FFF and &H7FFE are display markers, shown as "++++" and "####" unless OnlyValue is
        ' True, in which case they are formatted as numbers.
        If monitorValue = &H7FFF And (Not OnlyValue) Then
            Return "++++"
        ElseIf monitorValue = &H7FFE And (Not OnlyValue) Then
            Return "####"
        ElseIf Point = 1 Then
            Return (Format(Cint16(monitorValue) / 10, "0.0"))
        ElseIf Point = 2 Then
            Return (Format(Cint16(monitorValue) / 100, "0.00"))
        ElseIf Point = 3 Then
            Return (Format(Cint16(monitorValue) / 1000, "0.000"))
        Else
            Return (CStr(Cint16(monitorValue)))
        End If
    End Function

    ''' <summary>
    ''' 小数有正负，参数为Int32
    ''' </summary>
    ''' <param name="monitorValue"></param>
    ''' <param name="Point"></param>
    ''' <param name="OnlyValue">True则返回数值，False则返回空闲状态和不采集状态</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetMonitorValueU(ByVal monitorValue As Int32, Optional ByVal Point As Int32 = -1, Optional ByVal OnlyValue As Boolean = False) As String
        ' Markers are checked on the raw Int32 before conversion. The value is then passed to
        ' Cint16, whose UInt16 parameter accepts only 0 to 65535.
        If monitorValue = &H7FFF And (Not OnlyValue) Then
            Return "++++"
        ElseIf monitorValue = &H7FFE And (Not OnlyValue) Then
            Return "####"
        End If
        monitorValue = Cint16(monitorValue)

        If Point = 1 Then
            Return (Format(monitorValue / 10, "0.0"))
        ElseIf Point = 2 Then
            Return (Format(monitorValue / 100, "0.00"))
        ElseIf Point = 3 Then
            Return (Format(monitorValue / 1000, "0.000"))
        Else
            Return (CStr(monitorValue))
        End If
    End Function
    ''' <summary>
    ''' 小数只有正  
    ''' </summary>
    ''' <param name="monitorValue"></param>
    ''' <param name="Point"></param>
    ''' <param name="OnlyValue">True则返回数值，False则返回空闲状态和不采集状态</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetMonitorValueUC(ByVal monitorValue As UInt16, Optional ByVal Point As Int32 = -1, Optional ByVal OnlyValue As Boolean = False) As String
        ' Unsigned variant with no sign conversion, so &HFF9C with Point 1 gives "6543.6" instead
        ' of "-10.0".
        If monitorValue = CInt(&H7FFF) And Not OnlyValue Then
            Return "++++"
        ElseIf monitorValue = CInt(&H7FFE) And Not OnlyValue Then
            Return "####"
        End If

        If Point = 1 Then
            Return (Format(monitorValue / 10, "0.0"))
        ElseIf Point = 2 Then
            Return (Format(monitorValue / 100, "0.00"))
        ElseIf Point = 3 Then
            Return (Format(monitorValue / 1000, "0.000"))
        Else
            Return (CStr(monitorValue))
        End If
    End Function

    ''' <summary>
    ''' 获得温度
    ''' </summary>
    ''' <param name="TempValue"></param>
    ''' <param name="Flag">0显示华氏度和摄氏度。1则只显示摄氏度</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetTempValue(ByVal TempValue As UInt16, Optional ByVal Flag As Byte = 0) As String
        ' Flag 1 returns Celsius only, from the signed integer reading. Otherwise Fahrenheit is
        ' computed as signed*1.8+32 with no decimals, so 25 gives "25°C , 77°F". Markers are
        ' repeated in both units.
        If Flag = 1 Then Return (GetMonitorValue(TempValue) & " °C")
        If GetMonitorValue(TempValue) = "++++" Or GetMonitorValue(TempValue) = "####" Then
            Return (GetMonitorValue(TempValue) & "°C , " & GetMonitorValue(TempValue) & "°F")
        End If
        Return (GetMonitorValue(TempValue) & "°C , " & Format(Cint16(TempValue) * 1.8 + 32, "###") & "°F")
    End Function
    ''' <summary>
    ''' 获得压力
    ''' </summary>
    ''' <param name="PressValue"></param>
    ''' <param name="Flag">0显示kPa、bar和psi，1则只显示kPa</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetPressValue(ByVal PressValue As UInt16, Optional ByVal Flag As Byte = 0, Optional ByVal ShortFlag As Boolean = False) As String
        ' The kPa part uses the signed reading, while bar and psi use the raw unsigned value. 500
        ' gives "500kPa , 5.00 bar , 72.50 psi", or "5.0 bar , 72.5 psi" with ShortFlag.
        If Flag = 1 Then Return (GetMonitorValue(PressValue) & " kPa")
        If GetMonitorValue(PressValue) = "++++" Or GetMonitorValue(PressValue) = "####" Then
            Return (GetMonitorValue(PressValue) & "kPa , " & GetMonitorValue(PressValue) & " bar , " & GetMonitorValue(PressValue) & " psi")
        End If
        If ShortFlag Then
            Return (GetMonitorValue(PressValue) & "kPa , " & Format(PressValue / 100, "0.0") & " bar , " & Format(PressValue * 0.145, "0.0") & " psi")
        Else
            Return (GetMonitorValue(PressValue) & "kPa , " & Format(PressValue / 100, "0.00") & " bar , " & Format(PressValue * 0.145, "0.00") & " psi")
        End If

    End Function
    ''' <summary>
    ''' 2个16位转成32位
    ''' </summary>
    ''' <param name="H16"></param>
    ''' <param name="L16"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CU16toInt32(ByVal H16 As UInt16, ByVal L16 As UInt16, Optional ByVal OnlyValue As Boolean = False) As String
        ' H16 is the high word, and shifting an Integer makes the result signed: 1 and 2 give
        ' 65538, while &HFFFF and &HFFFF give -1. &H7FFFFFFF and &H7FFFFFFE are markers unless
        ' OnlyValue is True.
        If (CInt(H16) << 16) + L16 = Integer.MaxValue And Not OnlyValue Then
            Return "++++"
        ElseIf (CInt(H16) << 16) + L16 = Integer.MaxValue - 1 And Not OnlyValue Then
            Return "####"
        Else
            Return CStr((CInt(H16) << 16) + L16)
        End If
    End Function

    ''' <summary>
    ''' int16转uint16
    ''' </summary>
    ''' <param name="Data"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Cuint16(ByVal Data As Int16) As UInt16
        ' Inverse of Cint16: -1 gives 65535 and -32768 gives &H8000.
        If Data < 0 Then
            Return (&H10000 + Data)
        Else
            Return (Data)
        End If
    End Function
#End Region


#Region "ComBox属性设置组"
    ''' <summary>
    ''' 按字符数最多的来设置宽度
    ''' </summary>
    ''' <param name="Com"></param>
    ''' <remarks></remarks>
    Public Sub SetCombobox_DroplistWidth(ByVal Com As System.Windows.Forms.ComboBox)
        ' Starts from the current DropDownWidth, so the width can only grow. Items are measured
        ' with the control's font, plus the scroll bar width when there are more items than
        ' MaxDropDownItems shows.
        Dim s As String, maxwidth As Short = CShort(Com.DropDownWidth), sWidth As SizeF
        Dim RtnWidth As Short = 0, Ft As Font = Com.Font, Grph As Graphics = Com.CreateGraphics()
        Dim Scroll As Integer = IIf(Com.Items.Count > Com.MaxDropDownItems, SystemInformation.VerticalScrollBarWidth, 0)
        Try
            ' s is declared String, so a non-string item throws. The Catch still applies the
            ' widest width found so far.
            For Each s In Com.Items
                If Not (s Is Nothing) Then
                    sWidth = Grph.MeasureString(s.ToString.Trim(), Ft)
                    RtnWidth = CShort(sWidth.Width + Scroll)
                    If maxwidth < RtnWidth Then maxwidth = RtnWidth
                End If
            Next
            Com.DropDownWidth = maxwidth
        Catch ex As Exception
            Com.DropDownWidth = maxwidth
        End Try
    End Sub
#End Region


#Region "开关量和Led"
    ''' <summary>
    ''' Tests bit d1 of D, using only d1's low four bits: D &amp;H0005 with d1 2 gives True, and d1
    ''' 18 tests the same bit 2.
    ''' </summary>
    Public Function BitDataN(ByVal D As UInt16, ByVal d1 As UInt16) As Boolean
        'd1 为指定位
        Return (IIf(((D >> (d1 And &HF)) And &H1) = 1, True, False))
    End Function
    ''' <summary>
    ''' Shows the closed or open switch image according to the selected bit.
    ''' </summary>
    Public Sub DigitalDisplayN(ByRef Pbox As PictureBox, ByVal Bit As UInt16, ByVal bit1 As UInt16)
        If BitDataN(Bit, bit1) Then
            Pbox.Image = My.Resources.开关_合
        Else
            Pbox.Image = My.Resources.开关_断
        End If
    End Sub

    ''' <summary>
    ''' Shows the lit LED image when the bit is set and the unlit image otherwise.
    ''' </summary>
    Public Sub LedDisplayN1(ByRef Pbox As PictureBox, ByVal Bit As UInt16, ByVal bit1 As UInt16)
        If BitDataN(Bit, bit1) Then
            Pbox.Image = My.Resources.LED亮
        Else
            Pbox.Image = My.Resources.Green_Ulight
        End If
    End Sub
#End Region


    ''' <summary>
    ''' Replaces a default alarm text Str with the user-configured label when one is set; a label
    ''' that is empty or only spaces leaves Str. The suffix texts for open circuit, high, low and
    ''' error follow Language, and the English error suffix has no leading space.
    ''' </summary>
    Public Function UserConfiguredStr(ByVal AlarmType As Int32, ByVal Num As Int32, ByVal Str As String) As String
        Dim LCNStr, HCNStr, LCHStr, TempStr As String
        If Language = _Language.Chinese Then
            LCHStr = "开路" : HCNStr = "高" : LCNStr = "低" : TempStr = "错误"
        ElseIf Language = _Language.TW Then
            LCHStr = "開路" : HCNStr = "高" : LCNStr = "低" : TempStr = "錯誤"
        Else
            LCHStr = " Open" : HCNStr = " High" : LCNStr = " Low" : TempStr = "Err"
        End If

        ' For AlarmType 1 and 4, Num-32 is the offset. Sensors 3 to 8 take blocks of four from 0
        ' (sensor 3 at 0-3 up to sensor 8 at 20-23), with block offset 0 open, 1 high and 2 low.
        ' Offsets 32 to 39 are digital inputs 1 to 8, and 48 to 62 maintenance labels 1 to 15.
        ' Example: Num 38 is offset 6, giving sensor 4's label plus the low suffix.
        If AlarmType = 1 Then
            Select Case Num - 32
                Case 0
                    If Trim(Monitor_string.传感器3字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器3字符串 & LCHStr)
                    End If
                Case 1
                    If Trim(Monitor_string.传感器3字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器3字符串 & HCNStr)
                    End If
                Case 2
                    If Trim(Monitor_string.传感器3字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器3字符串 & LCNStr)
                    End If
                Case 4
                    If Trim(Monitor_string.传感器4字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器4字符串 & LCHStr)
                    End If
                Case 5
                    If Trim(Monitor_string.传感器4字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器4字符串 & HCNStr)
                    End If
                Case 6
                    If Trim(Monitor_string.传感器4字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器4字符串 & LCNStr)
                    End If

                Case 8
                    If Trim(Monitor_string.传感器5字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器5字符串 & LCHStr)
                    End If
                Case 9
                    If Trim(Monitor_string.传感器5字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器5字符串 & HCNStr)
                    End If
                Case 10
                    If Trim(Monitor_string.传感器5字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器5字符串 & LCNStr)
                    End If

                Case 12
                    If Trim(Monitor_string.传感器6字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器6字符串 & LCHStr)
                    End If
                Case 13
                    If Trim(Monitor_string.传感器6字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器6字符串 & HCNStr)
                    End If
                Case 14
                    If Trim(Monitor_string.传感器6字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器6字符串 & LCNStr)
                    End If

                Case 16
                    If Trim(Monitor_string.传感器7字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器7字符串 & LCHStr)
                    End If
                Case 17
                    If Trim(Monitor_string.传感器7字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器7字符串 & HCNStr)
                    End If
                Case 18
                    If Trim(Monitor_string.传感器7字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器7字符串 & LCNStr)
                    End If

                Case 20
                    If Trim(Monitor_string.传感器8字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器8字符串 & LCHStr)
                    End If
                Case 21
                    If Trim(Monitor_string.传感器8字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器8字符串 & HCNStr)
                    End If
                Case 22
                    If Trim(Monitor_string.传感器8字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器8字符串 & LCNStr)
                    End If

                ' Digital input labels are returned on their own, without a suffix.
                Case 32
                    If Trim(Monitor_string.开关量输入口1显示字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.开关量输入口1显示字符串)
                    End If
                Case 33
                    If Trim(Monitor_string.开关量输入口2显示字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.开关量输入口2显示字符串)
                    End If
                Case 34
                    If Trim(Monitor_string.开关量输入口3显示字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.开关量输入口3显示字符串)
                    End If
                Case 35
                    If Trim(Monitor_string.开关量输入口4显示字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.开关量输入口4显示字符串)
                    End If
                Case 36
                    If Trim(Monitor_string.开关量输入口5显示字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.开关量输入口5显示字符串)
                    End If
                Case 37
                    If Trim(Monitor_string.开关量输入口6显示字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.开关量输入口6显示字符串)
                    End If
                Case 38
                    If Trim(Monitor_string.开关量输入口7显示字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.开关量输入口7显示字符串)
                    End If
                Case 39
                    If Trim(Monitor_string.开关量输入口8显示字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.开关量输入口8显示字符串)
                    End If

                Case 48
                    If Trim(Monitor_string.维护1标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护1标签)
                    End If
                Case 49
                    If Trim(Monitor_string.维护2标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护2标签)
                    End If
                Case 50
                    If Trim(Monitor_string.维护3标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护3标签)
                    End If
                Case 51
                    If Trim(Monitor_string.维护4标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护4标签)
                    End If
                Case 52
                    If Trim(Monitor_string.维护5标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护5标签)
                    End If
                Case 53
                    If Trim(Monitor_string.维护6标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护6标签)
                    End If
                Case 54
                    If Trim(Monitor_string.维护7标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护7标签)
                    End If
                Case 55
                    If Trim(Monitor_string.维护8标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护8标签)
                    End If
                Case 56
                    If Trim(Monitor_string.维护9标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护9标签)
                    End If
                Case 57
                    If Trim(Monitor_string.维护10标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护10标签)
                    End If
                Case 58
                    If Trim(Monitor_string.维护11标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护11标签)
                    End If
                Case 59
                    If Trim(Monitor_string.维护12标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护12标签)
                    End If
                Case 60
                    If Trim(Monitor_string.维护13标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护13标签)
                    End If
                Case 61
                    If Trim(Monitor_string.维护14标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护14标签)
                    End If
                Case 62
                    If Trim(Monitor_string.维护15标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护15标签)
                    End If
                ' Offsets not listed, including 3 in each sensor block, 24 to 31 and 40 to 47,
                ' keep Str.
                Case Else : Return (Str)
            End Select
        ElseIf AlarmType = 4 Then

            ' Type 4 also maps offset 3 of each block to the error suffix: Num 39 is offset 7,
            ' giving sensor 4's label followed by "Err" in English.
            Select Case Num - 32
                Case 0
                    If Trim(Monitor_string.传感器3字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器3字符串 & LCHStr)
                    End If
                Case 1
                    If Trim(Monitor_string.传感器3字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器3字符串 & HCNStr)
                    End If
                Case 2
                    If Trim(Monitor_string.传感器3字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器3字符串 & LCNStr)
                    End If
                Case 3
                    If Trim(Monitor_string.传感器3字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器3字符串 & TempStr)
                    End If

                Case 4
                    If Trim(Monitor_string.传感器4字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器4字符串 & LCHStr)
                    End If
                Case 5
                    If Trim(Monitor_string.传感器4字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器4字符串 & HCNStr)
                    End If
                Case 6
                    If Trim(Monitor_string.传感器4字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器4字符串 & LCNStr)
                    End If
                Case 7
                    If Trim(Monitor_string.传感器4字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器4字符串 & TempStr)
                    End If

                Case 8
                    If Trim(Monitor_string.传感器5字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器5字符串 & LCHStr)
                    End If
                Case 9
                    If Trim(Monitor_string.传感器5字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器5字符串 & HCNStr)
                    End If
                Case 10
                    If Trim(Monitor_string.传感器5字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器5字符串 & LCNStr)
                    End If
                Case 11
                    If Trim(Monitor_string.传感器5字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器5字符串 & TempStr)
                    End If

                Case 12
                    If Trim(Monitor_string.传感器6字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器6字符串 & LCHStr)
                    End If
                Case 13
                    If Trim(Monitor_string.传感器6字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器6字符串 & HCNStr)
                    End If
                Case 14
                    If Trim(Monitor_string.传感器6字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器6字符串 & LCNStr)
                    End If
                Case 15
                    If Trim(Monitor_string.传感器6字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器6字符串 & TempStr)
                    End If

                Case 16
                    If Trim(Monitor_string.传感器7字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器7字符串 & LCHStr)
                    End If
                Case 17
                    If Trim(Monitor_string.传感器7字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器7字符串 & HCNStr)
                    End If
                Case 18
                    If Trim(Monitor_string.传感器7字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器7字符串 & LCNStr)
                    End If
                Case 19
                    If Trim(Monitor_string.传感器7字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器7字符串 & TempStr)
                    End If

                Case 20
                    If Trim(Monitor_string.传感器8字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器8字符串 & LCHStr)
                    End If
                Case 21
                    If Trim(Monitor_string.传感器8字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器8字符串 & HCNStr)
                    End If
                Case 22
                    If Trim(Monitor_string.传感器8字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器8字符串 & LCNStr)
                    End If
                Case 23
                    If Trim(Monitor_string.传感器8字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.传感器8字符串 & TempStr)
                    End If

                Case 32
                    If Trim(Monitor_string.开关量输入口1显示字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.开关量输入口1显示字符串)
                    End If
                Case 33
                    If Trim(Monitor_string.开关量输入口2显示字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.开关量输入口2显示字符串)
                    End If
                Case 34
                    If Trim(Monitor_string.开关量输入口3显示字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.开关量输入口3显示字符串)
                    End If
                Case 35
                    If Trim(Monitor_string.开关量输入口4显示字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.开关量输入口4显示字符串)
                    End If
                Case 36
                    If Trim(Monitor_string.开关量输入口5显示字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.开关量输入口5显示字符串)
                    End If
                Case 37
                    If Trim(Monitor_string.开关量输入口6显示字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.开关量输入口6显示字符串)
                    End If
                Case 38
                    If Trim(Monitor_string.开关量输入口7显示字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.开关量输入口7显示字符串)
                    End If
                Case 39
                    If Trim(Monitor_string.开关量输入口8显示字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.开关量输入口8显示字符串)
                    End If

                Case 48
                    If Trim(Monitor_string.维护1标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护1标签)
                    End If
                Case 49
                    If Trim(Monitor_string.维护2标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护2标签)
                    End If
                Case 50
                    If Trim(Monitor_string.维护3标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护3标签)
                    End If
                Case 51
                    If Trim(Monitor_string.维护4标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护4标签)
                    End If
                Case 52
                    If Trim(Monitor_string.维护5标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护5标签)
                    End If
                Case 53
                    If Trim(Monitor_string.维护6标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护6标签)
                    End If
                Case 54
                    If Trim(Monitor_string.维护7标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护7标签)
                    End If
                Case 55
                    If Trim(Monitor_string.维护8标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护8标签)
                    End If
                Case 56
                    If Trim(Monitor_string.维护9标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护9标签)
                    End If
                Case 57
                    If Trim(Monitor_string.维护10标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护10标签)
                    End If
                Case 58
                    If Trim(Monitor_string.维护11标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护11标签)
                    End If
                Case 59
                    If Trim(Monitor_string.维护12标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护12标签)
                    End If
                Case 60
                    If Trim(Monitor_string.维护13标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护13标签)
                    End If
                Case 61
                    If Trim(Monitor_string.维护14标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护14标签)
                    End If
                Case 62
                    If Trim(Monitor_string.维护15标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护15标签)
                    End If
                Case Else : Return (Str)
            End Select
        ElseIf AlarmType = 5 Then
            ' Type 5 indexes by Num itself: 0 to 7 are digital inputs 1 to 8, and 16 to 30 are
            ' maintenance labels 1 to 15.
            Select Case Num
                Case 0
                    If Trim(Monitor_string.开关量输入口1显示字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.开关量输入口1显示字符串)
                    End If
                Case 1
                    If Trim(Monitor_string.开关量输入口2显示字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.开关量输入口2显示字符串)
                    End If
                Case 2
                    If Trim(Monitor_string.开关量输入口3显示字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.开关量输入口3显示字符串)
                    End If
                Case 3
                    If Trim(Monitor_string.开关量输入口4显示字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.开关量输入口4显示字符串)
                    End If
                Case 4
                    If Trim(Monitor_string.开关量输入口5显示字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.开关量输入口5显示字符串)
                    End If
                Case 5
                    If Trim(Monitor_string.开关量输入口6显示字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.开关量输入口6显示字符串)
                    End If
                Case 6
                    If Trim(Monitor_string.开关量输入口7显示字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.开关量输入口7显示字符串)
                    End If
                Case 7
                    If Trim(Monitor_string.开关量输入口8显示字符串) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.开关量输入口8显示字符串)
                    End If
                Case 16
                    If Trim(Monitor_string.维护1标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护1标签)
                    End If
                Case 17
                    If Trim(Monitor_string.维护2标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护2标签)
                    End If
                Case 18
                    If Trim(Monitor_string.维护3标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护3标签)
                    End If
                Case 19
                    If Trim(Monitor_string.维护4标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护4标签)
                    End If
                Case 20
                    If Trim(Monitor_string.维护5标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护5标签)
                    End If
                Case 21
                    If Trim(Monitor_string.维护6标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护6标签)
                    End If
                Case 22
                    If Trim(Monitor_string.维护7标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护7标签)
                    End If
                Case 23
                    If Trim(Monitor_string.维护8标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护8标签)
                    End If
                Case 24
                    If Trim(Monitor_string.维护9标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护9标签)
                    End If
                Case 25
                    If Trim(Monitor_string.维护10标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护10标签)
                    End If
                Case 26
                    If Trim(Monitor_string.维护11标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护11标签)
                    End If
                Case 27
                    If Trim(Monitor_string.维护12标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护12标签)
                    End If
                Case 28
                    If Trim(Monitor_string.维护13标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护13标签)
                    End If
                Case 29
                    If Trim(Monitor_string.维护14标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护14标签)
                    End If
                Case 30
                    If Trim(Monitor_string.维护15标签) = "" Then
                        Return (Str)
                    Else
                        Return (Monitor_string.维护15标签)
                    End If
                Case Else
                    Return (Str)

            End Select
        Else
            ' Any other AlarmType returns Str unchanged.
            Return (Str)
        End If
    End Function

#Region "调试输出"
    ''' <summary>
    ''' ReadWriteData and ReadWritePic call SmartGenHEM.Common.debugPrint by full name; this
    ''' module's own version writes under the all-users application data folder.
    ''' </summary>
    Public Sub debugPrint(ByVal msg As String, Optional ByVal exceptionFlag As Boolean = False)
        Dim ErrFile As String
        Dim LogFile As String = ""
        ErrFile = ""
        ' Paths are filled in only when a file may be written; otherwise they stay empty.
        If exceptionFlag Or debugLogFile Then
            LogFile = My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData & "\Log.txt"
            ErrFile = My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData & "\Error.txt"
        End If
        ' When debugException is set, exception messages always go to Error.txt, which is created
        ' if missing, and to Log.txt only when that file already exists. With debugException False
        ' they take the ordinary path below.
        If exceptionFlag And debugException Then
            Debug.Print(msg)
            ' File errors are caught and dropped, so logging cannot throw into the caller.
            Try
                ' A file over 524288 bytes (512 KiB) is copied to its name plus a yyyyMMddHHmmss
                ' stamp and ".txt", then emptied before the new message is appended.
                If IO.File.Exists(ErrFile) AndAlso FileLen(ErrFile) > 524288 Then
                    FileCopy(ErrFile, ErrFile & Format(Now, "yyyyMMddHHmmss").ToString & ".txt")
                    IO.File.Create(ErrFile).Close()
                End If
                IO.File.AppendAllText(ErrFile, msg & vbCrLf)
                If IO.File.Exists(LogFile) Then
                    If FileLen(LogFile) > 524288 Then
                        FileCopy(LogFile, LogFile & Format(Now, "yyyyMMddHHmmss").ToString & ".txt")
                        IO.File.Create(LogFile).Close()
                    End If
                    IO.File.AppendAllText(LogFile, msg & vbCrLf)
                End If
            Catch ex As Exception
            End Try
        Else
            ' Ordinary messages need debugFlag to print and debugLogFile to log. Log.txt must
            ' already exist, so creating that file is what switches logging on.
            If Not debugFlag Then Exit Sub
            Debug.Print(msg)
            If Not debugLogFile Then Exit Sub
            Try
                If IO.File.Exists(LogFile) Then
                    If FileLen(LogFile) > 524288 Then
                        FileCopy(LogFile, LogFile & Format(Now, "yyyyMMddHHmmss").ToString & ".txt")
                        IO.File.Create(LogFile).Close()
                    End If
                    IO.File.AppendAllText(LogFile, msg & vbCrLf)
                End If
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Each byte becomes two uppercase hex digits preceded by a space, so {&amp;H01, &amp;HAB}
    ''' gives " 01 AB". Nothing or an empty array gives "".
    ''' </summary>
    Public Function ByteArray2HexString(ByVal data As Byte()) As String
        Dim HexStr As String = ""
        Dim OneHex As String = ""
        Dim OneByte As Byte
        If Not (data Is Nothing) AndAlso data.Length > 0 Then
            For Each OneByte In data
                OneHex = Hex(OneByte)
                If OneHex.Length = 1 Then OneHex = "0" & OneHex
                HexStr = HexStr & " " & OneHex
            Next
        End If
        Return HexStr
    End Function
#End Region

End Module
