''' <summary>
''' Die Daten hinter RegisteredUsersForm: der Kunde, die registrierten Benutzer und der Ordner,
''' in den Save schreibt.
''' </summary>
Friend NotInheritable Class RegistrationViewModel

    ''' <summary>
    ''' The name of the file that Save writes into FolderName.
    ''' </summary>
    Friend Const FileName As String = "Registration.que"

    Private ReadOnly users As New BindingList(Of RegisteredUser)

    ''' <summary>
    ''' The fields of the customer, named as the form's entry fields.
    ''' </summary>
    Friend NotInheritable Class CustomerData
        Public Property mleDomainBeschreibung As String
        Public Property tetAdminDurchwahl As String
        Public Property tetAdminEmail As String
        Public Property lceAdminName As String
        Public Property FirstName As String
        Public Property tetAdminRufnummer As String
    End Class

    Public ReadOnly Property Customer As New CustomerData
    Public Property FolderName As String
    Public Property TitleLoadFile As String = "Speichern"

    ''' <summary>
    ''' Always the same list, so the grid bound to it follows Clear and Add.
    ''' </summary>
    Friend Function GetUsers() As BindingList(Of RegisteredUser)
        Return users
    End Function

    Friend Sub AddUser()
        users.Add(New RegisteredUser())
    End Sub

    ''' <summary>
    ''' Writes the customer and every user's record as .que text into FolderName, which is created
    ''' when missing. With no folder name nothing is written.
    ''' </summary>
    Friend Sub Save()
        If String.IsNullOrEmpty(FolderName) Then Return

        Dim serializer As New ContactSerializer
        Dim records As New List(Of ValueNode) From {serializer.LibCreateQueryFromListOfVariables(Customer)}
        records.AddRange(users.Select(Function(user) serializer.LibCreateQueryFromListOfVariables(user.ToRecord())))

        Directory.CreateDirectory(FolderName)
        File.WriteAllText(Path.Combine(FolderName, FileName), NodeFactory.ToCleanQue(New ConfigNode With {.Children = records.ToArray()}), New UTF8Encoding(False))
    End Sub

End Class
