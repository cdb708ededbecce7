''' <summary>
''' Erzeugt aus einem Datensatz einen ConfigNode.
''' </summary>
Friend NotInheritable Class ContactSerializer

    ''' <summary>
    ''' Each public property becomes one child, in declaration order: a list becomes a node with
    ''' one node per item (its properties in the same way, e.g. a ContactEntry's value, type and
    ''' caption), any other value its text, an enum its name.
    ''' </summary>
    Friend Function LibCreateQueryFromListOfVariables(ByVal record As Object) As ConfigNode
        Dim children As New List(Of ValueNode)
        For Each item As PropertyInfo In record.GetType().GetProperties().OrderBy(Function(p) p.MetadataToken)
            Dim value As Object = item.GetValue(record)
            If TypeOf value Is IEnumerable AndAlso Not TypeOf value Is String Then
                children.Add(New ConfigNode With {.Children = DirectCast(value, IEnumerable).Cast(Of Object)().
                    Select(Function(entry) DirectCast(LibCreateQueryFromListOfVariables(entry), ValueNode)).ToArray()})
            Else
                children.Add(New ValueNode(Convert.ToString(value)))
            End If
        Next
        Return New ConfigNode With {.Children = children.ToArray()}
    End Function

End Class
