''' <summary>
''' Form for one contact record. SimpleButton1 is wired to saving and SimpleButton2 to clearing,
''' whatever their captions say.
''' </summary>
Public NotInheritable Class ContactForm
    Public Sub New()
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Each caption combo holds boxed eCaption values, so SelectedItem converts straight back
        ' to the enum when saving. Row pairing used by btnSave (value / caption / type): 7/10/28,
        ' 6/4/29, 5/3/30, 1/13/31, 9/19/32, 12/22/33, 11/23/34.
        Me.TextEdit10.Properties.Items.AddRange(GetType(ContactEntry.eCaption).GetEnumValues())
        Me.TextEdit4.Properties.Items.AddRange(GetType(ContactEntry.eCaption).GetEnumValues())
        Me.TextEdit3.Properties.Items.AddRange(GetType(ContactEntry.eCaption).GetEnumValues())
        Me.TextEdit13.Properties.Items.AddRange(GetType(ContactEntry.eCaption).GetEnumValues())
        Me.TextEdit19.Properties.Items.AddRange(GetType(ContactEntry.eCaption).GetEnumValues())
        Me.TextEdit22.Properties.Items.AddRange(GetType(ContactEntry.eCaption).GetEnumValues())
        Me.TextEdit23.Properties.Items.AddRange(GetType(ContactEntry.eCaption).GetEnumValues())
        ' Type combos hold ContactType values in the same rows as the caption combos above.
        Me.TextEdit28.Properties.Items.AddRange(GetType(ContactEntry.ContactType).GetEnumValues())
        Me.TextEdit29.Properties.Items.AddRange(GetType(ContactEntry.ContactType).GetEnumValues())
        Me.TextEdit30.Properties.Items.AddRange(GetType(ContactEntry.ContactType).GetEnumValues())
        Me.TextEdit31.Properties.Items.AddRange(GetType(ContactEntry.ContactType).GetEnumValues())
        Me.TextEdit32.Properties.Items.AddRange(GetType(ContactEntry.ContactType).GetEnumValues())
        Me.TextEdit33.Properties.Items.AddRange(GetType(ContactEntry.ContactType).GetEnumValues())
        Me.TextEdit34.Properties.Items.AddRange(GetType(ContactEntry.ContactType).GetEnumValues())
    End Sub


    ''' <summary>
    ''' Combos are reset through EditValue so that their selection is cleared as well as their text.
    ''' </summary>
    Private Sub btnClear(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.TextEdit2.Text = Nothing
        Me.TextEdit14.Text = Nothing
        Me.TextEdit15.Text = Nothing
        Me.TextEdit16.Text = Nothing
        Me.TextEdit18.Text = Nothing
        Me.TextEdit17.Text = Nothing
        Me.TextEdit20.Text = Nothing
        Me.ComboBoxEdit1.EditValue = Nothing
        Me.TextEdit21.EditValue = Nothing
        Me.TextEdit24.Text = Nothing
        Me.TextEdit25.Text = Nothing
        Me.TextEdit7.Text = Nothing
        Me.TextEdit6.Text = Nothing
        Me.TextEdit5.Text = Nothing
        Me.TextEdit1.Text = Nothing
        Me.TextEdit9.Text = Nothing
        Me.TextEdit12.Text = Nothing
        Me.TextEdit11.Text = Nothing
        Me.TextEdit28.EditValue = Nothing
        Me.TextEdit29.EditValue = Nothing
        Me.TextEdit30.EditValue = Nothing
        Me.TextEdit31.EditValue = Nothing
        Me.TextEdit32.EditValue = Nothing
        Me.TextEdit33.EditValue = Nothing
        Me.TextEdit34.EditValue = Nothing
        Me.TextEdit10.EditValue = Nothing
        Me.TextEdit4.EditValue = Nothing
        Me.TextEdit3.EditValue = Nothing
        Me.TextEdit13.EditValue = Nothing
        Me.TextEdit19.EditValue = Nothing
        Me.TextEdit22.EditValue = Nothing
        Me.TextEdit23.EditValue = Nothing
    End Sub

    ''' <summary>
    ''' Builds a ContactRecord from the form, serializes it and writes it to the path in
    ''' ButtonEdit1.
    ''' </summary>
    Private Sub btnSave(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        ' Any failure here is written to the console and shown in a message box, and the form keeps
        ' its values.
        Try
            '|Eine Instanz des Serialisierers wird erstellt.|
            Dim CQueryV3 As New ContactSerializer
            '|Eine Instanz der Kontaktdaten wird erstellt.|
            Dim tmpCPersonalDataV3 As New ContactRecord
            tmpCPersonalDataV3.Street = Me.TextEdit2.Text               '|Straße set|
            tmpCPersonalDataV3.Building = Me.TextEdit14.Text            '|Gebäude set|
            tmpCPersonalDataV3.State = Me.TextEdit15.Text               '|state set|
            tmpCPersonalDataV3.City = Me.TextEdit17.Text                '|city set|
            tmpCPersonalDataV3.Zip = Me.TextEdit16.Text                 '|zip set|
            tmpCPersonalDataV3.ZipCity = Me.TextEdit18.Text             '|PLZ/City set|
            tmpCPersonalDataV3.Remark = Me.TextEdit20.Text              '|remark set|
            tmpCPersonalDataV3.RemarkOnline = Me.ComboBoxEdit1.Text     '|online set|
            tmpCPersonalDataV3.TextSocialAssessmentAdminLong = Me.TextEdit21.Text   '|gesMed set|
            tmpCPersonalDataV3.AdditionalRemark = Me.TextEdit24.Text
            tmpCPersonalDataV3.Supplement = Me.TextEdit25.Text

            ' A row is added only when its value field has text; a caption or type chosen for an
            ' empty value is dropped. AdditionalInfos keeps top-to-bottom row order with empty
            ' rows skipped, e.g. rows 1 and 3 filled gives two entries.
            Dim tmpCPhone1V3 As ContactEntry
            If Me.TextEdit7.Text <> String.Empty Then
                ' With nothing selected, SelectedItem is Nothing, which converts to the enum's
                ' zero value.
                Dim ComboCaption As ContactEntry.eCaption = Me.TextEdit10.SelectedItem
                Dim ComboContactType As ContactEntry.ContactType = Me.TextEdit28.SelectedItem
                tmpCPhone1V3 = New ContactEntry
                tmpCPhone1V3.Caption = ComboCaption
                tmpCPhone1V3.Type = ComboContactType
                tmpCPhone1V3.Value = Me.TextEdit7.Text
                tmpCPersonalDataV3.AdditionalInfos.Add(tmpCPhone1V3)
            End If

            Dim tmpCPhone2V3 As ContactEntry
            If Not (Me.TextEdit6.Text = String.Empty) Then
                Dim ComboCaption As ContactEntry.eCaption = Me.TextEdit4.SelectedItem
                Dim ComboContactType As ContactEntry.ContactType = Me.TextEdit29.SelectedItem
                tmpCPhone2V3 = New ContactEntry
                tmpCPhone2V3.Caption = ComboCaption
                tmpCPhone2V3.Type = ComboContactType
                tmpCPhone2V3.Value = Me.TextEdit6.Text
                tmpCPersonalDataV3.AdditionalInfos.Add(tmpCPhone2V3)
            End If

            Dim tmpCPhone5V3 As ContactEntry
            If Not (Me.TextEdit5.Text = String.Empty) Then
                Dim ComboCaption As ContactEntry.eCaption = Me.TextEdit3.SelectedItem
                Dim ComboContactType As ContactEntry.ContactType = Me.TextEdit30.SelectedItem
                tmpCPhone5V3 = New ContactEntry
                tmpCPhone5V3.Caption = ComboCaption
                tmpCPhone5V3.Type = ComboContactType
                tmpCPhone5V3.Value = Me.TextEdit5.Text
                tmpCPersonalDataV3.AdditionalInfos.Add(tmpCPhone5V3)
            End If

            Dim tmpCPhone6V3 As ContactEntry
            If Not (Me.TextEdit1.Text = String.Empty) Then
                Dim ComboCaption As ContactEntry.eCaption = Me.TextEdit13.SelectedItem
                Dim ComboContactType As ContactEntry.ContactType = Me.TextEdit31.SelectedItem
                tmpCPhone6V3 = New ContactEntry
                tmpCPhone6V3.Caption = ComboCaption
                tmpCPhone6V3.Type = ComboContactType
                tmpCPhone6V3.Value = Me.TextEdit1.Text
                tmpCPersonalDataV3.AdditionalInfos.Add(tmpCPhone6V3)
            End If

            Dim tmpCPhone7V3 As ContactEntry
            If Not (Me.TextEdit9.Text = String.Empty) Then
                Dim ComboCaption As ContactEntry.eCaption = Me.TextEdit19.SelectedItem
                Dim ComboContactType As ContactEntry.ContactType = Me.TextEdit32.SelectedItem
                tmpCPhone7V3 = New ContactEntry
                tmpCPhone7V3.Caption = ComboCaption
                tmpCPhone7V3.Type = ComboContactType
                tmpCPhone7V3.Value = Me.TextEdit9.Text
                tmpCPersonalDataV3.AdditionalInfos.Add(tmpCPhone7V3)
            End If

            Dim tmpCPhone8V3 As ContactEntry
            If Not (Me.TextEdit12.Text = String.Empty) Then
                Dim ComboCaption As ContactEntry.eCaption = Me.TextEdit22.SelectedItem
                Dim ComboContactType As ContactEntry.ContactType = Me.TextEdit33.SelectedItem
                tmpCPhone8V3 = New ContactEntry
                tmpCPhone8V3.Caption = ComboCaption
                tmpCPhone8V3.Type = ComboContactType
                tmpCPhone8V3.Value = Me.TextEdit12.Text
                tmpCPersonalDataV3.AdditionalInfos.Add(tmpCPhone8V3)
            End If

            Dim tmpCPhone9V3 As ContactEntry
            If Not (Me.TextEdit11.Text = String.Empty) Then
                Dim ComboCaption As ContactEntry.eCaption = Me.TextEdit23.SelectedItem
                Dim ComboContactType As ContactEntry.ContactType = Me.TextEdit34.SelectedItem
                tmpCPhone9V3 = New ContactEntry
                tmpCPhone9V3.Caption = ComboCaption
                tmpCPhone9V3.Type = ComboContactType
                tmpCPhone9V3.Value = Me.TextEdit11.Text
                tmpCPersonalDataV3.AdditionalInfos.Add(tmpCPhone9V3)
            End If

            ' The serializer output is passed through ToCleanQue before writing.
            Dim QueStr As String = NodeFactory.ToCleanQue(CQueryV3.LibCreateQueryFromListOfVariables(tmpCPersonalDataV3))
            ' UTF8Encoding(False) writes no byte order mark. WriteAllText replaces an existing
            ' file, and an empty or invalid path throws into the Catch, which shows the error.
            System.IO.File.WriteAllText(Me.ButtonEdit1.Text, QueStr, New System.Text.UTF8Encoding(False))
        Catch ex As Exception
            Console.WriteLine(ex.ToString)
            MessageBox.Show(ex.Message, "Speichern der Datei", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ButtonEdit1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ButtonEdit1.ButtonClick
        ' Only the first editor button opens the dialog.
        If CType(sender, DevExpress.XtraEditors.ButtonEdit).Properties.Buttons.IndexOf(e.Button) = 0 Then
            Dim tmppath As String = String.Empty
            ' GetDirectoryName throws on empty text or invalid path characters. The error is
            ' ignored so the dialog still opens with no start directory.
            Try
                tmppath = IO.Path.GetDirectoryName(Me.ButtonEdit1.Text)
            Catch
            End Try
            Me.XtraOpenFileDialog1.InitialDirectory = tmppath
            ' CheckFileExists is False, so this open dialog also accepts a new .que file name to
            ' save to.
            If Me.XtraOpenFileDialog1.ShowDialog(Me) = DialogResult.OK Then
                ' Setting EditValue updates the path text that btnSave reads.
                CType(Me.ButtonEdit1, DevExpress.XtraEditors.BaseEdit).EditValue = Me.XtraOpenFileDialog1.FileName
            End If
        End If
    End Sub
End Class
