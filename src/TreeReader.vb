' Parses bracket-structured text into a ConfigNode tree. ParseText encodes the string as UTF-16
' into a memory stream and passes it to ParseStream, which reads it one character at a time as a
' state machine. A stack of nodes holds the root at its bottom, and a character stack holds the
' value being read. '[' pushes an open ConfigNode, ']' lets CloseNode fold everything above the
' nearest open node into its children, '¶' hands the collected characters to AddValue, and '/'
' escapes the next character.
Imports System.IO
Imports System.Text

''' <summary>
''' Liest einen in Klammern strukturierten Text und erzeugt daraus einen Baum aus ConfigNodes.
''' </summary>
Friend Partial Module TreeReader

    ''' <summary>
    ''' Deserialisiert einen Text in einen ConfigNode.
    ''' </summary>
    Friend Function ParseText(ByVal text As String) As ConfigNode
        Using stream As New MemoryStream()
            Using writer As New StreamWriter(stream, Encoding.Unicode)
                writer.Write(text)
                ' Writer and reader both use Encoding.Unicode. Flushing and rewinding to position
                ' 0 are needed, or the reader would start at the end and see no characters.
                writer.Flush()
                stream.Position = 0
                Return ParseStream(stream)
            End Using
        End Using
    End Function

    Private Function ParseStream(ByVal stream As Stream) As ConfigNode
        Dim current As Char
        ' State 0 expects the opening '[', state 1 reads ordinary text, and state 2 follows an
        ' escaping '/'.
        Dim state As Integer
        Dim nodeStack As New Stack(Of ValueNode)
        ' Characters of the current value; being a stack, they come out last-read first.
        Dim charStack As New Stack(Of Char)
        Dim code As Integer
        Dim lastNode As ValueNode

        Using reader As New StreamReader(stream, Encoding.Unicode)
            state = 0
            code = reader.Read()
            While code > -1
                Try
                    current = ChrW(0)
                    Try
                        current = Convert.ToChar(code)
                    Catch ex As OverflowException
                        Throw New ReadFailedException(String.Format(StringDecoder.Decode(-1583738075), code.ToString()), ex)
                    End Try

                    Select Case state
                        Case 0
                            ' The first character must be '[', which opens the root, so input such
                            ' as "x[..." fails at once.
                            If current = "["c Then
                                nodeStack.Push(New ConfigNode())
                                state = 1
                            Else
                                Throw New ReadFailedException(String.Format(StringDecoder.Decode(-1583737857), "["c, current))
                            End If
                        Case 1
                            Select Case current
                                Case "/"c
                                    state = 2
                                Case "¶"c
                                    AddValue(nodeStack, charStack)
                                Case "["c
                                    nodeStack.Push(New ConfigNode())
                                ' State stays 1 after the root's ']', so later text is still read,
                                ' and a further '[' leaves two nodes and fails after the loop.
                                Case "]"c
                                    CloseNode(nodeStack)
                                Case Else
                                    charStack.Push(current)
                            End Select
                        Case 2
                            ' Escaped '/', '[', ']' and '¶' are kept literally; any other
                            ' character keeps the slash too, so "/x" stores both '/' and 'x'.
                            Select Case current
                                Case "/"c
                                    charStack.Push(current)
                                    state = 1
                                Case "["c, "]"c, "¶"c
                                    charStack.Push(current)
                                    state = 1
                                Case Else
                                    charStack.Push("/"c)
                                    charStack.Push(current)
                                    state = 1
                            End Select
                        Case Else
                            Throw New ReadFailedException(String.Format(StringDecoder.Decode(-1583737975), state.ToString()))
                    End Select

                    code = reader.Read()
                Catch ex As IOException
                    Throw New ReadFailedException(StringDecoder.Decode(-1583738287), ex)
                End Try
            End While

            ' Exactly one node must remain, its type must be exactly ConfigNode, not a subtype, and
            ' its ']' must have been read.
            If nodeStack.Count = 1 Then
                ' For "[a¶]" the closed root is the only node left and is returned; without the
                ' final ']' it is still open and reading fails.
                lastNode = nodeStack.Pop()
                If lastNode.GetType().Equals(GetType(ConfigNode)) Then
                    If DirectCast(lastNode, ConfigNode).IsOpen Then Throw New ReadFailedException(StringDecoder.Decode(-1583738172))
                    Return DirectCast(lastNode, ConfigNode)
                End If
                Throw New ReadFailedException(String.Format(StringDecoder.Decode(-1583738343), GetType(ConfigNode).ToString(), lastNode.GetType().ToString()))
            End If

            ' Several nodes left means a '[' lacks its ']' or a second top-level node followed the
            ' root.
            If nodeStack.Count > 1 Then
                Throw New ReadFailedException(StringDecoder.Decode(-1583738172))
            End If

            ' Empty input never enters the loop and yields a new ConfigNode.
            Return New ConfigNode()
        End Using
    End Function

    ''' <summary>
    ''' Schließt den zuletzt geöffneten Knoten und übernimmt die seitdem gelesenen Elemente als Kinder.
    ''' </summary>
    Private Sub CloseNode(ByRef nodes As Stack(Of ValueNode))
        Dim collected As New Stack(Of ValueNode)
        Dim searching As Boolean = True
        While searching
            Dim node As ValueNode = Nothing
            Try
                ' Running out of nodes means this ']' had no matching open '['.
                node = nodes.Pop()
            Catch ex As InvalidOperationException
                Throw New ReadFailedException(StringDecoder.Decode(-1583738134))
            End Try

            ' Value nodes and already closed ConfigNodes are gathered until an open ConfigNode
            ' turns up; subtypes of ConfigNode count as values because the type test is exact.
            If Not node.GetType().Equals(GetType(ConfigNode)) Then
                collected.Push(node)
            ElseIf Not DirectCast(node, ConfigNode).IsOpen Then
                collected.Push(node)
            ElseIf collected.Count > 0 Then
                ' Trace: with open P under A under B, B then A are popped onto collected, so
                ' ToArray returns A, B in reading order.
                DirectCast(node, ConfigNode).Children = collected.ToArray()
                DirectCast(node, ConfigNode).IsOpen = False
                nodes.Push(node)
                searching = False
            Else
                ' With nothing collected no Children are assigned; the node is still pushed back
                ' closed, so its parent gathers it later.
                DirectCast(node, ConfigNode).IsOpen = False
                nodes.Push(node)
                searching = False
            End If
        End While
    End Sub

    Private Function ToReversedArray(Of T)(ByVal items As Stack(Of T)) As T()
        ' Stack.ToArray lists the last-pushed item first, so reversing restores push order: pushes
        ' a, b, c give a, b, c.
        Dim result As T() = items.ToArray()
        Array.Reverse(result)
        Return result
    End Function

End Module
