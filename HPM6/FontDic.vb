Imports System.Math
Imports HPM6.MPage
Imports HGlobal.CheckFont
Imports HGlobal.HFontDrawing
Partial Module FontDic

    ''' <summary>
    ''' Keyed by UShort; it stays Nothing until assigned, so it must be created before use.
    ''' </summary>
    Public Glyphs As Dictionary(Of UShort, FontEntity)  '存储已有DrawingImageFP格式字库
    '====================================================================

    Public FontUsage() As FontEntity   '检查该用户程序使用到的所有字库
    Private UnicodeUsage() As UShort '预加载指定字符的所有字符字库


    ''' <summary>
    ''' Both flags start False, and Dim makes them private to FontDic.
    ''' </summary>
    Dim DicFlag As Boolean = False
    Dim DicIsRun As Boolean = False

End Module
