''' <summary>
''' UI tests that drive a shown ContactForm through its own editors and buttons and then check what
''' it writes or shows. The first test saves through SimpleButton1 and parses the file back with
''' TreeReader. The second saves to paths that cannot be written and answers the error box. The
''' third fills every editor and clears them with SimpleButton2. The last answers the file dialog
''' opened by ButtonEdit1's button.
''' </summary>
Public Class ContactFormTests

    <Fact>
    Public Sub SaveWritesEveryFieldAndTheFilledRowsAsQueText()
        Dim file = Path.Combine(NewFolder(), "contact.que")
        Using form As New ContactForm()
            form.Show()
            Dim fields = {form.TextEdit2, form.TextEdit14, form.TextEdit15, form.TextEdit17, form.TextEdit16, form.TextEdit18, form.TextEdit20, form.ComboBoxEdit1, form.TextEdit21, form.TextEdit24, form.TextEdit25}
            For i = 0 To fields.Length - 1
                fields(i).Text = "field" & i
            Next
            form.TextEdit7.Text = "a@example.org"
            form.TextEdit10.SelectedItem = ContactEntry.eCaption.Direct
            form.TextEdit28.SelectedItem = ContactEntry.ContactType.Mail
            form.TextEdit4.SelectedItem = ContactEntry.eCaption.Mobile
            ' Brackets, a slash and ¶ are all que syntax, so reading back the exact value shows
            ' that saving escapes them.
            form.TextEdit5.Text = "[0221]/¶"
            form.TextEdit11.Text = "0171"
            form.TextEdit23.SelectedItem = ContactEntry.eCaption.Private
            form.TextEdit34.SelectedItem = ContactEntry.ContactType.Fax
            form.ButtonEdit1.Text = file

            form.SimpleButton1.PerformClick()
        End Using

        Dim bytes = IO.File.ReadAllBytes(file)
        ' The first byte being '[' shows that nothing, such as a byte-order mark, is written
        ' before the root node.
        Assert.Equal(AscW("["c), CInt(bytes(0)))
        ' Values writes a nested node as its values in brackets joined by '|', so each contact row
        ' appears as [value|type|caption], in the order of the form's three rows.
        Assert.Equal({"field0", "field1", "field2", "field3", "field4", "field5", "field6", "field7", "field8", "field9", "field10",
                      "[[a@example.org|Mail|Direct]|[[0221]/¶|Tel|unknown]|[0171|Fax|Private]]"},
                     Values(TreeReader.ParseText(Encoding.UTF8.GetString(bytes))))
    End Sub

    <Theory>
    <InlineData("")>
    <InlineData("/no/such/folder/contact.que")>
    Public Sub SaveToAnUnusablePathWritesNothingAndShowsTheError(ByVal file As String)
        Dim message As String = Nothing
        Using form As New ContactForm()
            form.Show()
            form.TextEdit2.Text = "Ottostr. 12"
            form.ButtonEdit1.Text = file
            ' Answering runs the click and hands the modal box it opens to the second delegate,
            ' which reads its text and closes it.
            Answering(Sub() form.SimpleButton1.PerformClick(),
                      Sub(box)
                          message = box.Text
                          PressOk(box)
                      End Sub)
            ' A failed save must leave the form's entries in place.
            Assert.Equal("Ottostr. 12", form.TextEdit2.Text)
        End Using
        Assert.Equal("Speichern der Datei", message)
        Assert.False(IO.File.Exists(file))
    End Sub

    <Fact>
    Public Sub ClearEmptiesEveryFieldAndCombo()
        Using form As New ContactForm()
            form.Show()
            ' ButtonEdit1 holds the target path and is left out, so its text is not checked after
            ' clearing.
            Dim edits = form.LayoutControl1.Controls.OfType(Of DevExpress.XtraEditors.BaseEdit)().Where(Function(edit) edit IsNot form.ButtonEdit1).ToList()
            For Each edit In edits
                Dim combo = TryCast(edit, DevExpress.XtraEditors.ComboBoxEdit)
                ' Combos with at least two items get the item at index 1, and every other editor
                ' gets text, so each one starts out non-empty.
                If combo IsNot Nothing AndAlso combo.Properties.Items.Count > 1 Then
                    combo.SelectedItem = combo.Properties.Items(1)
                Else
                    edit.Text = "text"
                End If
            Next

            form.SimpleButton2.PerformClick()

            ' The fixed count fails the test whenever an editor is added to or removed from the
            ' layout.
            Assert.Equal(32, edits.Count)
            Assert.All(edits, Sub(edit) Assert.Equal("", edit.Text))
            Assert.All(edits.OfType(Of DevExpress.XtraEditors.ComboBoxEdit)(), Sub(combo) Assert.Null(combo.SelectedItem))
        End Using
    End Sub

    <Fact>
    Public Sub PathButtonOpensTheDialogInTheFolderOfThePath()
        Dim folder = NewFolder()
        Using form As New ContactForm()
            form.Show()
            form.ButtonEdit1.Text = Path.Combine(folder, "old.que")

            ' The first Button inside ButtonEdit1 is the one that opens the file dialog. The
            ' dialog is answered with a bare file name.
            Answering(Sub() form.ButtonEdit1.Controls.OfType(Of Button)().First().PerformClick(),
                      Sub(dialog) ChooseFile(dialog, "new.que"))

            ' The folder of the result equals the folder of the earlier path, so the dialog opened
            ' there even though old.que does not exist.
            Assert.Equal(Path.Combine(folder, "new.que"), form.ButtonEdit1.Text)
        End Using
    End Sub

End Class
