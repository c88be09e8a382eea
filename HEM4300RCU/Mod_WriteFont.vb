' Moves text, fonts and pictures between this editor and the controller. Labels are packed into
' and out of 16-bit configuration words as UTF-8. Characters outside the ranges the controller
' already shows are collected into Unicode lists, and glyph data, string tables, code lists and
' 480×272 pictures are uploaded as block writes. Most transfers go through ReadWriteDataShow,
' which frames a request, sends it over USB HID or the serial port, waits for the reply, retries
' and moves the progress bar. Block uploads keep one order: command 9 with length 0, then 1, a
' function-10 write padded to 32-byte units, then command 9 with length 2. The module lists are
' shared state that ReadAllUnicode fills from the controller, so it should run before addUnicode
' or WriteFont compare against them.
Imports SmartGenHEM
Imports HEM4300RCU.ParaSet_HEM4300RCU

Module Mod_WriteFont
    ''' <summary>
    ''' Codes in the controller's normal table, read from register 35000 by ReadAllUnicode;
    ''' addUnicode treats any code found here as already displayable and never collects it.
    ''' </summary>
    Public Unicode_Contr_Normal As New List(Of UInt16)
    ''' <summary>
    ''' Codes the controller lists from register 30004 (&amp;H7534), with their count at 30001; a
    ''' code here still goes into Unicode_New but does not raise Flag_WriteNewWord.
    ''' </summary>
    Public Unicode_Contr_New As New List(Of UInt16)
    ''' <summary>
    ''' Codes collected by addUnicode for upload; WriteFont clears it first, then sends it as the
    ''' new code list after the glyphs.
    ''' </summary>
    Public Unicode_New As New List(Of UInt16)
    ''' <summary>
    ''' Raised when a collected code is in neither controller list; WriteFont returns without
    ''' writing anything while it stays False.
    ''' </summary>
    Public Flag_WriteNewWord As Boolean
    'ZiKu
    Public Unicode_Contr_ZiKu As New List(Of UInt16)
    ''' <summary>
    ''' Code list that WriteLongZiKu writes to Unicode_ZiKu_Addr, with its count written to register
    ''' 30002 (&amp;H7532).
    ''' </summary>
    Public Unicode_ZiKu_New As New List(Of UInt16)
    'Addr
    Public Const Unicode_Normal_Addr As UInt64 = 35000
    Public Const Unicode_New_Addr As UInt64 = 30000
    Public Const Unicode_ZiKu_Addr As UInt64 = 32000
    ''' <summary>
    ''' Strings that WriteLongZiKu and WriteLongZiKuNew pack into a pointer table. Each string is
    ''' trimmed before it is encoded.
    ''' </summary>
    Public ZiKu_StrList As New List(Of String)
    ''' <summary>
    ''' When True, WriteLongZiKu also uploads glyphs and the ZiKu code list after the string table.
    ''' </summary>
    Public Flag_WriteNewZiKu As Boolean

    ''' <summary>
    ''' Reads up to Length words from Start and joins their bytes in BitConverter order, the same
    ''' order string2Config packs them in. The bytes are then decoded as UTF-8 and trimmed, and an
    ''' unused (zero) first word gives "".
    ''' </summary>
    Public Function stringFromConfig(ByRef Config As BigConfig, ByVal Start As Short, Optional ByVal Length As Short = 15, Optional fromModValue As Boolean = False) As String
        Dim str As String = ""
        Dim lst As New List(Of Byte)
        For i As Integer = 0 To Length - 1
            Dim value As UInt16
            ' fromModValue picks the value the controller holds (ModValue); otherwise the edited
            ' value (IndataValue) is read.
            If fromModValue Then
                value = Config.ConfigList(Start + i).ModValue
            Else
                value = Config.ConfigList(Start + i).IndataValue
            End If
            Dim bts() As Byte = BitConverter.GetBytes(value)
            ' A zero first byte ends the text before this word, and a zero second byte ends it
            ' after the first byte. Example: "Hi!" packed as (48,69),(21,00) reads both bytes of
            ' word one, then 21 and stops.
            If bts(0) = 0 Then
                Exit For
            Else
                If bts(1) = 0 Then
                    lst.Add(bts(0))
                    Exit For
                Else
                    lst.AddRange(bts)
                End If
            End If
        Next

        ' Bytes are collected raw before decoding, so a multibyte character that string2Config
        ' split across two words is rejoined intact.
        Dim myutf As New System.Text.UTF8Encoding
        str = myutf.GetString(lst.ToArray)
        str = str.Trim
        Return str
    End Function

    ''' <summary>
    ''' Writes str into Length words of IndataValue from Start as zero-padded UTF-8. It is the
    ''' inverse of stringFromConfig, and a Nothing string leaves the words untouched.
    ''' </summary>
    Public Sub string2Config(ByVal str As String, ByRef Config As BigConfig, ByVal Start As Short, Optional ByVal Length As Short = 15)
        If str Is Nothing Then Exit Sub
        str = str.Trim   'UTF-8 one char：0-127:one Byte; other：2-3 Bytes
        'UTF-8 will be transferred to Unicode as wholly
        'Write = UTF-8: example 2 Bytes; 3 Bytes
        Dim UTF8Bytes() As Byte
        'Store string values- all list to write they
        Dim AllList As New List(Of Byte)
        Dim myutf As New System.Text.UTF8Encoding
        Dim tmpstr As String
        ' Each character is encoded on its own (Mid is 1-based), so a multibyte character is
        ' either stored whole or dropped, never cut.
        For i As UInt16 = 1 To str.Length
            tmpstr = Mid(str, i, 1)
            UTF8Bytes = myutf.GetBytes(tmpstr)
            ' At most Length*2-1 bytes are kept, so at least one zero byte always follows the
            ' text. Example: with Length 15 (30 bytes), nine 3-byte characters take 27 bytes, and
            ' a tenth would reach 30 and is dropped.
            If UTF8Bytes.Length + AllList.Count >= Length * 2 Then
                Exit For
            Else
                AllList.AddRange(UTF8Bytes)
            End If
        Next
        'fill '\0' to end
        For i As UInt16 = AllList.Count + 1 To Length * 2
            AllList.Add(0)
        Next
        ' Byte pairs become words in BitConverter order, matching GetBytes in stringFromConfig so
        ' a label round-trips.
        For w As Integer = 0 To Length - 1
            Config.ConfigList(Start + w).IndataValue = BitConverter.ToUInt16(AllList.ToArray, w * 2)
        Next
    End Sub

    ''' <summary>
    ''' Fills Config_string from the edited settings. Every label is 15 words of UTF-8: sensors at
    ''' +34 of their blocks, inputs at +6 of their 21-word blocks, maintenance items at +13 of their
    ''' 28-word blocks from 10; the module description takes Module 25-44.
    ''' </summary>
    Public Sub Get_Config_string()
        With Config_string
            ' The module description spans 20 words (40 bytes). The other labels use 15 words (30
            ' bytes).
            .模块描述 = stringFromConfig(BigConfig_Module, 25, 20)
            .传感器3字符串 = SensorLabel(3, False)
            .传感器4字符串 = SensorLabel(4, False)
            .传感器5字符串 = SensorLabel(5, False)
            .传感器6字符串 = SensorLabel(6, False)
            .传感器7字符串 = SensorLabel(7, False)
            .传感器8字符串 = SensorLabel(8, False)
            .传感器9字符串 = SensorLabel(9, False)
            .传感器10字符串 = SensorLabel(10, False)
            .开关量输入口1显示字符串 = InputLabel(1, False)
            .开关量输入口2显示字符串 = InputLabel(2, False)
            .开关量输入口3显示字符串 = InputLabel(3, False)
            .开关量输入口4显示字符串 = InputLabel(4, False)
            .开关量输入口5显示字符串 = InputLabel(5, False)
            .开关量输入口6显示字符串 = InputLabel(6, False)
            .开关量输入口7显示字符串 = InputLabel(7, False)
            .开关量输入口8显示字符串 = InputLabel(8, False)
            .维护1标签 = MaintainLabel(1, False)
            .维护2标签 = MaintainLabel(2, False)
            .维护3标签 = MaintainLabel(3, False)
            .维护4标签 = MaintainLabel(4, False)
            .维护5标签 = MaintainLabel(5, False)
            .维护6标签 = MaintainLabel(6, False)
            .维护7标签 = MaintainLabel(7, False)
            .维护8标签 = MaintainLabel(8, False)
            .维护9标签 = MaintainLabel(9, False)
            .维护10标签 = MaintainLabel(10, False)
            .维护11标签 = MaintainLabel(11, False)
            .维护12标签 = MaintainLabel(12, False)
            .维护13标签 = MaintainLabel(13, False)
            .维护14标签 = MaintainLabel(14, False)
            .维护15标签 = MaintainLabel(15, False)
        End With
    End Sub

    ''' <summary>
    ''' Fills Monitor_string the same way from the values the controller holds (ModValue).
    ''' </summary>
    Public Sub Get_Monitor_string()
        With Monitor_string
            ' Same offsets as Get_Config_string, but read from ModValue, so comparing
            ' Monitor_string with Config_string shows which labels differ from the controller.
            .模块描述 = stringFromConfig(BigConfig_Module, 25, 20, True)
            .传感器3字符串 = SensorLabel(3, True)
            .传感器4字符串 = SensorLabel(4, True)
            .传感器5字符串 = SensorLabel(5, True)
            .传感器6字符串 = SensorLabel(6, True)
            .传感器7字符串 = SensorLabel(7, True)
            .传感器8字符串 = SensorLabel(8, True)
            .传感器9字符串 = SensorLabel(9, True)
            .传感器10字符串 = SensorLabel(10, True)
            .开关量输入口1显示字符串 = InputLabel(1, True)
            .开关量输入口2显示字符串 = InputLabel(2, True)
            .开关量输入口3显示字符串 = InputLabel(3, True)
            .开关量输入口4显示字符串 = InputLabel(4, True)
            .开关量输入口5显示字符串 = InputLabel(5, True)
            .开关量输入口6显示字符串 = InputLabel(6, True)
            .开关量输入口7显示字符串 = InputLabel(7, True)
            .开关量输入口8显示字符串 = InputLabel(8, True)
            .维护1标签 = MaintainLabel(1, True)
            .维护2标签 = MaintainLabel(2, True)
            .维护3标签 = MaintainLabel(3, True)
            .维护4标签 = MaintainLabel(4, True)
            .维护5标签 = MaintainLabel(5, True)
            .维护6标签 = MaintainLabel(6, True)
            .维护7标签 = MaintainLabel(7, True)
            .维护8标签 = MaintainLabel(8, True)
            .维护9标签 = MaintainLabel(9, True)
            .维护10标签 = MaintainLabel(10, True)
            .维护11标签 = MaintainLabel(11, True)
            .维护12标签 = MaintainLabel(12, True)
            .维护13标签 = MaintainLabel(13, True)
            .维护14标签 = MaintainLabel(14, True)
            .维护15标签 = MaintainLabel(15, True)
        End With
    End Sub

    ' Sensor N (2-10) starts at 57 + 49 * (N - 2).
    Private Function SensorLabel(ByVal N As Integer, ByVal fromModValue As Boolean) As String
        ' The label starts 34 words into the sensor's block. Example: N=3 gives 57+49+34 = 140, so
        ' words 140-154; N=10 gives 483-497.
        Return stringFromConfig(BigConfig_Sensor, 57 + 49 * (N - 2) + 34, 15, fromModValue)
    End Function

    Private Function InputLabel(ByVal N As Integer, ByVal fromModValue As Boolean) As String
        ' With 21-word blocks and a +6 offset, the 15 label words fill the rest of each block.
        ' Example: N=1 uses 6-20 and N=8 uses 153-167.
        Return stringFromConfig(BigConfig_Input, 21 * (N - 1) + 6, 15, fromModValue)
    End Function

    ' The same words Frm_Maintain writes with string2Config (23, 51, 79 ...).
    Private Function MaintainLabel(ByVal N As Integer, ByVal fromModValue As Boolean) As String
        ' Blocks of 28 words follow a 10-word lead-in, and the label takes block words 13-27.
        ' Example: N=15 gives 10+392+13 = 415, so words 415-429.
        Return stringFromConfig(BigConfig_Maintenance, 10 + 28 * (N - 1) + 13, 15, fromModValue)
    End Function

    ''' <summary>
    ''' Trims a text box (late-bound through sender.Text and SelectionStart) so its UTF-8 form stays
    ''' at most MaxByte-1 bytes. That is the same limit string2Config keeps for 15 words when
    ''' MaxByte is 30. The caret is then moved to the end.
    ''' </summary>
    Public Sub ChkTxtMaxByte_UTF8(ByVal sender As Object, Optional ByVal MaxByte As Integer = 30)
        Dim mybyte = System.Text.Encoding.UTF8.GetBytes(sender.Text)
        ' Text below MaxByte-1 bytes is left alone. Only at or above the limit are prefixes
        ' measured.
        If mybyte.Length >= MaxByte - 1 Then
            Dim i As Integer, clen As Integer
            ' The scan starts at MaxByte\3 characters, since each character here is 1 to 3 bytes.
            ' Example, MaxByte 30: 12 three-byte characters give a 10-character prefix of 30
            ' bytes, which is >= 30, so 9 characters (27 bytes) are kept.
            For i = (MaxByte \ 3) To MaxByte - 1
                '20140710  GB18030 only fit for 2 bytes for one chinese char
                clen = System.Text.Encoding.UTF8.GetBytes(Left(sender.Text, i)).Length
                ' An exact fit is kept. Example: 35 ASCII characters reach 29 bytes at i=29, so 29
                ' characters stay.
                If clen = MaxByte - 1 Then  'exit and not change ( >
                    sender.Text = Left(sender.Text, i)
                    sender.SelectionStart = sender.Text.Length
                    Exit Sub
                ElseIf clen >= MaxByte Then
                    sender.Text = Left(sender.Text, i - 1)
                    sender.SelectionStart = sender.Text.Length
                    Exit Sub
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Collects the characters of one label that the controller cannot yet show. Codes are added to
    ''' Unicode_New at most once and in the order met, and Flag_WriteNewWord is raised for codes in
    ''' neither controller list. Nothing and empty strings are skipped.
    ''' </summary>
    Public Sub addUnicode(ByVal str As String)
        'add Unicode, unicodes will be sorted for each
        If str Is Nothing Then Exit Sub
        If str.Length = 0 Then Exit Sub

        Dim i As Integer = 0
        str = str.Trim 'UTF-8 one char：0-127:one Byte; other：2-3 Bytes
        ' Works per UTF-16 code unit, so a character outside the 16-bit range is seen as two
        ' separate units.
        For i = 0 To str.Length - 1
            'short:0-65535, Unicode 
            Dim ushChar As UInt16 = AscW(str.Chars(i))
            If PDFix_Char(ushChar) Then 'Include Chinese serials chars (now only check 0-255 and Chinese serials）
                Continue For
            Else
                ' Codes already in Unicode_Contr_New do not raise the flag, so a label made only
                ' of such codes leaves WriteFont with nothing to do.
                If ushChar > 255 And Unicode_Contr_Normal.IndexOf(ushChar) < 0 And Unicode_Contr_New.IndexOf(ushChar) < 0 Then
                    Flag_WriteNewWord = True
                End If
                ' Example: a code present in Unicode_Contr_New but not in Unicode_Contr_Normal is
                ' still added here, so it stays in the list WriteFont rewrites.
                If ushChar > 255 And Unicode_Contr_Normal.IndexOf(ushChar) < 0 And Unicode_New.IndexOf(ushChar) < 0 Then
                    Unicode_New.Add(ushChar)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns True for codes whose glyphs need no upload: 0-255 plus the Cyrillic, Hebrew, Thai
    ''' and Arabic blocks and Arabic presentation forms. CJK ideographs fall outside every range, so
    ''' they return False and are collected by addUnicode.
    ''' </summary>
    Public Function PDFix_Char(tmpUshort As UInt16) As Boolean
        'Include Chinese serials chars
        If tmpUshort >= 0 And tmpUshort <= 255 Then Return True
        If tmpUshort >= &HE00 And tmpUshort <= &HE7F Then Return True
        If tmpUshort >= &H400 And tmpUshort <= &H52F Then Return True 'Russian
        If tmpUshort >= &H590 And tmpUshort <= &H5FF Then Return True 'Hebrew
        If tmpUshort >= &H600 And tmpUshort <= &H6FF Then Return True
        If tmpUshort >= &H750 And tmpUshort <= &H77F Then Return True
        If tmpUshort >= &HFB50 And tmpUshort <= &HFDFF Then Return True
        If tmpUshort >= &HFE70 And tmpUshort <= &HFEFF Then Return True
        Return False
    End Function

    ''' <summary>
    ''' Uploads glyphs and the new code list. Normally the codes come from the labels; with
    ''' isRestoreStandardCharDB they are the controller's own New and ZiKu lists, and the code list
    ''' is not rewritten. Returns True also when there is nothing to write, and False on any failed
    ''' exchange or exception.
    ''' </summary>
    Public Function WriteFont(Optional ByVal isRestoreStandardCharDB As Boolean = False) As Boolean
        Try
            Dim FontEntiList As List(Of FontEntity)
            Dim Bytes() As Byte
            Dim str As String = ""
            Unicode_New.Clear()
            Flag_WriteNewWord = False
            'To fix Chinese,three Tailandes,one to now code,other last version data write this time １００，data is enough,so this time not need write new char and modify ,only this change bug
            'otherdata use origin data  
            If Not isRestoreStandardCharDB Then
                ' For controller version 30 and later no codes are collected, so Flag_WriteNewWord
                ' stays False and the call returns True at once.
                If common.CurVersion >= 30 Then
                Else
                    AddStrtoUnicode()
                End If
            Else
                ' Restore mode rebuilds glyphs for everything the controller lists, so the flag is
                ' forced and no label is scanned.
                Flag_WriteNewWord = True
                Unicode_New.AddRange(Unicode_Contr_New)
                Unicode_New.AddRange(Unicode_Contr_ZiKu)
            End If
            If Not Flag_WriteNewWord Then Return True

            Dim Unicode_New2 As New List(Of UInt16)
            If Not isRestoreStandardCharDB Then
                'NEW AND ZIKU
                If Unicode_Contr_ZiKu.Count > 0 Then
                    Unicode_New2 = Unicode_Contr_ZiKu.GetRange(0, Unicode_Contr_ZiKu.Count)
                    For Each myu As UInt16 In Unicode_New
                        If Unicode_New2.IndexOf(myu) < 0 Then Unicode_New2.Add(myu)
                    Next
                Else
                    Unicode_New2 = Unicode_New.GetRange(0, Unicode_New.Count)
                End If
            Else
                ' Here Unicode_New2 is the same list as Unicode_New, so the sort below also
                ' reorders it. In the other branch GetRange copies, and Unicode_New keeps the
                ' order addUnicode met the codes.
                Unicode_New2 = Unicode_New
                If Unicode_New2.Count = 0 Then Return True
            End If
            ' findFontChar receives the codes in ascending order, and generate lays out the glyph
            ' data for the &H8140000 area.
            Unicode_New2.Sort()
            FontEntiList = New List(Of FontEntity)
            FontEntiList = FontUtil.findFontChar(Unicode_New2)
            ' Finding no glyphs counts as success and sends nothing to the controller.
            If FontEntiList.Count = 0 Then Return True
            Bytes = FontUtil.generate(FontEntiList, &H8140000)  'Font ROM    
            ' Upload order: command 9 with length 0, a 50 ms pause, command 9 with length 1, and a
            ' 250 ms pause before the data. The progress ranges 0-10, 10-30 and 30-80 follow on
            ' from each other.
            If Not ReadWriteDataShow(0, 9, &H8140000, 0, Nothing, 0, 10) Then
                Return False
            End If
            Threading.Thread.Sleep(50)
            If Not ReadWriteDataShow(0, 9, &H8140000, 1, Nothing, 10, 30) Then
                Return False
            End If
            Threading.Thread.Sleep(250)

            ' Rounds up to a 32-byte multiple and always adds padding. Example: 100 bytes become
            ' 128, and 64 bytes become 96.
            Dim mybytes((Bytes.Length + (32 - (Bytes.Length Mod 32))) - 1) As Byte
            For i As Integer = 0 To Bytes.Length - 1
                mybytes(i) = Bytes(i)
            Next
            If Not ReadWriteDataShow(0, 10, &H8140000, mybytes.Length, mybytes, 30, 80) Then
                Return False
            End If
            Threading.Thread.Sleep(50)
            ' Command 9 with length 2 closes the block write.
            If Not ReadWriteDataShow(0, 9, &H8140000, 2, Nothing, -1, -1) Then
                Return False
            End If

            If Not isRestoreStandardCharDB Then
                '  2. change to 2 bytes
                Threading.Thread.Sleep(10)
                ' The list is written in Unicode_New's own order, which the copy in the normal
                ' branch left unsorted.
                Bytes = FontUtil.UshortListToBytes(Unicode_New, True)
                '1. The number is beyond that it must exceed 1 times
                If Not ReadWriteDataShow(0, 6, &H7531, Unicode_New.Count, Nothing, 80, 90) Then
                    Return False
                End If
                mybytes = New Byte((Bytes.Length + (32 - (Bytes.Length Mod 32))) - 1) {}
                For i As Integer = 0 To Bytes.Length - 1
                    mybytes(i) = Bytes(i)
                Next
                ' The codes go to 30004 (&H7534), where ReadAllUnicode reads the new list.
                If Not ReadWriteDataShow(0, 10, &H7534, mybytes.Length, mybytes, 90, 100) Then
                    Return False
                End If
                common.ComCmd.ReadUcode = True
            End If
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reloads the controller's three code lists and the display strings built from them, and
    ''' returns False as soon as any read fails. Each list is cleared first, so a zero count leaves
    ''' it empty.
    ''' </summary>
    Public Function ReadAllUnicode() As Boolean
        Dim Bsuccess As Boolean = False
        ' Reads 4 words from 30000, of which the first three are the counts of the normal, new and
        ' ZiKu lists.
        If Not ReadWriteDataShow(common.ModAddr, 3, Unicode_New_Addr, 4, Nothing, -1, -1) Then Return False
        Dim count_normal As UInt16 = InData(0)
        Dim count_new As UInt16 = InData(1)
        Dim count_ZiKu As UInt16 = InData(2)
        Unicode_Contr_Normal.Clear()
        If count_normal > 0 Then
            ' ReadWriteDataShow resizes InData to exactly the words read, so AddRange copies
            ' count_normal codes. Above 40 words (serial) or 93 (USB) the read is split into
            ' chunks.
            If Not ReadWriteDataShow(common.ModAddr, 3, Unicode_Normal_Addr, count_normal, Nothing, -1, -1) Then
                Return False
            End If
            Unicode_Contr_Normal.AddRange(InData)
        End If
        Dim Codestr As String = ""
        StrWord = ""
        StrWordUcode = ""
        For i As Integer = 0 To Unicode_Contr_Normal.Count - 1
            ' Adding &H10000 forces five hex digits, and Mid drops the leading 1 to give four
            ' zero-padded digits. Example: &H41 gives "10041", which becomes "0041".
            Codestr = Mid(Hex(Unicode_Contr_Normal.Item(i) + &H10000), 2, 4)
            StrWordUcode += Codestr
            ' ChrW gets the string "&h" plus the digits, which VB converts to the number before
            ' making the character.
            StrWord += ChrW("&h" + Codestr)
        Next

        Unicode_Contr_New.Clear()
        If count_new > 0 Then
            ' The new list is read from 30004 (&H7534), the address WriteFont writes it to.
            If Not ReadWriteData(common.ModAddr, 3, &H7534, count_new, 0) Then
                Return False
            End If
            Unicode_Contr_New.AddRange(InData)
        End If
        Codestr = ""
        MenuString = ""
        OtherStrWordUcode = ""
        ' MenuString holds the new codes as text, and OtherStrWordUcode their hex digits. The ZiKu
        ' digits are appended to OtherStrWordUcode below.
        For i As Integer = 0 To Unicode_Contr_New.Count - 1
            Codestr = Mid(Hex(Unicode_Contr_New.Item(i) + &H10000), 2, 4)
            OtherStrWordUcode += Codestr
            MenuString += ChrW("&h" + Codestr)
        Next

        Dim zikustr As String = ""
        For Each cod As UInt16 In Unicode_Contr_New
            zikustr += ChrW(cod)
        Next
        Unicode_Contr_ZiKu.Clear()
        If count_ZiKu > 0 Then
            ' &H7D00 is 32000, the same register as Unicode_ZiKu_Addr.
            If Not ReadWriteData(common.ModAddr, 3, &H7D00, count_ZiKu, 0) Then
                Return False
            End If
            Unicode_Contr_ZiKu.AddRange(InData)
            ZiKuStr = ""
            For i As Integer = 0 To Unicode_Contr_ZiKu.Count - 1
                Codestr = Mid(Hex(Unicode_Contr_ZiKu.Item(i) + &H10000), 2, 4) 'this can avoid fist data miss,if miss use this
                OtherStrWordUcode += Codestr
                ZiKuStr += ChrW("&h" + Codestr)
            Next
        End If
        Return True
    End Function
    ''' <summary>
    ''' Uploads ZiKu_StrList as a table of 4-byte string addresses followed by zero-terminated UTF-8
    ''' strings at &amp;H8160000. When Flag_WriteNewZiKu is set, it then also uploads glyphs and the
    ''' ZiKu code list. Returns False on any failed exchange or exception.
    ''' </summary>
    Public Function WriteLongZiKu() As Boolean
        Try
            'size = len(char*)+char*+len(char*)+char*+len(char*)+char*...
            Dim mySizeAddr As UInt32 = &H8160000
            Dim mySizeList As New List(Of Byte)
            Dim myStrList As New List(Of Byte)
            Dim myUTF8Bytes() As Byte
            Dim utf8 As New System.Text.UTF8Encoding()
            ' The addresses come first, so the strings start after 4 bytes per entry. Example: for
            ' "ab" and "c" the table is 8 bytes, and the pointers are &H8160008 and &H816000B (8
            ' plus "ab" and its zero).
            mySizeAddr += ZiKu_StrList.Count * 4
            Dim myStrAddr As UInt32 = mySizeAddr
            For Each mystr As String In ZiKu_StrList
                myUTF8Bytes = utf8.GetBytes(mystr.Trim())
                myStrList.AddRange(myUTF8Bytes)
                myStrList.Add(0)
                ' Each pointer is an absolute address, stored in BitConverter byte order.
                Dim b() As Byte = BitConverter.GetBytes(mySizeAddr)
                mySizeList.AddRange(b)
                mySizeAddr += myUTF8Bytes.Length + 1
            Next
            ' Same order as the font upload: command 9 with length 0, then 1, the padded block
            ' write, and command 9 with length 2.
            If Not ReadWriteDataShow(0, 9, &H8160000, 0, Nothing, 5, 10) Then    '空指令
                Return False
            End If
            Threading.Thread.Sleep(50)
            If Not ReadWriteDataShow(0, 9, &H8160000, 1, Nothing, 10, 15) Then
                Return False
            End If
            Threading.Thread.Sleep(250)

            mySizeList.AddRange(myStrList)
            ' The pointers go first, then the strings, padded up to a 32-byte multiple in the same
            ' way as the font data.
            Dim myByte((mySizeList.Count + (32 - (mySizeList.Count Mod 32))) - 1) As Byte
            For i As Integer = 0 To mySizeList.Count - 1
                myByte(i) = mySizeList.Item(i)
            Next
            If Not ReadWriteDataShow(0, 10, &H8160000, myByte.Length, myByte, 15, 60) Then
                Return False
            End If
            Threading.Thread.Sleep(50)
            Threading.Thread.Sleep(50)
            If Not ReadWriteDataShow(0, 9, &H8160000, 2, Nothing, -1, -1) Then
                Return False
            End If

            If Flag_WriteNewZiKu Then
                Dim AllZiKuStr = ""
                Dim Unicode_New2 As New List(Of UInt16)
                ' The glyph set is the ZiKu codes plus Unicode_Contr_New, so glyphs of the new
                ' list survive this rewrite of &H8140000.
                Unicode_New2 = Unicode_ZiKu_New.GetRange(0, Unicode_ZiKu_New.Count)
                If Unicode_Contr_New.Count > 0 Then
                    For Each myu As UInt16 In Unicode_Contr_New
                        If Unicode_New2.IndexOf(myu) < 0 Then Unicode_New2.Add(myu)
                    Next
                End If
                Unicode_New2.Sort()
                Dim FontEntiList As List(Of FontEntity)
                FontEntiList = New List(Of FontEntity)
                FontEntiList = FontUtil.findFontChar(Unicode_New2)
                ' With no glyphs found, the string table stays written but the code list and its
                ' count are not updated.
                If FontEntiList.Count = 0 Then Return True
                Dim Bytes() As Byte = FontUtil.generate(FontEntiList, &H8140000)  'Font ROM   
                If Not ReadWriteDataShow(0, 9, &H8140000, 0, Nothing, 60, 65) Then
                    Return False
                End If
                Threading.Thread.Sleep(50)
                If Not ReadWriteDataShow(0, 9, &H8140000, 1, Nothing, 65, 70) Then
                    Return False
                End If
                Threading.Thread.Sleep(250)

                myByte = New Byte((Bytes.Length + (32 - (Bytes.Length Mod 32))) - 1) {}
                For i As Integer = 0 To Bytes.Length - 1
                    myByte(i) = Bytes(i)
                Next
                If Not ReadWriteDataShow(0, 10, &H8140000, myByte.Length, myByte, 70, 90) Then
                    Return False
                End If
                Threading.Thread.Sleep(50)
                If Not ReadWriteDataShow(0, 9, &H8140000, 2, Nothing, -1, -1) Then
                    Return False
                End If
                Threading.Thread.Sleep(10)
                ' Only Unicode_ZiKu_New is listed, unsorted. Its count goes to 30002 through
                ' function 6, and ReadAllUnicode reads it from there as count_ZiKu.
                Bytes = FontUtil.UshortListToBytes(Unicode_ZiKu_New, True)
                If Not ReadWriteDataShow(0, 6, &H7532, Unicode_ZiKu_New.Count, Nothing, -1, -1) Then
                    Return False
                End If
                myByte = New Byte((Bytes.Length + (32 - (Bytes.Length Mod 32))) - 1) {}
                For i As Integer = 0 To Bytes.Length - 1
                    myByte(i) = Bytes(i)
                Next
                If Not ReadWriteDataShow(0, 10, Unicode_ZiKu_Addr, myByte.Length, myByte, 90, 100) Then
                    Return False
                End If
                common.ComCmd.ReadUcode = True
            End If
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same pointer table and write order as WriteLongZiKu, but at &amp;H90780000 and without the
    ''' glyph or code-list step.
    ''' </summary>
    Public Function WriteLongZiKuNew() As Boolean
        Try
            'size = len(char*)+char*+len(char*)+char*+len(char*)+char*...
            Dim mySizeAddr As UInt32 = &H90780000UI
            Dim mySizeList As New List(Of Byte)
            Dim myStrList As New List(Of Byte)
            Dim myUTF8Bytes() As Byte
            Dim utf8 As New System.Text.UTF8Encoding()
            mySizeAddr += ZiKu_StrList.Count * 4
            Dim myStrAddr As UInt32 = mySizeAddr
            For Each mystr As String In ZiKu_StrList
                myUTF8Bytes = utf8.GetBytes(mystr.Trim())
                myStrList.AddRange(myUTF8Bytes)
                myStrList.Add(0)
                Dim b() As Byte = BitConverter.GetBytes(mySizeAddr)
                mySizeList.AddRange(b)
                mySizeAddr += myUTF8Bytes.Length + 1
            Next
            If Not ReadWriteDataShow(0, 9, &H90780000UL, 0, Nothing, 5, 10) Then    '空指令
                Return False
            End If
            Threading.Thread.Sleep(50)
            If Not ReadWriteDataShow(0, 9, &H90780000UL, 1, Nothing, 10, 15) Then
                Return False
            End If
            Threading.Thread.Sleep(250)

            mySizeList.AddRange(myStrList)
            Dim myByte((mySizeList.Count + (32 - (mySizeList.Count Mod 32))) - 1) As Byte
            For i As Integer = 0 To mySizeList.Count - 1
                myByte(i) = mySizeList.Item(i)
            Next
            If Not ReadWriteDataShow(0, 10, &H90780000UL, myByte.Length, myByte, 15, 60) Then
                Return False
            End If
            Threading.Thread.Sleep(50)
            Threading.Thread.Sleep(50)
            If Not ReadWriteDataShow(0, 9, &H90780000UL, 2, Nothing, -1, -1) Then
                Return False
            End If
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Feeds the labels in Config_string to addUnicode: the module description, sensors 3 through
    ''' 8, inputs 1-8 and maintenance items 1-15. Config_string is used as last filled, so
    ''' Get_Config_string has to run first for current edits to count.
    ''' </summary>
    Private Sub AddStrtoUnicode()
        addUnicode(Config_string.模块描述)
        addUnicode(Config_string.传感器3字符串)
        addUnicode(Config_string.传感器4字符串)
        addUnicode(Config_string.传感器5字符串)
        addUnicode(Config_string.传感器6字符串)
        addUnicode(Config_string.传感器7字符串)
        addUnicode(Config_string.传感器8字符串)
        addUnicode(Config_string.开关量输入口1显示字符串)
        addUnicode(Config_string.开关量输入口2显示字符串)
        addUnicode(Config_string.开关量输入口3显示字符串)
        addUnicode(Config_string.开关量输入口4显示字符串)
        addUnicode(Config_string.开关量输入口5显示字符串)
        addUnicode(Config_string.开关量输入口6显示字符串)
        addUnicode(Config_string.开关量输入口7显示字符串)
        addUnicode(Config_string.开关量输入口8显示字符串)
        'remark
        addUnicode(Config_string.维护1标签)
        addUnicode(Config_string.维护2标签)
        addUnicode(Config_string.维护3标签)
        addUnicode(Config_string.维护4标签)
        addUnicode(Config_string.维护5标签)
        addUnicode(Config_string.维护6标签)
        addUnicode(Config_string.维护7标签)
        addUnicode(Config_string.维护8标签)
        addUnicode(Config_string.维护9标签)
        addUnicode(Config_string.维护10标签)
        addUnicode(Config_string.维护11标签)
        addUnicode(Config_string.维护12标签)
        addUnicode(Config_string.维护13标签)
        addUnicode(Config_string.维护14标签)
        addUnicode(Config_string.维护15标签)

    End Sub

    ''' <summary>
    ''' Rebuilds the glyph area from the controller's own lists. It reads them, calls WriteFont in
    ''' restore mode, then reads them again so the strings reflect the result. WorkNum is set to 0
    ''' on failure.
    ''' </summary>
    Public Sub RestoreCharDB()
        common.ProgressBar.Value = 10
        common.ProgressBar.Visible = True
        If Not ReadAllUnicode() Then
            WorkNum = 0
            Exit Sub
        End If

        ' WriteFont(True) does not rewrite the code lists, so the reread below returns the same
        ' codes.
        If Not WriteFont(True) Then
            WorkNum = 0
            common.ProgressBar.Visible = False
            MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
            Exit Sub
        End If
        common.ProgressBar.Value = 90
        ' A failed reread exits with the bar still shown and no message.
        If Not ReadAllUnicode() Then
            WorkNum = 0
            Exit Sub
        End If
        common.ProgressBar.Visible = False
        MsgBox(Info(ParaSet_HEM4300.info_Text.模块配置写入完成), MsgBoxStyle.Information, Info(info_Text.提示))
    End Sub

    ''' <summary>
    ''' Sends command 9 with lengths 0, 1 and 2 to &amp;H8010000 with no data block between them. It
    ''' then sets the new and ZiKu counts to zero and rereads the lists. Each step stops the
    ''' sequence on failure with the same message.
    ''' </summary>
    Public Sub RestoreStandardCharDB()
        common.ProgressBar.Value = 0
        common.ProgressBar.Visible = True

        '0:Control reg erasing
        '1(4):Control reg write enable register
        '2(1):write the sector address (select sectors to erase  (0-31))

        '--------- 0 ---------
        If Not ReadWriteDataShow(0, 9, &H8010000, 0, Nothing, 0, 10) Then      'erase configuration
            WorkNum = 0
            common.ProgressBar.Visible = False
            MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
            Exit Sub
        End If

        System.Threading.Thread.Sleep(50)

        '--------- 1 ---------
        If Not ReadWriteDataShow(0, 9, &H8010000, 1, Nothing, 10, 30) Then      'set valid register
            WorkNum = 0
            common.ProgressBar.Visible = False
            MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
            Exit Sub
        End If

        System.Threading.Thread.Sleep(50)

        '--------- 2 ---------
        If Not ReadWriteDataShow(0, 9, &H8010000, 2, Nothing, 30, 60) Then      'write the address
            WorkNum = 0
            common.ProgressBar.Visible = False
            MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
            Exit Sub
        End If

        ' Function 6 writes 0 to 30001 and 30002, so ReadAllUnicode then finds empty new and ZiKu
        ' lists.
        If Not ReadWriteDataShow(0, 6, &H7531, 0, Nothing, 60, 80) Then
            WorkNum = 0
            common.ProgressBar.Visible = False
            MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
            Exit Sub
        End If

        If Not ReadWriteDataShow(0, 6, &H7532, 0, Nothing, 80, 90) Then
            WorkNum = 0
            common.ProgressBar.Visible = False
            MsgBox(Info(ParaSet_HEM4300.info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
            Exit Sub
        End If

        ' The reread refreshes the module lists and strings, so later addUnicode calls compare
        ' against the emptied lists.
        If Not ReadAllUnicode() Then
            WorkNum = 0
            Exit Sub
        End If

        common.ProgressBar.Value = 100
        common.ProgressBar.Visible = False
        MsgBox(Info(ParaSet_HEM4300.info_Text.模块配置写入完成), MsgBoxStyle.Information, Info(info_Text.提示))
    End Sub

    ''' <summary>
    ''' Uploads common.PicData4300 as a 480×272 image of 16-bit pixels. Version 30 and later uses
    ''' &amp;H90740000 and &amp;H90760000; older versions use &amp;H81A0000 and &amp;H81C0000.
    ''' </summary>
    Public Function WritePicture() As Boolean
        If common.CurVersion >= 30 Then
            common.ProgressBar.Value = 0
            If Not ReadWriteDataShow(0, 9, &H90740000UL, 0, Nothing, 0, 10) Then
                Return False
            End If
            If Not ReadWriteDataShow(0, 9, &H90740000UL, 1, Nothing, 10, 30) Then
                Return False
            End If
            ' The image is 261,120 bytes, more than &H20000 (131,072), so the write runs past
            ' base+&H20000, the second address given command 9 with length 1.
            If Not ReadWriteDataShow(0, 9, &H90760000UL, 1, Nothing, 10, 30) Then
                Return False
            End If

            ' PicData4300 is indexed (row, column) and copied row by row. Example: row 1, column 2
            ' lands at 2+480 = 482.
            Dim mypic(480 * 272 - 1) As UInt16
            For hh As Integer = 0 To 271
                For ll As Integer = 0 To 479
                    mypic((ll + (hh * 480))) = common.PicData4300(hh, ll)
                Next
            Next
            Dim mybyte(480 * 272 * 2 - 1) As Byte

            ' Each pixel goes out low byte first. Example: pixel 482 fills bytes 964 and 965; i is
            ' even, so i / 2 is exact.
            For i = 0 To 480 * 272 * 2 - 1 Step 2
                mybyte(i) = mypic(i / 2) Mod 256
                mybyte(i + 1) = mypic(i / 2) >> 8
            Next
            'write data to LCD-RAM
            Try
                ' The 261,120 bytes leave in 96-byte chunks, 2720 exchanges, while the bar moves
                ' from 0 to 80.
                If Not ReadWriteDataShow(0, 10, &H90740000UL, mybyte.Length, mybyte, 0, 80) Then
                    Return False
                End If
            Catch ex As Exception

            End Try
            common.ProgressBar.Value = 90
            ' Command 9 with length 2 closes the write after the bar is set to 90.
            If Not ReadWriteDataShow(0, 9, &H90740000UL, 2, Nothing, -1, -1) Then
                Return False
            End If

            common.ProgressBar.Value = 100
            Return True
        Else
            common.ProgressBar.Value = 0
            If Not ReadWriteDataShow(0, 9, &H81A0000, 0, Nothing, 0, 10) Then
                Return False
            End If
            If Not ReadWriteDataShow(0, 9, &H81A0000, 1, Nothing, 10, 30) Then
                Return False
            End If
            If Not ReadWriteDataShow(0, 9, &H81C0000, 1, Nothing, 10, 30) Then
                Return False
            End If

            Dim mypic(480 * 272 - 1) As UInt16
            For hh As Integer = 0 To 271
                For ll As Integer = 0 To 479
                    mypic((ll + (hh * 480))) = common.PicData4300(hh, ll)
                Next
            Next
            Dim mybyte(480 * 272 * 2 - 1) As Byte

            For i = 0 To 480 * 272 * 2 - 1 Step 2
                mybyte(i) = mypic(i / 2) Mod 256
                mybyte(i + 1) = mypic(i / 2) >> 8
            Next
            'write data to LCD-RAM
            Try
                If Not ReadWriteDataShow(0, 10, &H81A0000, mybyte.Length, mybyte, 0, 80) Then
                    Return False
                End If
            Catch ex As Exception

            End Try
            common.ProgressBar.Value = 90
            If Not ReadWriteDataShow(0, 9, &H81A0000, 2, Nothing, -1, -1) Then
                Return False
            End If

            common.ProgressBar.Value = 100
            Return True
        End If
    End Function

    ''' <summary>
    ''' Same steps as WritePicture, but takes common.PicData4300PIC. Version 30 and later uses
    ''' &amp;H90700000 and &amp;H90720000; older versions use &amp;H8100000 and &amp;H8120000.
    ''' </summary>
    Public Function WritePicturePIC() As Boolean
        If common.CurVersion >= 30 Then
            common.ProgressBar.Value = 0
            If Not ReadWriteDataShow(0, 9, &H90700000UL, 0, Nothing, 0, 10) Then
                Return False
            End If
            If Not ReadWriteDataShow(0, 9, &H90700000UL, 1, Nothing, 10, 30) Then
                Return False
            End If
            ' As in WritePicture, the 261,120-byte image reaches beyond base+&H20000, the second
            ' address given command 9 with length 1.
            If Not ReadWriteDataShow(0, 9, &H90720000UL, 1, Nothing, 10, 30) Then
                Return False
            End If

            Dim mypic(480 * 272 - 1) As UInt16
            For hh As Integer = 0 To 271
                For ll As Integer = 0 To 479
                    mypic((ll + (hh * 480))) = common.PicData4300PIC(hh, ll)
                Next
            Next
            Dim mybyte(480 * 272 * 2 - 1) As Byte

            For i = 0 To 480 * 272 * 2 - 1 Step 2
                mybyte(i) = mypic(i / 2) Mod 256
                mybyte(i + 1) = mypic(i / 2) >> 8
            Next
            'write data to LCD-RAM
            Try
                ' Exceptions from the block write are caught here, and the code goes on to the
                ' closing command.
                If Not ReadWriteDataShow(0, 10, &H90700000UL, mybyte.Length, mybyte, 0, 80) Then
                    Return False
                End If
            Catch ex As Exception

            End Try
            common.ProgressBar.Value = 90
            If Not ReadWriteDataShow(0, 9, &H90700000UL, 2, Nothing, -1, -1) Then
                Return False
            End If

            common.ProgressBar.Value = 100
            Return True
        Else
            common.ProgressBar.Value = 0
            If Not ReadWriteDataShow(0, 9, &H8100000, 0, Nothing, 0, 10) Then
                Return False
            End If
            If Not ReadWriteDataShow(0, 9, &H8100000, 1, Nothing, 10, 30) Then
                Return False
            End If
            If Not ReadWriteDataShow(0, 9, &H8120000, 1, Nothing, 10, 30) Then
                Return False
            End If

            Dim mypic(480 * 272 - 1) As UInt16
            For hh As Integer = 0 To 271
                For ll As Integer = 0 To 479
                    mypic((ll + (hh * 480))) = common.PicData4300PIC(hh, ll)
                Next
            Next
            Dim mybyte(480 * 272 * 2 - 1) As Byte

            For i = 0 To 480 * 272 * 2 - 1 Step 2
                mybyte(i) = mypic(i / 2) Mod 256
                mybyte(i + 1) = mypic(i / 2) >> 8
            Next
            'write data to LCD-RAM
            Try
                If Not ReadWriteDataShow(0, 10, &H8100000, mybyte.Length, mybyte, 0, 80) Then
                    Return False
                End If
            Catch ex As Exception

            End Try
            common.ProgressBar.Value = 90
            If Not ReadWriteDataShow(0, 9, &H8100000, 2, Nothing, -1, -1) Then
                Return False
            End If

            common.ProgressBar.Value = 100
            Return True
        End If
    End Function

    ''' <summary>
    ''' Runs one command against the controller and returns True only when the reply matches.
    ''' Function 3 and 10 transfers longer than MaxLen are split into chunks. Read results land in
    ''' Define_HEM4300RCU.InData. Com_Hold is held during the exchange, and ComData_Err reflects the
    ''' result.
    ''' </summary>
    Public Function ReadWriteDataShow(ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As UInt64, ByVal DataLeng As Integer, Optional ByVal ByteDatas() As Byte = Nothing, Optional ByVal startProgressBar As Integer = -1, Optional ByVal endProgressBar As Integer = -1) As Boolean
        Dim RecLen As UInt16
        Dim ProgressCount As Short
        Dim RecBytes() As Byte
        Dim Bytes() As Byte
        Dim SendBytes() As Byte
        Dim CurLen As Integer
        Dim idx As UInt16
        Dim MaxLen As UInt16
        Dim Offset As Integer = 0
        Dim DataBytes As UInt16 = 0
        Dim DataStart As Byte = 3
        Dim RetryCount As Short = 3

        ' Any runtime error jumps to the end, where the result stays whatever was last assigned
        ' (False unless an exchange already passed).
        On Error GoTo ExitPro
        common.Com_Hold = True
        ' The Addr argument is always replaced: over USB by a rolling YzCode of 1-255, otherwise
        ' by common.ModAddr.
        If common.ComStyle = common._ComType.USB Then
            If FunNum = 10 Then
                MaxLen = 96
            Else
                MaxLen = 93
            End If
            If common.YzCode = 255 Then
                common.YzCode = 0
            End If
            common.YzCode = common.YzCode + 1
            Addr = common.YzCode
        Else
            If FunNum = 10 Then
                MaxLen = 96
            ElseIf FunNum = 3 Then
                MaxLen = 40
            Else
                MaxLen = 120
            End If
            Addr = common.ModAddr
        End If
        If startProgressBar <> -1 Then
            ' ProgressCount is the number of chunks. Example: 200 bytes with function 10 over
            ' 96-byte chunks gives 3.
            ProgressCount = IIf(DataLeng <= MaxLen, 1, Math.Ceiling(DataLeng / MaxLen))
        End If
        Do
            ' Only functions 3 and 10 are chunked. Any other function sends its whole DataLeng in
            ' one frame, so for function 6 a large count still goes in one write.
            If DataLeng > MaxLen Then
                If FunNum = 3 Or FunNum = 10 Then
                    CurLen = MaxLen
                Else
                    CurLen = DataLeng
                End If
            Else
                CurLen = DataLeng
            End If
            Do
                ReadWriteDataShow = False
                ' RecLen is the expected reply size. Reads return address, function, byte count,
                ' data and 2 CRC bytes, so 3 words give 11 bytes. Functions 5, 6, 9 and 10 expect
                ' 8 bytes.
                If FunNum = 1 Then
                    If CurLen > 8 Then
                        RecLen = CurLen \ 8 + IIf(CurLen Mod 8 <> 0, 1, 0) + 5
                    Else
                        RecLen = 6
                    End If
                    DataBytes = RecLen - 5
                    DataStart = 3
                ElseIf FunNum = 3 Or FunNum = 4 Then
                    RecLen = CurLen * 2 + 5
                    DataBytes = RecLen - 5
                    DataStart = 3
                ElseIf FunNum = 5 Or FunNum = 6 Then
                    RecLen = 8
                    DataBytes = RecLen - 6
                    DataStart = 4
                ElseIf FunNum = 9 Then
                    RecLen = 8
                ElseIf FunNum = 10 Then
                    RecLen = 8
                End If

                ' Command 9 frame: address, function, 4-byte start address high first, 2-byte
                ' length, then the CRC. The CRC is seeded 255/255 over the first 8 bytes and sent
                ' low byte first.
                If FunNum = 9 Then
                    ReDim Bytes(9)
                    Bytes(0) = Addr
                    Bytes(1) = FunNum
                    Bytes(2) = StartAddr >> 24
                    Bytes(3) = (StartAddr >> 16) And 255
                    Bytes(4) = (StartAddr >> 8) And 255
                    Bytes(5) = StartAddr And 255
                    Bytes(6) = CurLen >> 8
                    Bytes(7) = CurLen And 255
                    common.CRCH = 255
                    common.CRCL = 255
                    For idx = 0 To 7
                        common.Calc_CRC(Bytes(idx))
                    Next
                    Bytes(8) = common.CRCL
                    Bytes(9) = common.CRCH
                ElseIf FunNum = 10 Then
                    If CurLen = 0 Then Return True
                    ReDim Bytes(7 + CurLen + 1)
                    Bytes(0) = Addr
                    Bytes(1) = FunNum
                    Bytes(2) = (StartAddr + Offset) >> 24
                    Bytes(3) = ((StartAddr + Offset) >> 16) And 255
                    Bytes(4) = ((StartAddr + Offset) >> 8) And 255
                    Bytes(5) = (StartAddr + Offset) And 255
                    Bytes(6) = CurLen
                    For idx = 0 To CurLen - 1
                        Bytes(7 + idx) = ByteDatas(idx + Offset)
                    Next
                    common.CRCH = 255
                    common.CRCL = 255
                    For idx = 0 To 6 + CurLen
                        common.Calc_CRC(Bytes(idx))
                    Next
                    Bytes(7 + CurLen) = common.CRCL
                    Bytes(8 + CurLen) = common.CRCH
                Else
                    ' Register frame: 2-byte address, 2-byte count (the value itself for functions
                    ' 5 and 6), then the CRC. Only the low 16 bits of the address are sent.
                    ReDim Bytes(7)
                    Bytes(0) = Addr
                    Bytes(1) = FunNum
                    Bytes(2) = (StartAddr + Offset) >> 8
                    Bytes(3) = (StartAddr + Offset) And 255
                    Bytes(4) = CurLen >> 8
                    Bytes(5) = CurLen And 255
                    common.CRCH = 255
                    common.CRCL = 255
                    common.Calc_CRC(Bytes(0))
                    common.Calc_CRC(Bytes(1))
                    common.Calc_CRC(Bytes(2))
                    common.Calc_CRC(Bytes(3))
                    common.Calc_CRC(Bytes(4))
                    common.Calc_CRC(Bytes(5))
                    Bytes(6) = common.CRCL
                    Bytes(7) = common.CRCH
                End If
                Debug.Print("send------ : " & Bytes(4) & "-" & Bytes(5))
                ' Over USB the report is sent up to three times, with 5 and 10 ms pauses, before
                ' the call gives up.
                If common.ComStyle = common._ComType.USB Then
                    If USB_HID_HEM4300RCU.WriteReport(Bytes) = 0 Then
                        Threading.Thread.Sleep(5)
                        If USB_HID_HEM4300RCU.WriteReport(Bytes) = 0 Then
                            Threading.Thread.Sleep(10)
                            If USB_HID_HEM4300RCU.WriteReport(Bytes) = 0 Then
                                GoTo ExitPro
                            End If
                        End If
                    End If
                Else
                    ' Serial buffers are emptied first, so an old reply cannot be taken for this
                    ' one.
                    common.COM.WriteTimeout = 1000
                    common.COM.ReadTimeout = 2000
                    common.COM.DiscardOutBuffer()
                    common.COM.DiscardInBuffer()
                    common.COM.Write(Bytes, 0, Bytes.Length)
                End If
                SendBytes = Bytes
                ReDim RecBytes(RecLen - 1)
                ReDim Bytes(RecLen - 1)
                ' The wait ends on a reply or when Tmr_Rxd_Flag turns True. The timer is armed
                ' with 3000 ms, and DoEvents keeps the form responsive meanwhile.
                Define_HEM4300RCU.Tmr_Rxd_Flag = False
                Common_HEM4300RCU.Tmr_Rxd.Interval = 3000
                Common_HEM4300RCU.Tmr_Rxd.Enabled = True
                If common.ComStyle = common._ComType.USB Then
                    Do While Not Define_HEM4300RCU.Tmr_Rxd_Flag
                        If USB_HID_HEM4300RCU.ReadReport(Bytes) Then Exit Do
                        Threading.Thread.Sleep(20)
                        If USB_HID_HEM4300RCU.ReadReport(Bytes) Then Exit Do
                        Threading.Thread.Sleep(20)
                        If USB_HID_HEM4300RCU.ReadReport(Bytes) Then Exit Do
                        Application.DoEvents()
                    Loop
                    Common_HEM4300RCU.Tmr_Rxd.Enabled = False
                Else
                    Do While Not Define_HEM4300RCU.Tmr_Rxd_Flag
                        ' Only a reply of exactly RecLen bytes is read; any other length leaves
                        ' Bytes zeroed and the check below fails.
                        If common.COM.BytesToRead = RecLen Then Exit Do
                        Application.DoEvents()
                    Loop
                    Common_HEM4300RCU.Tmr_Rxd.Enabled = False
                    If common.COM.BytesToRead = RecLen Then
                        common.COM.Read(Bytes, 0, RecLen)
                    End If
                End If
                ' Commands 9 and 10 pass when the reply echoes address, function and the low 16
                ' bits of the chunk address. Their CRC is not checked.
                If FunNum = 9 Or FunNum = 10 Then
                    Debug.Print("GET  : " & Bytes(4) & "-" & Bytes(5))
                    If Bytes(0) = Addr And Bytes(1) = FunNum And Bytes(4) = (((StartAddr + Offset) >> 8) And 255) And Bytes(5) = ((StartAddr + Offset) And 255) Then
                        ReadWriteDataShow = True
                        Application.DoEvents()
                    Else
                        ReadWriteDataShow = False
                    End If
                Else
                    ' InData grows to Offset plus this chunk's words, so after the last chunk its
                    ' length equals the total read. For functions 5 and 6 it holds the echoed
                    ' value.
                    ReDim Preserve Define_HEM4300RCU.InData(DataBytes / 2 - 1 + Offset)
                    common.CRCH = 255
                    common.CRCL = 255
                    For idx = 0 To RecLen - 3
                        common.Calc_CRC(Bytes(idx))
                        Application.DoEvents()
                    Next
                    ' After the CRC matches, each data pair becomes one big-endian word. Example:
                    ' bytes 4E 2D become &H4E2D.
                    If Bytes(RecLen - 2) = common.CRCL And Bytes(RecLen - 1) = common.CRCH Then
                        For idx = 0 To DataBytes - 1 Step 2
                            Define_HEM4300RCU.InData(idx / 2 + Offset) = Bytes(idx + DataStart)
                            Define_HEM4300RCU.InData(idx / 2 + Offset) = (Define_HEM4300RCU.InData(idx / 2 + Offset) << 8) + Bytes(idx + DataStart + 1)
                        Next
                        ReadWriteDataShow = True
                    End If
                    ' The three attempts count for the whole call, not per chunk; after the third
                    ' failure the call ends with False.
                    If Not ReadWriteDataShow Then
                        RetryCount -= 1
                        If RetryCount > 0 Then Continue Do
                        GoTo ExitPro
                    End If
                End If
                ' Example: 200 bytes with range 30-80 sets 46, 63 and 80 as chunks 1 to 3 finish,
                ' since (Offset\MaxLen+1)*50/3 is floored.
                If startProgressBar <> -1 Then
                    common.ProgressBar.Value = startProgressBar + Math.Floor((Offset \ MaxLen + 1) * (endProgressBar - startProgressBar) / ProgressCount)
                End If
                If Not ReadWriteDataShow Then
                    RetryCount -= 1
                    If RetryCount > 0 Then Continue Do
                    GoTo ExitPro
                End If
                ' Only chunked reads and block writes loop; everything else finishes after one
                ' accepted exchange.
                If Not (DataLeng > MaxLen And (FunNum = 3 Or FunNum = 10)) Then GoTo ReadOver
                Exit Do
            Loop
            ' Offset counts bytes for function 10 and words for function 3; both advance by MaxLen
            ' per chunk.
            Offset += MaxLen
            DataLeng -= MaxLen
            RecLen = 0
        Loop
ReadOver:
ExitPro:
        ' The result is left in common.ComData_Err, and Com_Hold is released, on every path that
        ' reaches this label.
        If Not ReadWriteDataShow Then
            common.ComData_Err = True
        Else
            common.ComData_Err = False
        End If
        common.Com_Hold = False
    End Function

End Module
