' Declares shared module-wide state: a glyph dictionary keyed by UInt16, two flags, and usage
' arrays.
Partial Module FontDic
    Public Glyphs As Dictionary(Of UInt16, FontEntity)
    Private DicFlag As Boolean = False
    Private DicIsRun As Boolean = False
    Private UnicodeUsage As UInt16()
    Public FontUsage As FontEntity()
End Module
