''' <summary>
''' One glyph of the controller's font: its character code, its width and height in pixels and its
''' pixels, one bit each, rows from the top, most significant bit first, each row padded to whole
''' bytes.
''' </summary>
Public Class FontEntity
    Public Code As UInt16
    Public Width As Byte
    Public Height As Byte
    Public Data() As Byte
End Class

''' <summary>
''' Builds the glyphs WriteFont sends for characters the controller lacks: each one is drawn from a
''' font of the PC with System.Drawing and packed into the font area's layout.
''' </summary>
Public Class FontUtil

    ' Font the glyphs are drawn from and the height of a glyph in pixels.
    Public Shared FontName As String = "SimSun"
    Public Shared GlyphSize As Integer = 16

    ''' <summary>
    ''' Glyphs for the given codes, in the same order. Each glyph is drawn once and kept in
    ''' FontDic.a for the next call.
    ''' </summary>
    Public Shared Function findFontChar(ByVal Codes As List(Of UInt16)) As List(Of FontEntity)
        Dim Fonts As New List(Of FontEntity)
        If FontDic.a Is Nothing Then FontDic.a = New Dictionary(Of UShort, FontEntity)
        For Each Code As UInt16 In Codes
            If Not FontDic.a.ContainsKey(Code) Then FontDic.a(Code) = DrawGlyph(Code)
            Fonts.Add(FontDic.a(Code))
        Next
        Return Fonts
    End Function

    ''' <summary>
    ''' Draws one character in black on white and keeps the dark pixels. The width is the drawn
    ''' width of the character, at most GlyphSize.
    ''' </summary>
    Private Shared Function DrawGlyph(ByVal Code As UInt16) As FontEntity
        Dim Glyph As New FontEntity With {.Code = Code, .Height = CByte(GlyphSize)}
        Dim Ch As String = ChrW(Code)
        Using Bmp As New Bitmap(GlyphSize, GlyphSize), G As Graphics = Graphics.FromImage(Bmp),
              F As New Font(FontName, GlyphSize - 1, FontStyle.Regular, GraphicsUnit.Pixel)
            G.Clear(Color.White)
            G.TextRenderingHint = Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
            Dim W As Integer = CInt(Math.Ceiling(G.MeasureString(Ch, F, PointF.Empty, StringFormat.GenericTypographic).Width))
            Glyph.Width = CByte(Math.Max(1, Math.Min(GlyphSize, W)))
            G.DrawString(Ch, F, Brushes.Black, 0, TopOffset(F), StringFormat.GenericTypographic)
            Dim RowBytes As Integer = (Glyph.Width + 7) \ 8
            ReDim Glyph.Data(RowBytes * GlyphSize - 1)
            For y As Integer = 0 To GlyphSize - 1
                For x As Integer = 0 To Glyph.Width - 1
                    If Bmp.GetPixel(x, y).GetBrightness() < 0.5 Then
                        Glyph.Data(y * RowBytes + x \ 8) = Glyph.Data(y * RowBytes + x \ 8) Or CByte(&H80 >> (x Mod 8))
                    End If
                Next
            Next
        End Using
        Return Glyph
    End Function

    ' Rows to move every glyph by so that a full-height character (中) fills the glyph from top to
    ' bottom, whatever the ascent of the font that draws it.
    Private Shared _TopOffset As Single = Single.NaN

    Private Shared Function TopOffset(ByVal F As Font) As Single
        If Not Single.IsNaN(_TopOffset) Then Return _TopOffset
        Dim Top As Integer = -1, Bottom As Integer = -1
        Using Bmp As New Bitmap(GlyphSize, GlyphSize * 2), G As Graphics = Graphics.FromImage(Bmp)
            G.Clear(Color.White)
            G.TextRenderingHint = Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
            G.DrawString(ChrW(&H4E2D), F, Brushes.Black, 0, 0, StringFormat.GenericTypographic)
            For y As Integer = 0 To Bmp.Height - 1
                For x As Integer = 0 To Bmp.Width - 1
                    If Bmp.GetPixel(x, y).GetBrightness() < 0.5 Then
                        If Top < 0 Then Top = y
                        Bottom = y
                    End If
                Next
            Next
        End Using
        _TopOffset = If(Top < 0, 0, (GlyphSize - (Bottom - Top + 1)) \ 2 - Top)
        Return _TopOffset
    End Function

    ''' <summary>
    ''' The font area as written at BaseAddr: the glyph count (4 bytes), then one 8-byte entry per
    ''' glyph (code 2 bytes, width, height, absolute address of its pixels 4 bytes), then the
    ''' pixels of each glyph in turn. Every number is low byte first.
    ''' </summary>
    Public Shared Function generate(ByVal Fonts As List(Of FontEntity), ByVal BaseAddr As UInt32) As Byte()
        Dim Table As New List(Of Byte)
        Dim Pixels As New List(Of Byte)
        Table.AddRange(BitConverter.GetBytes(CUInt(Fonts.Count)))
        Dim DataAddr As UInt32 = BaseAddr + 4UI + CUInt(Fonts.Count) * 8UI
        For Each Glyph As FontEntity In Fonts
            Table.AddRange(BitConverter.GetBytes(Glyph.Code))
            Table.Add(Glyph.Width)
            Table.Add(Glyph.Height)
            Table.AddRange(BitConverter.GetBytes(DataAddr + CUInt(Pixels.Count)))
            Pixels.AddRange(Glyph.Data)
        Next
        Table.AddRange(Pixels)
        Return Table.ToArray()
    End Function

    ''' <summary>
    ''' Two bytes per code, high byte first when HighFirst (the order the controller's registers
    ''' hold them), else low byte first.
    ''' </summary>
    Public Shared Function UshortListToBytes(ByVal Codes As List(Of UInt16), ByVal HighFirst As Boolean) As Byte()
        Dim Bytes(Codes.Count * 2 - 1) As Byte
        For i As Integer = 0 To Codes.Count - 1
            If HighFirst Then
                Bytes(i * 2) = CByte(Codes(i) >> 8)
                Bytes(i * 2 + 1) = CByte(Codes(i) And &HFF)
            Else
                Bytes(i * 2) = CByte(Codes(i) And &HFF)
                Bytes(i * 2 + 1) = CByte(Codes(i) >> 8)
            End If
        Next
        Return Bytes
    End Function

End Class
