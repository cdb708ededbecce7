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
        Me.DomainLabel = New DevExpress.XtraEditors.LabelControl()
        Me.SheetComboBox = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.NameEdit = New DevExpress.XtraEditors.TextEdit()
        Me.DomainDescriptionMemo = New DevExpress.XtraEditors.MemoEdit()
        Me.EmailEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ExtensionEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PhoneNumberEdit = New DevExpress.XtraEditors.TextEdit()
        Me.InfoRichEdit = New DevExpress.XtraRichEdit.RichEditControl()
        Me.TitleLabel = New DevExpress.XtraEditors.LabelControl()
        Me.ImportButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ExportButton = New DevExpress.XtraEditors.SimpleButton()
        Me.AgentGroup = New DevExpress.XtraEditors.GroupControl()
        Me.AgentExtensionEdit = New DevExpress.XtraEditors.TextEdit()
        Me.AgentPhoneNumberEdit = New DevExpress.XtraEditors.TextEdit()
        Me.AgentAreaCodeEdit = New DevExpress.XtraEditors.TextEdit()
        Me.AgentCountryCodeEdit = New DevExpress.XtraEditors.TextEdit()
        Me.AgentDateEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SaveButton = New DevExpress.XtraEditors.SimpleButton()
        Me.FolderNameLabel = New DevExpress.XtraEditors.LabelControl()
        Me.FolderNameEdit = New DevExpress.XtraEditors.TextEdit()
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
        CType(Me.DomainDescriptionMemo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmailEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExtensionEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PhoneNumberEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgentGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AgentGroup.SuspendLayout()
        CType(Me.AgentExtensionEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgentPhoneNumberEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgentAreaCodeEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgentCountryCodeEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgentDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FolderNameEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.MainSplitContainer.Panel2.Controls.Add(Me.AgentGroup)
        Me.MainSplitContainer.Panel2.Controls.Add(Me.SaveButton)
        Me.MainSplitContainer.Panel2.Controls.Add(Me.FolderNameLabel)
        Me.MainSplitContainer.Panel2.Controls.Add(Me.FolderNameEdit)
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
        Me.InputSplitContainer.Panel1.Controls.Add(Me.DomainLabel)
        Me.InputSplitContainer.Panel1.Controls.Add(Me.SheetComboBox)
        Me.InputSplitContainer.Panel1.Controls.Add(Me.NameEdit)
        Me.InputSplitContainer.Panel1.Controls.Add(Me.DomainDescriptionMemo)
        Me.InputSplitContainer.Panel1.Controls.Add(Me.EmailEdit)
        Me.InputSplitContainer.Panel1.Controls.Add(Me.ExtensionEdit)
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
        'DomainLabel
        '
        Me.DomainLabel.Location = New System.Drawing.Point(12, 14)
        Me.DomainLabel.Name = "lcToolBottom"
        Me.DomainLabel.Size = New System.Drawing.Size(30, 13)
        Me.DomainLabel.TabIndex = 14
        Me.DomainLabel.Text = "Domain"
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
        'DomainDescriptionMemo
        '
        Me.DomainDescriptionMemo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DomainDescriptionMemo.Location = New System.Drawing.Point(12, 33)
        Me.DomainDescriptionMemo.MinimumSize = New System.Drawing.Size(400, 40)
        Me.DomainDescriptionMemo.Name = "mleDomainBeschreibung"
        Me.DomainDescriptionMemo.Properties.NullValuePrompt = "Domain Beschreibung"
        Me.DomainDescriptionMemo.Properties.NullValuePromptShowForEmptyValue = True
        Me.DomainDescriptionMemo.Properties.ShowNullValuePromptWhenFocused = True
        Me.DomainDescriptionMemo.Size = New System.Drawing.Size(485, 40)
        Me.DomainDescriptionMemo.TabIndex = 15
        '
        'EmailEdit
        '
        Me.EmailEdit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmailEdit.Location = New System.Drawing.Point(393, 79)
        Me.EmailEdit.Name = "tetAdminEmail"
        Me.EmailEdit.Properties.NullValuePrompt = "EMail"
        Me.EmailEdit.Properties.NullValuePromptShowForEmptyValue = True
        Me.EmailEdit.Properties.ShowNullValuePromptWhenFocused = True
        Me.EmailEdit.Size = New System.Drawing.Size(104, 20)
        Me.EmailEdit.TabIndex = 17
        '
        'ExtensionEdit
        '
        Me.ExtensionEdit.Location = New System.Drawing.Point(12, 79)
        Me.ExtensionEdit.MinimumSize = New System.Drawing.Size(290, 20)
        Me.ExtensionEdit.Name = "tetAdminDurchwahl"
        Me.ExtensionEdit.Properties.NullValuePrompt = "Durchwahl"
        Me.ExtensionEdit.Properties.NullValuePromptShowForEmptyValue = True
        Me.ExtensionEdit.Properties.ShowNullValuePromptWhenFocused = True
        Me.ExtensionEdit.Size = New System.Drawing.Size(375, 20)
        Me.ExtensionEdit.TabIndex = 16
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
        'AgentGroup
        '
        Me.AgentGroup.Controls.Add(Me.AgentExtensionEdit)
        Me.AgentGroup.Controls.Add(Me.AgentPhoneNumberEdit)
        Me.AgentGroup.Controls.Add(Me.AgentAreaCodeEdit)
        Me.AgentGroup.Controls.Add(Me.AgentCountryCodeEdit)
        Me.AgentGroup.Controls.Add(Me.AgentDateEdit)
        Me.AgentGroup.Location = New System.Drawing.Point(12, 278)
        Me.AgentGroup.Name = "GroupControlAgent"
        Me.AgentGroup.Size = New System.Drawing.Size(884, 59)
        Me.AgentGroup.TabIndex = 8
        Me.AgentGroup.Text = "Agent"
        Me.AgentGroup.Visible = False
        '
        'AgentExtensionEdit
        '
        Me.AgentExtensionEdit.Location = New System.Drawing.Point(640, 30)
        Me.AgentExtensionEdit.Name = "TextEdit5"
        Me.AgentExtensionEdit.Properties.NullValuePrompt = "Durchwahl"
        Me.AgentExtensionEdit.Size = New System.Drawing.Size(153, 20)
        Me.AgentExtensionEdit.TabIndex = 4
        '
        'AgentPhoneNumberEdit
        '
        Me.AgentPhoneNumberEdit.Location = New System.Drawing.Point(482, 30)
        Me.AgentPhoneNumberEdit.Name = "TextEdit4"
        Me.AgentPhoneNumberEdit.Properties.NullValuePrompt = "Rufnummer"
        Me.AgentPhoneNumberEdit.Size = New System.Drawing.Size(153, 20)
        Me.AgentPhoneNumberEdit.TabIndex = 3
        '
        'AgentAreaCodeEdit
        '
        Me.AgentAreaCodeEdit.Location = New System.Drawing.Point(323, 30)
        Me.AgentAreaCodeEdit.Name = "TextEdit3"
        Me.AgentAreaCodeEdit.Properties.NullValuePrompt = "Ortsvorwahl"
        Me.AgentAreaCodeEdit.Size = New System.Drawing.Size(153, 20)
        Me.AgentAreaCodeEdit.TabIndex = 2
        '
        'AgentCountryCodeEdit
        '
        Me.AgentCountryCodeEdit.Location = New System.Drawing.Point(164, 30)
        Me.AgentCountryCodeEdit.Name = "TextEdit2"
        Me.AgentCountryCodeEdit.Properties.NullValuePrompt = "Landesvorwahl"
        Me.AgentCountryCodeEdit.Size = New System.Drawing.Size(153, 20)
        Me.AgentCountryCodeEdit.TabIndex = 1
        '
        'AgentDateEdit
        '
        Me.AgentDateEdit.Location = New System.Drawing.Point(5, 30)
        Me.AgentDateEdit.Name = "tetAdminLandesvorwahl"
        Me.AgentDateEdit.Properties.NullValuePrompt = "Datum"
        Me.AgentDateEdit.Size = New System.Drawing.Size(153, 20)
        Me.AgentDateEdit.TabIndex = 0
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
        'FolderNameLabel
        '
        Me.FolderNameLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FolderNameLabel.Location = New System.Drawing.Point(13, 367)
        Me.FolderNameLabel.Name = "LabelControl1"
        Me.FolderNameLabel.Size = New System.Drawing.Size(97, 13)
        Me.FolderNameLabel.TabIndex = 6
        Me.FolderNameLabel.Text = "Ordner-Name for the SIP"
        '
        'FolderNameEdit
        '
        Me.FolderNameEdit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FolderNameEdit.Location = New System.Drawing.Point(114, 364)
        Me.FolderNameEdit.Name = "tetEmpfangerEmails"
        Me.FolderNameEdit.Size = New System.Drawing.Size(691, 20)
        Me.FolderNameEdit.TabIndex = 5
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
        CType(Me.DomainDescriptionMemo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmailEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExtensionEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PhoneNumberEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgentGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AgentGroup.ResumeLayout(False)
        CType(Me.AgentExtensionEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgentPhoneNumberEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgentAreaCodeEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgentCountryCodeEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgentDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FolderNameEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents FolderNameLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FolderNameEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SaveButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents AgentGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents AgentPhoneNumberEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AgentAreaCodeEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AgentCountryCodeEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AgentDateEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AgentExtensionEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ImportButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ExportButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OpenFileDialog As DevExpress.XtraEditors.XtraOpenFileDialog
    Friend WithEvents SaveFileDialog As DevExpress.XtraEditors.XtraSaveFileDialog
    Friend WithEvents ExcelSource As DevExpress.DataAccess.Excel.ExcelDataSource
    Friend WithEvents SalutationComboBox As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents UserTypeComboBox As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents InputSplitContainer As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents DomainLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SheetComboBox As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents NameEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DomainDescriptionMemo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents EmailEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ExtensionEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PhoneNumberEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents InfoRichEdit As DevExpress.XtraRichEdit.RichEditControl
End Class
