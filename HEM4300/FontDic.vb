' Module-wide font state: a UShort-keyed FontEntity dictionary, two flags and two arrays.
Partial Module FontDic
    Public a As Dictionary(Of UShort, FontEntity)
    Private DicFlag As Boolean = False
    Private DicIsRun As Boolean = False
    Private UnicodeUsage() As UShort
    Public FontUsage() As FontEntity

End Module
