''' <summary>
''' Stand-in for the library's hidden strings: it decodes nothing, and each call returns a text
''' made from the key alone, the same text for the same key.
''' </summary>
Friend Module StringDecoder

    Friend Function Decode(ByVal key As Integer) As String
        Return "#" & key.ToString(CultureInfo.InvariantCulture)
    End Function

    Friend Function GetString(ByVal key As Integer) As String
        Return Decode(key)
    End Function

End Module
