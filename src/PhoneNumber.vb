''' <summary>
''' Eine Telefonnummer aus vier Teilen. Format writes "+country (area) number-extension", e.g.
''' "+49 (0221) 9397480-12"; empty parts keep their separators, e.g. "+ () 9397480-", so that
''' TryParse gives back the same four parts.
''' </summary>
Friend NotInheritable Class PhoneNumber

    Private Shared ReadOnly Pattern As New Regex("^\+(?<country>[^ ]*) \((?<area>[^)]*)\) (?<number>.*)-(?<extension>[^-]*)$")

    Private countryCode As String
    Private areaCode As String
    Private subscriberNumber As String
    Private extension As String

    Friend Function GetCountryCode() As String
        Return countryCode
    End Function

    Friend Sub SetCountryCode(ByVal value As String)
        countryCode = value
    End Sub

    Friend Function GetAreaCode() As String
        Return areaCode
    End Function

    Friend Sub SetAreaCode(ByVal value As String)
        areaCode = value
    End Sub

    Friend Function GetSubscriberNumber() As String
        Return subscriberNumber
    End Function

    Friend Sub SetSubscriberNumber(ByVal value As String)
        subscriberNumber = value
    End Sub

    Friend Function GetExtension() As String
        Return extension
    End Function

    Friend Sub SetExtension(ByVal value As String)
        extension = value
    End Sub

    Friend Function Format() As String
        Return String.Format("+{0} ({1}) {2}-{3}", countryCode, areaCode, subscriberNumber, extension)
    End Function

    ''' <summary>
    ''' Reads text written by Format. Text in any other form returns False and leaves the parts
    ''' as they were.
    ''' </summary>
    Friend Function TryParse(ByVal text As String) As Boolean
        Dim found As Match = Pattern.Match(If(text, String.Empty))
        If Not found.Success Then Return False

        countryCode = found.Groups("country").Value
        areaCode = found.Groups("area").Value
        subscriberNumber = found.Groups("number").Value
        extension = found.Groups("extension").Value
        Return True
    End Function

End Class
