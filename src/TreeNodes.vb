''' <summary>
''' Ein Wert im Baum eines .que-Textes.
''' </summary>
Friend Class ValueNode
    Friend Property Value As String

    Friend Sub New()
    End Sub

    Friend Sub New(ByVal value As String)
        Me.Value = value
    End Sub
End Class

''' <summary>
''' Ein Knoten in Klammern. A new node is open until TreeReader reads its ']'.
''' </summary>
Friend Class ConfigNode
    Inherits ValueNode

    Friend Property Children As ValueNode() = New ValueNode() {}
    Friend Property IsOpen As Boolean = True
End Class

Friend Class ReadFailedException
    Inherits Exception

    Friend Sub New(ByVal message As String)
        MyBase.New(message)
    End Sub

    Friend Sub New(ByVal message As String, ByVal innerException As Exception)
        MyBase.New(message, innerException)
    End Sub
End Class
