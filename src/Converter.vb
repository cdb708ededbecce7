''' <summary>
''' Wandelt einen Wert in einen Knoten um und zurück. This converter writes the value's invariant
''' text as a node holding one value, [text¶], and reads it back with Convert.ChangeType.
''' </summary>
Friend Class Converter(Of T)

    Friend Overridable Function Write(ByVal value As T) As ValueNode
        Return New ConfigNode With {.Children = New ValueNode() {New ValueNode(Convert.ToString(value, CultureInfo.InvariantCulture))}}
    End Function

    Friend Overridable Function Read(ByVal node As ValueNode) As T
        Return CType(Convert.ChangeType(DirectCast(node, ConfigNode).Children(0).Value, GetType(T), CultureInfo.InvariantCulture), T)
    End Function

End Class

''' <summary>
''' Wandelt ein Dictionary in einen ConfigNode um und zurück. Each pair becomes a child node
''' [key value]; the key's node must be a TKeyNode and the value's node a TValueNode.
''' </summary>
Friend Class KeyValueConverter(Of TKey, TKeyNode As ValueNode, TValue, TValueNode As ValueNode)

    Private ReadOnly keyConverter As Converter(Of TKey)
    Private ReadOnly valueConverter As Converter(Of TValue)

    Friend Sub New(ByVal keyConverter As Converter(Of TKey), ByVal valueConverter As Converter(Of TValue))
        Me.keyConverter = keyConverter
        Me.valueConverter = valueConverter
    End Sub

    Friend Function ToNode(ByVal dictionary As Dictionary(Of TKey, TValue)) As ConfigNode
        Return New ConfigNode With {.Children = dictionary.Select(Function(pair) DirectCast(New ConfigNode With {.Children = New ValueNode() {
            DirectCast(keyConverter.Write(pair.Key), TKeyNode), DirectCast(valueConverter.Write(pair.Value), TValueNode)}}, ValueNode)).ToArray()}
    End Function

    Friend Function ToDictionary(ByVal node As ConfigNode) As Dictionary(Of TKey, TValue)
        Return node.Children.Cast(Of ConfigNode)().ToDictionary(
            Function(pair) keyConverter.Read(DirectCast(pair.Children(0), TKeyNode)),
            Function(pair) valueConverter.Read(DirectCast(pair.Children(1), TValueNode)))
    End Function

End Class
