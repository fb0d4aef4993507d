' Produces random alphanumeric codes using a cryptographic generator, and builds five randomly
' coloured pens. The two routines share no state.
Imports System.Drawing.Drawing2D
Imports System.Security.Cryptography
Imports System.Drawing

Module Generate
    Public Function GenerateRandomCode(ByVal length As Integer) As String


        Dim _allChar As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz0123456789"
        Dim _reStr As String = ""
        Dim _buf(3) As Byte

        Using _rand As RandomNumberGenerator = RandomNumberGenerator.Create()
            ' For a length of 0 or less the loop never runs and the result is an empty string.
            For i As Integer = 0 To length - 1
                _rand.GetBytes(_buf)
                ' Four random bytes form a UInt32 taken modulo 62, the alphabet length. For
                ' example, 100 Mod 62 = 38 picks 'm', since A-Z occupy 0-25 and a-z occupy 26-51.
                _reStr &= _allChar(CInt(BitConverter.ToUInt32(_buf, 0) Mod CUInt(_allChar.Length)))
            Next
        End Using
        Return _reStr
    End Function
    Public Sub CreateRandomPens()
        Dim _rand As New Random()
        Dim _pointsCount As Integer = 5
        Dim _pens(_pointsCount - 1) As Pen
        For i As Integer = 0 To _pointsCount - 1
            Dim _color As Color = _
             Color.FromArgb(_rand.Next(256), _rand.Next(256), _rand.Next(256))
            _pens(i) = New Pen(_color)
        Next
        For i As Integer = 0 To _pointsCount - 1
            _pens(i).Dispose()
        Next
    End Sub
End Module
