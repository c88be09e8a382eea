''' <summary>
''' The start-up picture WritePicture sends to the 4 KB picture area at 0x0803F000: the main
''' window's PicData4300 (272 rows of 480 RGB565 pixels) seen as a 128 x 64 one-bit picture, 64
''' rows of 16 bytes, the leftmost pixel in bit 7, a bit set where the picture is dark. It is made
''' each time it is read, so the picture loaded last is the one sent.
''' </summary>
Module PicDefine

    Public ReadOnly Property PicData As Byte(,)
        Get
            Dim Pic(,) As UInt16 = Common.PicData4300
            Dim Data(63, 15) As Byte
            For r As Integer = 0 To 63
                For c As Integer = 0 To 127
                    Dim Pixel As Integer = Pic(r * Pic.GetLength(0) \ 64, c * Pic.GetLength(1) \ 128)
                    ' Red and blue are 5 bits, green 6: their sum runs 0 to 125.
                    If ((Pixel >> 11) And &H1F) + ((Pixel >> 5) And &H3F) + (Pixel And &H1F) < 63 Then
                        Data(r, c \ 8) = Data(r, c \ 8) Or CByte(&H80 >> (c Mod 8))
                    End If
                Next
            Next
            Return Data
        End Get
    End Property

End Module
