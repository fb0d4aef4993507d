Imports System.Runtime.InteropServices

Public Module NativeMethods

    'SM4 加解密函数 encode_fun/decode_fun 由 stubs/Sm4 的 Sm4 模块提供（代替 sm4-x86.dll）

    Public keyStr As String = "YOUR_SM4_KEY_16B"
    '秘钥
    Public key() As Byte = {&H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0,
                                &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0}

    ''' <summary>
    '''加密函数
    ''' </summary>
    ''' <param name="dataBuf"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function encode(ByVal dataBuf As Byte()) As Byte()
        Dim code_len As UInt16 = 0
        Dim listKey() As Byte = key
        Dim encodeOut As Byte()
        code_len = (dataBuf.Length \ 16 + 1) * 16
        ReDim encodeOut(code_len - 1)
        encode_fun(dataBuf.Length, listKey, dataBuf, encodeOut)
        Return encodeOut
    End Function

    ''' <summary>
    ''' 解密函数
    ''' </summary>
    ''' <param name="dataBuf"></param>
    ''' <param name="code_len"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function decode(ByVal dataBuf As Byte(), Optional ByVal code_len As UInt16 = 1) As Byte()
        Dim listKey() As Byte = key
        Dim decodeOut() As Byte
        ReDim decodeOut(Math.Max(CInt(code_len), dataBuf.Length) - 1)
        decode_fun(dataBuf.Length, listKey, dataBuf, decodeOut)
        ReDim Preserve decodeOut(code_len - 1)

        Return decodeOut
    End Function

End Module
