Imports System.Windows.Forms

''' <summary>
''' Checks shared Common helpers and one settings editor: the Modbus CRC, built byte by byte in
''' Common's shared CRCH/CRCL fields, the scaled value and change event of EditConfig_, and the
''' language text lookup. Crc must seed that shared state before feeding bytes, and the language
''' test restores the language it changes.
''' </summary>
Public Class ShellTests

    Private Shared Function Crc(ParamArray Frame() As Byte) As Byte()
        ' Modbus starts the CRC at FFFF; leftover bytes from an earlier frame would otherwise skew
        ' the result.
        Common.CRCH = &HFF
        Common.CRCL = &HFF
        For Each b As Byte In Frame
            Common.Calc_CRC(b)
        Next
        Return {Common.CRCL, Common.CRCH}
    End Function

    <Fact>
    Public Sub Frames_carry_the_Modbus_CRC_low_byte_first()
        Assert.Equal(New Byte() {&H84, &HA}, Crc(1, 3, 0, 0, 0, 1))
        Assert.Equal(New Byte() {&H99, &HDA}, Crc(0, 6, 0, 1, 0, 3))
    End Sub

    <Fact>
    Public Sub A_setting_shows_its_stored_value_scaled_and_stores_the_edit_back()
        Dim Edit As New EditConfig_ With {.CNTScale = 10, .CNumPoint = 1, .CNumMin = 0, .CNumMax = 60, .CNumIncrement = 0.1}
        Dim Changes As Integer
        AddHandler Edit.CValueChange, Sub() Changes += 1
        Edit.CValue = 245
        Assert.Equal(0, Changes)
        Dim Box As NumericUpDown = Edit.Controls.OfType(Of NumericUpDown).Single
        ' The stored 245 divided by CNTScale 10 shows as 24.5.
        Assert.Equal(24.5D, Box.Value)
        Box.Value = 30.1D
        ' An edit of 30.1 times 10 is stored back as 301 and raises one change.
        Assert.Equal(301L, Edit.CValue)
        Assert.Equal(1, Changes)
    End Sub

    <Fact>
    Public Sub The_language_picks_the_text_table_and_a_missing_text_falls_back()
        Dim Saved As Common._Language = Common.Language
        Try
            Common.Language = Common._Language.TW
            Assert.Equal("b", Common.GetLanString(1, {"x", "a"}, {"y", "b"}, {"z", "c"}, "-"))
            Common.Language = Common._Language.English
            ' Index 2 lies past each two-entry table, so the fallback "-" comes back.
            Assert.Equal("-", Common.GetLanString(2, {"x", "a"}, {"y", "b"}, {"z", "c"}, "-"))
        Finally
            Common.Language = Saved
        End Try
    End Sub

End Class
