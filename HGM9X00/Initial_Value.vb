''' <summary>
''' Names and action types of the controller's alarm and state bits. Bit b of monitor word w has
''' index 16 * w + b; the names come from the JianKong enums of Mod_ComProtocol (JianKongN is word
''' N - 1, as the live views read JianKong36 from word 35).
''' </summary>
Module Initial_Value

    Public ActionName(1023) As String

    ''' <summary>
    ''' Fills ActionName from the JianKong enums. Once filled it is kept unless ReLoad is set.
    ''' </summary>
    Public Sub AlarmName(ByVal ReLoad As Boolean)
        If ActionName(48) <> "" And Not ReLoad Then Exit Sub
        For Each t As Type In GetType(Mod_ComProtocol).GetNestedTypes()
            If t.IsEnum AndAlso t.Name.ToLower.StartsWith("jiankong") Then
                Dim Word As Integer = CInt(t.Name.Substring(8)) - 1
                For Each Name As String In [Enum].GetNames(t)
                    Dim Bit As Integer = CInt([Enum].Parse(t, Name))
                    If Bit < 16 And Not Name.StartsWith("保留") Then ActionName(16 * Word + Bit) = Name
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Sets ActionType of each alarm bit i (word i \ 16 + 1) to the list the live views show it
    ''' in: 0 shutdown, 1 trip and stop, 2 trip, 3 warning, 4 indication.
    ''' </summary>
    Public Sub HGM_Action_Init()
        AlarmName(False)
        For i As Integer = 0 To 543
            Dim Name As String = ActionName(16 + i)
            If Name = "" Then
                ActionType(i) = 4
            ElseIf Name.Contains("跳闸停机") Then
                ActionType(i) = 1
            ElseIf Name.Contains("停机") And Not Name.Contains("不停机") Then
                ActionType(i) = 0
            ElseIf Name.Contains("跳闸") Or Name.Contains("分闸") Then
                ActionType(i) = 2
            ElseIf Name.Contains("警告") Or Name.Contains("报警") Then
                ActionType(i) = 3
            Else
                ActionType(i) = 4
            End If
        Next
    End Sub

End Module
