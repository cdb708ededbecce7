''' <summary>
''' Der gespeicherte Datensatz eines Benutzers, den RegisteredUser liest und schreibt.
''' </summary>
Public Class CompanyData
    Public Property Anrede As String
    Public Property FirstName As String
    Public Property LastName As String
    Public Property BenutzerkennungWindows As String
    Public ReadOnly Property ContactDetails As New List(Of ContactEntry)
    Public Property UserTyp As ContactRecord.UserFlag
End Class
