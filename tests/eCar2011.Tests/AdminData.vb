' Values the administration-screen tests share.
Module AdminData
    ''' <summary>Every permission code the program checks, in its ",n," form.</summary>
    Public Function AllPowers() As String
        Dim s As String = ""
        For i As Integer = 0 To 238
            s &= "," & i & ","
        Next
        Return s
    End Function

    ''' <summary>A value no other test row holds.</summary>
    Public Function Unique(prefix As String) As String
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 12)
    End Function
End Module
