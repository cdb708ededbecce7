''' <summary>
''' Collects an address, remarks and up to seven contact rows from the form's editors into a
''' ContactRecord, then turns it into text and writes it to the path held in ButtonEdit1. The
''' constructor fills the row dropdowns with enum values, and btnSave reads the chosen items back
''' from them, so the two depend on the same control pairings. Each row is a value field plus a
''' caption list and a type list: TextEdit7, 6, 5, 1, 9, 12 and 11 pair in that order with
''' TextEdit10, 4, 3, 13, 19, 22, 23 and TextEdit28 to 34. btnClear resets the fields btnSave reads,
''' and the ButtonEdit1 button picks the target file through an open dialog.
''' </summary>
Public NotInheritable Class ContactForm
    Public Sub New()
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' The enum values are added as items themselves, not as text, so SelectedItem in btnSave
        ' hands back the enum value that is assigned to Caption.
        Me.TextEdit10.Properties.Items.AddRange(GetType(ContactEntry.eCaption).GetEnumValues())
        Me.TextEdit4.Properties.Items.AddRange(GetType(ContactEntry.eCaption).GetEnumValues())
        Me.TextEdit3.Properties.Items.AddRange(GetType(ContactEntry.eCaption).GetEnumValues())
        Me.TextEdit13.Properties.Items.AddRange(GetType(ContactEntry.eCaption).GetEnumValues())
        Me.TextEdit19.Properties.Items.AddRange(GetType(ContactEntry.eCaption).GetEnumValues())
        Me.TextEdit22.Properties.Items.AddRange(GetType(ContactEntry.eCaption).GetEnumValues())
        Me.TextEdit23.Properties.Items.AddRange(GetType(ContactEntry.eCaption).GetEnumValues())
        ' The type lists get ContactType values the same way; each one supplies the Type of the
        ' row at the same position as its caption list.
        Me.TextEdit28.Properties.Items.AddRange(GetType(ContactEntry.ContactType).GetEnumValues())
        Me.TextEdit29.Properties.Items.AddRange(GetType(ContactEntry.ContactType).GetEnumValues())
        Me.TextEdit30.Properties.Items.AddRange(GetType(ContactEntry.ContactType).GetEnumValues())
        Me.TextEdit31.Properties.Items.AddRange(GetType(ContactEntry.ContactType).GetEnumValues())
        Me.TextEdit32.Properties.Items.AddRange(GetType(ContactEntry.ContactType).GetEnumValues())
        Me.TextEdit33.Properties.Items.AddRange(GetType(ContactEntry.ContactType).GetEnumValues())
        Me.TextEdit34.Properties.Items.AddRange(GetType(ContactEntry.ContactType).GetEnumValues())
    End Sub


    ''' <summary>
    ''' Text fields are cleared through Text, while list editors and the two remark editors are
    ''' cleared through EditValue so that no item stays selected. ButtonEdit1 is not reset, so the
    ''' next save goes to the same file.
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

    Private Sub btnSave(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        ' Any failure here is written to the console and shown in a message box, and the form keeps
        ' its values.
        Try
            '|Eine Instanz des Serialisierers wird erstellt.|
            Dim serializer As New ContactSerializer
            '|Eine Instanz der Kontaktdaten wird erstellt.|
            Dim record As New ContactRecord
            ' Fields are copied unchecked, so empty editors give empty properties.
            record.Street = Me.TextEdit2.Text               '|Straße set|
            record.Building = Me.TextEdit14.Text            '|Gebäude set|
            record.State = Me.TextEdit15.Text               '|state set|
            record.City = Me.TextEdit17.Text                '|city set|
            record.Zip = Me.TextEdit16.Text                 '|zip set|
            record.ZipCity = Me.TextEdit18.Text             '|PLZ/City set|
            record.Remark = Me.TextEdit20.Text              '|remark set|
            ' Text is taken here, so the record gets the displayed text of the combo rather than
            ' its edit value.
            record.RemarkOnline = Me.ComboBoxEdit1.Text     '|online set|
            record.TextSocialAssessmentAdminLong = Me.TextEdit21.Text   '|gesMed set|
            record.AdditionalRemark = Me.TextEdit24.Text
            record.Supplement = Me.TextEdit25.Text

            Dim entry1 As ContactEntry
            ' A row counts only when its value field has text. Caption and Type take whatever
            ' SelectedItem holds, which is Nothing when no item was chosen. A row with a selection
            ' but no value is dropped.
            If Me.TextEdit7.Text <> String.Empty Then
                entry1 = New ContactEntry
                entry1.Caption = Me.TextEdit10.SelectedItem
                entry1.Type = Me.TextEdit28.SelectedItem
                entry1.Value = Me.TextEdit7.Text
                record.AdditionalInfos.Add(entry1)
            End If

            ' Entries are appended in row order, and empty rows leave no gap. If only TextEdit6
            ' and TextEdit11 hold text, AdditionalInfos gains two entries, first row 2 and then
            ' row 7.
            Dim entry2 As ContactEntry
            If Not (Me.TextEdit6.Text = String.Empty) Then
                entry2 = New ContactEntry
                entry2.Caption = Me.TextEdit4.SelectedItem
                entry2.Type = Me.TextEdit29.SelectedItem
                entry2.Value = Me.TextEdit6.Text
                record.AdditionalInfos.Add(entry2)
            End If

            Dim entry3 As ContactEntry
            If Not (Me.TextEdit5.Text = String.Empty) Then
                entry3 = New ContactEntry
                entry3.Caption = Me.TextEdit3.SelectedItem
                entry3.Type = Me.TextEdit30.SelectedItem
                entry3.Value = Me.TextEdit5.Text
                record.AdditionalInfos.Add(entry3)
            End If

            Dim entry4 As ContactEntry
            If Not (Me.TextEdit1.Text = String.Empty) Then
                entry4 = New ContactEntry
                entry4.Caption = Me.TextEdit13.SelectedItem
                entry4.Type = Me.TextEdit31.SelectedItem
                entry4.Value = Me.TextEdit1.Text
                record.AdditionalInfos.Add(entry4)
            End If

            Dim entry5 As ContactEntry
            If Not (Me.TextEdit9.Text = String.Empty) Then
                entry5 = New ContactEntry
                entry5.Caption = Me.TextEdit19.SelectedItem
                entry5.Type = Me.TextEdit32.SelectedItem
                entry5.Value = Me.TextEdit9.Text
                record.AdditionalInfos.Add(entry5)
            End If

            Dim entry6 As ContactEntry
            If Not (Me.TextEdit12.Text = String.Empty) Then
                entry6 = New ContactEntry
                entry6.Caption = Me.TextEdit22.SelectedItem
                entry6.Type = Me.TextEdit33.SelectedItem
                entry6.Value = Me.TextEdit12.Text
                record.AdditionalInfos.Add(entry6)
            End If

            Dim entry7 As ContactEntry
            If Not (Me.TextEdit11.Text = String.Empty) Then
                entry7 = New ContactEntry
                entry7.Caption = Me.TextEdit23.SelectedItem
                entry7.Type = Me.TextEdit34.SelectedItem
                entry7.Value = Me.TextEdit11.Text
                record.AdditionalInfos.Add(entry7)
            End If

            ' Both conversion steps run before anything is written, so if either throws, an
            ' existing file at the path stays untouched.
            Dim queText As String = NodeFactory.ToCleanQue(serializer.LibCreateQueryFromListOfVariables(record))
            ' UTF8Encoding(False) writes no byte order mark. WriteAllText replaces an existing
            ' file, and an empty or invalid path throws into the Catch, which shows the error.
            System.IO.File.WriteAllText(Me.ButtonEdit1.Text, queText, New System.Text.UTF8Encoding(False))
        Catch ex As Exception
            ' The console gets the full exception with its stack trace, while the user only sees
            ' the message.
            Console.WriteLine(ex.ToString)
            MessageBox.Show(ex.Message, "Speichern der Datei", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Only the first button of the ButtonEdit, at index 0, opens the dialog; clicks on any other
    ''' button do nothing.
    ''' </summary>
    Private Sub ButtonEdit1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ButtonEdit1.ButtonClick
        If CType(sender, DevExpress.XtraEditors.ButtonEdit).Properties.Buttons.IndexOf(e.Button) = 0 Then
            Dim tmppath As String = String.Empty
            Try
                ' If the typed path cannot be parsed, the exception is swallowed and tmppath stays
                ' empty, so the dialog opens without a preset folder.
                tmppath = IO.Path.GetDirectoryName(Me.ButtonEdit1.Text)
            Catch
            End Try
            Me.XtraOpenFileDialog1.InitialDirectory = tmppath
            ' The path changes only when the user confirms with OK; cancelling keeps the previous
            ' target, which btnSave then overwrites.
            If Me.XtraOpenFileDialog1.ShowDialog(Me) = DialogResult.OK Then
                Me.ButtonEdit1.EditValue = Me.XtraOpenFileDialog1.FileName
            End If
        End If
    End Sub
End Class
