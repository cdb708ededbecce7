''' <summary>
''' Tests of RegisteredUser against ContactRecord data. They cover the conversion both ways between
''' its name fields, mail, split phone parts and user type and a record's flags and contact entries.
''' They also cover the IsEmpty and IsComplete checks, ContactEntry equality, and the PhoneNumber
''' text format.
''' </summary>
Public Class RegisteredUserTests

    Private Shared ReadOnly SuperUser As String = StringDecoder.GetString(-1583741620)

    Private Shared Function FilledUser() As RegisteredUser
        ' Extension is empty here, so the round trip must also keep an empty part.
        Return New RegisteredUser With {.Anrede = "Frau", .FirstName = "Eva", .LastName = "Berg", .EMail = "eva@example.org",
            .Landesvorwahl = "0049", .CityCode = "0221", .Rufnummer = "939748", .Extension = "", .BenutzerTyp = SuperUser, .WindowsUserName = "eberg"}
    End Function

    <Fact>
    Public Sub RecordRoundTripKeepsEveryField()
        Dim user = FilledUser()
        Dim record = user.ToRecord()

        Assert.Equal(ContactRecord.UserFlag.SuperUser, record.UserTyp)
        Assert.Equal("eberg", record.BenutzerkennungWindows)
        ' One mail entry and one phone entry are written, mail first.
        Assert.Equal({"Mail", "Tel"}, record.ContactDetails.Select(Function(entry) entry.Type.ToString()))

        Dim back = user.LoadFromRecord(record)
        ' Only the listed properties are compared by reflection, so a property added to
        ' RegisteredUser is not checked until its name is added here.
        For Each name In {"Anrede", "FirstName", "LastName", "EMail", "Landesvorwahl", "CityCode", "Rufnummer", "Extension", "BenutzerTyp", "WindowsUserName"}
            Dim prop = GetType(RegisteredUser).GetProperty(name)
            Assert.Equal(prop.GetValue(user), prop.GetValue(back))
        Next
    End Sub

    <Fact>
    Public Sub RecordReadsFirstMailAndTelAndAnyOtherFlagAsSecondType()
        Dim record As New CompanyData With {.UserTyp = ContactRecord.UserFlag.PrivateUser}
        record.ContactDetails.Add(New ContactEntry With {.Type = ContactEntry.ContactType.Tel, .Value = "+1 (2) 3-4"})
        record.ContactDetails.Add(New ContactEntry With {.Type = ContactEntry.ContactType.Mail, .Value = "first@example.org"})
        record.ContactDetails.Add(New ContactEntry With {.Type = ContactEntry.ContactType.Mail, .Value = "second@example.org"})
        ' Phone comes before mail, and each type occurs twice. Only the first of each is read: "+1
        ' (2) 3-4" splits into country 1, area 2, number 3 and extension 4.
        record.ContactDetails.Add(New ContactEntry With {.Type = ContactEntry.ContactType.Tel, .Value = "+9 (9) 9-9"})

        Dim user = RegisteredUser.FromRecord(record)

        Assert.Equal("first@example.org", user.EMail)
        Assert.Equal({"1", "2", "3", "4"}, {user.Landesvorwahl, user.CityCode, user.Rufnummer, user.Extension})
        ' A PrivateUser flag must not be read as the user type that maps to SuperUser.
        Assert.NotEqual(SuperUser, user.BenutzerTyp)
        user.BenutzerTyp = ""
        ' An empty user type is written back as PrivateUser.
        Assert.Equal(ContactRecord.UserFlag.PrivateUser, user.ToRecord().UserTyp)
        ' A missing record gives an empty user rather than an exception.
        Assert.True(RegisteredUser.FromRecord(Nothing).IsEmpty)
    End Sub

    <Fact>
    Public Sub EmptyAndCompleteDependOnEveryField()
        ' A single filled field already makes the user non-empty, but not complete.
        Dim partly As New RegisteredUser With {.Extension = "12"}
        Dim complete = FilledUser()
        complete.Extension = "12"

        Assert.True(New RegisteredUser().IsEmpty)
        Assert.False(partly.IsEmpty)
        Assert.False(partly.IsComplete)
        Assert.True(complete.IsComplete)
        ' Clearing WindowsUserName alone is enough to make the user incomplete.
        complete.WindowsUserName = Nothing
        Assert.False(complete.IsComplete)
    End Sub

    <Fact>
    Public Sub ContactEntriesAreEqualByValueIgnoringCaseTypeAndCaption()
        Dim entry As New ContactEntry With {.Value = "A@Example.org", .Type = ContactEntry.ContactType.Mail, .Caption = ContactEntry.eCaption.Direct}

        ' Equality and hash code ignore the case of Value.
        Dim same As New ContactEntry With {.Value = "a@example.ORG", .Type = ContactEntry.ContactType.Mail, .Caption = ContactEntry.eCaption.Direct}
        Assert.True(entry.Equals(same))
        Assert.Equal(entry.GetHashCode(), same.GetHashCode())
        ' An empty Value and a Nothing Value must hash alike.
        Assert.Equal(New ContactEntry With {.Value = ""}.GetHashCode(), New ContactEntry().GetHashCode())
        ' A different Type, or on the next line a different Caption, makes the entries unequal
        ' even when Value matches.
        Assert.False(entry.Equals(New ContactEntry With {.Value = "A@Example.org", .Type = ContactEntry.ContactType.Tel, .Caption = ContactEntry.eCaption.Direct}))
        Assert.False(entry.Equals(New ContactEntry With {.Value = "A@Example.org", .Type = ContactEntry.ContactType.Mail, .Caption = ContactEntry.eCaption.Mobile}))
        Assert.False(entry.Equals(CObj(Nothing)))
    End Sub

    <Fact>
    Public Sub PhoneNumberFormatIsReadBackAndOtherTextIsRefused()
        Dim phone As New PhoneNumber
        phone.SetCountryCode("0049")
        phone.SetAreaCode("")
        phone.SetSubscriberNumber("12 34-5")
        phone.SetExtension("007")

        Dim parsed As New PhoneNumber
        ' Format's output must parse back into the same four parts, including the empty area code.
        Assert.True(parsed.TryParse(phone.Format()))
        Assert.Equal({"0049", "", "12 34-5", "007"}, {parsed.GetCountryCode(), parsed.GetAreaCode(), parsed.GetSubscriberNumber(), parsed.GetExtension()})

        ' Text not in Format's shape, and Nothing, are refused. The failed parses leave the parts
        ' from the last successful one, as the country code shows.
        Assert.False(parsed.TryParse("0221 939748"))
        Assert.False(parsed.TryParse(Nothing))
        Assert.Equal("0049", parsed.GetCountryCode())
    End Sub

End Class
