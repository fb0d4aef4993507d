Imports System.Text

''' <summary>
''' 公共函数：寄存器数据的位判断、有符号/无符号转换、数值和字符串的显示处理
''' </summary>
''' <remarks></remarks>
Public Module SharedFun

    ''' <summary>
    ''' 数值小数位的处理方式
    ''' </summary>
    Public Enum Add_Cut As Integer
        Add_Value = 0 '四舍五入
        Cut = 1       '截去
        截去 = Cut
    End Enum

    ''' <summary>
    ''' 判断 Data 的第 n 位（0 为最低位）是否为 1
    ''' </summary>
    Public Function BitUshortN(ByVal Data As UInt16, ByVal n As Integer) As Boolean
        Return ((Data >> n) And 1) = 1
    End Function

    ''' <summary>
    ''' 判断两个字节拼成的字（低字节 + 高字节 * 256）的第 n 位是否为 1
    ''' </summary>
    Public Function BitByteN(ByVal Data As Integer, ByVal n As Integer) As Boolean
        Return ((Data >> n) And 1) = 1
    End Function

    ''' <summary>
    ''' 16 位寄存器按补码读成有符号数：65535 得 -1
    ''' </summary>
    Public Function Cint16(ByVal Data As UInt16) As Int16
        If Data >= 32768 Then
            Return Data - 65536
        Else
            Return Data
        End If
    End Function

    ''' <summary>
    ''' Cint16 的逆运算：-1 得 65535
    ''' </summary>
    Public Function Cuint16(ByVal Data As Int16) As UInt16
        If Data < 0 Then
            Return 65536 + Data
        Else
            Return Data
        End If
    End Function

    ''' <summary>
    ''' 32 位补码读成有符号数：4294967295 得 -1
    ''' </summary>
    Public Function Cint32(ByVal Data As UInt32) As Int32
        If Data >= 2147483648L Then
            Return Data - 4294967296L
        Else
            Return Data
        End If
    End Function

    ''' <summary>
    ''' Cint32 的逆运算：-1 得 4294967295
    ''' </summary>
    Public Function CUint32(ByVal Data As Int32) As UInt32
        If Data < 0 Then
            Return 4294967296L + Data
        Else
            Return Data
        End If
    End Function

    ''' <summary>
    ''' 高字 H16、低字 L16 拼成 32 位数。Unsigned 为 False（缺省）时按补码读成有符号数，
    ''' &amp;HFFFF、&amp;HFFFE 得 -2；为 True 时（电压，不会为负）按无符号数读出。
    ''' </summary>
    Public Function CU16toInt32(ByVal H16 As UInt16, ByVal L16 As UInt16, Optional ByVal Unsigned As Boolean = False) As Int32
        If Unsigned Then
            Return CU16toUInt32(H16, L16)
        End If
        Return Cint32(CU16toUInt32(H16, L16))
    End Function

    ''' <summary>
    ''' 高字 H16、低字 L16 拼成 32 位无符号数
    ''' </summary>
    Public Function CU16toUInt32(ByVal H16 As UInt16, ByVal L16 As UInt16) As UInt32
        Return H16 * Convert.ToUInt32(65536) + L16
    End Function

    ''' <summary>
    ''' 把数值保留 Digits 位小数后转成字符串，如 195.54 保留 1 位得 "195.5"。
    ''' Add_Cut.Cut/截去 直接截去多余的位，Add_Value 四舍五入。
    ''' </summary>
    Public Function GetDoubleNum(ByVal Value As Double, ByVal Digits As Integer, ByVal Mode As Add_Cut) As String
        '按十进制运算，0.3 * 10 这类数不会因二进制误差被截掉一位
        Dim result As Decimal = CDec(Value)
        If Mode = Add_Cut.Add_Value Then
            result = Math.Round(result, Digits, MidpointRounding.AwayFromZero)
        Else
            result = Decimal.Truncate(result * CDec(10 ^ Digits)) / CDec(10 ^ Digits)
        End If
        If Digits > 0 Then
            Return Format(result, "0." & New String("0"c, Digits))
        Else
            Return Format(result, "0")
        End If
    End Function

    ''' <summary>
    ''' 截取字符串，使其按系统默认编码的字节数不超过 MaxByte，且不拆开多字节字符。
    ''' Fill 为 True 时用空格补足到 MaxByte 个字节。
    ''' </summary>
    Public Function GetStrByByteNum(ByVal Str As String, ByVal MaxByte As Integer, ByVal Fill As Boolean) As String
        Dim result As String = If(Str, "")
        Dim nWordIndex As Integer
        If Encoding.Default.GetByteCount(result) > MaxByte Then
            For nWordIndex = 1 To result.Length
                If Encoding.Default.GetByteCount(Left(result, nWordIndex)) > MaxByte Then
                    result = Left(result, nWordIndex - 1)
                    Exit For
                End If
            Next
        End If
        If Fill Then
            result = result & New String(" "c, MaxByte - Encoding.Default.GetByteCount(result))
        End If
        Return result
    End Function

    ''' <summary>
    ''' 登录后在主窗体状态栏显示当前用户的权限（Common.UserQX：1 操作员，2 技术员，9 工程师）
    ''' </summary>
    Public Sub ChangeLimitDisplay()
        Dim names() As String
        Select Case Common.Language
            Case Common._Language.简体中文
                names = {"操作员", "技术员", "工程师"}
            Case Common._Language.繁体中文
                names = {"操作員", "技術員", "工程師"}
            Case Else
                names = {"Operator", "Technician", "Engineer"}
        End Select
        Dim text As String
        Select Case Common.UserQX
            Case 9
                text = names(2)
            Case 2
                text = names(1)
            Case 1
                text = names(0)
            Case Else
                text = ""
        End Select
        If Common.ToolStripStatusLabel7 IsNot Nothing Then
            Common.ToolStripStatusLabel7.Text = text
        End If
    End Sub

    ''' <summary>
    ''' 监控值转成显示字符串：值 = 原始值 / 10^Point，保留 Point 位小数（Point 为负时放大，不带小数）。
    ''' Signed 为 True 时原始值按有符号数（补码）读取。
    ''' </summary>
    Public Function GetMonitorValueU(ByVal Data As UInt16, ByVal Point As Integer, ByVal Signed As Boolean) As String
        Dim value As Double = If(Signed, CDbl(Cint16(Data)), CDbl(Data))
        Return GetDoubleNum(value / 10 ^ Point, Math.Max(Point, 0), Add_Cut.Add_Value)
    End Function

End Module
