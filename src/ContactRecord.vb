''' <summary>
''' Die Kontaktdaten, die ContactForm speichert.
''' </summary>
Public Class ContactRecord

    ''' <summary>
    ''' Stored in CompanyData.UserTyp, and ContactSerializer writes it by its name, so renaming a
    ''' member changes the saved text.
    ''' </summary>
    Public Enum UserFlag
        SuperUser
        PrivateUser
    End Enum

    ''' <summary>
    ''' ContactSerializer writes these properties in declaration order, so moving one shifts later
    ''' children.
    ''' </summary>
    Public Property Street As String
    Public Property Building As String
    Public Property State As String
    Public Property City As String
    Public Property Zip As String
    Public Property ZipCity As String
    Public Property Remark As String
    Public Property RemarkOnline As String
    Public Property TextSocialAssessmentAdminLong As String
    Public Property AdditionalRemark As String
    Public Property Supplement As String
    Public ReadOnly Property AdditionalInfos As New List(Of ContactEntry)

End Class
