' GenerateRandomCode builds a random text from a cryptographic random source, and
' GenerateCaptchaImage renders a given text as a bitmap, so a caller generates the code first and
' then passes it in. CreateRandomPens creates five randomly coloured pens and disposes them
' without keeping or returning anything.
Option Strict Off
Option Explicit On
Imports System.Security.Cryptography

Friend Module Generate
    ''' <summary>
    ''' Each character draws four fresh bytes, reads them as a UInt32 and takes it modulo 62, the
    ''' alphabet length; for example, 125 mod 62 = 1 picks 'B'. A length of zero or less skips the
    ''' loop and returns an empty string.
    ''' </summary>
    Public Function GenerateRandomCode(ByVal length As Integer) As String
        Dim strAllChar As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz0123456789"
        Dim sb As String = ""
        Using rng As RandomNumberGenerator = RandomNumberGenerator.Create()
            Dim buf(3) As Byte
            For i As Integer = 0 To length - 1
                rng.GetBytes(buf)
                sb += strAllChar(CInt(BitConverter.ToUInt32(buf, 0) Mod CUInt(strAllChar.Length)))
            Next
        End Using
        Return sb
    End Function

    Public Sub CreateRandomPens()
        Dim pens() As Pen
        Dim penCount As Integer
        Dim i As Integer
        Dim r As New Random

        penCount = 5
        ReDim pens(penCount - 1)

        ' 创建随机颜色的钢笔
        For i = 0 To penCount - 1
            Dim randomColor As Color = Color.FromArgb(r.Next(256), r.Next(256), r.Next(256))
            pens(i) = New Pen(randomColor)
        Next

        ' 销毁钢笔（通常在窗体的FormClosed事件中做这个操作）
        For i = 0 To penCount - 1
            pens(i).Dispose()
        Next
    End Sub
    ''' <summary>
    ''' The picture of a captcha: code drawn in dark letters, each slightly turned, over a light
    ''' background crossed by a few random lines.
    ''' </summary>
    Public Function GenerateCaptchaImage(ByVal code As String) As Bitmap
        Dim r As New Random
        ' Width is 22 pixels per character plus 10, so 4 characters give 98 by 34. Math.Max keeps
        ' an empty code at a valid 32-pixel width, though passing Nothing for code throws here.
        Dim bmp As New Bitmap(Math.Max(1, code.Length) * 22 + 10, 34)
        Using g As Graphics = Graphics.FromImage(bmp)
            g.Clear(Color.FromArgb(240, 244, 250))
            For i As Integer = 0 To 4
                Using pen As New Pen(Color.FromArgb(r.Next(120, 220), r.Next(120, 220), r.Next(120, 220)))
                    g.DrawLine(pen, r.Next(bmp.Width), r.Next(bmp.Height), r.Next(bmp.Width), r.Next(bmp.Height))
                End Using
            Next
            Using f As New Font(FontFamily.GenericSansSerif, 16, FontStyle.Bold)
                For i As Integer = 0 To code.Length - 1
                    ' Saving and restoring the graphics state around each character keeps its
                    ' translation and its rotation of -15 to 15 degrees from adding onto later
                    ' characters.
                    Dim st = g.Save()
                    g.TranslateTransform(8 + i * 22, 4)
                    g.RotateTransform(r.Next(-15, 16))
                    Using b As New SolidBrush(Color.FromArgb(r.Next(0, 100), r.Next(0, 100), r.Next(0, 120)))
                        g.DrawString(code(i), f, b, 0, 0)
                    End Using
                    g.Restore(st)
                Next
            End Using
        End Using
        ' The caller owns the returned Bitmap and must dispose it.
        Return bmp
    End Function
End Module
