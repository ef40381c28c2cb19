''' <summary>
''' Runs the contact form's save, search and delete methods against PhoneBook.xml. The test starts
''' with no file, inside KeepFile, so the shipped file returns afterwards. SaveContact(-1) appends,
''' and SaveContact with an index replaces that row. Each step is checked by loading the file into a
''' new PhoneBook.
''' </summary>
Public Class PhoneBookTests

    Private Shared Sub Fill(book As FrmPhoneBook, name As String, mobile As String)
        book.txtName.Text = name
        book.txtMobile_P.Text = mobile
        book.txtEmail.Text = name & "@example.org"
    End Sub

    <Fact>
    Public Sub Contacts_are_added_edited_found_and_deleted_in_PhoneBook_xml()
        KeepFile("PhoneBook.xml",
            Sub()
                ' With the file gone, the form starts from an empty book, so indexes 0 and 1 are
                ' the two contacts added below.
                File.Delete(Path.Combine(Application.StartupPath, "PhoneBook.xml"))
                Dim form As New FrmPhoneBook
                form.ShowContacts()
                Fill(form, "علی", "09121234567")
                Assert.True(form.SaveContact(-1))
                Fill(form, "رضا", "09357654321")
                Assert.True(form.SaveContact(-1))
                Fill(form, "رضا", "09350000000")
                Assert.True(form.SaveContact(1))
                Dim saved As New PhoneBook
                saved.Load()
                Assert.Equal({"علی", "رضا"}, saved.Phone.Select(Function(p) p.Name).ToArray())
                Assert.Equal("09350000000", saved.Phone(1).Mobile_P)
                Assert.Equal("علی@example.org", saved.Phone(0).Email)

                form.txtSearch.Text = "7654"
                ' The search matches mobile numbers: 7654 was only in the replaced number and now
                ' finds nothing, while 1234 finds only the first contact.
                Assert.Empty(form.lvContacts.Items)
                form.txtSearch.Text = "1234"
                Assert.Equal({"علی"}, form.lvContacts.Items.Cast(Of ListViewItem).Select(Function(r) r.Text).ToArray())
                ' Clearing the search shows the full list again before deleting by index.
                form.txtSearch.Text = ""

                form.DeleteContact(0)
                saved.Load()
                Assert.Equal({"رضا"}, saved.Phone.Select(Function(p) p.Name).ToArray())
                ' A name made only of a space counts as empty and is refused with a message.
                form.txtName.Text = " "
                Assert.Contains(Answering(DialogResult.OK, Sub() Assert.False(form.SaveContact(-1))), Function(m) m.Contains("لطفا نام را وارد کنید"))
            End Sub)
    End Sub

End Class
