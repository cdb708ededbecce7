''' <summary>
''' Wandelt ein Dictionary in einen ConfigNode um und zurück.
''' </summary>
Friend NotInheritable Class DictionaryConverter(Of TKey, TValue)
    Inherits Converter(Of Dictionary(Of TKey, TValue))

    ''' <summary>
    ''' Does all the work: both conversion methods delegate to it, with ConfigNode as the serialized
    ''' form of keys and values.
    ''' </summary>
    Private innerConverter As KeyValueConverter(Of TKey, ConfigNode, TValue, ConfigNode)

    Friend Sub New(ByVal keyConverter As Converter(Of TKey), ByVal valueConverter As Converter(Of TValue))
        ' The key and value converters are handed on as given, and this class keeps no other
        ' state.
        innerConverter = New KeyValueConverter(Of TKey, ConfigNode, TValue, ConfigNode)(keyConverter, valueConverter)
    End Sub

    Friend Function ToDictionary(ByVal node As ConfigNode) As Dictionary(Of TKey, TValue)
        Return innerConverter.ToDictionary(node)
    End Function

    Friend Function ToNode(ByVal dictionary As Dictionary(Of TKey, TValue)) As ConfigNode
        Return innerConverter.ToNode(dictionary)
    End Function

End Class
