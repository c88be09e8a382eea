' Stands in for the controller device: a Modbus RTU controller on one end of a pseudo-terminal
' pair made by socat (stubs/start-controller.sh). The program opens the other end as its COM port.
'
' Usage: ControllerSim <device-path> [settings-file]
'
' It holds 65536 holding registers, 65536 coils and the flash written by the custom functions 9
' and 10, and answers functions 3, 5, 6, 9 and 10 for its own slave address and for address 0
' (the program sends its writes to 0 and waits for the echo). Every answer comes from that
' memory, and every write changes it. Frames for other slaves, frames with a bad CRC and other
' functions get no answer.
Imports System.Globalization
Imports System.IO

Module ControllerSim

    ReadOnly Registers(65535) As UShort
    ReadOnly Coils(65535) As Boolean
    ' Flash written by function 10 at addresses from 65536 up: frame address -> data bytes.
    ReadOnly Flash As New Dictionary(Of Long, Byte())
    Dim SlaveAddr As Byte = 1

    ' The register table that function 10 writes are filling: the address of its first chunk and
    ' the address just past the last byte written so far.
    Dim TableStart As Long = -1
    Dim TableEnd As Long = -1

    Function Main(args As String()) As Integer
        If args.Length < 1 OrElse args.Length > 2 Then
            Console.Error.WriteLine("usage: ControllerSim <device-path> [settings-file]")
            Return 2
        End If
        If args.Length = 2 AndAlso Not LoadSettings(args(1)) Then Return 2

        ' socat has put the pseudo-terminal in raw mode. Reading and writing go through two
        ' unbuffered streams so that a reply leaves in one write.
        Using rx As New FileStream(args(0), FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1),
              tx As New FileStream(args(0), FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
            Say("controller on " & args(0) & ", slave address " & SlaveAddr)
            Dim pending As New List(Of Byte)
            Dim chunk(4095) As Byte
            Dim lastRead As Date = Date.UtcNow
            Do
                Dim n As Integer = rx.Read(chunk, 0, chunk.Length)
                If n <= 0 Then
                    Threading.Thread.Sleep(20)
                    Continue Do
                End If
                ' A request arrives whole or in quick pieces. Bytes left waiting for more than
                ' half a second belong to a broken frame.
                If pending.Count > 0 AndAlso (Date.UtcNow - lastRead).TotalMilliseconds > 500 Then
                    Say("dropped " & pending.Count & " stale bytes")
                    pending.Clear()
                End If
                lastRead = Date.UtcNow
                For i As Integer = 0 To n - 1
                    pending.Add(chunk(i))
                Next
                Serve(pending, tx)
            Loop
        End Using
    End Function

    ''' <summary>
    ''' Takes every complete frame off the front of pending and answers it. The length follows
    ''' from the function code (function 10 from its count byte); on an unknown function or a
    ''' bad CRC one byte is dropped and the search starts again.
    ''' </summary>
    Sub Serve(pending As List(Of Byte), tx As Stream)
        Do While pending.Count >= 2
            Dim length As Integer
            Select Case pending(1)
                Case 3, 5, 6
                    length = 8
                Case 9
                    length = 10
                Case 10
                    If pending.Count < 7 Then Exit Do
                    length = 9 + pending(6)
                Case Else
                    pending.RemoveAt(0)
                    Continue Do
            End Select
            If pending.Count < length Then Exit Do
            Dim frame As Byte() = pending.GetRange(0, length).ToArray()
            Dim crc As Integer = Crc16(frame, length - 2)
            If frame(length - 2) <> (crc And &HFF) OrElse frame(length - 1) <> (crc >> 8) Then
                pending.RemoveAt(0)
                Continue Do
            End If
            pending.RemoveRange(0, length)
            If frame(0) <> 0 AndAlso frame(0) <> SlaveAddr Then
                Say("slave " & frame(0) & " fn" & frame(1) & ": not this controller, ignored")
                Continue Do
            End If
            Dim reply As Byte() = Answer(frame)
            ' The program takes a reply only when all of it is waiting, so it goes out in one write.
            tx.Write(reply, 0, reply.Length)
            tx.Flush()
        Loop
    End Sub

    Function Answer(f As Byte()) As Byte()
        Dim head As String = "slave " & f(0) & " fn" & f(1) & ": "
        Select Case f(1)
            Case 3
                Dim start As Integer = Word(f, 2)
                Dim count As Integer = Word(f, 4)
                Say(head & "read at " & start & ", count " & count)
                If count > 125 OrElse start + count > 65536 Then Return Fault(f, 2)
                Dim r(2 + 2 * count) As Byte
                r(0) = f(0)
                r(1) = 3
                r(2) = CByte(2 * count)
                For i As Integer = 0 To count - 1
                    r(3 + 2 * i) = CByte(Registers(start + i) >> 8)
                    r(4 + 2 * i) = CByte(Registers(start + i) And &HFF)
                Next
                Return WithCrc(r)
            Case 5
                Dim coil As Integer = Word(f, 2)
                Dim value As Integer = Word(f, 4)
                Say(head & "coil " & coil & If(value = &HFF00, " on", If(value = 0, " off", " value 0x" & value.ToString("X4"))))
                If value <> &HFF00 AndAlso value <> 0 Then Return Fault(f, 3)
                Coils(coil) = (value = &HFF00)
                Return f
            Case 6
                Dim register As Integer = Word(f, 2)
                Registers(register) = CUShort(Word(f, 4))
                Say(head & "register " & register & " = " & Registers(register))
                Return f
            Case 9
                ' Flash control step: 0 erases, 1 enables writing, 2 ends the write.
                Dim address As Long = Address32(f)
                Dim stepCode As Integer = Word(f, 6)
                Dim note As String = ""
                If stepCode = 0 Then
                    ' Erase the 128 KiB sector that starts at the address.
                    For Each key As Long In Flash.Keys.ToList()
                        If key >= address AndAlso key < address + &H20000 Then Flash.Remove(key)
                    Next
                ElseIf stepCode = 2 Then
                    Dim stored As Long = 0
                    Do While Flash.ContainsKey(address + stored)
                        stored += Flash(address + stored).Length
                    Loop
                    note = ", " & stored & " bytes stored from there"
                End If
                Say(head & "flash 0x" & address.ToString("X8") & " step " & stepCode & note)
                Return FlashReply(f, address)
            Case Else
                ' Function 10: block write. Below 65536 the address is a register table.
                Dim address As Long = Address32(f)
                Dim data(f(6) - 1) As Byte
                Array.Copy(f, 7, data, 0, data.Length)
                If address < 65536 Then
                    Say(head & "table " & address & ", " & data.Length & " bytes")
                    StoreTable(address, data)
                Else
                    Say(head & "flash 0x" & address.ToString("X8") & ", " & data.Length & " bytes")
                    Flash(address) = data
                End If
                Return FlashReply(f, address)
        End Select
    End Function

    ''' <summary>
    ''' Reply to function 9 or 10. Two callers wait for different lengths:
    ''' Mod_WriteFont.ReadWriteDataShow (HEM4300RCU) waits for 8 bytes for both functions: slave,
    ''' function, the 32-bit address, CRC (it compares bytes 0, 1, 4 and 5).
    ''' ReadWritePic (HEM4100's start-up picture and character writes) waits for 10 bytes for
    ''' function 9 (the request echoed, CRC checked) and 9 bytes for function 10 (the request up to
    ''' its count byte, then CRC).
    ''' The frames carry nothing else to tell them apart, so the target address decides:
    ''' ReadWritePic writes the flash block 0x08030000-0x0803FFFF and the character table at
    ''' 20000, below 30000; Mod_WriteFont writes flash outside that block and the tables at 30004
    ''' and 32000.
    ''' </summary>
    Function FlashReply(f As Byte(), address As Long) As Byte()
        Dim length As Integer = 8
        If (address >= &H8030000 AndAlso address <= &H803FFFF) OrElse address < 30000 Then
            length = If(f(1) = 9, 10, 9)
        End If
        Dim r(length - 3) As Byte
        Array.Copy(f, r, length - 2)
        Return WithCrc(r)
    End Function

    ''' <summary>
    ''' Stores a function 10 block at a register address as big-endian words. A long table goes
    ''' out in chunks whose address advances by the bytes already sent, so a chunk that lands
    ''' inside or right after the table being written continues it: its bytes go to
    ''' TableStart + (byte offset) / 2.
    ''' </summary>
    Sub StoreTable(address As Long, data As Byte())
        If TableStart < 0 OrElse address < TableStart OrElse address > TableEnd Then
            TableStart = address
            TableEnd = address
        End If
        TableEnd = Math.Max(TableEnd, address + data.Length)
        For i As Integer = 0 To data.Length - 1
            Dim offset As Long = address - TableStart + i
            Dim register As Long = TableStart + offset \ 2
            If register > 65535 Then Exit For
            If offset Mod 2 = 0 Then
                Registers(register) = CUShort((Registers(register) And &HFF) Or (CInt(data(i)) << 8))
            Else
                Registers(register) = CUShort((Registers(register) And &HFF00) Or data(i))
            End If
        Next
    End Sub

    ''' <summary>Modbus exception reply: function with its high bit set, then the code.</summary>
    Function Fault(f As Byte(), code As Byte) As Byte()
        Say("  answered with exception " & code)
        Return WithCrc(New Byte() {f(0), CByte(f(1) Or &H80), code})
    End Function

    Function Word(f As Byte(), at As Integer) As Integer
        Return (CInt(f(at)) << 8) Or f(at + 1)
    End Function

    Function Address32(f As Byte()) As Long
        Return (CLng(f(2)) << 24) Or (CLng(f(3)) << 16) Or (CLng(f(4)) << 8) Or f(5)
    End Function

    ''' <summary>Modbus CRC-16 (polynomial 0xA001, start 0xFFFF) of the first count bytes.</summary>
    Function Crc16(data As Byte(), count As Integer) As Integer
        Dim crc As Integer = &HFFFF
        For i As Integer = 0 To count - 1
            crc = crc Xor data(i)
            For b As Integer = 1 To 8
                If (crc And 1) <> 0 Then
                    crc = (crc >> 1) Xor &HA001
                Else
                    crc >>= 1
                End If
            Next
        Next
        Return crc
    End Function

    ''' <summary>The body followed by its CRC, low byte first.</summary>
    Function WithCrc(body As Byte()) As Byte()
        Dim crc As Integer = Crc16(body, body.Length)
        Dim r(body.Length + 1) As Byte
        body.CopyTo(r, 0)
        r(body.Length) = CByte(crc And &HFF)
        r(body.Length + 1) = CByte(crc >> 8)
        Return r
    End Function

    ''' <summary>
    ''' Reads the settings file. Each line is one of
    '''   address value [value ...]   values for consecutive registers from address
    '''   slave N                     the slave address (1-247, default 1)
    '''   coil N value                coil N off (0) or on (1)
    ''' Numbers are decimal or hex with 0x; a register value may be negative (-32768 and up),
    ''' stored as two's complement. # starts a comment.
    ''' </summary>
    Function LoadSettings(path As String) As Boolean
        Dim lineNo As Integer = 0
        For Each line As String In File.ReadAllLines(path)
            lineNo += 1
            Dim text As String = line
            If text.IndexOf("#"c) >= 0 Then text = text.Substring(0, text.IndexOf("#"c))
            Dim words As String() = text.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            If words.Length = 0 Then Continue For
            Try
                Select Case words(0).ToLowerInvariant()
                    Case "slave"
                        If words.Length <> 2 Then Throw New FormatException()
                        SlaveAddr = CByte(Number(words(1), 1, 247))
                    Case "coil"
                        If words.Length <> 3 Then Throw New FormatException()
                        Coils(CInt(Number(words(1), 0, 65535))) = Number(words(2), 0, 1) = 1
                    Case Else
                        If words.Length < 2 Then Throw New FormatException()
                        Dim address As Long = Number(words(0), 0, 65535)
                        If address + words.Length - 1 > 65536 Then Throw New OverflowException()
                        For i As Integer = 1 To words.Length - 1
                            Registers(CInt(address) + i - 1) = CUShort(Number(words(i), -32768, 65535) And &HFFFF)
                        Next
                End Select
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
                Console.Error.WriteLine(path & ":" & lineNo & ": cannot read """ & line.Trim() & """")
                Return False
            End Try
        Next
        Return True
    End Function

    Function Number(word As String, low As Long, high As Long) As Long
        Dim v As Long
        If word.StartsWith("0x", StringComparison.OrdinalIgnoreCase) Then
            v = Long.Parse(word.Substring(2), NumberStyles.AllowHexSpecifier, CultureInfo.InvariantCulture)
        Else
            v = Long.Parse(word, NumberStyles.AllowLeadingSign, CultureInfo.InvariantCulture)
        End If
        If v < low OrElse v > high Then Throw New OverflowException()
        Return v
    End Function

    ''' <summary>One line to stdout; a reader that has gone away does not stop the controller.</summary>
    Sub Say(text As String)
        Try
            Console.WriteLine(text)
            Console.Out.Flush()
        Catch ex As IOException
        End Try
    End Sub

End Module
