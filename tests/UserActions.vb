<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What a user does in a window that a test cannot reach otherwise: answering a dialog that an
''' action opens, and reading a .que tree as plain values.
''' </summary>
Friend Module UserActions

    ''' <summary>
    ''' Runs the action and answers each new window it opens with the next answer, in order.
    ''' </summary>
    Friend Sub Answering(ByVal action As Action, ByVal ParamArray answers As Action(Of Form)())
        Dim known = Application.OpenForms.Cast(Of Form)().ToList()
        Dim answered = 0
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    Dim window = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(open) Not known.Contains(open) AndAlso open.Visible)
                    If window IsNot Nothing AndAlso answered < answers.Length Then
                        known.Add(window)
                        answered += 1
                        answers(answered - 1)(window)
                    End If
                End Sub
            timer.Start()
            action()
        End Using
        Assert.Equal(answers.Length, answered)
    End Sub

    ''' <summary>
    ''' Types a file name into a file dialog and presses Open or Save.
    ''' </summary>
    Friend Sub ChooseFile(ByVal dialog As Form, ByVal fileName As String)
        dialog.Controls.OfType(Of ComboBox)().First(Function(box) box.DropDownStyle <> ComboBoxStyle.DropDownList).Text = fileName
        DirectCast(dialog.AcceptButton, Button).PerformClick()
    End Sub

    Friend Sub PressCancel(ByVal dialog As Form)
        DirectCast(dialog.CancelButton, Button).PerformClick()
    End Sub

    Friend Sub PressOk(ByVal dialog As Form)
        DirectCast(dialog.AcceptButton, Button).PerformClick()
    End Sub

    ''' <summary>
    ''' The children of a node as text: a value as itself, a node as [child|child].
    ''' </summary>
    Friend Function Values(ByVal node As ConfigNode) As String()
        Return node.Children.Select(Function(child) If(TypeOf child Is ConfigNode, "[" & String.Join("|", Values(DirectCast(child, ConfigNode))) & "]", child.Value)).ToArray()
    End Function

    Friend Function NewFolder() As String
        Dim folder = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

End Module
