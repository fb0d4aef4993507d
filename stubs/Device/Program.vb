Module Program
    Sub Main(args As String())
    End Sub
End Module
