' Stand-in for DevExpress Mvvm (not served by any registry here): only the members this library calls, built on System.Windows.Input.ICommand.

Namespace DevExpress.Mvvm

    ''' <summary>A command that runs an action; without a can-execute function it can always execute.</summary>
    Public Class DelegateCommand
        Implements ICommand

        Private ReadOnly executeAction As Action
        Private ReadOnly canExecuteFunction As Func(Of Boolean)

        Public Sub New(execute As Action)
            Me.New(execute, Nothing)
        End Sub

        Public Sub New(execute As Action, canExecute As Func(Of Boolean))
            executeAction = execute
            canExecuteFunction = canExecute
        End Sub

        Public Event CanExecuteChanged As EventHandler Implements ICommand.CanExecuteChanged

        Public Function CanExecute(parameter As Object) As Boolean Implements ICommand.CanExecute
            Return canExecuteFunction Is Nothing OrElse canExecuteFunction()
        End Function

        Public Sub Execute(parameter As Object) Implements ICommand.Execute
            executeAction?.Invoke()
        End Sub
    End Class

End Namespace
