' Module-level font state shared by the module: a FontEntity dictionary keyed by UShort, two
' flags, and usage arrays.
Partial Module FontDic
    Public a As Dictionary(Of UShort, FontEntity)
    Private DicFlag As Boolean = False
    Private DicIsRun As Boolean = False
    Private UnicodeUsage() As UShort
    Public FontUsage() As FontEntity

End Module
