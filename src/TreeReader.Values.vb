Partial Module TreeReader

    ''' <summary>
    ''' Legt die gesammelten Zeichen als Wert auf den Stapel und leert sie.
    ''' </summary>
    Private Sub AddValue(ByVal nodes As Stack(Of ValueNode), ByVal chars As Stack(Of Char))
        nodes.Push(New ValueNode(New String(ToReversedArray(chars))))
        chars.Clear()
    End Sub

End Module
