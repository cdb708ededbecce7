''' <summary>
''' Tests of the que text format, in which '[' and ']' enclose a node, ¶ ends a value and '/'
''' escapes the next character. Each test parses text or writes a tree and reads it back.
''' </summary>
Public Class QueTextTests

    <Fact>
    Public Sub ParseTextReadsValuesNodesAndEscapes()
        ' "//¶" gives "/". "/[/]/¶x¶" gives "[]¶x". "/a¶" keeps its slash as "/a", because 'a'
        ' needs no escape.
        Dim root = TreeReader.ParseText("[a¶[b¶[]]//¶/[/]/¶x¶/a¶]")

        Assert.Equal({"a", "[b|[]]", "/", "[]¶x", "/a"}, Values(root))
        Assert.False(root.IsOpen)
    End Sub

    <Theory>
    <InlineData("a[b¶]")>
    <InlineData("[a¶]]")>
    <InlineData("[[a¶]")>
    <InlineData("[a¶]b¶")>
    Public Sub ParseTextRefusesMalformedText(ByVal text As String)
        Assert.Throws(Of ReadFailedException)(Function() TreeReader.ParseText(text))
    End Sub

    <Fact>
    Public Sub ToCleanQueIsReadBackWithEveryValue()
        Dim tree As New ConfigNode With {.Children = {New ValueNode("a/b[c]d¶"), New ConfigNode With {.Children = {New ValueNode(Nothing), New ValueNode("/")}}}}

        Dim text = NodeFactory.ToCleanQue(tree)

        ' The Nothing value is written as a bare ¶, and a nested node's ']' takes no ¶ after it.
        Assert.Equal("[a//b/[c/]d/¶¶[¶//¶]]", text)
        Assert.Equal({"a/b[c]d¶", "[|/]"}, Values(TreeReader.ParseText(text)))
    End Sub

    <Fact>
    Public Sub DictionaryConverterRoundTripsThroughQueText()
        Dim converter As New DictionaryConverter(Of String, Integer)(New Converter(Of String), New Converter(Of Integer))
        Dim original As New Dictionary(Of String, Integer) From {{"one", 1}, {"[two]", -2}}

        Dim text = NodeFactory.ToCleanQue(converter.ToNode(original))

        Assert.Equal(original, converter.ToDictionary(TreeReader.ParseText(text)))
    End Sub

End Class
