<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegisteredUsersForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RegisteredUsersForm))
        Dim FieldInfo1 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo2 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo3 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo4 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo5 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo6 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo7 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo8 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo9 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo10 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim ExcelWorksheetSettings1 As DevExpress.DataAccess.Excel.ExcelWorksheetSettings = New DevExpress.DataAccess.Excel.ExcelWorksheetSettings()
        Dim ExcelSourceOptions1 As DevExpress.DataAccess.Excel.ExcelSourceOptions = New DevExpress.DataAccess.Excel.ExcelSourceOptions(ExcelWorksheetSettings1)
        Me.MainSplitContainer = New DevExpress.XtraEditors.SplitContainerControl()
        Me.InputSplitContainer = New DevExpress.XtraEditors.SplitContainerControl()
        Me.ComboBoxLabel = New DevExpress.XtraEditors.LabelControl()
        Me.SheetComboBox = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.NameEdit = New DevExpress.XtraEditors.TextEdit()
        Me.AddressMemo = New DevExpress.XtraEditors.MemoEdit()
        Me.PostalCodeEdit = New DevExpress.XtraEditors.TextEdit()
        Me.EmailEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PhoneNumberEdit = New DevExpress.XtraEditors.TextEdit()
        Me.InfoRichEdit = New DevExpress.XtraRichEdit.RichEditControl()
        Me.TitleLabel = New DevExpress.XtraEditors.LabelControl()
        Me.ImportButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ExportButton = New DevExpress.XtraEditors.SimpleButton()
        Me.FilterGroup = New DevExpress.XtraEditors.GroupControl()
        Me.EmailFilterEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LastNameFilterEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FirstNameFilterEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SalutationFilterEdit = New DevExpress.XtraEditors.TextEdit()
        Me.WindowsUserFilterEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SaveButton = New DevExpress.XtraEditors.SimpleButton()
        Me.FilePathLabel = New DevExpress.XtraEditors.LabelControl()
        Me.FilePathEdit = New DevExpress.XtraEditors.TextEdit()
        Me.RegisteredUsersGrid = New DevExpress.XtraGrid.GridControl()
        Me.RegisteredUsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsersGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.WindowsUserNameColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SalutationColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SalutationComboBox = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.FirstNameColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LastNameColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CountryCodeColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.AreaCodeColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PhoneNumberColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ExtensionColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.EmailColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.UserTypeColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.UserTypeComboBox = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.OpenFileDialog = New DevExpress.XtraEditors.XtraOpenFileDialog(Me.components)
        Me.SaveFileDialog = New DevExpress.XtraEditors.XtraSaveFileDialog(Me.components)
        Me.ExcelSource = New DevExpress.DataAccess.Excel.ExcelDataSource()
        CType(Me.MainSplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainSplitContainer.SuspendLayout()
        CType(Me.InputSplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputSplitContainer.SuspendLayout()
        CType(Me.SheetComboBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NameEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddressMemo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PostalCodeEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmailEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PhoneNumberEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FilterGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FilterGroup.SuspendLayout()
        CType(Me.EmailFilterEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LastNameFilterEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirstNameFilterEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalutationFilterEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WindowsUserFilterEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FilePathEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegisteredUsersGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegisteredUsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsersGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalutationComboBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserTypeComboBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainSplitContainer
        '
        Me.MainSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainSplitContainer.Horizontal = False
        Me.MainSplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.MainSplitContainer.Name = "paneMain"
        '
        'MainSplitContainer.Panel1
        '
        Me.MainSplitContainer.Panel1.Controls.Add(Me.InputSplitContainer)
        Me.MainSplitContainer.Panel1.Text = "Panel1"
        '
        'MainSplitContainer.Panel2
        '
        Me.MainSplitContainer.Panel2.Controls.Add(Me.TitleLabel)
        Me.MainSplitContainer.Panel2.Controls.Add(Me.ImportButton)
        Me.MainSplitContainer.Panel2.Controls.Add(Me.ExportButton)
        Me.MainSplitContainer.Panel2.Controls.Add(Me.FilterGroup)
        Me.MainSplitContainer.Panel2.Controls.Add(Me.SaveButton)
        Me.MainSplitContainer.Panel2.Controls.Add(Me.FilePathLabel)
        Me.MainSplitContainer.Panel2.Controls.Add(Me.FilePathEdit)
        Me.MainSplitContainer.Panel2.Controls.Add(Me.RegisteredUsersGrid)
        Me.MainSplitContainer.Panel2.Text = "Panel2"
        Me.MainSplitContainer.Size = New System.Drawing.Size(909, 554)
        Me.MainSplitContainer.SplitterPosition = 151
        Me.MainSplitContainer.TabIndex = 1
        '
        'InputSplitContainer
        '
        Me.InputSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InputSplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.InputSplitContainer.Name = "splitTopControls"
        '
        'InputSplitContainer.Panel1
        '
        Me.InputSplitContainer.Panel1.Controls.Add(Me.ComboBoxLabel)
        Me.InputSplitContainer.Panel1.Controls.Add(Me.SheetComboBox)
        Me.InputSplitContainer.Panel1.Controls.Add(Me.NameEdit)
        Me.InputSplitContainer.Panel1.Controls.Add(Me.AddressMemo)
        Me.InputSplitContainer.Panel1.Controls.Add(Me.PostalCodeEdit)
        Me.InputSplitContainer.Panel1.Controls.Add(Me.EmailEdit)
        Me.InputSplitContainer.Panel1.Controls.Add(Me.PhoneNumberEdit)
        Me.InputSplitContainer.Panel1.Text = "Panel1"
        '
        'InputSplitContainer.Panel2
        '
        Me.InputSplitContainer.Panel2.Controls.Add(Me.InfoRichEdit)
        Me.InputSplitContainer.Panel2.Text = "Panel2"
        Me.InputSplitContainer.Size = New System.Drawing.Size(909, 151)
        Me.InputSplitContainer.SplitterPosition = 504
        Me.InputSplitContainer.TabIndex = 14
        '
        'ComboBoxLabel
        '
        Me.ComboBoxLabel.Location = New System.Drawing.Point(12, 14)
        Me.ComboBoxLabel.Name = "lcToolBottom"
        Me.ComboBoxLabel.Size = New System.Drawing.Size(30, 13)
        Me.ComboBoxLabel.TabIndex = 14
        Me.ComboBoxLabel.Text = "Domain"
        '
        'SheetComboBox
        '
        Me.SheetComboBox.Location = New System.Drawing.Point(13, 105)
        Me.SheetComboBox.MinimumSize = New System.Drawing.Size(85, 20)
        Me.SheetComboBox.Name = "lceAdminName"
        Me.SheetComboBox.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SheetComboBox.Properties.Items.AddRange(New Object() {"TeamMate"})
        Me.SheetComboBox.Properties.NullValuePrompt = "Anrede"
        Me.SheetComboBox.Properties.NullValuePromptShowForEmptyValue = True
        Me.SheetComboBox.Properties.ShowNullValuePromptWhenFocused = True
        Me.SheetComboBox.Size = New System.Drawing.Size(107, 20)
        Me.SheetComboBox.TabIndex = 18
        '
        'NameEdit
        '
        Me.NameEdit.Location = New System.Drawing.Point(126, 105)
        Me.NameEdit.MinimumSize = New System.Drawing.Size(85, 20)
        Me.NameEdit.Name = "tetAdminFirstName"
        Me.NameEdit.Properties.NullValuePrompt = "Vorname"
        Me.NameEdit.Properties.NullValuePromptShowForEmptyValue = True
        Me.NameEdit.Properties.ShowNullValuePromptWhenFocused = True
        Me.NameEdit.Size = New System.Drawing.Size(108, 20)
        Me.NameEdit.TabIndex = 19
        '
        'AddressMemo
        '
        Me.AddressMemo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AddressMemo.Location = New System.Drawing.Point(12, 33)
        Me.AddressMemo.MinimumSize = New System.Drawing.Size(400, 40)
        Me.AddressMemo.Name = "mleDomainBeschreibung"
        Me.AddressMemo.Properties.NullValuePrompt = "Domain Beschreibung"
        Me.AddressMemo.Properties.NullValuePromptShowForEmptyValue = True
        Me.AddressMemo.Properties.ShowNullValuePromptWhenFocused = True
        Me.AddressMemo.Size = New System.Drawing.Size(485, 40)
        Me.AddressMemo.TabIndex = 15
        '
        'PostalCodeEdit
        '
        Me.PostalCodeEdit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PostalCodeEdit.Location = New System.Drawing.Point(393, 79)
        Me.PostalCodeEdit.Name = "tetAdminEmail"
        Me.PostalCodeEdit.Properties.NullValuePrompt = "EMail"
        Me.PostalCodeEdit.Properties.NullValuePromptShowForEmptyValue = True
        Me.PostalCodeEdit.Properties.ShowNullValuePromptWhenFocused = True
        Me.PostalCodeEdit.Size = New System.Drawing.Size(104, 20)
        Me.PostalCodeEdit.TabIndex = 17
        '
        'EmailEdit
        '
        Me.EmailEdit.Location = New System.Drawing.Point(12, 79)
        Me.EmailEdit.MinimumSize = New System.Drawing.Size(290, 20)
        Me.EmailEdit.Name = "tetAdminDurchwahl"
        Me.EmailEdit.Properties.NullValuePrompt = "Durchwahl"
        Me.EmailEdit.Properties.NullValuePromptShowForEmptyValue = True
        Me.EmailEdit.Properties.ShowNullValuePromptWhenFocused = True
        Me.EmailEdit.Size = New System.Drawing.Size(375, 20)
        Me.EmailEdit.TabIndex = 16
        '
        'PhoneNumberEdit
        '
        Me.PhoneNumberEdit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PhoneNumberEdit.Location = New System.Drawing.Point(240, 105)
        Me.PhoneNumberEdit.Name = "tetAdminRufnummer"
        Me.PhoneNumberEdit.Properties.NullValuePrompt = "Rufnummer"
        Me.PhoneNumberEdit.Properties.NullValuePromptShowForEmptyValue = True
        Me.PhoneNumberEdit.Properties.ShowNullValuePromptWhenFocused = True
        Me.PhoneNumberEdit.Size = New System.Drawing.Size(257, 20)
        Me.PhoneNumberEdit.TabIndex = 20
        '
        'InfoRichEdit
        '
        Me.InfoRichEdit.ActiveViewType = DevExpress.XtraRichEdit.RichEditViewType.Draft
        Me.InfoRichEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InfoRichEdit.LayoutUnit = DevExpress.XtraRichEdit.DocumentLayoutUnit.Pixel
        Me.InfoRichEdit.Location = New System.Drawing.Point(0, 0)
        Me.InfoRichEdit.Name = "rtfDomainText"
        Me.InfoRichEdit.Options.HorizontalRuler.Visibility = DevExpress.XtraRichEdit.RichEditRulerVisibility.Hidden
        Me.InfoRichEdit.Options.VerticalRuler.Visibility = DevExpress.XtraRichEdit.RichEditRulerVisibility.Hidden
        Me.InfoRichEdit.Size = New System.Drawing.Size(400, 151)
        Me.InfoRichEdit.TabIndex = 0
        Me.InfoRichEdit.Views.PrintLayoutView.AllowDisplayLineNumbers = False
        '
        'TitleLabel
        '
        Me.TitleLabel.Location = New System.Drawing.Point(13, 8)
        Me.TitleLabel.Name = "cmlDomainText"
        Me.TitleLabel.Size = New System.Drawing.Size(129, 13)
        Me.TitleLabel.TabIndex = 15
        Me.TitleLabel.Text = "1 uploaded Domain Text"
        '
        'ImportButton
        '
        Me.ImportButton.Location = New System.Drawing.Point(126, 27)
        Me.ImportButton.Name = "btnAddRow"
        Me.ImportButton.Size = New System.Drawing.Size(108, 28)
        Me.ImportButton.TabIndex = 10
        Me.ImportButton.Text = "Neue Zeile hinzufügen"
        '
        'ExportButton
        '
        Me.ExportButton.Location = New System.Drawing.Point(12, 27)
        Me.ExportButton.Name = "btnRemoveRow"
        Me.ExportButton.Size = New System.Drawing.Size(108, 28)
        Me.ExportButton.TabIndex = 9
        Me.ExportButton.Text = "Zeile entfernen"
        '
        'FilterGroup
        '
        Me.FilterGroup.Controls.Add(Me.EmailFilterEdit)
        Me.FilterGroup.Controls.Add(Me.LastNameFilterEdit)
        Me.FilterGroup.Controls.Add(Me.FirstNameFilterEdit)
        Me.FilterGroup.Controls.Add(Me.SalutationFilterEdit)
        Me.FilterGroup.Controls.Add(Me.WindowsUserFilterEdit)
        Me.FilterGroup.Location = New System.Drawing.Point(12, 278)
        Me.FilterGroup.Name = "GroupControlAgent"
        Me.FilterGroup.Size = New System.Drawing.Size(884, 59)
        Me.FilterGroup.TabIndex = 8
        Me.FilterGroup.Text = "Agent"
        Me.FilterGroup.Visible = False
        '
        'EmailFilterEdit
        '
        Me.EmailFilterEdit.Location = New System.Drawing.Point(640, 30)
        Me.EmailFilterEdit.Name = "TextEdit5"
        Me.EmailFilterEdit.Properties.NullValuePrompt = "Durchwahl"
        Me.EmailFilterEdit.Size = New System.Drawing.Size(153, 20)
        Me.EmailFilterEdit.TabIndex = 4
        '
        'LastNameFilterEdit
        '
        Me.LastNameFilterEdit.Location = New System.Drawing.Point(482, 30)
        Me.LastNameFilterEdit.Name = "TextEdit4"
        Me.LastNameFilterEdit.Properties.NullValuePrompt = "Rufnummer"
        Me.LastNameFilterEdit.Size = New System.Drawing.Size(153, 20)
        Me.LastNameFilterEdit.TabIndex = 3
        '
        'FirstNameFilterEdit
        '
        Me.FirstNameFilterEdit.Location = New System.Drawing.Point(323, 30)
        Me.FirstNameFilterEdit.Name = "TextEdit3"
        Me.FirstNameFilterEdit.Properties.NullValuePrompt = "Ortsvorwahl"
        Me.FirstNameFilterEdit.Size = New System.Drawing.Size(153, 20)
        Me.FirstNameFilterEdit.TabIndex = 2
        '
        'SalutationFilterEdit
        '
        Me.SalutationFilterEdit.Location = New System.Drawing.Point(164, 30)
        Me.SalutationFilterEdit.Name = "TextEdit2"
        Me.SalutationFilterEdit.Properties.NullValuePrompt = "Landesvorwahl"
        Me.SalutationFilterEdit.Size = New System.Drawing.Size(153, 20)
        Me.SalutationFilterEdit.TabIndex = 1
        '
        'WindowsUserFilterEdit
        '
        Me.WindowsUserFilterEdit.Location = New System.Drawing.Point(5, 30)
        Me.WindowsUserFilterEdit.Name = "tetAdminLandesvorwahl"
        Me.WindowsUserFilterEdit.Properties.NullValuePrompt = "Datum"
        Me.WindowsUserFilterEdit.Size = New System.Drawing.Size(153, 20)
        Me.WindowsUserFilterEdit.TabIndex = 0
        '
        'SaveButton
        '
        Me.SaveButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SaveButton.Location = New System.Drawing.Point(811, 359)
        Me.SaveButton.Name = "InformCustomerCheckButton"
        Me.SaveButton.Size = New System.Drawing.Size(86, 30)
        Me.SaveButton.TabIndex = 7
        Me.SaveButton.Text = "Anlegen"
        '
        'FilePathLabel
        '
        Me.FilePathLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FilePathLabel.Location = New System.Drawing.Point(13, 367)
        Me.FilePathLabel.Name = "LabelControl1"
        Me.FilePathLabel.Size = New System.Drawing.Size(97, 13)
        Me.FilePathLabel.TabIndex = 6
        Me.FilePathLabel.Text = "Ordner-Name for the SIP"
        '
        'FilePathEdit
        '
        Me.FilePathEdit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilePathEdit.Location = New System.Drawing.Point(114, 364)
        Me.FilePathEdit.Name = "tetEmpfangerEmails"
        Me.FilePathEdit.Size = New System.Drawing.Size(691, 20)
        Me.FilePathEdit.TabIndex = 5
        '
        'RegisteredUsersGrid
        '
        Me.RegisteredUsersGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RegisteredUsersGrid.DataSource = Me.RegisteredUsersBindingSource
        Me.RegisteredUsersGrid.Location = New System.Drawing.Point(12, 61)
        Me.RegisteredUsersGrid.MainView = Me.UsersGridView
        Me.RegisteredUsersGrid.Name = "gcTelefonDaten"
        Me.RegisteredUsersGrid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.SalutationComboBox, Me.UserTypeComboBox})
        Me.RegisteredUsersGrid.Size = New System.Drawing.Size(885, 289)
        Me.RegisteredUsersGrid.TabIndex = 2
        Me.RegisteredUsersGrid.UseEmbeddedNavigator = True
        Me.RegisteredUsersGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.UsersGridView})
        '
        'RegisteredUsersBindingSource
        '
        Me.RegisteredUsersBindingSource.DataSource = GetType(LicenseAdapter.RegistrationUI.RegisteredUser)
        '
        'UsersGridView
        '
        Me.UsersGridView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.WindowsUserNameColumn, Me.SalutationColumn, Me.FirstNameColumn, Me.LastNameColumn, Me.CountryCodeColumn, Me.AreaCodeColumn, Me.PhoneNumberColumn, Me.ExtensionColumn, Me.EmailColumn, Me.UserTypeColumn})
        Me.UsersGridView.GridControl = Me.RegisteredUsersGrid
        Me.UsersGridView.Name = "gvaccessCustomers"
        Me.UsersGridView.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.UsersGridView.OptionsView.ShowAutoFilterRow = True
        '
        'WindowsUserNameColumn
        '
        Me.WindowsUserNameColumn.Caption = "WindowsUserName"
        Me.WindowsUserNameColumn.FieldName = "WindowsUserName"
        Me.WindowsUserNameColumn.Name = "GridColumn1"
        Me.WindowsUserNameColumn.Visible = True
        Me.WindowsUserNameColumn.VisibleIndex = 0
        '
        'SalutationColumn
        '
        Me.SalutationColumn.Caption = "Anrede"
        Me.SalutationColumn.ColumnEdit = Me.SalutationComboBox
        Me.SalutationColumn.FieldName = "Anrede"
        Me.SalutationColumn.Name = "GridColumn2"
        Me.SalutationColumn.Visible = True
        Me.SalutationColumn.VisibleIndex = 1
        '
        'SalutationComboBox
        '
        Me.SalutationComboBox.AutoHeight = False
        Me.SalutationComboBox.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SalutationComboBox.Items.AddRange(New Object() {"Herr", "Frau"})
        Me.SalutationComboBox.Name = "RepositoryItemComboBox1"
        '
        'FirstNameColumn
        '
        Me.FirstNameColumn.Caption = "FirstName"
        Me.FirstNameColumn.FieldName = "FirstName"
        Me.FirstNameColumn.Name = "GridColumn3"
        Me.FirstNameColumn.Visible = True
        Me.FirstNameColumn.VisibleIndex = 2
        '
        'LastNameColumn
        '
        Me.LastNameColumn.Caption = "LastName"
        Me.LastNameColumn.FieldName = "LastName"
        Me.LastNameColumn.Name = "GridColumn4"
        Me.LastNameColumn.Visible = True
        Me.LastNameColumn.VisibleIndex = 3
        '
        'CountryCodeColumn
        '
        Me.CountryCodeColumn.Caption = "Landesvorwahl"
        Me.CountryCodeColumn.FieldName = "Landesvorwahl"
        Me.CountryCodeColumn.Name = "GridColumn5"
        Me.CountryCodeColumn.Visible = True
        Me.CountryCodeColumn.VisibleIndex = 4
        '
        'AreaCodeColumn
        '
        Me.AreaCodeColumn.Caption = "Ortsvorwahl"
        Me.AreaCodeColumn.FieldName = "CityCode"
        Me.AreaCodeColumn.Name = "GridColumn6"
        Me.AreaCodeColumn.Visible = True
        Me.AreaCodeColumn.VisibleIndex = 5
        '
        'PhoneNumberColumn
        '
        Me.PhoneNumberColumn.Caption = "Rufnummer"
        Me.PhoneNumberColumn.FieldName = "Rufnummer"
        Me.PhoneNumberColumn.Name = "GridColumn7"
        Me.PhoneNumberColumn.Visible = True
        Me.PhoneNumberColumn.VisibleIndex = 6
        '
        'ExtensionColumn
        '
        Me.ExtensionColumn.Caption = "Durchwahl"
        Me.ExtensionColumn.FieldName = "Extension"
        Me.ExtensionColumn.Name = "GridColumn8"
        Me.ExtensionColumn.Visible = True
        Me.ExtensionColumn.VisibleIndex = 7
        '
        'EmailColumn
        '
        Me.EmailColumn.Caption = "EMail"
        Me.EmailColumn.FieldName = "EMail"
        Me.EmailColumn.Name = "GridColumn9"
        Me.EmailColumn.Visible = True
        Me.EmailColumn.VisibleIndex = 8
        '
        'UserTypeColumn
        '
        Me.UserTypeColumn.Caption = "BenutzerTyp"
        Me.UserTypeColumn.ColumnEdit = Me.UserTypeComboBox
        Me.UserTypeColumn.FieldName = "BenutzerTyp"
        Me.UserTypeColumn.Name = "GridColumn10"
        Me.UserTypeColumn.Visible = True
        Me.UserTypeColumn.VisibleIndex = 9
        '
        'UserTypeComboBox
        '
        Me.UserTypeComboBox.AutoHeight = False
        Me.UserTypeComboBox.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.UserTypeComboBox.Items.AddRange(New Object() {"ComServ", "Customer"})
        Me.UserTypeComboBox.Name = "RepositoryItemComboBox2"
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "PhoneNumber"
        Me.OpenFileDialog.Filter = "*.xlsx (Excel Files XLSX)|*.xlsx|*.xls (Excel Files XLS)|*.xls"
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.FileName = "PhoneNumber"
        Me.SaveFileDialog.Filter = "*.xlsx (Excel Files XLSX)|*.xlsx|*.xls (Excel Files XLS)|*.xls"
        '
        'ExcelSource
        '
        Me.ExcelSource.FileName = "PhoneNumber"
        Me.ExcelSource.Name = "ExcelDataSource1"
        Me.ExcelSource.ResultSchemaSerializable = resources.GetString("ExcelDataSource1.ResultSchemaSerializable")
        FieldInfo1.Name = "WindowsUserName"
        FieldInfo1.Type = GetType(String)
        FieldInfo2.Name = "Anrede"
        FieldInfo2.Type = GetType(String)
        FieldInfo3.Name = "FirstName"
        FieldInfo3.Type = GetType(String)
        FieldInfo4.Name = "LastName"
        FieldInfo4.Type = GetType(String)
        FieldInfo5.Name = "Landesvorwahl"
        FieldInfo5.Type = GetType(String)
        FieldInfo6.Name = "Ortsvorwahl"
        FieldInfo6.Type = GetType(String)
        FieldInfo7.Name = "Rufnummer"
        FieldInfo7.Type = GetType(String)
        FieldInfo8.Name = "Durchwahl"
        FieldInfo8.Type = GetType(String)
        FieldInfo9.Name = "EMail"
        FieldInfo9.Type = GetType(String)
        FieldInfo10.Name = "BenutzerTyp"
        FieldInfo10.Type = GetType(String)
        Me.ExcelSource.Schema.AddRange(New DevExpress.DataAccess.Excel.FieldInfo() {FieldInfo1, FieldInfo2, FieldInfo3, FieldInfo4, FieldInfo5, FieldInfo6, FieldInfo7, FieldInfo8, FieldInfo9, FieldInfo10})
        ExcelWorksheetSettings1.CellRange = Nothing
        ExcelWorksheetSettings1.WorksheetName = "UserInfo"
        ExcelSourceOptions1.ImportSettings = ExcelWorksheetSettings1
        Me.ExcelSource.SourceOptions = ExcelSourceOptions1
        '
        'RegisteredUsersForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(909, 554)
        Me.Controls.Add(Me.MainSplitContainer)
        Me.Name = "RegisteredUsersForm"
        Me.Text = "Domain"
        CType(Me.MainSplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainSplitContainer.ResumeLayout(False)
        CType(Me.InputSplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputSplitContainer.ResumeLayout(False)
        CType(Me.SheetComboBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NameEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddressMemo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PostalCodeEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmailEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PhoneNumberEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FilterGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FilterGroup.ResumeLayout(False)
        CType(Me.EmailFilterEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LastNameFilterEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirstNameFilterEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalutationFilterEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WindowsUserFilterEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FilePathEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RegisteredUsersGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RegisteredUsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsersGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalutationComboBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserTypeComboBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainSplitContainer As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents RegisteredUsersGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents UsersGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents WindowsUserNameColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SalutationColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FirstNameColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LastNameColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CountryCodeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AreaCodeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PhoneNumberColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ExtensionColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EmailColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents UserTypeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RegisteredUsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FilePathLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FilePathEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SaveButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FilterGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LastNameFilterEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FirstNameFilterEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SalutationFilterEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents WindowsUserFilterEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EmailFilterEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ImportButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ExportButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OpenFileDialog As DevExpress.XtraEditors.XtraOpenFileDialog
    Friend WithEvents SaveFileDialog As DevExpress.XtraEditors.XtraSaveFileDialog
    Friend WithEvents ExcelSource As DevExpress.DataAccess.Excel.ExcelDataSource
    Friend WithEvents SalutationComboBox As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents UserTypeComboBox As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents InputSplitContainer As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents ComboBoxLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SheetComboBox As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents NameEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AddressMemo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents PostalCodeEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EmailEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PhoneNumberEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents InfoRichEdit As DevExpress.XtraRichEdit.RichEditControl
End Class
