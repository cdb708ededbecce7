' Stand-in for DevExpress Mvvm (not served by any registry here): only the members this library calls, built on System.Windows.Input.ICommand.

Namespace DevExpress.Mvvm

    ''' <summary>A command that runs an action; it can always execute.</summary>
    Public Class DelegateCommand
        Implements ICommand

        Private ReadOnly executeAction As Action

        Public Sub New(execute As Action)
            executeAction = execute
        End Sub

        Public Event CanExecuteChanged As EventHandler Implements ICommand.CanExecuteChanged

        Public Function CanExecute(parameter As Object) As Boolean Implements ICommand.CanExecute
            Return True
        End Function

        Public Sub Execute(parameter As Object) Implements ICommand.Execute
            executeAction?.Invoke()
        End Sub
    End Class

End Namespace
