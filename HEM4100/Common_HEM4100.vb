' Talks to the controller over the serial port or a USB HID link, and builds the larger jobs on
' that exchange. ReadWriteData sends 8-byte Modbus requests, splits long register reads into
' chunks, retries, checks the CRC and fills InData or RealTimeData. ReadWritePic does the same for
' flash frames that carry a 32-bit address: function 9 carries a step number and function 10
' carries data. Both wait on Tmr_Rxd and share the link state kept in Common: CRCH/CRCL, YzCode,
' Com_Hold and ComData_Err. The character routines share ZK.WriteChineseFail, which ClrFlashZK
' resets and WriteFlashZK, WriteUcode and WriteFlashString then set or consume, in that order.
Imports SmartGenHEM
Module Common_HEM4100

    Public Event ReadOverEvent()                                           '寄存器读完事件
    Public Event Clear_Event()                                             '清空事件

    ''' <summary>
    ''' When False, debugPrint drops every message that is not on the exception path, including its
    ''' line in Log.txt.
    ''' </summary>
    Public debugFlag As Boolean = True                                    '打印信息标志
    Public debugLogFile As Boolean = True                                 '将打印信息记录到文件中，用tail命令进行动态查看
    ''' <summary>
    ''' Gates the exception path of debugPrint; with it False, a call flagged as an exception falls
    ''' through to the ordinary path.
    ''' </summary>
    Public debugException As Boolean = True

    ' 读写寄存器数据
    ' Addr0        ：地址
    ' FunNum1      ：功能码
    ' StartAddr2   ：起始地址
    ' DataLeng3    ：数据长度
    ' ByteNum4     ：通讯返回数据长度
    ' 返回         ：True/False 通讯成功/通讯不成功
    Public Function ReadWriteData(ByVal Addr As Byte,
                                             ByVal FunNum As Byte,
                                             ByVal StartAddr As UInt16,
                                             ByVal DataLeng As UInt16,
                                             Optional ByVal ByteNum As UInt16 = 0) As Boolean
        ' Uses Common.debugPrint, which only writes to the debug output, not the log files handled
        ' by this module's debugPrint.
        Common.debugPrint("#############880 波特率" & COM.BaudRate & "停止位" & COM.StopBits)
        Common.debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "ReadWriteData功能码" & FunNum & "起始地址" & vbTab & StartAddr & "长度" & DataLeng)
        ' One buffer serves twice: first as the 8-byte request frame, then, after a ReDim, as the
        ' reply buffer sized to the expected reply length.
        Dim Send() As Byte
        Dim i As UInt16
        Dim Ln_SData As UInt16
        Dim ComOk As Boolean
        Dim Num As Short
        Dim Com_Leng As Byte

        Dim SetBytes As UInt16
        Dim AddrOff As UInt16
        Dim MaxBytes As UInt16
        i = 0
        Ln_SData = 0
        ComOk = False
        ' Three attempts in all. Num is not reset between chunks, so the attempts are shared by
        ' every chunk of one call.
        Num = 3

        Com_Leng = 3
        ' Any exception jumps to Err_Out, which reports failure through ComData_Err and clears
        ' Com_Hold.
        On Error GoTo Err_Out
        ' Com_Hold stays True for the whole exchange, including every chunk and retry, and Err_Out
        ' clears it.
        Com_Hold = True
' Each chunk comes back to this label. Over USB the address byte is replaced by YzCode, which runs
' 1 to 255 and then wraps to 1, so every chunk gets a new code while a retry reuses the old one.
L:      If USB_Com = True Then
            MaxBytes = 93  '64-1-1-2-2-CRC2=55=93码
            If YzCode = 255 Then YzCode = 0
            YzCode += 1
            Addr = YzCode
        Else
            MaxBytes = 120 '64-1-1-2-2-CRC2=55=128码
        End If
        ' Only function 3 is capped per request. For example, 200 registers over serial are asked
        ' as 120 and then 80, and over USB as 93, 93 and 14.
        If DataLeng > MaxBytes And FunNum = 3 Then
            SetBytes = MaxBytes
        Else
            SetBytes = DataLeng
        End If
' Retry point: the same frame is rebuilt and sent again, with the same chunk offset.
L1:     ComOk = False
        If Com_Err Then GoTo Err_Out
        ' When the caller gives no reply length, it is worked out from the function code. The 5
        ' extra bytes are address, function, count and the two CRC bytes.
        If ByteNum = 0 Then
            If FunNum = 1 Then  '检查一个或多个开关量状态
                If (SetBytes <= 8) Then  '8
                    ByteNum = 6
                ElseIf (SetBytes > 8 And SetBytes <= 16) Then  '16
                    ByteNum = 7
                Else
                    ' Coil replies carry one byte per 8 coils, rounded up. For 20 coils: 20\8 = 2,
                    ' plus 1 for the remainder, plus 5, gives 8 bytes, of which Ln_SData = 3 are
                    ' data.
                    ByteNum = (SetBytes \ 8 + IIf(SetBytes Mod 8 <> 0, 1, 0) + 5)
                End If
                Ln_SData = ByteNum - 5
                Com_Leng = 3
            ElseIf FunNum = 3 Or FunNum = 4 Then  '检查一个或多个寄存器的模拟量输入值
                ' Each register is two bytes. For 120 registers: 120*2+5 = 245 bytes, with
                ' Ln_SData = 240 bytes of data starting at Com_Leng = 3.
                ByteNum = SetBytes * 2 + 5
                Ln_SData = ByteNum - 5
                Com_Leng = 3
            ElseIf FunNum = 5 Then
                ' A single write is answered by an 8-byte echo. The data then starts at byte 4
                ' (Com_Leng = 4), so the two bytes read back are the echoed value.
                ByteNum = 8
                Ln_SData = ByteNum - 6
                Com_Leng = 4
            ElseIf FunNum = 6 Then
                ByteNum = 8
                Ln_SData = ByteNum - 6
                Com_Leng = 4
            End If
        ElseIf FunNum = 12 Then
            Ln_SData = ByteNum - 4
            Com_Leng = 2
        Else
            Ln_SData = ByteNum - 5
            Com_Leng = 3
        End If

        ReDim Send(7)
        Send(0) = Addr
        Send(1) = FunNum
        ' The chunk offset moves the start address, so the second chunk of a 200-register read at
        ' address 0 asks from address 120.
        Send(2) = (StartAddr + AddrOff) >> 8  '高字节
        Send(3) = (StartAddr + AddrOff) And &HFF  '低字节
        ' For reads this field is the register or coil count. For functions 5 and 6 the same field
        ' carries the value written; ClearEvent passes 0 here.
        Send(4) = SetBytes >> 8
        Send(5) = SetBytes And &HFF
        ' CRC over the six header bytes with Calc_CRC's preset of &HFF. It is sent low byte first,
        ' as Modbus frames require.
        CRCH = &HFF    'CRC校验
        CRCL = &HFF
        Calc_CRC(Send(0))
        Calc_CRC(Send(1))
        Calc_CRC(Send(2))
        Calc_CRC(Send(3))
        Calc_CRC(Send(4))
        Calc_CRC(Send(5))

        Send(6) = CRCL
        Send(7) = CRCH

        If USB_Com Then
            ' A WriteReport result of 0 gets one more try after 5 ms; a second 0 ends the call as
            ' a failure.
            If (USB_HID_HEM4100.WriteReport(Send) = 0) Then
                Threading.Thread.Sleep(5)
                If (USB_HID_HEM4100.WriteReport(Send) = 0) Then GoTo Err_Out
            End If
        Else
            COM.WriteTimeout = 1000  '设置写操作的超时时间
            COM.ReadTimeout = 2000   '设置读操作的超时时间
            ' Discards stale bytes in both directions, so the BytesToRead count below only sees
            ' the reply to this request.
            COM.DiscardOutBuffer() '端口的输出缓冲区上的任意数据
            COM.DiscardInBuffer()  '端口的输入缓冲区删除任何串行数据
            COM.Write(Send, 0, 8)
        End If

        ' Only a function code outside the table with no given length leaves ByteNum at 0. The
        ' call then returns False right after sending and reads no reply.
        If ByteNum = 0 Then
            Return ComOk
        End If

        ReDim Send(0 To ByteNum - 1)
        Tmr_Rxd_Flag = False
        ' Tmr_Rxd fires once after 2 s and sets Tmr_Rxd_Flag. The loops below poll that flag and
        ' call DoEvents so the window keeps running while they wait.
        Tmr_Rxd.Interval = 2000
        Tmr_Rxd.Enabled = True
        If USB_Com Then
            Do While Not Tmr_Rxd_Flag
                If USB_HID_HEM4100.ReadReport(Send) Then
                    Exit Do
                Else
                    Application.DoEvents()
                End If
            Loop
            Tmr_Rxd.Enabled = False
        Else
            Do While Not Tmr_Rxd_Flag
                ' The serial wait ends only when exactly ByteNum bytes are queued. On a timeout
                ' with any other count nothing is read, and the CRC check below runs on the zeroed
                ' buffer.
                If COM.BytesToRead = ByteNum Then
                    Exit Do
                Else
                    Application.DoEvents()
                End If
            Loop
            '1行接收一个字节时间=每个字节的位数（起始位+字节位+停止位）*1000/波特率*毫秒
            '单个字节收发需要
            Tmr_Rxd.Enabled = False
            If COM.BytesToRead = ByteNum Then
                COM.Read(Send, 0, ByteNum)
            End If
        End If


        CRCH = &HFF
        CRCL = &HFF
        ' Runs the CRC over every byte except the last two, which must equal CRCL then CRCH.
        For i = 0 To ByteNum - 3
            Calc_CRC(Send(i))
            Application.DoEvents()
        Next
        ' InData grows with each chunk while keeping earlier ones. After the second chunk of 200
        ' registers it is sized 80-1+120, that is indexes 0 to 199.
        ReDim Preserve InData(Ln_SData / 2 - 1 + AddrOff)
        If (Send(ByteNum - 2) = CRCL And Send(ByteNum - 1) = CRCH) Then
            If FunNum = 1 Then
                For i = 0 To Ln_SData - 1  '读开关量
                    ' Coil status bytes are copied raw from index 0. Function 1 never takes the
                    ' chunk path, so no offset is needed.
                    RealTimeData(i) = Send(i + Com_Leng)
                Next
            Else
                For i = 0 To Ln_SData - 1 Step 2
                    ' Registers are big-endian: bytes &H01 then &H2C give 300, stored at
                    ' InData(AddrOff + register index).
                    InData(i / 2 + AddrOff) = Send(i + Com_Leng)
                    InData(i / 2 + AddrOff) = (InData(i / 2 + AddrOff) << 8) + Send(i + Com_Leng + 1)
                Next
            End If
            ComOk = True
        End If
        If ComOk = False Then
            Num = Num - 1
            ' Num counts down 3, 2, 1; a failure at 1 goes to Err_Out with ComOk False.
            If (Num > 0) Then GoTo L1 Else GoTo Err_Out
        End If
        ' More registers remain: the offset and the remaining length step by MaxBytes, ByteNum is
        ' recomputed, and the next chunk starts at L.
        If (DataLeng > MaxBytes) And FunNum <> 1 And FunNum <> 5 And FunNum <> 6 Then
            AddrOff = AddrOff + MaxBytes
            DataLeng = DataLeng - MaxBytes
            ByteNum = 0
            GoTo L
        End If
Err_Out:
        ' ComData_Err reflects only the last chunk's outcome; a failure in any chunk jumps
        ' straight here.
        If ComOk = False Then
            ComData_Err = True
        Else
            ComData_Err = False
        End If
        Com_Hold = False
        Return ComOk
    End Function

    '读取开机界面
    Public Function ReadWritePic(ByVal Addr As Byte,
                                             ByVal FunNum As Byte,
                                             ByVal StartAddr As UInt64,
                                             ByVal DataLeng As Integer,
                                             Optional ByVal ByteNum As String = "0",
                                             Optional ByVal startProgressBar As Integer = -1,
                                             Optional ByVal endProgressBar As Integer = -1) As Boolean
        Dim Send() As Byte
        Dim i As UInt16, j As UInt16
        Dim ComOk As Boolean
        Dim Num As Byte, DatStart As Byte
        Dim SetBytes As UInt16, AddrOff As UInt16, MaxBytes As UInt16
        Dim AddrLength As Integer
        Dim SendNum As Short
        ' Uses Common.debugPrint, so these lines only reach the debug output.
        Common.debugPrint("#######开机界面操作")
        Common.debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "ReadWritePic功能码" & FunNum & "起始地址" & vbTab & StartAddr & "长度" & DataLeng & "内容" & ByteNum)
        ReDim Send(0)
        i = 0
        ' As in ReadWriteData, three attempts are shared by all chunks of one call.
        Num = 3
        DatStart = 3
        j = 0
        AddrOff = 0
        ' DataLeng is the byte count, and ByteNum holds two hex digits per byte. AddrOff advances
        ' by bytes, both in the flash address and in the hex string.
        AddrLength = DataLeng
        On Error GoTo Err_Out
        Com_Hold = True
        MaxBytes = 48  '64-1-1-2-2-CRC2=55=128码 (1024-1-1-4-1-2CRC )/10 = > 93 =>48(最大)
        ' SendNum is the chunk count used for the progress bar. For 120 bytes it is
        ' Ceiling(120/48) = 3.
        If startProgressBar <> -1 Then SendNum = IIf(DataLeng <= MaxBytes, 1, (Math.Ceiling(DataLeng / MaxBytes)))
2:      If USB_Com = True Then
            If YzCode = 255 Then YzCode = 0
            YzCode += 1
            Addr = YzCode
        End If

        If DataLeng > MaxBytes Then
            SetBytes = MaxBytes
        Else
            SetBytes = DataLeng
        End If

L1:     ComOk = False
        If Com_Err Then GoTo Err_Out
        ' Function 9 frame, 10 bytes: address, function, 4-byte big-endian flash address, 2-byte
        ' step number from DataLeng (0, 1 or 2 in this module), and the CRC.
        If FunNum = &H9 Then   '清除
            ReDim Send(9)
            Send(0) = Addr
            Send(1) = FunNum
            ' The address goes out high byte first. For &H803F000 plus an offset of 48, the bytes
            ' come from &H803F030.
            Send(2) = (StartAddr + AddrOff) >> 24  '高字节
            Send(3) = (StartAddr + AddrOff) >> 16 And &HFF
            Send(4) = (StartAddr + AddrOff) >> 8 And &HFF
            Send(5) = (StartAddr + AddrOff) And &HFF  '低字节

            Send(6) = SetBytes >> 8
            Send(7) = SetBytes And &HFF
            CRCH = &HFF    'CRC校验
            CRCL = &HFF
            For i = 0 To 7
                Calc_CRC(Send(i))
            Next
            Send(8) = CRCL
            Send(9) = CRCH
        ElseIf FunNum = &HA Then
            ' Function 10 frame: 7 header bytes, SetBytes data bytes and 2 CRC bytes, 9 + SetBytes
            ' in all; byte 6 holds the data count.
            ReDim Send(7 + SetBytes + 1)
            Send(0) = Addr
            Send(1) = FunNum
            Send(2) = (StartAddr + AddrOff) >> 24  '高字节
            Send(3) = (StartAddr + AddrOff) >> 16 And &HFF
            Send(4) = (StartAddr + AddrOff) >> 8 And &HFF
            Send(5) = (StartAddr + AddrOff) And &HFF  '低字节
            Send(6) = SetBytes
            If (SetBytes = 0) Then
                Send(7) = "&h" & ByteNum.Substring(2 * AddrOff, 2)
            ElseIf SetBytes >= 1 Then
                For i = 0 To SetBytes - 1
                    ' Data byte i of this chunk comes from hex characters 2*(AddrOff+i) and the
                    ' one after. "&h" plus those two digits converts to the byte value, so "3F"
                    ' becomes 63.
                    Send(7 + i) = "&h" & ByteNum.Substring(2 * i + AddrOff * 2, 2)
                Next
            End If

            CRCH = &HFF    'CRC校验
            CRCL = &HFF
            ' The CRC covers the 7 header bytes and the data, indexes 0 to 6 + SetBytes, and is
            ' placed right after the data, low byte first.
            For i = 0 To 8 + SetBytes - 2
                Calc_CRC(Send(i))
            Next
            Send(7 + SetBytes) = CRCL
            Send(8 + SetBytes) = CRCH
        End If
        Common.debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "ReadWritePic发送数据" & vbTab & ByteArray2HexString(Send))

        If USB_Com Then
            If (USB_HID_HEM4100.WriteReport(Send) = 0) Then GoTo Err_Out
        Else
            COM.WriteTimeout = 1000  '设置写操作的超时时间
            COM.ReadTimeout = 2000   '设置读操作的超时时间
            COM.DiscardOutBuffer() '端口的输出缓冲区上的任意数据
            COM.DiscardInBuffer()  '端口的输入缓冲区删除任何串行数据
            COM.Write(Send, 0, Send.Length)
        End If

        ' Expected reply sizes: 10 bytes for a function 9 step and 9 bytes for a function 10
        ' write.
        If FunNum = &H9 Then   '清除
            ReDim Send(9)
        ElseIf FunNum = &HA Then
            ReDim Send(8)
        End If

        Tmr_Rxd_Flag = False
        ' Flash frames wait 1 s per attempt, half the register wait in ReadWriteData.
        Tmr_Rxd.Interval = 1000
        Tmr_Rxd.Enabled = True
        If USB_Com Then
            Do While Not Tmr_Rxd_Flag
                If USB_HID_HEM4100.ReadReport(Send) Then
                    Exit Do
                Else
                    If Tmr_Rxd_Flag Then
                        Exit Do
                    End If
                    Application.DoEvents()
                End If
            Loop
            Tmr_Rxd.Enabled = False
        Else
            Do While Not Tmr_Rxd_Flag
                If COM.BytesToRead = Send.Length Then
                    Exit Do
                Else
                    Application.DoEvents()
                End If
            Loop
            Tmr_Rxd.Enabled = False
            '1行接收一个字节时间=每个字节的位数（起始位+字节位+停止位）*1000/波特率*毫秒
            '单个字节收发需要
            If COM.BytesToRead = Send.Length Then
                COM.Read(Send, 0, Send.Length)
            End If
        End If
        Common.debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "ReadWriteData收到数据" & vbTab & ByteArray2HexString(Send))
        '将接收数据进行校验
        CRCH = &HFF
        CRCL = &HFF
        For i = 0 To Send.Length - 3
            Calc_CRC(Send(i))
            Application.DoEvents()
        Next
        '检查写寄存器是否成功了（通过可读性的数据）
        If FunNum = &HA Or (Send(Send.Length - 2) = CRCL And Send(Send.Length - 1) = CRCH) Then
            ComOk = True
        End If

        If ComOk = False Then
            Num = Num - 1
            If (Num > 0) Then
                GoTo L1
            Else
                GoTo Err_Out
            End If
        End If

        If startProgressBar <> -1 Then
            ' Progress after each chunk is start + Floor(chunks done * span / SendNum). From 10 to
            ' 80 with 3 chunks this gives 33, 56, then 80.
            Common.ProgressBar.Value = startProgressBar + Math.Floor(((AddrOff \ MaxBytes) + 1) * (endProgressBar - startProgressBar) / SendNum)
        End If
        ' Chunks of 48 bytes: 120 bytes go out as 48, 48 and 24. Each new chunk returns to label
        ' 2, which takes a fresh YzCode over USB.
        If DataLeng > MaxBytes Then '判断数据是否大于MaxBytes 例如：96>48 
            AddrOff = AddrOff + MaxBytes
            DataLeng = DataLeng - MaxBytes
            GoTo 2
        End If
Err_Out:
        If ComOk = False Then
            ComData_Err = True
            ComData_Err = True
        Else
            ComData_Err = False
            ComData_Err = False
        End If
        Com_Hold = False
        Return ComOk
    End Function

    Public WithEvents Tmr_Rxd As New System.Timers.Timer   '串口接收定时器
    ''' <summary>
    ''' Runs on a timer thread when Tmr_Rxd elapses. It raises the flag that ends the receive loops
    ''' and stops the timer, so each Enabled = True gives one timeout.
    ''' </summary>
    Public Sub Tmr_Rxd_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tmr_Rxd.Elapsed
        Tmr_Rxd_Flag = True
        Tmr_Rxd.Enabled = False
    End Sub

    '按当前语言取提示文本
    Public Function Info(ByVal inftxt As ParaSet_HEM4300.info_Text) As String
        ' Traditional and simplified Chinese pick their own tables; any other language value falls
        ' back to the English table.
        If Language = _Language.Chinese Then
            Return ParaSet_HEM4300.info_Text_C(inftxt)
        ElseIf Language = _Language.TW Then
            Return ParaSet_HEM4300.info_Text_TW(inftxt)
        Else
            Return ParaSet_HEM4300.info_Text_E(inftxt)
        End If
    End Function

    '按当前语言填充下拉框
    Public Sub AddComboItem(ByRef Combo As ComboBox, ByVal Str_C() As String, ByVal Str_TW() As String, ByVal Str_E() As String)
        ' Clears first, so a language switch replaces the items rather than adding to them.
        Combo.Items.Clear()
        If Language = _Language.Chinese Then
            Combo.Items.AddRange(Str_C)
        ElseIf Language = _Language.TW Then
            Combo.Items.AddRange(Str_TW)
        Else
            Combo.Items.AddRange(Str_E)
        End If
    End Sub

    '时间显示（秒转换为天/时/分/秒）
    Public Function DisTime(ByVal Sec As UInteger, Optional ByVal multiple As Decimal = 1D) As String
        ' Total is Sec scaled by multiple and kept as Decimal, so a fractional step survives. Sec
        ' 25 with multiple 0.1 gives "2.5s".
        Dim Total As Decimal = multiple * Sec
        If Total < 60 Then
            Return Total & "s"
        ElseIf Total < 3600 Then
            If Total Mod 60 = 0 Then
                Return Int(Total) \ 60 & "min "
            Else
                ' Sec 90 gives "1min 30s"; an exact minute such as 120 gives "2min " with no
                ' seconds part.
                Return Int(Total) \ 60 & "min " & Total Mod 60 & "s"
            End If
        ElseIf Total < 86400 Then
            ' Inside a day, zero minutes or zero seconds are left out. 7200 gives "2h ", 3605
            ' gives "1h 5s", and 3725 gives "1h 2min 5s".
            If Int(Total Mod 3600) \ 60 = 0 Then
                If Total Mod 3600 Mod 60 = 0 Then
                    Return Int(Total) \ 3600 & "h "
                Else
                    Return Int(Total) \ 3600 & "h " & Total Mod 3600 Mod 60 & "s"
                End If
            Else
                If Total Mod 3600 Mod 60 = 0 Then
                    Return Int(Total) \ 3600 & "h " & Int(Total Mod 3600) \ 60 & "min "
                Else
                    Return Int(Total) \ 3600 & "h " & Int(Total Mod 3600) \ 60 & "min " & Total Mod 3600 Mod 60 & "s"
                End If
            End If
        Else
            ' From a day up, every unit is shown even when zero: 90061 gives "1d 1h 1min 1s" and
            ' 86400 gives "1d 0h 0min 0s".
            Return Int(Total) \ 86400 & "d " & Int(Total Mod 86400) \ 3600 & "h " & Int(Total Mod 86400 Mod 3600) \ 60 & "min " & Total Mod 86400 Mod 3600 Mod 60 & "s"
        End If
    End Function

    ''' <summary>
    ''' Maps a value one way when selected is True (0 to 2, 3 to 5, 6 to 4) and back the other way
    ''' when False (1 and 2 to 0, 4 to 6, 5 to 3). Every other value passes through unchanged, boxed
    ''' as Object.
    ''' </summary>
    Public Function SetStartValue(ByVal num As UShort, ByVal selected As Boolean) As Object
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

    '读取事件记录
    Public Function ReadEventlog() As Boolean
        Dim EventStr As String
        Dim i As Short, n As Short
        Dim Position As Short, Total As Short
        Try
            Common.ProgressBar.Value = 40
            ' Registers 10000 and 10001 hold the record count and the current write position; the
            ' records themselves follow from 10002.
            If Not ReadWriteData(ModAddr, 3, 10000, 2) Then Return False
            Common.ProgressBar.Value = 60
            Total = InData(0)       '记录总数
            Position = InData(1)    '当前记录位置
            If Total = 0 Then
                ' An empty log still returns True with an empty array, and Finally still raises
                ' ReadOverEvent.
                EventRecord = New _EventRecord() {}
                Return True
            End If
            ReDim EventRecord(Total - 1)
            ' Each record is 5 registers, so 50 records ask for 250 registers. ReadWriteData
            ' splits that into chunks and places them contiguously in InData.
            If Not ReadWriteData(ModAddr, 3, 10002, 5 * Total) Then Return False
            Common.ProgressBar.Value = 85
            ' Entry 78 of the shutdown text tables is rewritten before decoding, with wording that
            ' depends on whether the controller reports HEM4000.
            If MonitorName = "HEM4000" Then
                ParaSet_HEM4300.ShutDown_E(78) = "Insuff.FlowShutdown"
                ParaSet_HEM4300.ShutDown_C(78) = "欠流量停机"
            Else
                ParaSet_HEM4300.ShutDown_E(78) = "Under Flow Shutdown"
                ParaSet_HEM4300.ShutDown_C(78) = "欠流量报警停机"
            End If
            n = 0
            ' Each record is 5 words. Word 0: type in the high byte, code in the low
            ' byte. Words 1 to 3: the six date and time fields, one byte each, high byte first.
            ' Word 4: the value.
            For i = 0 To Total * 5 - 1 Step 5
                Select Case CByte(InData(i) >> 8)
                    Case 0
                        EventRecord(n).EventType = Info(ParaSet_HEM4300.info_Text.开停机事件)
                        ' GetLanString returns "" for a code past the end of the table. The length
                        ' check below then ends the loop, leaving later records at their defaults.
                        EventStr = GetLanString(InData(i) Mod 256, ParaSet_HEM4300.StartEvent_C, ParaSet_HEM4300.StartEvent_TW, ParaSet_HEM4300.StartEvent_E, "")
                    Case 1
                        EventRecord(n).EventType = Info(ParaSet_HEM4300.info_Text.停机报警事件)
                        EventStr = GetLanString(InData(i) Mod 256, ParaSet_HEM4300.ShutDown_C, ParaSet_HEM4300.ShutDown_TW, ParaSet_HEM4300.ShutDown_E, "")
                        ' For shutdown records, a user-set label from Monitor_string replaces the
                        ' table text when that label is not blank.
                        EventStr = UserConfiguredStr(1, InData(i) Mod 256, EventStr)
                    Case Else
                        ' Unknown record types become single spaces rather than "", so they are
                        ' kept rather than ending the loop.
                        EventRecord(n).EventType = " "
                        EventStr = " "
                End Select
                If Len(EventStr) = 0 Then Exit For
                EventRecord(n).EventItem = EventStr
                ' Each date field is formatted to two digits; year byte 24, month 3 and day 7 give
                ' "2024-03-07".
                EventRecord(n).EventDate = "20" & Right(Format(InData(i + 1) >> 8, "00"), 2) & "-" & Right(Format(InData(i + 1) Mod 256, "00"), 2) & "-" & Right(Format(InData(i + 2) >> 8, "00"), 2)
                EventRecord(n).EventTime = Format(InData(i + 2) Mod 256, "00") & ":" & Format(InData(i + 3) >> 8, "00") & ":" & Format(InData(i + 3) Mod 256, "00")
                If EventRecord(n).EventType = Info(ParaSet_HEM4300.info_Text.开停机事件) Then
                    EventRecord(n).EventValue = " "
                ElseIf EventRecord(n).EventType = Info(ParaSet_HEM4300.info_Text.停机报警事件) Then
                    Select Case InData(i) Mod 256
                        Case 1, 2, 25, 26, 29, 30
                            ' The value word is stored with its bytes swapped. &H3412 yields
                            ' &H12*256 + &H34 = &H1234, that is 4660. Only shutdown codes 1, 2,
                            ' 25, 26, 29 and 30 show a value.
                            EventRecord(n).EventValue = CStr((InData(i + 4) Mod 256) * 256 + (InData(i + 4) >> 8))
                        Case Else
                            EventRecord(n).EventValue = " "
                    End Select
                End If
                n = n + 1
            Next
            Common.ProgressBar.Value = 95
            ' Below 99 records, or at position 0, the whole array is reversed. Otherwise the parts
            ' before and from Position are reversed separately: with Total 100 and Position 30,
            ' records 0-29 and 30-99 each flip in place.
            If Total < 99 Then
                Array.Reverse(EventRecord)
            ElseIf Position = 0 Then
                Array.Reverse(EventRecord)
            Else
                Array.Reverse(EventRecord, 0, Position)
                Array.Reverse(EventRecord, Position, Total - Position)
            End If
            Return True
        Catch ex As Exception
            Return False
        Finally
            ' Raised on every exit, including the early False returns and caught exceptions, so
            ' listeners always learn that the read ended.
            RaiseEvent ReadOverEvent()
        End Try
    End Function

    '清空事件记录
    Public Function ClearEvent() As Boolean
        ' Writes value 0 to registers 10000 and 10001 with function 6 and slave address 0 rather
        ' than ModAddr; over USB the address is replaced by YzCode anyway.
        If Not ReadWriteData(0, 6, 10000, 0) Then Return False
        If Not ReadWriteData(0, 6, 10001, 0) Then Return False
        ' Raised only after both writes succeed.
        RaiseEvent Clear_Event()
        Return True
    End Function

    '读取模块密码
    Public Function ReadModulePassword() As ReadPWResult
        If Not ReadWriteData(ModAddr, 3, Mod_Enum_HEM4100.Addr_Config_Module + 3, 1) Then Return ReadPWResult.通讯失败
        ContrPassword = InData(0)
        ' A mismatch is resolved by the InPW dialog: OK counts as the correct password, and any
        ' other result as a wrong one.
        If ContrPassword <> SoftPassword Then
            Dim frmPW As New InPW
            If frmPW.ShowDialog() = DialogResult.OK Then
                Return ReadPWResult.密码正确
            Else
                Return ReadPWResult.密码错误
            End If
        Else
            Return ReadPWResult.密码正确
        End If
    End Function

    '写入开机界面
    Public Function WritePicture(Optional ByVal startBar As Integer = -1, Optional ByVal stopBar As Integer = -1) As Boolean
        Common.ProgressBar.Value = 10
        Dim i As Integer, j As Integer
        Dim PicStr As String = ""
        For i = 0 To PicDefine.PicData.GetLength(0) - 1
            For j = 0 To PicDefine.PicData.GetLength(1) - 1
                ' Every element of PicDefine.PicData becomes the last two hex digits of its value,
                ' row by row, so the string holds two characters per byte sent.
                PicStr &= Right("0" & Hex(PicDefine.PicData(i, j)), 2)
            Next
        Next
        ' Step 0 and step 1 come before the 2-second pause, the data follows, and step 2 closes
        ' the sequence. All go to the same flash address.
        If Not ReadWritePic(ModAddr, 9, &H803F000, 0) Then Return False
        If Not ReadWritePic(ModAddr, 9, &H803F000, 1) Then Return False
        Threading.Thread.Sleep(2000)
        ' The byte count is half the hex length; ReadWritePic sends it in 48-byte frames and moves
        ' the progress bar between startBar and stopBar.
        If Not ReadWritePic(ModAddr, 10, &H803F000, Len(PicStr) / 2, PicStr, startBar, stopBar) Then Return False
        If Not ReadWritePic(ModAddr, 9, &H803F000, 2) Then Return False
        Common.ProgressBar.Value = 100
        Return True
    End Function

    '限制文本框的最大字节数
    Public Sub ChkTxtMaxByte(ByVal sender As Object, Optional ByVal MaxByte As Integer = 20)
        Dim SelStart As Integer, i As Integer, ByteLen As Integer
        ' Lengths are counted in the system's default code page, where a character can take more
        ' than one byte.
        If System.Text.Encoding.Default.GetBytes(sender.Text).Length > MaxByte Then
            SelStart = sender.SelectionStart
            ' Searches prefix lengths from half the limit upward. It cuts at the first prefix of
            ' exactly MaxByte bytes, or one character short of the first that exceeds it. With
            ' MaxByte 20 and two-byte characters, 10 characters are kept.
            For i = Int(MaxByte / 2) To MaxByte
                ByteLen = System.Text.Encoding.Default.GetBytes(Left(sender.Text, i)).Length
                If ByteLen = MaxByte Then
                    sender.Text = Left(sender.Text, i)
                    ' The caret returns to its old index, so a cut made while typing does not move
                    ' it to the start.
                    sender.SelectionStart = SelStart
                    Exit Sub
                End If
                If ByteLen > MaxByte Then
                    sender.Text = Left(sender.Text, i - 1)
                    sender.SelectionStart = SelStart
                    Exit Sub
                End If
            Next
        End If
    End Sub

    '取字符串中的数字
    Public Function GetsNumber(ByVal str As String) As Object
        Dim Num As Integer
        Dim i As Integer
        Dim ch As String
        For i = 1 To Len(str)
            ch = Mid(str, i, 1)
            ' Each digit is appended as text, and the result is converted back to Integer. "a1b23"
            ' gives 1, 12, then 123, and a string with no digits gives 0. More digits than an
            ' Integer holds make that conversion throw.
            If Asc(ch) <= 57 And Asc(ch) >= 48 Then Num = Num & Val(ch)
        Next
        Return Num
    End Function

    Public Function Cint16(ByVal Data As UShort) As Short
        ' Reads a register as two's complement: 65535 gives -1 and 32768 gives -32768.
        If Data >= 32768 Then
            Return Data - 65536
        Else
            Return Data
        End If
    End Function

    Public Function Cuint16(ByVal Data As Short) As UShort
        ' The reverse of Cint16: -1 gives 65535.
        If Data < 0 Then
            Return 65536 + Data
        Else
            Return Data
        End If
    End Function

    '根据内容调整下拉框的下拉宽度
    Public Sub SetCombobox_DroplistWidth(ByVal Com As ComboBox)
        Dim ComFont As Font
        Dim Gr As Graphics
        Dim ItemWidth As Short
        Dim ScrollWidth As Integer
        ' Starts from the current drop-down width, so it only ever grows.
        Dim MaxWidth As Short = Com.DropDownWidth
        ItemWidth = 0
        ComFont = Com.Font
        Gr = Com.CreateGraphics()
        ' When there are more items than MaxDropDownItems, a scrollbar will show, and its width is
        ' added to each item's measured width.
        ScrollWidth = IIf(Com.Items.Count > Com.MaxDropDownItems, SystemInformation.VerticalScrollBarWidth, 0)
        Dim s As String
        Try
            ' Items are taken as String. An item of another type throws, and the Catch still
            ' applies the widest width found up to that point.
            For Each s In Com.Items
                If s IsNot Nothing Then
                    ItemWidth = Gr.MeasureString(s.ToString().Trim(), ComFont).Width + ScrollWidth
                    If MaxWidth < ItemWidth Then MaxWidth = ItemWidth
                End If
            Next
            Com.DropDownWidth = MaxWidth
        Catch ex As Exception
            Com.DropDownWidth = MaxWidth
        End Try
    End Sub

    Public Function BitDataN(ByVal D As UShort, ByVal d1 As UShort) As Boolean
        ' True when bit d1 of D is set: D = 5 with d1 = 2 gives True, and with d1 = 1 gives False.
        Return IIf(((D >> d1) And 1) = 1, True, False)
    End Function

    Public Sub DigitalDisplayN(ByRef Pbox As PictureBox, ByVal Bit As UShort, ByVal bit1 As UShort)
        ' Shows the first picture when the bit is set and the second when it is clear.
        If BitDataN(Bit, bit1) Then
            Pbox.Image = My.Resources.开关_合
        Else
            Pbox.Image = My.Resources.开关_断
        End If
    End Sub

    Public Sub LedDisplayN1(ByRef Pbox As PictureBox, ByVal Bit As UShort, ByVal bit1 As UShort)
        ' Same bit test as DigitalDisplayN; only the two pictures differ.
        If BitDataN(Bit, bit1) Then
            Pbox.Image = My.Resources.LED亮
        Else
            Pbox.Image = My.Resources.Green_Ulight
        End If
    End Sub

    '用户自定义的报警字符串
    Public Function UserConfiguredStr(ByVal AlarmType As Integer, ByVal Num As Integer, ByVal Str As String) As String
        Dim ErrStr As String, HighStr As String, LowStr As String, OpenStr As String
        ' English suffixes start with a space so they separate from the label; the Chinese ones
        ' join directly.
        If Language = _Language.Chinese Then
            OpenStr = "开路"
            HighStr = "高"
            LowStr = "低"
            ErrStr = "错误"
        ElseIf Language = _Language.TW Then
            OpenStr = "開路"
            HighStr = "高"
            LowStr = "低"
            ErrStr = "錯誤"
        Else
            OpenStr = " Open"
            HighStr = " High"
            LowStr = " Low"
            ErrStr = "Error"
        End If
        ' Replaces the table text with the user's label from Monitor_string when that label is
        ' set; a blank label keeps Str. With AlarmType 1, code 33 and a sensor label "Oil",
        ' English gives "Oil High".
        If AlarmType = 1 Then
            Select Case Num
                Case 32
                    If Trim(Monitor_string.传感器3字符串) = "" Then Return Str
                    Return Monitor_string.传感器3字符串 & OpenStr
                Case 33
                    If Trim(Monitor_string.传感器3字符串) = "" Then Return Str
                    Return Monitor_string.传感器3字符串 & HighStr
                Case 34
                    If Trim(Monitor_string.传感器3字符串) = "" Then Return Str
                    Return Monitor_string.传感器3字符串 & LowStr
                Case 36
                    If Trim(Monitor_string.传感器4字符串) = "" Then Return Str
                    Return Monitor_string.传感器4字符串 & OpenStr
                Case 37
                    If Trim(Monitor_string.传感器4字符串) = "" Then Return Str
                    Return Monitor_string.传感器4字符串 & HighStr
                Case 38
                    If Trim(Monitor_string.传感器4字符串) = "" Then Return Str
                    Return Monitor_string.传感器4字符串 & LowStr
                Case 40
                    If Trim(Monitor_string.传感器5字符串) = "" Then Return Str
                    Return Monitor_string.传感器5字符串 & OpenStr
                Case 41
                    If Trim(Monitor_string.传感器5字符串) = "" Then Return Str
                    Return Monitor_string.传感器5字符串 & HighStr
                Case 42
                    If Trim(Monitor_string.传感器5字符串) = "" Then Return Str
                    Return Monitor_string.传感器5字符串 & LowStr
                Case 44
                    If Trim(Monitor_string.传感器6字符串) = "" Then Return Str
                    Return Monitor_string.传感器6字符串 & OpenStr
                Case 45
                    If Trim(Monitor_string.传感器6字符串) = "" Then Return Str
                    Return Monitor_string.传感器6字符串 & HighStr
                Case 46
                    If Trim(Monitor_string.传感器6字符串) = "" Then Return Str
                    Return Monitor_string.传感器6字符串 & LowStr
                Case 50
                    If Trim(Monitor_string.传感器7字符串) = "" Then Return Str
                    Return Monitor_string.传感器7字符串 & OpenStr
                Case 51
                    If Trim(Monitor_string.传感器7字符串) = "" Then Return Str
                    Return Monitor_string.传感器7字符串 & HighStr
                Case 52
                    If Trim(Monitor_string.传感器7字符串) = "" Then Return Str
                    Return Monitor_string.传感器7字符串 & LowStr
                Case 54
                    If Trim(Monitor_string.传感器8字符串) = "" Then Return Str
                    Return Monitor_string.传感器8字符串 & OpenStr
                Case 55
                    If Trim(Monitor_string.传感器8字符串) = "" Then Return Str
                    Return Monitor_string.传感器8字符串 & HighStr
                Case 56
                    If Trim(Monitor_string.传感器8字符串) = "" Then Return Str
                    Return Monitor_string.传感器8字符串 & LowStr
                Case 64
                    If Trim(Monitor_string.开关量输入口1显示字符串) = "" Then Return Str
                    Return Monitor_string.开关量输入口1显示字符串
                Case 65
                    If Trim(Monitor_string.开关量输入口2显示字符串) = "" Then Return Str
                    Return Monitor_string.开关量输入口2显示字符串
                Case 66
                    If Trim(Monitor_string.开关量输入口3显示字符串) = "" Then Return Str
                    Return Monitor_string.开关量输入口3显示字符串
                Case 67
                    If Trim(Monitor_string.开关量输入口4显示字符串) = "" Then Return Str
                    Return Monitor_string.开关量输入口4显示字符串
                Case 68
                    If Trim(Monitor_string.开关量输入口5显示字符串) = "" Then Return Str
                    Return Monitor_string.开关量输入口5显示字符串
                Case 80
                    If Trim(Monitor_string.维护1标签) = "" Then Return Str
                    Return Monitor_string.维护1标签
                Case 81
                    If Trim(Monitor_string.维护2标签) = "" Then Return Str
                    Return Monitor_string.维护2标签
                Case 82
                    If Trim(Monitor_string.维护3标签) = "" Then Return Str
                    Return Monitor_string.维护3标签
                Case 83
                    If Trim(Monitor_string.维护4标签) = "" Then Return Str
                    Return Monitor_string.维护4标签
                Case 84
                    If Trim(Monitor_string.维护5标签) = "" Then Return Str
                    Return Monitor_string.维护5标签
                Case Else
                    Return Str
            End Select
        ElseIf AlarmType = 4 Then
            ' The AlarmType 4 layout differs from type 1 from the seventh sensor on. The seventh
            ' uses codes 48-50, the eighth uses 52-54, and code 55 adds the error suffix to the
            ' eighth.
            Select Case Num
                Case 32
                    If Trim(Monitor_string.传感器3字符串) = "" Then Return Str
                    Return Monitor_string.传感器3字符串 & OpenStr
                Case 33
                    If Trim(Monitor_string.传感器3字符串) = "" Then Return Str
                    Return Monitor_string.传感器3字符串 & HighStr
                Case 34
                    If Trim(Monitor_string.传感器3字符串) = "" Then Return Str
                    Return Monitor_string.传感器3字符串 & LowStr
                Case 36
                    If Trim(Monitor_string.传感器4字符串) = "" Then Return Str
                    Return Monitor_string.传感器4字符串 & OpenStr
                Case 37
                    If Trim(Monitor_string.传感器4字符串) = "" Then Return Str
                    Return Monitor_string.传感器4字符串 & HighStr
                Case 38
                    If Trim(Monitor_string.传感器4字符串) = "" Then Return Str
                    Return Monitor_string.传感器4字符串 & LowStr
                Case 40
                    If Trim(Monitor_string.传感器5字符串) = "" Then Return Str
                    Return Monitor_string.传感器5字符串 & OpenStr
                Case 41
                    If Trim(Monitor_string.传感器5字符串) = "" Then Return Str
                    Return Monitor_string.传感器5字符串 & HighStr
                Case 42
                    If Trim(Monitor_string.传感器5字符串) = "" Then Return Str
                    Return Monitor_string.传感器5字符串 & LowStr
                Case 44
                    If Trim(Monitor_string.传感器6字符串) = "" Then Return Str
                    Return Monitor_string.传感器6字符串 & OpenStr
                Case 45
                    If Trim(Monitor_string.传感器6字符串) = "" Then Return Str
                    Return Monitor_string.传感器6字符串 & HighStr
                Case 46
                    If Trim(Monitor_string.传感器6字符串) = "" Then Return Str
                    Return Monitor_string.传感器6字符串 & LowStr
                Case 48
                    If Trim(Monitor_string.传感器7字符串) = "" Then Return Str
                    Return Monitor_string.传感器7字符串 & OpenStr
                Case 49
                    If Trim(Monitor_string.传感器7字符串) = "" Then Return Str
                    Return Monitor_string.传感器7字符串 & HighStr
                Case 50
                    If Trim(Monitor_string.传感器7字符串) = "" Then Return Str
                    Return Monitor_string.传感器7字符串 & LowStr
                Case 52
                    If Trim(Monitor_string.传感器8字符串) = "" Then Return Str
                    Return Monitor_string.传感器8字符串 & OpenStr
                Case 53
                    If Trim(Monitor_string.传感器8字符串) = "" Then Return Str
                    Return Monitor_string.传感器8字符串 & HighStr
                Case 54
                    If Trim(Monitor_string.传感器8字符串) = "" Then Return Str
                    Return Monitor_string.传感器8字符串 & LowStr
                Case 55
                    If Trim(Monitor_string.传感器8字符串) = "" Then Return Str
                    Return Monitor_string.传感器8字符串 & ErrStr
                Case 64
                    If Trim(Monitor_string.开关量输入口1显示字符串) = "" Then Return Str
                    Return Monitor_string.开关量输入口1显示字符串
                Case 65
                    If Trim(Monitor_string.开关量输入口2显示字符串) = "" Then Return Str
                    Return Monitor_string.开关量输入口2显示字符串
                Case 66
                    If Trim(Monitor_string.开关量输入口3显示字符串) = "" Then Return Str
                    Return Monitor_string.开关量输入口3显示字符串
                Case 67
                    If Trim(Monitor_string.开关量输入口4显示字符串) = "" Then Return Str
                    Return Monitor_string.开关量输入口4显示字符串
                Case 68
                    If Trim(Monitor_string.开关量输入口5显示字符串) = "" Then Return Str
                    Return Monitor_string.开关量输入口5显示字符串
                Case 80
                    If Trim(Monitor_string.维护1标签) = "" Then Return Str
                    Return Monitor_string.维护1标签
                Case 81
                    If Trim(Monitor_string.维护2标签) = "" Then Return Str
                    Return Monitor_string.维护2标签
                Case 82
                    If Trim(Monitor_string.维护3标签) = "" Then Return Str
                    Return Monitor_string.维护3标签
                Case 83
                    If Trim(Monitor_string.维护4标签) = "" Then Return Str
                    Return Monitor_string.维护4标签
                Case 84
                    If Trim(Monitor_string.维护5标签) = "" Then Return Str
                    Return Monitor_string.维护5标签
                Case Else
                    Return Str
            End Select
        ElseIf AlarmType = 5 Then
            ' Type 5 has no sensor codes: inputs 1 to 5 are codes 32-36 and maintenance 1 to 5 are
            ' codes 48-52.
            Select Case Num
                Case 32
                    If Trim(Monitor_string.开关量输入口1显示字符串) = "" Then Return Str
                    Return Monitor_string.开关量输入口1显示字符串
                Case 33
                    If Trim(Monitor_string.开关量输入口2显示字符串) = "" Then Return Str
                    Return Monitor_string.开关量输入口2显示字符串
                Case 34
                    If Trim(Monitor_string.开关量输入口3显示字符串) = "" Then Return Str
                    Return Monitor_string.开关量输入口3显示字符串
                Case 35
                    If Trim(Monitor_string.开关量输入口4显示字符串) = "" Then Return Str
                    Return Monitor_string.开关量输入口4显示字符串
                Case 36
                    If Trim(Monitor_string.开关量输入口5显示字符串) = "" Then Return Str
                    Return Monitor_string.开关量输入口5显示字符串
                Case 48
                    If Trim(Monitor_string.维护1标签) = "" Then Return Str
                    Return Monitor_string.维护1标签
                Case 49
                    If Trim(Monitor_string.维护2标签) = "" Then Return Str
                    Return Monitor_string.维护2标签
                Case 50
                    If Trim(Monitor_string.维护3标签) = "" Then Return Str
                    Return Monitor_string.维护3标签
                Case 51
                    If Trim(Monitor_string.维护4标签) = "" Then Return Str
                    Return Monitor_string.维护4标签
                Case 52
                    If Trim(Monitor_string.维护5标签) = "" Then Return Str
                    Return Monitor_string.维护5标签
                Case Else
                    Return Str
            End Select
        End If
        Return Str
    End Function

    '打印调试信息，并记录到文件
    Public Sub debugPrint(ByVal msg As String, Optional ByVal exceptionFlag As Boolean = False)
        Dim ErrFile As String
        Dim LogFile As String = ""
        ErrFile = ""
        ' Both file paths sit in the all-users application data folder, and are only built when a
        ' file may be written.
        If exceptionFlag Or debugLogFile Then
            LogFile = My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData & "\Log.txt"
            ErrFile = My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData & "\Error.txt"
        End If
        If exceptionFlag And debugException Then
            Debug.Print(msg)
            Try
                ' Past 524288 bytes, the file is copied to a name with a timestamp added and then
                ' emptied, so each file stays near that size.
                If FileLen(ErrFile) > 524288 Then
                    FileCopy(ErrFile, ErrFile & Format(Now, "yyyyMMddHHmmss").ToString & ".txt")
                    IO.File.Create(ErrFile).Close()
                End If
                IO.File.AppendAllText(ErrFile, msg & vbCrLf)
                ' Log.txt is only appended to if it already exists; this routine never creates it,
                ' which lets logging be switched on by creating the file.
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
            ' Ordinary path: debugFlag gates all output, and debugLogFile gates the file write
            ' after printing.
            If Not debugFlag Then Return
            Debug.Print(msg)
            If Not debugLogFile Then Return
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

    '字节数组转换为十六进制字符串
    Public Function ByteArray2HexString(ByVal data() As Byte) As String
        Dim Result As String = ""
        Dim HexStr As String = ""
        Dim Value As Byte
        ' Each byte becomes a space and two uppercase hex digits: {1, &HAB} gives " 01 AB";
        ' Nothing or an empty array gives "".
        If Not data Is Nothing AndAlso data.Length > 0 Then
            For Each Value In data
                HexStr = Hex(Value)
                If HexStr.Length = 1 Then HexStr = "0" & HexStr
                Result = Result & " " & HexStr
            Next
        End If
        Return Result
    End Function

    ''' <summary>
    ''' ReadModulePassword returns 0 when the register read fails, 1 when the passwords match or the
    ''' dialog returns OK, and 2 when it does not.
    ''' </summary>
    Public Enum ReadPWResult
        通讯失败 = 0
        密码正确 = 1
        密码错误 = 2
    End Enum

    ''' <summary>
    ''' The sixteen labels the .hgm file and the event log use: flexible sensors 1 to 6 (传感器3 to
    ''' 8), inputs 1 to 5 and maintenance 1 to 5, with the group and first index of the ten words
    ''' each takes.
    ''' </summary>
    Private Const LabelCount As Integer = 16
    ''' <summary>
    ''' Index n matches GetLabel. For example, n = 7 is the second input, so it takes words 20 to 29
    ''' of BigConfig_Input.
    ''' </summary>
    Private ReadOnly LabelStart() As Integer = {130, 174, 218, 262, 342, 386, 5, 20, 35, 50, 65, 10, 30, 50, 70, 90}

    Public Function GetLabel(ByVal n As Integer) As String
        ' Any n outside 0 to 15 falls through to "".
        With Config_string
            Select Case n
                Case 0 : Return .传感器3字符串
                Case 1 : Return .传感器4字符串
                Case 2 : Return .传感器5字符串
                Case 3 : Return .传感器6字符串
                Case 4 : Return .传感器7字符串
                Case 5 : Return .传感器8字符串
                Case 6 : Return .开关量输入口1显示字符串
                Case 7 : Return .开关量输入口2显示字符串
                Case 8 : Return .开关量输入口3显示字符串
                Case 9 : Return .开关量输入口4显示字符串
                Case 10 : Return .开关量输入口5显示字符串
                Case 11 : Return .维护1标签
                Case 12 : Return .维护2标签
                Case 13 : Return .维护3标签
                Case 14 : Return .维护4标签
                Case 15 : Return .维护5标签
            End Select
        End With
        Return ""
    End Function

    ''' <summary>
    ''' Sets the edited copy in Config_string and the controller's copy in Monitor_string together;
    ''' n outside 0 to 15 changes nothing.
    ''' </summary>
    Private Sub SetLabel(ByVal n As Integer, ByVal Str As String, ByVal MonStr As String)
        Select Case n
            Case 0 : Config_string.传感器3字符串 = Str : Monitor_string.传感器3字符串 = MonStr
            Case 1 : Config_string.传感器4字符串 = Str : Monitor_string.传感器4字符串 = MonStr
            Case 2 : Config_string.传感器5字符串 = Str : Monitor_string.传感器5字符串 = MonStr
            Case 3 : Config_string.传感器6字符串 = Str : Monitor_string.传感器6字符串 = MonStr
            Case 4 : Config_string.传感器7字符串 = Str : Monitor_string.传感器7字符串 = MonStr
            Case 5 : Config_string.传感器8字符串 = Str : Monitor_string.传感器8字符串 = MonStr
            Case 6 : Config_string.开关量输入口1显示字符串 = Str : Monitor_string.开关量输入口1显示字符串 = MonStr
            Case 7 : Config_string.开关量输入口2显示字符串 = Str : Monitor_string.开关量输入口2显示字符串 = MonStr
            Case 8 : Config_string.开关量输入口3显示字符串 = Str : Monitor_string.开关量输入口3显示字符串 = MonStr
            Case 9 : Config_string.开关量输入口4显示字符串 = Str : Monitor_string.开关量输入口4显示字符串 = MonStr
            Case 10 : Config_string.开关量输入口5显示字符串 = Str : Monitor_string.开关量输入口5显示字符串 = MonStr
            Case 11 : Config_string.维护1标签 = Str : Monitor_string.维护1标签 = MonStr
            Case 12 : Config_string.维护2标签 = Str : Monitor_string.维护2标签 = MonStr
            Case 13 : Config_string.维护3标签 = Str : Monitor_string.维护3标签 = MonStr
            Case 14 : Config_string.维护4标签 = Str : Monitor_string.维护4标签 = MonStr
            Case 15 : Config_string.维护5标签 = Str : Monitor_string.维护5标签 = MonStr
        End Select
    End Sub

    ''' <summary>
    ''' The thresholds match the order of GetLabel: 0-5 sensors, 6-10 inputs, 11 and up maintenance.
    ''' </summary>
    Private Function LabelGroup(ByVal n As Integer) As BigConfig
        If n < 6 Then Return BigConfig_Sensor
        If n < 11 Then Return BigConfig_Input
        Return BigConfig_Maintenance
    End Function

    ''' <summary>
    ''' A label is 20 bytes in 10 words, high byte first. A character below 128 takes one byte. Any
    ''' other takes two, &amp;H80 plus the high part of its position and then the low part, where the
    ''' position counts through ZK.StrWord and then ZK.LabelStrWord. Spaces fill the rest, so the
    ''' default word 8224 is two spaces.
    ''' </summary>
    Private Function WordsToLabel(ByVal Group As BigConfig, ByVal Start As Integer, ByVal FromModValue As Boolean) As String
        Dim Chars As String = ZK.StrWord & ZK.LabelStrWord
        Dim B As New List(Of Byte)
        For i As Integer = Start To Start + 9
            ' FromModValue chooses the controller's word values; otherwise the edited values are
            ' decoded.
            Dim W As UInt16 = If(FromModValue, Group.ConfigList(i).ModValue, Group.ConfigList(i).IndataValue)
            B.Add(CByte(W >> 8))
            B.Add(CByte(W And &HFF))
        Next
        Dim Str As String = ""
        Dim k As Integer = 0
        ' A zero byte ends the label early.
        Do While k < B.Count AndAlso B(k) <> 0
            If B(k) < &H80 Then
                Str &= ChrW(B(k))
                k += 1
            Else
                ' A two-byte lead in the last byte has no partner, so the label ends there.
                If k + 1 >= B.Count Then Exit Do
                ' Bytes &H81 then &H05 give position (1 << 8) Or 5 = 261 in the combined table.
                ' Positions past its end are skipped.
                Dim Pos As Integer = ((B(k) And &H7F) << 8) Or B(k + 1)
                If Pos < Chars.Length Then Str &= Chars.Chars(Pos)
                k += 2
            End If
        Loop
        ' RTrim drops the space padding that LabelToWords adds.
        Return RTrim(Str)
    End Function

    ''' <summary>
    ''' The reverse of WordsToLabel, into IndataValue. A character not in the table is left out, and
    ''' one that does not fit in the 20 bytes ends the label.
    ''' </summary>
    Private Sub LabelToWords(ByVal Str As String, ByVal Group As BigConfig, ByVal Start As Integer)
        Dim Chars As String = ZK.StrWord & ZK.LabelStrWord
        Dim B As New List(Of Byte)
        ' A Nothing label becomes 20 spaces, that is ten words of 8224.
        For Each Ch As Char In If(Str, "")
            If AscW(Ch) < &H80 Then
                If B.Count + 1 > 20 Then Exit For
                B.Add(CByte(AscW(Ch)))
            Else
                Dim Pos As Integer = Chars.IndexOf(Ch)
                If Pos < 0 Then Continue For
                If B.Count + 2 > 20 Then Exit For
                ' Position 261 is written as &H81 then &H05, the form WordsToLabel reads back.
                B.Add(CByte(&H80 Or (Pos >> 8)))
                B.Add(CByte(Pos And &HFF))
            End If
        Next
        Do While B.Count < 20
            B.Add(32)
        Loop
        For i As Integer = 0 To 9
            ' Byte pairs form the words, first byte high: &H41 and &H42 give &H4142.
            Group.ConfigList(Start + i).IndataValue = CUShort((CInt(B(2 * i)) << 8) Or B(2 * i + 1))
        Next
    End Sub

    ''' <summary>
    ''' Fills Config_string from the edited values and Monitor_string from the controller's values
    ''' of the label words, after a configuration read. The character table must have been read.
    ''' </summary>
    Public Sub Get_Config_string()
        For n As Integer = 0 To LabelCount - 1
            ' Both copies are decoded from the same words: the edited values go to Config_string,
            ' the controller's values to Monitor_string.
            SetLabel(n, WordsToLabel(LabelGroup(n), LabelStart(n), False), WordsToLabel(LabelGroup(n), LabelStart(n), True))
        Next
    End Sub

    ''' <summary>
    ''' Lays the labels' characters into the character table and the labels into their words. The
    ''' label section (ZK.LabelStrWord) keeps the characters already there that a label still uses,
    ''' in their order, and adds the new ones; characters below 128 and those in ZK.StrWord need no
    ''' entry. When the section changes, ZK.ByteNum gets the glyphs of ZK.StrWord and the new section
    ''' as hex, for WriteFlashZK; otherwise it is emptied.
    ''' </summary>
    Public Sub Set_Config_string_Position()
        Dim Used As String = ""
        For n As Integer = 0 To LabelCount - 1
            For Each Ch As Char In If(GetLabel(n), "")
                ' Collects each character of 128 or more that ZK.StrWord lacks, once, in the order
                ' first seen across the sixteen labels.
                If AscW(Ch) >= &H80 AndAlso InStr(ZK.StrWord, Ch) = 0 AndAlso InStr(Used, Ch) = 0 Then Used &= Ch
            Next
        Next
        Dim Table As String = ""
        ' Keeping the old order leaves characters already in flash at their old positions. With a
        ' section of three characters where labels still use the third and add a new one, the
        ' table becomes the third followed by the new one.
        For Each Ch As Char In If(ZK.LabelStrWord, "")
            If InStr(Used, Ch) > 0 Then Table &= Ch
        Next
        For Each Ch As Char In Used
            If InStr(Table, Ch) = 0 Then Table &= Ch
        Next

        If Table <> If(ZK.LabelStrWord, "") Then
            ZK.LabelStrWord = Table
            ZK.LabelStrWordUcode = ""
            For Each Ch As Char In Table
                ' Each character code becomes four hex digits: adding 65536 forces a five-digit
                ' hex form, and Mid drops its leading 1, so &HE9 gives "00E9".
                ZK.LabelStrWordUcode &= Mid(Hex(AscW(Ch) + 65536), 2, 4)
            Next
            ZK.ZK_Num_Label = Table.Length
            Dim Glyphs As New System.Text.StringBuilder
            ' Glyphs are rebuilt for ZK.StrWord and the whole new section, 24 bytes or 48 hex
            ' characters each. 102 characters give 4896 hex characters.
            For Each Ch As Char In ZK.StrWord & ZK.LabelStrWord
                For Each b As Byte In Glyph(Ch)
                    Glyphs.Append(Right("0" & Hex(b), 2))
                Next
            Next
            ZK.ByteNum = Glyphs.ToString()
        Else
            ZK.ByteNum = ""
        End If

        ' Labels are always re-encoded, because a changed table can move the positions their
        ' two-byte codes point to.
        For n As Integer = 0 To LabelCount - 1
            LabelToWords(GetLabel(n), LabelGroup(n), LabelStart(n))
        Next
    End Sub

    ''' <summary>
    ''' A 12 x 12 glyph in 24 bytes: two bytes a row, top row first, the leftmost pixel in the high
    ''' bit. The character is drawn on a larger bitmap and the 12 x 12 square centred on its ink is
    ''' taken, so the font's line spacing does not push it out of the square.
    ''' </summary>
    Private Function Glyph(ByVal Ch As Char) As Byte()
        Dim G(23) As Byte
        ' The 24 x 24 canvas leaves room around a 12-pixel character, so its ink can be found
        ' before the 12 x 12 cut.
        Using Bmp As New Bitmap(24, 24), Gr As Graphics = Graphics.FromImage(Bmp), F As New Font("宋体", 12, FontStyle.Regular, GraphicsUnit.Pixel)
            Gr.Clear(Color.White)
            ' One bit per pixel with grid fitting draws pure black or white, so the brightness
            ' test below needs no anti-alias threshold.
            Gr.TextRenderingHint = Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
            Gr.DrawString(Ch, F, Brushes.Black, 4, 4, StringFormat.GenericTypographic)
            Dim X1 As Integer = 24, Y1 As Integer = 24, X2 As Integer = -1, Y2 As Integer = -1
            For y As Integer = 0 To 23
                For x As Integer = 0 To 23
                    If Bmp.GetPixel(x, y).GetBrightness() < 0.5 Then
                        X1 = Math.Min(X1, x) : X2 = Math.Max(X2, x)
                        Y1 = Math.Min(Y1, y) : Y2 = Math.Max(Y2, y)
                    End If
                Next
            Next
            ' A character with no ink, such as a space, gives 24 zero bytes.
            If X2 < 0 Then Return G
            ' Centres the square on the ink. Ink in columns 5 to 14 gives (5+14+1)\2 - 6 = 4, so
            ' columns 4 to 15 are taken.
            Dim X0 As Integer = (X1 + X2 + 1) \ 2 - 6, Y0 As Integer = (Y1 + Y2 + 1) \ 2 - 6
            For y As Integer = 0 To 11
                For x As Integer = 0 To 11
                    If X0 + x >= 0 AndAlso X0 + x < 24 AndAlso Y0 + y >= 0 AndAlso Y0 + y < 24 AndAlso Bmp.GetPixel(X0 + x, Y0 + y).GetBrightness() < 0.5 Then
                        ' Pixel x of row y sets bit 7 - (x Mod 8) of byte 2y + x\8; x = 9 sets
                        ' &H40 in byte 2y+1. The low four bits of each row's second byte stay
                        ' zero.
                        G(2 * y + x \ 8) = G(2 * y + x \ 8) Or CByte(&H80 >> (x Mod 8))
                    End If
                Next
            Next
        End Using
        Return G
    End Function

    ''' <summary>
    ''' Clears the character flash ahead of Cases 11 and 12: function 9, step 0, on the string area
    ''' and on the glyph area.
    ''' </summary>
    Public Sub ClrFlashZK()
        ' Cleared here so one failed run does not block the next cycle.
        ZK.WriteChineseFail = False
        Common.ProgressBar.Visible = True
        Common.ProgressBar.Value = 5
        ' OrElse sends the glyph-area clear only if the string-area clear succeeded; either
        ' failure sets the flag.
        If Not ReadWritePic(ModAddr, 9, ZK.MainotherString_Addr, 0) OrElse Not ReadWritePic(ModAddr, 9, ZK.Chinese_Addr, 0) Then ZK.WriteChineseFail = True
    End Sub

    ''' <summary>
    ''' Writes the glyphs in ZK.ByteNum to the glyph area as WritePicture writes the picture: step
    ''' 1, a pause, the data with function 10, step 2. Sets ZK.WriteChineseFail on failure, or when
    ''' ClrFlashZK failed.
    ''' </summary>
    Public Sub WriteFlashZK()
        ' A failed ClrFlashZK sends nothing here but still shows the failure message.
        If ZK.WriteChineseFail Then GoTo Fail
        ZK.WritingZK = True
        If Not ReadWritePic(ModAddr, 9, ZK.Chinese_Addr, 1) Then GoTo Fail
        Threading.Thread.Sleep(2000)
        ' The byte count is half the hex length of ZK.ByteNum, and the progress bar moves from 10
        ' to 80.
        If Not ReadWritePic(ModAddr, 10, ZK.Chinese_Addr, Len(ZK.ByteNum) / 2, ZK.ByteNum, 10, 80) Then GoTo Fail
        If Not ReadWritePic(ModAddr, 9, ZK.Chinese_Addr, 2) Then GoTo Fail
        ZK.WritingZK = False
        Exit Sub
Fail:
        ZK.WritingZK = False
        ZK.WriteChineseFail = True
        Common.ProgressBar.Visible = False
        MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
    End Sub

    ''' <summary>
    ''' Writes the character table where Case 13 reads it: the four counts at 20000 and the codes of
    ''' the four sections from 20004, as one block with function 10. A failure restarts the cycle
    ''' and leaves ZK.WriteChineseFail set, so WriteFlashString does not run on it.
    ''' </summary>
    Public Sub WriteUcode()
        ' Each count becomes four hex digits, 26 giving "001A". The code strings follow in the
        ' order HZ, OHZ, OASC, Label.
        Dim Str As String = Right("000" & Hex(ZK.ZK_Num_HZ), 4) & Right("000" & Hex(ZK.ZK_Num_OHZ), 4) &
            Right("000" & Hex(ZK.ZK_Num_OASC), 4) & Right("000" & Hex(ZK.ZK_Num_Label), 4) &
            ZK.StrWordUcode & ZK.OtherStrWordUcode & ZK.OtherStrAscUcode & ZK.LabelStrWordUcode
        If Not ReadWritePic(ModAddr, 10, ZK.ChineseUcode_Addr, Len(Str) / 2, Str, 80, 90) Then
            WorkNum = 0
            ZK.WriteChineseFail = True
            Common.ProgressBar.Visible = False
            MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
        End If
    End Sub

    ''' <summary>
    ''' Writes the sixteen labels, as the words they now hold, to the string area that ClrFlashZK
    ''' cleared: step 1, a pause, the data with function 10, step 2.
    ''' </summary>
    Public Sub WriteFlashString()
        ' A failure flag left by an earlier step is consumed here, so the next cycle starts clear,
        ' and nothing is written.
        If ZK.WriteChineseFail Then
            ZK.WriteChineseFail = False
            Exit Sub
        End If
        ZK.WritingLang = True
        Dim Str As New System.Text.StringBuilder
        For n As Integer = 0 To LabelCount - 1
            For i As Integer = LabelStart(n) To LabelStart(n) + 9
                ' Sixteen labels of ten words, four hex digits each, give 640 characters, that is
                ' 320 bytes sent as six 48-byte frames and one of 32.
                Str.Append(Right("000" & Hex(LabelGroup(n).ConfigList(i).IndataValue), 4))
            Next
        Next
        Dim Ok As Boolean = ReadWritePic(ModAddr, 9, ZK.MainotherString_Addr, 1)
        If Ok Then
            Threading.Thread.Sleep(2000)
            ' AndAlso skips step 2 when the data write fails, so Ok reports the first step that
            ' failed.
            Ok = ReadWritePic(ModAddr, 10, ZK.MainotherString_Addr, Str.Length / 2, Str.ToString(), 90, 100) AndAlso ReadWritePic(ModAddr, 9, ZK.MainotherString_Addr, 2)
        End If
        ZK.WritingLang = False
        If Not Ok Then
            WorkNum = 0
            Common.ProgressBar.Visible = False
            MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
        End If
    End Sub

End Module
