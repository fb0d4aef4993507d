Imports System.Drawing.Text

''' <summary>
''' One character of the display's font memory: its code and its glyph, Height rows of
''' (Width + 7) \ 8 bytes each, the leftmost pixel in the top bit.
''' </summary>
Public Class FontEntity
    Public Unicode As UInt16
    Public Width As Byte
    Public Height As Byte
    Public Data() As Byte
End Class

''' <summary>
''' Glyph bitmaps for the characters the display lacks (Mod_WriteFont.WriteFont/WriteZiKu) and the
''' byte image they are written as. Glyphs are drawn from a font of this machine, 16 by 16 pixels,
''' and kept in FontDic.Glyphs so each character is drawn once.
''' </summary>
Public Class FontUtil
    Public Const GlyphSize As Integer = 16
    Private Shared ReadOnly FontNames() As String = {"宋体", "SimSun", "WenQuanYi Micro Hei", "Noto Sans CJK SC", "Microsoft YaHei"}

    ''' <summary>The glyphs of the given characters, in their order.</summary>
    Public Shared Function findFontChar(ByVal Chars As List(Of UInt16)) As List(Of FontEntity)
        Dim ret As New List(Of FontEntity)
        If FontDic.Glyphs Is Nothing Then FontDic.Glyphs = New Dictionary(Of UInt16, FontEntity)
        For Each c As UInt16 In Chars
            If Not FontDic.Glyphs.ContainsKey(c) Then FontDic.Glyphs(c) = DrawGlyph(c)
            ret.Add(FontDic.Glyphs(c))
        Next
        Return ret
    End Function

    Private Shared Function PickFont() As String
        Using fc As New InstalledFontCollection()
            For Each n As String In FontNames
                For Each f As FontFamily In fc.Families
                    If f.Name = n Then Return n
                Next
            Next
        End Using
        Return FontFamily.GenericSansSerif.Name
    End Function

    Private Shared FontName As String

    Private Shared Function DrawGlyph(ByVal c As UInt16) As FontEntity
        If FontName Is Nothing Then FontName = PickFont()
        Dim fe As New FontEntity With {.Unicode = c, .Width = GlyphSize, .Height = GlyphSize}
        Dim rowBytes As Integer = (GlyphSize + 7) \ 8
        ReDim fe.Data(rowBytes * GlyphSize - 1)
        Using bmp As New Bitmap(GlyphSize, GlyphSize), g As Graphics = Graphics.FromImage(bmp), f As New Font(FontName, GlyphSize - 2, FontStyle.Regular, GraphicsUnit.Pixel)
            g.Clear(Color.White)
            g.TextRenderingHint = TextRenderingHint.SingleBitPerPixelGridFit
            g.DrawString(ChrW(c), f, Brushes.Black, -1, 0)
            For y As Integer = 0 To GlyphSize - 1
                For x As Integer = 0 To GlyphSize - 1
                    If bmp.GetPixel(x, y).GetBrightness() < 0.5 Then
                        fe.Data(y * rowBytes + x \ 8) = fe.Data(y * rowBytes + x \ 8) Or CByte(&H80 >> (x Mod 8))
                    End If
                Next
            Next
        End Using
        Return fe
    End Function

    ''' <summary>
    ''' The font memory image written at BaseAddr: the count (4 bytes), then per character its code
    ''' (2), width (1), height (1) and the address of its glyph (4), then the glyphs one after the
    ''' other. All numbers low byte first, as the rest of the module writes them.
    ''' </summary>
    Public Shared Function generate(ByVal Fonts As List(Of FontEntity), ByVal BaseAddr As UInt32) As Byte()
        Dim head As New List(Of Byte)
        Dim body As New List(Of Byte)
        head.AddRange(BitConverter.GetBytes(CUInt(Fonts.Count)))
        Dim addr As UInt32 = BaseAddr + 4UI + CUInt(Fonts.Count) * 8UI
        For Each fe As FontEntity In Fonts
            head.AddRange(BitConverter.GetBytes(fe.Unicode))
            head.Add(fe.Width)
            head.Add(fe.Height)
            head.AddRange(BitConverter.GetBytes(addr + CUInt(body.Count)))
            body.AddRange(fe.Data)
        Next
        head.AddRange(body)
        Return head.ToArray()
    End Function

    ''' <summary>Two bytes a code, low byte first when LowFirst (as registers carry data).</summary>
    Public Shared Function UshortListToBytes(ByVal List As List(Of UInt16), ByVal LowFirst As Boolean) As Byte()
        Dim ret(List.Count * 2 - 1) As Byte
        For i As Integer = 0 To List.Count - 1
            If LowFirst Then
                ret(2 * i) = CByte(List(i) And &HFF) : ret(2 * i + 1) = CByte(List(i) >> 8)
            Else
                ret(2 * i) = CByte(List(i) >> 8) : ret(2 * i + 1) = CByte(List(i) And &HFF)
            End If
        Next
        Return ret
    End Function
End Class
