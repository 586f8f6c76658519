''' <summary>
''' The program's lookup of its hidden strings. Their texts are not in these sources, so Msg
''' decodes nothing and gives String.Empty.
''' </summary>
Module MyInfo
    Public Const 커맨드미출력 As Integer = 0

    Public Function Msg(id As Integer) As String
        Return String.Empty
    End Function
End Module
