''' <summary>
''' These xUnit tests drive a shown RegisteredUsersForm as a user would: they set controls, press
''' buttons and answer the dialogs those buttons open through Answering. They then check the bound
''' user list, grid cells, a written spreadsheet or a Registration.que file. The private helpers
''' find the single DataGridView inside RegisteredUsersGrid, read the binding source's items, and
''' flatten a user into Header order, so the tests can compare whole rows at once. Each test builds
''' its own form and writes only into a fresh folder from NewFolder.
''' </summary>
Public Class RegisteredUsersFormTests

    ''' <summary>
    ''' These are the column captions in display order. The same list serves as the header row for
    ''' imported sheets and as the expected first row of an exported one. Its ten entries line up
    ''' with the ten values from Fields.
    ''' </summary>
    Private Shared ReadOnly Header As String() = {"WindowsUserName", "Anrede", "FirstName", "LastName", "Landesvorwahl", "Ortsvorwahl", "Rufnummer", "Durchwahl", "EMail", "BenutzerTyp"}

    Private Shared Function Grid(ByVal form As RegisteredUsersForm) As DataGridView
        ' Single fails the test if the grid container holds no DataGridView or more than one.
        Return form.RegisteredUsersGrid.Controls.OfType(Of DataGridView)().Single()
    End Function

    Private Shared Function Users(ByVal form As RegisteredUsersForm) As RegisteredUser()
        ' This reads the binding source, so it sees users added by grid edits, the add button or
        ' an import, not only the visible rows.
        Return form.RegisteredUsersBindingSource.List.Cast(Of RegisteredUser)().ToArray()
    End Function

    Private Shared Function Fields(ByVal user As RegisteredUser) As String()
        ' CityCode and Extension fill positions 5 and 7, under the Ortsvorwahl and Durchwahl
        ' captions, which the cell checks in the import test rely on.
        Return {user.WindowsUserName, user.Anrede, user.FirstName, user.LastName, user.Landesvorwahl, user.CityCode, user.Rufnummer, user.Extension, user.EMail, user.BenutzerTyp}
    End Function

    Private Shared Sub ClickAddUser(ByVal form As RegisteredUsersForm)
        ' This searches one level below each child of the grid container and requires exactly one
        ' visible button captioned "+".
        form.RegisteredUsersGrid.Controls.OfType(Of Control)().SelectMany(Function(strip) strip.Controls.OfType(Of Button)()).
            Single(Function(button) button.Visible AndAlso button.Text = "+").PerformClick()
    End Sub

    Private Shared Function WriteSheet(ByVal ParamArray rows As String()()) As String
        Dim file = Path.Combine(NewFolder(), "users.xlsx")
        Using book As New ClosedXML.Excel.XLWorkbook()
            Dim sheet = book.Worksheets.Add("UserInfo")
            For row = 0 To rows.Length - 1
                For column = 0 To rows(row).Length - 1
                    ' Empty strings are skipped, so that cell stays blank. An empty row array
                    ' therefore leaves a whole blank sheet row. ClosedXML counts rows and columns
                    ' from 1.
                    If rows(row)(column) <> "" Then sheet.Cell(row + 1, column + 1).SetValue(rows(row)(column))
                Next
            Next
            book.SaveAs(file)
        End Using
        Return file
    End Function

    <Fact>
    Public Sub OpensWithTheAgreementTheGridAndTheSaveCaption()
        Using form As New RegisteredUsersForm()
            form.Show()

            Assert.True(form.InfoRichEdit.ReadOnly)
            Assert.Contains("Domainverwaltungsvereinbarung", form.InfoRichEdit.Text)
            Assert.Equal("Speichern", form.SaveButton.Text)
            ' Sorting by DisplayIndex compares the order the user sees rather than the order of
            ' the Columns collection.
            Assert.Equal(Header, Grid(form).Columns.Cast(Of DataGridViewColumn)().OrderBy(Function(column) column.DisplayIndex).Select(Function(column) column.HeaderText))
        End Using
    End Sub

    <Fact>
    Public Sub ImportFillsTheGridWithTheSheetsRows()
        Dim first = {"eberg", "Frau", "Eva", "Berg", "0049", "0221", "939748", "12", "eva@example.org", "Customer"}
        ' The sheet holds a header with an extra "Unknown" column, a full row with an extra "x",
        ' an empty row, and a row with a blank user name. The expected result drops the extra
        ' column and the empty row.
        Dim file = WriteSheet(Header.Concat({"Unknown"}).ToArray(), first.Concat({"x"}).ToArray(), {}, {"", "Herr", "Jan"})
        Using form As New RegisteredUsersForm()
            form.Show()
            ' Only the sheet's two users are expected below, so this blank added user does not
            ' survive the import.
            ClickAddUser(form)

            Answering(Sub() form.ImportButton.PerformClick(), Sub(dialog) ChooseFile(dialog, file))

            Dim second As String() = {Nothing, "Herr", "Jan", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing}
            Assert.Equal({first, second}, Users(form).Select(AddressOf Fields))
            Assert.Equal("0221", Grid(form).Rows(0).Cells(5).FormattedValue)
            Assert.Equal("12", Grid(form).Rows(0).Cells(7).FormattedValue)

            ' Cancelling the file dialog leaves the imported users untouched.
            Answering(Sub() form.ImportButton.PerformClick(), AddressOf PressCancel)
            Assert.Equal(2, Users(form).Length)
        End Using
    End Sub

    <Fact>
    Public Sub AddUserButtonAndGridEditsFillANewUser()
        Using form As New RegisteredUsersForm()
            form.Show()

            ClickAddUser(form)
            Dim rows = Grid(form).Rows.Cast(Of DataGridViewRow)().Where(Function(row) Not row.IsNewRow).ToList()
            Assert.Single(rows)
            For column = 0 To Header.Length - 1
                ' Cells 0 to 9 get "v0" to "v9". The check below then proves each column binds the
                ' field at the same position in Fields.
                rows(0).Cells(column).Value = "v" & column
            Next

            Assert.Equal(Enumerable.Range(0, Header.Length).Select(Function(column) "v" & column), Fields(Users(form).Single()))

            ' Typing into the new item row, entered from the first row, adds a user that holds the value.
            For Each name In {"Ann", "Bea"}
                Grid(form).CurrentCell = Grid(form).Rows(0).Cells(2)
                Grid(form).CurrentCell = Grid(form).Rows(Grid(form).NewRowIndex).Cells(2)
                Grid(form).BeginEdit(True)
                Grid(form).EditingControl.Text = name
                Grid(form).EndEdit()
            Next
            Assert.Equal({"v2", "Ann", "Bea"}, Users(form).Select(Function(user) user.FirstName))
        End Using
    End Sub

    <Fact>
    Public Sub ExportWritesTheGridAndReportsWhenTheFileCannotBeOpened()
        Dim target = Path.Combine(NewFolder(), "export.xlsx")
        Dim message As String = Nothing
        Using form As New RegisteredUsersForm()
            form.Show()
            ' Only some fields are set, so the exported row should carry empty strings for the
            ' rest.
            form.RegisteredUsersBindingSource.Add(New RegisteredUser With {.WindowsUserName = "eberg", .CityCode = "0221", .Extension = "12", .BenutzerTyp = "Customer"})
            ' No application opens .xlsx files here, so opening the exported file fails.
            Answering(Sub() form.ExportButton.PerformClick(),
                      Sub(dialog) ChooseFile(dialog, target),
                      Sub(box)
                          ' This keeps the caption of the box shown after the export so it can be
                          ' checked once the form is closed.
                          message = box.Text
                          PressOk(box)
                      End Sub)
        End Using

        Assert.Equal("Exportieren der Datei", message)
        Using book As New ClosedXML.Excel.XLWorkbook(target)
            Dim sheet = book.Worksheets.First()
            Assert.Equal(Header, Enumerable.Range(1, 10).Select(Function(column) sheet.Cell(1, column).GetString()))
            Assert.Equal({"eberg", "", "", "", "", "0221", "", "12", "", "Customer"}, Enumerable.Range(1, 10).Select(Function(column) sheet.Cell(2, column).GetString()))
            ' Row 3 being empty shows that the grid's new item row is not exported.
            Assert.True(sheet.Row(3).IsEmpty())
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesTheCustomerAndEveryUserIntoTheFolder()
        ' This folder does not exist yet; reading Registration.que afterwards requires the save to
        ' create it.
        Dim folder = Path.Combine(NewFolder(), "new")
        Using form As New RegisteredUsersForm()
            form.Show()
            ' The values c0 to c5 follow this array order, and the first expected node repeats
            ' that order.
            Dim entries = {form.DomainDescriptionMemo, form.ExtensionEdit, form.EmailEdit, form.SheetComboBox, form.NameEdit, form.PhoneNumberEdit}
            For i = 0 To entries.Length - 1
                entries(i).Text = "c" & i
            Next
            form.RegisteredUsersBindingSource.Add(New RegisteredUser With {.Anrede = "Frau", .FirstName = "Eva", .LastName = "Berg", .WindowsUserName = "eberg",
                .EMail = "eva@example.org", .Landesvorwahl = "49", .CityCode = "0221", .Rufnummer = "939748", .Extension = "", .BenutzerTyp = "Customer"})
            form.SaveButton.PerformClick()
            ' A save without a folder name writes no Registration.que in the working directory.
            Assert.False(File.Exists("Registration.que"))
            form.FolderNameEdit.Text = folder
            ' Validation commits the typed folder name before the second save.
            form.ValidateChildren(ValidationConstraints.None)
            ' Enter in the last cell of the user's row makes the new item row current; nothing is typed into it.
            Grid(form).CurrentCell = Grid(form).Rows(0).Cells(9)
            Grid(form).CurrentCell = Grid(form).Rows(1).Cells(9)

            form.SaveButton.PerformClick()
        End Using

        Dim root = TreeReader.ParseText(File.ReadAllText(Path.Combine(folder, "Registration.que"), Encoding.UTF8))
        ' The single user node shows that an empty Extension still leaves the trailing hyphen, as
        ' in "+49 (0221) 939748-". It also shows that BenutzerTyp "Customer" is written as
        ' PrivateUser and that the current new item row adds no user.
        Assert.Equal({"[c0|c1|c2|c3|c4|c5]", "[Frau|Eva|Berg|eberg|[[eva@example.org|Mail|unknown]|[+49 (0221) 939748-|Tel|unknown]]|PrivateUser]"}, Values(root))
    End Sub

End Class
