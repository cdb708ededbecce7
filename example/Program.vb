''' <summary>
''' Opens RegisteredUsersForm, or ContactForm when the first argument is "contact".
''' </summary>
Module Program
    <STAThread>
    Sub Main(ByVal args As String())
        If args.Length > 0 AndAlso args(0) = "contact" Then
            Application.Run(New ContactForm())
        Else
            Application.Run(New RegisteredUsersForm())
        End If
    End Sub
End Module
