Module converter
    ''' <summary>
    ''' The value of a hex text such as "1F" or "00FF" (no "&amp;H" prefix).
    ''' </summary>
    Public Function String_to_hex(ByVal hex As String) As Long
        Return Convert.ToInt64(hex, 16)
    End Function
End Module
