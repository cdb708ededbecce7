''' <summary>
''' Schreibt einen Baum aus ConfigNodes als den Text, den TreeReader.ParseText liest.
''' </summary>
Friend Module NodeFactory

    ''' <summary>
    ''' A node is written as '[' children ']', a value ends with '¶', and '/', '[', ']' and '¶'
    ''' inside a value are escaped with '/'. Nothing is written as an empty value.
    ''' </summary>
    Friend Function ToCleanQue(ByVal node As ConfigNode) As String
        Dim text As New StringBuilder()
        Write(node, text)
        Return text.ToString()
    End Function

    Private Sub Write(ByVal node As ValueNode, ByVal text As StringBuilder)
        Dim config As ConfigNode = TryCast(node, ConfigNode)
        If config Is Nothing Then
            For Each character As Char In If(node.Value, String.Empty)
                If "/[]¶".IndexOf(character) >= 0 Then text.Append("/"c)
                text.Append(character)
            Next
            text.Append("¶"c)
        Else
            text.Append("["c)
            For Each child As ValueNode In config.Children
                Write(child, text)
            Next
            text.Append("]"c)
        End If
    End Sub

End Module
