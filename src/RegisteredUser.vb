''' <summary>
''' Models a registered user as editable properties and converts it to and from a CompanyData
''' record. Salutation, names, mail, Windows login and user type live in fields, while the four
''' phone parts are read and written through one PhoneNumber object. FromRecord takes the first mail
''' and telephone entries and splits the phone into parts. SaveToRecord joins the parts with Format,
''' appends one mail and one telephone entry, and maps the user type string to the record's
''' SuperUser or PrivateUser flag.
''' </summary>
Public Class RegisteredUser : Inherits RecordBase(Of CompanyData, RegisteredUser)

    ''' <summary>
    ''' Backs Landesvorwahl, CityCode, Rufnummer and Extension, and is created with the object, so
    ''' those properties work before any phone is set.
    ''' </summary>
    Private m_Phone As New PhoneNumber
    Private m_Anrede As String
    Private m_Firstname As String
    Private m_LastName As String
    Private m_EMail As String
    Private m_BenutzerTyp As String
    Private m_WindowsUsername As String

    ''' <summary>
    ''' True only when all ten values are null or empty; a partly filled user is neither empty nor
    ''' complete.
    ''' </summary>
    Public ReadOnly Property IsEmpty As Boolean
        Get
            Return String.IsNullOrEmpty(Anrede) AndAlso
                String.IsNullOrEmpty(Firstname) AndAlso
                String.IsNullOrEmpty(LastName) AndAlso
                String.IsNullOrEmpty(EMail) AndAlso
                String.IsNullOrEmpty(Landesvorwahl) AndAlso
                String.IsNullOrEmpty(CityCode) AndAlso
                String.IsNullOrEmpty(Rufnummer) AndAlso
                String.IsNullOrEmpty(Extension) AndAlso
                String.IsNullOrEmpty(BenutzerTyp) AndAlso
                String.IsNullOrEmpty(WindowsUserName)
        End Get
    End Property

    Public ReadOnly Property IsComplete As Boolean
        Get
            Return Not String.IsNullOrEmpty(Anrede) AndAlso
                Not String.IsNullOrEmpty(Firstname) AndAlso
                Not String.IsNullOrEmpty(LastName) AndAlso
                Not String.IsNullOrEmpty(EMail) AndAlso
                Not String.IsNullOrEmpty(Landesvorwahl) AndAlso
                Not String.IsNullOrEmpty(CityCode) AndAlso
                Not String.IsNullOrEmpty(Rufnummer) AndAlso
                Not String.IsNullOrEmpty(Extension) AndAlso
                Not String.IsNullOrEmpty(BenutzerTyp) AndAlso
                Not String.IsNullOrEmpty(WindowsUserName)
        End Get
    End Property

    Public Overridable Property Anrede As String
        Get
            Return m_Anrede
        End Get
        Set(value As String)
            m_Anrede = value
        End Set
    End Property

    Public Overridable Property FirstName As String
        Get
            Return m_Firstname
        End Get
        Set(value As String)
            m_Firstname = value
        End Set
    End Property

    Public Overridable Property LastName As String
        Get
            Return m_LastName
        End Get
        Set(value As String)
            m_LastName = value
        End Set
    End Property

    Public Overridable Property EMail As String
        Get
            Return m_EMail
        End Get
        Set(value As String)
            m_EMail = value
        End Set
    End Property

    ''' <summary>
    ''' Delegates to the shared PhoneNumber, so the four phone properties always describe the single
    ''' number that SaveToRecord writes.
    ''' </summary>
    Public Overridable Property Landesvorwahl As String
        Get
            Return m_Phone.GetCountryCode()
        End Get
        Set(value As String)
            m_Phone.SetCountryCode(value)
        End Set
    End Property

    Public Overridable Property CityCode As String
        Get
            Return m_Phone.GetAreaCode()
        End Get
        Set(value As String)
            m_Phone.SetAreaCode(value)
        End Set
    End Property

    Public Overridable Property Rufnummer As String
        Get
            Return m_Phone.GetSubscriberNumber()
        End Get
        Set(value As String)
            m_Phone.SetSubscriberNumber(value)
        End Set
    End Property

    Public Overridable Property Extension As String
        Get
            Return m_Phone.GetExtension()
        End Get
        Set(value As String)
            m_Phone.SetExtension(value)
        End Set
    End Property

    Public Overridable Property BenutzerTyp As String
        Get
            Return m_BenutzerTyp
        End Get
        Set(value As String)
            m_BenutzerTyp = value
        End Set
    End Property

    Public Overridable Property WindowsUserName As String
        Get
            Return m_WindowsUsername
        End Get
        Set(value As String)
            m_WindowsUsername = value
        End Set
    End Property

    Private Function CreateNewMail(Mailaddress As String) As ContactEntry
        Return CreateNewEntry(Mailaddress, ContactEntry.ContactType.Mail)
    End Function

    Private Function CreateNewTel(phoneNumber As String) As ContactEntry
        Return CreateNewEntry(phoneNumber, ContactEntry.ContactType.Tel)
    End Function

    ''' <summary>
    ''' Caption is always unknown, so entries written by SaveToRecord carry no caption; value may be
    ''' Nothing, as with an unset EMail.
    ''' </summary>
    Private Function CreateNewEntry(value As String, type As ContactEntry.ContactType) As ContactEntry
        Dim _retval As New ContactEntry

        _retval.Caption = ContactEntry.eCaption.unknown
        _retval.Type = type
        _retval.Value = value

        Return _retval

    End Function

    Friend Shared Function FromRecord(user As CompanyData) As RegisteredUser
        Dim _retval As New RegisteredUser
        Dim _helper As PhoneNumber

        ' A null user yields a RegisteredUser with nothing set but its default PhoneNumber.
        If user Is Nothing = False Then
            _retval.Anrede = user.Anrede
            _retval.FirstName = user.FirstName
            _retval.LastName = user.LastName
            _retval.WindowsUserName = user.BenutzerkennungWindows

            ' Only the first Mail entry counts; with none, FirstOrDefault gives Nothing and the ?.
            ' operator leaves EMail as Nothing.
            _retval.EMail = (From _t As ContactEntry In user.ContactDetails Where _t.Type = ContactEntry.ContactType.Mail).
                FirstOrDefault?.Value
            Dim _phone = (From _t As ContactEntry In user.ContactDetails Where _t.Type = ContactEntry.ContactType.Tel).
                FirstOrDefault?.Value

            ' Without a telephone entry the phone parts keep the default PhoneNumber's values;
            ' otherwise each part is copied from the helper after the parse attempt, whatever
            ' TryParse returns.
            If _phone Is Nothing = False Then
                _helper = New PhoneNumber
                _helper.TryParse(_phone)

                _retval.Landesvorwahl = _helper.GetCountryCode()
                _retval.CityCode = _helper.GetAreaCode()
                _retval.Rufnummer = _helper.GetSubscriberNumber()
                _retval.Extension = _helper.GetExtension()
            End If

            ' Only SuperUser gets the first decoded string; every other flag gets the second,
            ' which SaveToRecord maps back to PrivateUser.
            If user.UserTyp = ContactRecord.UserFlag.SuperUser Then
                _retval.BenutzerTyp = StringDecoder.GetString(-1583741620)
            Else
                _retval.BenutzerTyp = StringDecoder.GetString(-1583741584)
            End If

        End If

        Return _retval

    End Function

    ''' <summary>
    ''' Builds and returns a new RegisteredUser from user; this instance is left unchanged.
    ''' </summary>
    Friend Function LoadFromRecord(user As CompanyData) As RegisteredUser
        Return FromRecord(user)
    End Function

    Friend Function ToRecord() As CompanyData
        Dim _retval As New CompanyData

        SaveToRecord(_retval)

        Return _retval
    End Function

    ''' <summary>
    ''' Fills the given record from this user; record and its ContactDetails list must not be
    ''' Nothing, or the With block and Add fail.
    ''' </summary>
    Friend Sub SaveToRecord(ByRef record As CompanyData)

        With record
            .Anrede = Me.Anrede
            .FirstName = Me.FirstName
            .LastName = Me.LastName
            .BenutzerkennungWindows = Me.WindowsUserName

            ' Entries are appended, not replaced, so on a record that already has Mail or Tel
            ' entries, FromRecord will read those earlier ones back.
            .ContactDetails.Add(CreateNewMail(Me.EMail))
            ' Format joins the phone parts into one string, which FromRecord later splits again
            ' with TryParse.
            .ContactDetails.Add(CreateNewTel(m_Phone.Format()))

            ' The decoded id matches the SuperUser branch in FromRecord, so the type round-trips;
            ' any other text saves as PrivateUser.
            If BenutzerTyp = StringDecoder.GetString(-1583741620) Then
                .UserTyp = ContactRecord.UserFlag.SuperUser
            Else
                .UserTyp = ContactRecord.UserFlag.PrivateUser
            End If
        End With
    End Sub


End Class
