' Stand-in for sm4-x86.dll, the SM4 block cipher DLL that NativeMethods calls (encode_fun/decode_fun).
' SM4 itself comes from BouncyCastle.Cryptography. Each 16-byte block is ciphered on its own; the
' plain text is padded PKCS#7 style to (len \ 16 + 1) * 16 bytes, the length NativeMethods.encode
' reserves for the output.
Imports Org.BouncyCastle.Crypto.Engines
Imports Org.BouncyCastle.Crypto.Parameters

Public Module Sm4

    Private Const BlockSize As Integer = 16

    ''' <summary>
    ''' Enciphers the first len bytes of input into output, which must hold (len \ 16 + 1) * 16 bytes.
    ''' </summary>
    Public Sub encode_fun(ByVal len As UInt16, ByVal key As Byte(), ByVal input As Byte(), ByVal output As Byte())
        Dim total As Integer = (len \ BlockSize + 1) * BlockSize
        Dim pad As Byte = CByte(total - len)
        Dim plain(total - 1) As Byte
        Array.Copy(input, plain, len)
        For i As Integer = len To total - 1
            plain(i) = pad
        Next
        Run(True, key, plain, output, total)
    End Sub

    ''' <summary>
    ''' Deciphers the first len bytes of input (whole blocks) and copies as much of the plain text,
    ''' padding removed, as output holds.
    ''' </summary>
    Public Sub decode_fun(ByVal len As UInt16, ByVal key As Byte(), ByVal input As Byte(), ByVal output As Byte())
        Dim total As Integer = (len \ BlockSize) * BlockSize
        Dim plain(total - 1) As Byte
        Run(False, key, input, plain, total)
        Dim plainLen As Integer = total
        If total > 0 AndAlso plain(total - 1) >= 1 AndAlso plain(total - 1) <= BlockSize Then
            plainLen = total - plain(total - 1)
        End If
        Array.Copy(plain, output, Math.Min(plainLen, output.Length))
    End Sub

    Private Sub Run(ByVal forEncryption As Boolean, ByVal key As Byte(), ByVal input As Byte(), ByVal output As Byte(), ByVal total As Integer)
        Dim engine As New SM4Engine()
        engine.Init(forEncryption, New KeyParameter(key, 0, BlockSize))
        For offset As Integer = 0 To total - BlockSize Step BlockSize
            engine.ProcessBlock(input, offset, output, offset)
        Next
    End Sub

End Module
