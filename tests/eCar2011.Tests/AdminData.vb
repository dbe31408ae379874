' Values the administration-screen tests share (unique names come from Fleet.Unique).
Module AdminData
    ''' <summary>Every permission code the program checks, in its ",n," form.</summary>
    Public Function AllPowers() As String
        Return "," & String.Join(",,", Enumerable.Range(0, 239)) & ","
    End Function
End Module
