' Sets up a form for entering domain registration details and managing a grid of registered users.
' The constructor runs four setup steps in order: it adds a custom grid navigator button, fills
' the sheet combo box and a read-only contract text, creates the RegistrationViewModel, and then
' binds the editors, grid and buttons to that view model. The bindings need the view model and the
' custom button to exist already, which is why creation comes before binding. Two click handlers
' move data between the grid and Excel: export writes the grid to an .xlsx file and opens it, and
' import replaces the view model's user collection with rows read from a workbook.
Imports System.ComponentModel

Imports DevExpress.Mvvm
Imports DevExpress.XtraEditors

Partial Public NotInheritable Class RegisteredUsersForm
    ''' <summary>
    ''' Created in InitializeBindingOfDataContext; every binding and both import and save handlers
    ''' read it, so it must be assigned before InitializeDataBindingsWithDataSource runs.
    ''' </summary>
    Private viewModel As RegistrationViewModel
    ''' <summary>
    ''' Declared WithEvents and created at runtime in InitializeDomainComponents rather than in the
    ''' designer, so it is Nothing until that method has run.
    ''' </summary>
    Private WithEvents AddUserButton As NavigatorCustomButton

    ''' <summary>
    ''' The order of the four calls matters: InitializeDataBindingsWithDataSource uses viewModel and
    ''' AddUserButton, so moving it before InitializeBindingOfDataContext or
    ''' InitializeDomainComponents would raise a null reference there.
    ''' </summary>
    Public Sub New()
        ' Designer-generated controls such as RegisteredUsersGrid, SheetComboBox and InfoRichEdit
        ' only exist after this call, so every later step depends on it.
        Call InitializeComponent()

        InitializeDomainComponents()
        InitializeForm()
        InitializeBindingOfDataContext()
        InitializeDataBindingsWithDataSource()
    End Sub

    Private Sub InitializeDomainComponents()
        ' Hides the navigator's built-in Append button, so new rows enter only through the custom
        ' button that is wired to the view model's AddUser command.
        RegisteredUsersGrid.EmbeddedNavigator.Buttons.Append.Visible = False
        ' CustomButtons.Add returns the new button, which is stored in the WithEvents field so the
        ' command binding later can reach it.
        Me.AddUserButton = RegisteredUsersGrid.EmbeddedNavigator.Buttons.CustomButtons.Add()
        ' Both the image and the position are set to the fixed value 6; changing the navigator's
        ' images or button order may require changing these too.
        AddUserButton.ImageIndex = 6
        AddUserButton.Index = 6
    End Sub

    Private Sub InitializeForm()
        ' Splitting the literal on ';' gives the three entries TeamMate, ComServer and
        ' Komplettkonfiguration, in that order.
        Dim comboBoxItems = "TeamMate;ComServer;Komplettkonfiguration".Split(New Char() {";"c})
        SheetComboBox.Properties.Items.AddRange(comboBoxItems)

        ' Sets the editor's initial text before the data binding on this combo box is added
        ' further down, so the binding can later replace this value with the view model's.
        SheetComboBox.SelectedText = "TeamMate"

        ' The contract text is stored as a multi-line RTF literal and is parsed when it is
        ' assigned to RtfText; any edit to it must keep the RTF control words and group braces
        ' intact, or the markup will not parse as intended.
        Dim DomainVerbindungsvereinbarung = "{\rtf1\ansi\ansicpg1252\deff0\deflang2055{\fonttbl{\f0\fswiss\fcharset0 Arial;}}
{\colortbl ;\red251\green153\blue6;\red51\green63\blue80;}
{\*\generator Msftedit 5.41.21.2508;}\viewkind4\uc1\pard\f0\fs20 Die Kosten f\u8249\'fcr die Domain legen sich f\u8249\'fcr den Zeitraum bis zum 31.12  anschlie\u8222\'dfend erfolgt j\u8249\'e4hrliche Aktualisierung\par
\b\fs22\par
Beachten Sie bitte, dass der Preis inklusive MwSt. ausgewiesen ist.\par
\b0\fs20\par
K\u8216\'f6ln, den 02.04.2019\par
\par
\par
W\u8249\'e4ldereigenverbrauchssteuerservice Belnolix GmbH\par
Ottostr. 12\par
Gewerbehof\par
50859 K\u8216\'f6ln\par
\par
\par
\par
\par
\par
\b Domainanmeldung/Domainverwaltungsvereinbarung\b0\par
\par
Zwischen der W\u8249\'e4ldereigenverbrauchssteuerservice Belnolix GmbH (nachfolgend als Belnolix bezeichnet) und dem Domaininhaber wird nachfolgende Vereinbarung getroffen\par
\par
1. Laufzeit der Verbindungsvereinbarung\par
1.1 Soweit keine anderen Vereinbarungen in diesem Vertrag getroffen sind, gelten die \u8220\'dfAllgemeinen Gesch\u8222\'e4ftsbedingungen\u8220\'dfe von Belnolix.\par
1.2 Belnolix \u8220\'dfhaftet nur f\u8249\'fcr die vertragsgem\u8222\'e4\u8220\'dfe Zurverf\u8249\'fcgungstellung der Domain.\par
1.3 Dieser Vertrag wird \u8220\'dfauf eine Laufzeit von einem Jahr von einem Laufzeitbeginn von Monat zu Monat automatisch verl\u8220\'dfngert sofern nicht spätestens einen Monat vor dem Laufzeitende von einem der Vertragspartner schriftlich gek\u8220\'dfndigt wird.\par
\par
2. Vertragspartner\par
\par
Ansprechpartner f\u8249\'fcr Bestellungen \u8220\'dfsowie f\u8249\'fcr die sonstigen Abwicklung ist die Verwaltung.\par
\par
Auftraggeber:\par
\par
Belnolix:\par
W\u8249\'e4ldereigenverbrauchssteuerservice Belnolix GmbH\par
Ottostr. 12\par
Gewerbehof\par
50859 K\u8216\'f6ln\par
Vertreten durch: Elrafen Port\par
Ansprechpartner: Elrafen Port\par
TELEFON: 0221/9397480\par
FAX: 02219397777\par
E-Mail: info@belnolix.de\par
\par
3. Haftung f\u8249\'fcr Dienstleistungen Dritter und Zugriff auf Daten in der Domain\par
3.1 Der Domaininhaber ist Einzel- und Vollrechtsnachfolger und tritt damit generell in eine Immediatrechtsbeziehung zu Dritten.\par
3.2 Belnolix haftet nicht f\u8249\'fcr Verbrauchsgeb\u8249\'fchren sowie Entgelte, die durch die Nutzung Dritter zu leisten sind. \par
3.3 Der Domaininhaber stellt Belnolix in jedem Falle, in welchem von Dritten ein Anspruch aus der Nutzung der Domain geltend gemacht wird, von derartigen Anspr\u8249\'fcchen frei und trägt alle mit der Anspruchsverfolgung bzw. Abwehr im Zusammenhang stehenden Kosten. \par
3.4 Belnolix hat Zugriff und uneingeschr\u8220\'dfnkte Einsichtnahme auf Daten in der Domain.\par
3.5 Belnolix haftet nur f\u8249\'fcr vors\u8222\'e4tzlich oder grob fahrl\u8228\'e4ssig herbeigef\u8249\'fchte Sch\u8228\'e4den. Eine Haftung f\u8249\'fcr aufgrund einfacher bzw. leichter Fahrl\u8228\'e4ssigkeit entstandene Sch\u8228\'e4den ist ausgeschlossen.\par
3.6 Im \u8220\'dfubrigen gelten die \u8220\'dfubrigen allgemeinen Gesch\u8222\'e4ftsbedingungen der Belnolix.\par
\par
4. Pflichten der Belnolix und des Domaininhabers \par
4.1 Belnolix verpflichtet sich, im Rahmen der technischen M\u8249\'fcglichkeiten die vereinbarten Leistungen zuverl\u8228\'e4ssig und st\u8222\'e4ndig zu erbringen.\par
4.2 Der Domaininhaber verpflichtet sich, als technische und fachliche Leiter der jeweiligen Angebote ausschlie\u8222\'dflich sich selbst bzw. eindeutig damit beauftragte Dritte zu benennen. Er gew\u8228\'e4hrleistet die uneingeschr\u8220\'dfnkte Einhaltung der \u8220\'dfubrigen gesetz-lichen Regelungen, wie z.b. Betreiberpflichten, Datenschutz usw.\par
4.3 Der Domaininhaber verpflichtet sich, alle Daten, die er beim Belnolix Support zur Zuordnung dem Belnolix zur Verf\u8249\'fcgung stellt, umfassend und wahrheitsgem\u8222\'e4\u8220\'dfe anzugeben und bei \u8220\'dfnderungen umgehend zu pflegen. Diese Pflicht entfällt, sofern gleichzeitig der Wechsel des Providers (Erwerb der Database durch einen Dritten) erfolgt.\par
4.4 Der Domaininhaber verpflichtet sich die Haftungsbeschr\u8228\'e4nkung f\u8249\'fcr Dienstleistungen Dritter 3.2 und die Haftungsbeschr\u8228\'e4nkung 3.5 in AGB gegen\u8249\'fcber Dritten ebenfalls geltend zu machen.\par
4.5 Beabsichtigte Unterbrechungen sind mit dem Domaininhaber im Einvernehmen abzustimmen, tun sie das nicht, hat Belnolix das Recht sofort zu f\u8249\'fcr Entfernung der Rechtsverletzung zu veranlassen. F\u8249\'fcr die dabei f\u8249\'fcr unvermeidbare Unterbrechungen, die notwendig sind, um eine Rechtsverletzung unverz\u8249\'fcglich abzustellen, kann Belnolix notfalls ohne vorherige Ank\u8249\'fcndigung durchf\u8249\'fchren. Soweit sie nicht durch Ma\u8220\'dfnahmen des Kraftwerk-Verwaltung verursacht werden, sind diese Ausfallzeiten von den zuvor vereinbarten Bereitstellungszeiten abzuziehen.\par
4.6 Im Bereich Domain bzw. Domainanmeldung obliegt Belnolix keine hinreichende umfassende Ausk\u8249\'fcnfte zu geben. Der Domaininhaber erh\u8228\'e4lt Zugang zu den ben\u8246\'f6tigten Excel - Datei und Informationen f\u8249\'fcr die Eigenverwaltung.\par
4.7 F\u8249\'fcr die Verwaltung beh\u8246\'f6lt sich Belnolix die Wahrnehmung der Kriterien eines M\u8246\'f6glichkeiten der Managementns aufgrund von Verschmelzungen, Spaltungen, Firmenvorg\u8228\'e4ngerschaft, Namensverwechslungen vor.\par
4.8 Der Domaininhaber und Belnolix verpflichten sich gegenseitig zum datenschutzrechtlichen Schutz der jeweiligen Kundendaten.\par
\par
5. Domainanmeldung\par
5.1 Belnolix \u8220\'dfbereitet die Domainanmeldung wie folgt vor:\par
- Reservierung der angeforderten Domainname bei der zust\u8228\'e4ndigen Registrierungsstelle\par
- Aktives Betreiben der Domain\par
\par
5.2 Der Domaininhaber verpflichtet sich zur vollst\u8228\'e4ndigen und wahrheitsgem\u8222\'e4\u8220\'dfen Angabe der Kontaktdaten f\u8249\'fcr die Domainverwaltung. Sp\u8222\'e4tere \u8220\'dfnderungen werden nur nach Aufforderung verlangt.\par
5.3 Der Domaininhaber stellt Belnolix f\u8249\'fcr den Fall von der Haftung frei, dass im Zusammenhang mit der Domainverwaltung auftretende Kosten irrt\u8249\'fcmlicherweise nicht abgerechnet wurden.\par
5.4 Der Domaininhaber wird Belnolix in seiner DomainVerbindungsvereinbarung als technischen Ansprechpartner bzw. \u8220\'dfLeiter der Domainverwaltung\u8220\'dfe genannt. Belnolix darf als administrierender Provider in geeigneten Verzeichnisdiensten genannt werden.\par
\par
6. Leistungskonzept\par
6.1 Belnolix betreibt die Domain.\par
6.2 G\u8249\'fcltig sind die Angaben der Domainverbindungsvereinbarung, es sei denn, der Domaininhaber hat mitgeteilt, dass diese nicht mehr aktuell sind.\par
6.3 Bei der Domainanmeldung und der Domainverwaltung werden vom Belnolix Leistungen wie folgt erbracht:\par
- Bereitstellung der \u8220\'dfubergebenen Excel \u8220\'dfbersicht zurückgemeldeten Telefonnummer\par
- Bearbeitung von Anfragen im Rahmen des bestehenden Wartungsvertrages bzw. nach Vereinbarung an den MN Moving Network\par
- F\u8249\'fcr die Anbindung von Netzin - Trunkleitungen haften die Belnolix nicht.\par
- Belnolix hat interne Richtlinien f\u8249\'fcr die Zugriff aber nicht f\u8249\'fcr die Zugang von Daten aus der Domain.\par
- Belnolix haftet nicht f\u8249\'fcr Ausfalldaten die aus der Eigenkommunikation disponierte Datenverwaltung an dem \u8220\'dfEndger\u8222\'e4t\u8220\'dfe Fax und Telefoniksystem sowie Domain durch Dritte. Sp\u8228\'e4tere Durchf\u8249\'fchrung Folge von Falschangaben des Administrators, Unverst\u8228\'e4ndnisse und w\u8228\'e4hrend f\u8249\'fcr die schriftliche Form, Anleitungen und Bedienungsanleitungen \u8228\'e4ndern, Mangelhafte Wartung an Anlagen nach \u8220\'dfAbbruch des Telefonanlage\u8220\'dfe oder Informationen an diese Anlagen, mangelhafte oder durch einen Dritten erprobten Modifikationen.\par
- Die technische Unterst\u8249\'fctzung erfolgt durch die Belnolix in Rahmen der Com Et\u8249\'fcch\u8228\'e4ngt das Domain Support ab.\par
- In Sonderf\u8228\'e4llen erfolgt Hilfe im Rahmen des Service- oder Project managements bzw. Hilfe der Federal Exportabwehr in Zusammenhang mit Pl\u8246\'f6tzlichen kurzfristigen dringlichen Problemstellungen, Vertrauliche Etechz Hardware, Eilwrench,  nutzliche Administrative Aufgaben, f\u8249\'fcr welche andere technische Unterst\u8249\'fctzung.\par
\par
7. Rechnungsstellung\par
7.1 Der jeweils aktuelle Preis beinhaltet die Fax-Kosten des Providers - von diesem erbrachte Leistungen wie z.B. die Verwaltung von Domains und Webs werden vom Kunden entgolten.\par
7.2 Die Leistungen werden nach Zeit-Material-Aufwand Geb\u8249\'fchrentzeitpauschale Grundaufwand abgerechnet.\par
\par
8. Abrechnung und Zahlungsbedingungen\par
8.1 Belnolix stellt monatlich, alle Preise sind inklusive 19% MwSt, f\u8249\'fcr die Domain wie nachfolgend geregelt die anfallenden Geb\u8249\'fchren in Rechnung, die im Rahmen des jeweiligen Paketes anfallen. Die Rechnungsstellung erfolgt im \u8220\'dfnderen inklusive Erstellung der inkl. des Partnerpreisen, inklusive den Shop. \par
Die Netzin - Anbindung kostet direkt an Belnolix GmbH.\par
Anmeldegeb\u8249\'fchr: 50,00 Euro.\par
\par
8.2 Die Zahlung hat innerhalb von 10 Tagen nahende Rechnungsdatum rechnerisch angegeben. Bei Zahlungsverzug behalten wir uns vor auf den betreffenden Leistungen zu verweigern.\par
\par
9. Kostenstellung\par
\par
9.1 Belnolix behalten sich die Festnetzdaten, die einschräge Diversitätserscheinung wie Partnerpreise, Shops sowie nahe Freunde als weitere Tarifabweichung z.B. Kappung bei Verbrauchspausen oder ISDN Vorzugsrabatt.\par
Dies gilt 9.3 in Zusammenhang zu 20 inkl. Kosten f\u8249\'fcr die \u8220\'dfKosten des Providers bearbeiten\par
\par
9.3 In Ergänzung hat der Domaininhaber das Recht, auf jeden weiteren Verbrauchsvorteil Bearbeitung und der Anmeldung von Domains gem\u8222\'e4\u8220\'dfe\par
\par
10. Internes Kundenhandbuch\par
\par
10.1 Interne Domains des Belnolix.\par
10.2 Der Domaininhaber muss sich im Falle der Nutzung dieser Domain des Domaininhaebers an die Haftungsregelungen in seiner Verbindungsvereinbarung zum Belnolix halten.\par
\par
11. Auftragsvergabe\par
11.1 Belnolix behält sich das Recht vor, Auftr\u8228\'e4ge von Privatkunden ohne Begründung zurück zu weisen Belnolix dated with wp4wived only the vakantem 2PE non the PE.\par
11.2 Die Anmeldung erfolgt auf Wunsche des Domaininhabers nach dem schriftlichen Auftrag \par
11.3 Der Domaininhaber best\u8228\'e4tigt mit Auftrag, dass ihm diese Allgemeinen Gesch\u8222\'e4ftsbedingungen der Belnolix und die vorliegenden Zusatzbedingungen bekannt geworden sind.\par
\par
12. \u8216\'dfAllgemeine Konditionen der Domainanbindung\par
\par
12.1 Die Leistung durch die Belnolix bzw. Domain gilt in Erg\u8228\'e4nzung der \u8220\'dfAllgemeinen Gesch\u8222\'e4ftsbedingungen\u8220\'dfe\par
\par
13. Schlussbestimmungen\par
\par
Es gelten die \u8220\'dfAllgemeinen Gesch\u8222\'e4ftsbedingungen des Belnolix.\par
Vereinbarungen, die in diesen Zusatzbedingungen nicht enthalten sind, bed\u8228\'e4rfen der Schriftform. Dies gilt ebenfalls f\u8249\'fcr die \u8220\'dfAnderung dieser Formvorschrift.\par
\par
Die Domain kann nicht mit anderen, nicht verrechnungsf\u8228\'e4higen Forderungen, die der Domaininhaber gegen\u8249\'fcber Forderungen des Dienstleisters geltend macht sofern, sie nicht von ihr anerkannt sind.\par
Sollte eine Bestimmung dieser Vereinbarung nichtig sein oder werden, l\u8228\'e4\u8220\'dft dies die G\u8222\'e4ltigkeit der uebrigen nicht unber\u8249\'fchrt.\par
\par
Gerichtsstand ist \u8220\'dfK\u8249\'fcln.\par
\par
_______________________________________________________\par
Lizenzuebergabe Konfigurationdokument im Anhang zum Bestellschein.\par
\par
KOSTEN:\par
Domain- COM/ .Net/ de/ com\par
Einmalige Einrichtungsgebuehr 59,95 Euro inkl. MwSt\par
ab 31.12.2020: 139,95 Euro inkl. MwSt\par
\par
KOSTEN:\par
Netzverwaltung\par
ab 31.12.2020: 139,95 Euro inkl. MwSt\par
\par
Die CSP Hostwert Internet Service MN CSP IP ist zusaetzlich notwendig und\par
ist hierfuer Belnolix Export - und MN CSP Magna Export Modelle notwendig.\par
Zugangsebuer zum Service Automotente Wir ist Zugangsebuer und die Consumptive Preise fuer MN CSP bzw.\par
Mehrwertdienste und Zugangsninternets sowie weitere\par
Consumptive - Dienste einschließlich \f1\rquote\f0 Premiumdienst\rquote\par
des Internet - Service bzw. das Master        Importempfangertretern und\par
geh\f1\rquote\f0 at die DSL - Bereicht\par
- Connection Service MN CSB\par
\par
Gemaess vereinbarter Vertrag sind entsp. Eilechselung der Domain Import notwendigen.\par
}"

        ' The content is assigned before ReadOnly is set, so the text can be displayed but the
        ' user cannot change it in the editor.
        With InfoRichEdit
            .RtfText = DomainVerbindungsvereinbarung
            .ReadOnly = True
        End With
    End Sub

    ''' <summary>
    ''' Each form instance gets its own new view model; nothing is shared between forms.
    ''' </summary>
    Private Sub InitializeBindingOfDataContext()
        viewModel = New RegistrationViewModel()
    End Sub

    ''' <summary>
    ''' Editor bindings built with GetPropertyName point into the view model's Customer member.
    ''' FolderName and TitleLoadFile are bound directly on the view model, so the view model must
    ''' expose those names at both levels.
    ''' </summary>
    Private Sub InitializeDataBindingsWithDataSource()
        ' The Text property of each editor is bound two-way to the named path. For example, this
        ' line binds to "Customer.mleDomainBeschreibung". Property names are passed as strings, so
        ' a renamed view model property breaks only at runtime, when the binding is created.
        DomainDescriptionMemo.DataBindings.Add("Text", viewModel, GetPropertyName("mleDomainBeschreibung"))
        ExtensionEdit.DataBindings.Add("Text", viewModel, GetPropertyName("tetAdminDurchwahl"))
        EmailEdit.DataBindings.Add("Text", viewModel, GetPropertyName("tetAdminEmail"))
        ' The combo box value is bound to the lceAdminName member, so the selected sheet name is
        ' what the view model sees.
        SheetComboBox.DataBindings.Add("Text", viewModel, GetPropertyName("lceAdminName"))
        NameEdit.DataBindings.Add("Text", viewModel, GetPropertyName("FirstName"))
        PhoneNumberEdit.DataBindings.Add("Text", viewModel, GetPropertyName("tetAdminRufnummer"))

        ' The grid shows the collection GetUsers returns. The import handler later clears and
        ' refills that collection through GetUsers, not by reassigning DataSource.
        RegisteredUsersBindingSource.DataSource = viewModel.GetUsers()
        ' The command has no parameter, so AddUser always runs on the view model without reference
        ' to the current grid row.
        AddUserButton.BindCommand(New DelegateCommand(Sub() viewModel.AddUser()), Nothing)

        FolderNameEdit.DataBindings.Add("Text", viewModel, "FolderName")

        ' Save takes no parameter. The button caption below is bound to TitleLoadFile, so the view
        ' model, not the designer, decides the button's text.
        SaveButton.BindCommand(New DelegateCommand(Sub() viewModel.Save()), Nothing, Nothing)
        SaveButton.DataBindings.Add("Text", viewModel, "TitleLoadFile")
    End Sub

    ''' <summary>
    ''' This builds a binding path under the Customer member. For example, "FirstName" becomes
    ''' "Customer.FirstName".
    ''' </summary>
    Private Function GetPropertyName(ByVal propertyName As String) As String
        ' No validation is done: an empty or Nothing name yields "Customer.", which fails only
        ' when the binding tries to resolve it.
        Return String.Format("{0}.{1}", "Customer", propertyName)
    End Function

    ''' <summary>
    ''' Returns quietly when the save dialog is cancelled. Both the export and the opening of the
    ''' file sit in one Try, so if opening fails after a successful export, the error box still
    ''' appears even though the file was written.
    ''' </summary>
    Private Sub SaveGridToExcel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportButton.Click
        Dim fileName = SaveExcelFileDialogReturnFileName()
        If Not String.IsNullOrEmpty(fileName) Then
            Try
                ' Exports what the grid shows, which is the bound user collection as the grid
                ' currently presents it.
                RegisteredUsersGrid.ExportToXlsx(fileName)
                ' Opens the written file with the application that the shell associates with .xlsx
                ' files.
                System.Diagnostics.Process.Start(fileName)
            Catch ex As Exception
                ' The error box shows only the exception message under a fixed German caption; the
                ' stack trace is not shown.
                MessageBox.Show(ex.Message, "Exportieren der Datei", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Returns String.Empty rather than Nothing on cancel, and callers check for it with
    ''' String.IsNullOrEmpty.
    ''' </summary>
    Private Function SaveExcelFileDialogReturnFileName() As String
        If SaveFileDialog.ShowDialog() = DialogResult.OK Then
            Return SaveFileDialog.FileName
        End If
        Return String.Empty
    End Function

    ''' <summary>
    ''' Same contract as the save variant: the chosen path on OK, otherwise String.Empty.
    ''' </summary>
    Private Function OpenExcelFileDialogGetFileName() As String
        If OpenFileDialog.ShowDialog() = DialogResult.OK Then
            Return OpenFileDialog.FileName
        End If
        Return String.Empty
    End Function

    ''' <summary>
    ''' Reads a workbook and replaces the user list with one RegisteredUser per non-empty row.
    ''' Nothing here catches exceptions, so a failed read propagates to the caller.
    ''' </summary>
    Private Sub ImportFromExcelCommand(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportButton.Click
        Dim excelFileName As String = OpenExcelFileDialogGetFileName()
        If String.IsNullOrEmpty(excelFileName) Then
            Return
        End If

        ' Options are set before Fill, because Fill reads the file using whatever options are set
        ' at that moment.
        ExcelSource.FileName = excelFileName
        ' Fully blank rows are dropped while reading, so they never reach the loop below.
        ExcelSource.SourceOptions.SkipEmptyRows = True
        ExcelSource.Fill()

        ' The Excel data source exposes its rows through IListSource; the cast assumes GetList
        ' returns the DevExpress Excel DataView type and throws InvalidCastException otherwise.
        Dim dv = CType(CType(ExcelSource, IListSource).GetList(), DevExpress.DataAccess.Native.Excel.DataView)
        ' The existing users are cleared only after Fill and the cast have succeeded, so a failure
        ' while reading leaves the current list untouched.
        viewModel.GetUsers().Clear()

        ' Iterates rows by index, from 0 to Count - 1; an empty sheet gives Count 0, the loop body
        ' never runs, and the list simply stays cleared.
        For i As Integer = 0 To dv.Count - 1
            Dim item = New RegisteredUser()
            Dim row = CType(dv(i), DevExpress.DataAccess.Native.Excel.ViewRow)
            ' Each cell is routed by its column header. Columns whose names are not listed are
            ' ignored, and properties with no matching column keep the value a new RegisteredUser
            ' starts with.
            For Each column As DevExpress.DataAccess.Native.Excel.ViewColumn In dv.Columns
                ' The null-conditional operator turns an empty cell into Nothing instead of
                ' throwing, so every property receives either a string or Nothing.
                Dim value = column.GetValue(row)?.ToString()
                ' Some German headers map to English property names: Ortsvorwahl fills CityCode
                ' and Durchwahl fills Extension. A sheet with English headers for those two fields
                ' would not fill them.
                Select Case column.Name
                    Case "WindowsUserName"
                        item.WindowsUserName = value
                    Case "Anrede"
                        item.Anrede = value
                    Case "FirstName"
                        item.FirstName = value
                    Case "LastName"
                        item.LastName = value
                    Case "Landesvorwahl"
                        item.Landesvorwahl = value
                    Case "Ortsvorwahl"
                        item.CityCode = value
                    Case "Rufnummer"
                        item.Rufnummer = value
                    Case "Durchwahl"
                        item.Extension = value
                    Case "EMail"
                        item.EMail = value
                    Case "BenutzerTyp"
                        item.BenutzerTyp = value
                End Select
            Next

            ' Rows for which RegisteredUser.IsEmpty reports True are not added, so only rows that
            ' pass that check reach the grid through the shared collection.
            If Not item.IsEmpty Then
                viewModel.GetUsers().Add(item)
            End If
        Next
    End Sub
End Class
