''' <summary>
''' The phone book of PhoneBook.xml: contacts are added, changed, deleted and found by name or
''' number as the user types; each change is saved and the book read again.
''' </summary>
Public Class FrmPhoneBook
    ''' <summary>
    ''' Book is replaced on every ShowContacts, so row Tags always index the most recently loaded
    ''' list.
    ''' </summary>
    Private Book As New PhoneBook

    Private Sub FrmPhoneBook_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowContacts()
        ClearFields()
    End Sub

    ''' <summary>Reads the book again and lists the contacts whose name or numbers hold the search text.</summary>
    Public Sub ShowContacts()
        ' The list is rebuilt from the file each time, so anything not yet saved through Book is
        ' dropped.
        Book = New PhoneBook
        Book.Load()
        lvContacts.Items.Clear()
        Dim find As String = Trim(txtSearch.Text)
        For i As Integer = 0 To Book.Phone.Count - 1
            Dim p As Phone = Book.Phone(i)
            ' The search is a case-sensitive substring test on the name, family and four number
            ' fields only, and it skips fields that are Nothing. An empty search lists every
            ' contact.
            If find = "" OrElse {p.Name, p.Family, p.Mobile_P, p.Mobile_B, p.Home, p.Fax}.Any(Function(x) x IsNot Nothing AndAlso x.Contains(find)) Then
                Dim row As New ListViewItem(p.Name)
                row.SubItems.Add(p.Family)
                row.SubItems.Add(p.Mobile_P)
                ' The Tag holds the index in Book.Phone, not the row position. So when the search
                ' hides contacts 0 and 1, the first row still maps to contact 2.
                row.Tag = i
                lvContacts.Items.Add(row)
            End If
        Next
    End Sub

    Private Function FromFields() As Phone
        ' Only the name is trimmed, and the other fields are stored exactly as typed.
        Return New Phone With {.Name = Trim(txtName.Text), .Family = txtFamily.Text, .Mobile_P = txtMobile_P.Text, _
            .Mobile_B = txtMobile_B.Text, .Home = txtHome.Text, .Fax = txtFax.Text, .Email = txtEmail.Text, _
            .Birthday = txtBirthday.Text, .Group = txtGroup.Text, .Address = txtAddress.Text, .Note = txtNote.Text, _
            .Imagepath = txtImagepath.Text}
    End Function

    Private Sub ClearFields()
        For Each box As TextBox In {txtName, txtFamily, txtMobile_P, txtMobile_B, txtHome, txtFax, txtEmail, txtBirthday, txtGroup, txtAddress, txtNote, txtImagepath}
            box.Text = ""
        Next
        ShowPicture()
    End Sub

    ''' <summary>The contact's picture, or the blank placeholder when it has none.</summary>
    Private Sub ShowPicture()
        ' When the path is empty or the file is gone, Images\Unknown.jpg under the startup folder
        ' is used. If that file is missing too, the picture is left empty.
        Dim file As String = If(txtImagepath.Text <> "" AndAlso IO.File.Exists(txtImagepath.Text), txtImagepath.Text, _
            IO.Path.Combine(Application.StartupPath, "Images", "Unknown.jpg"))
        picContact.Image = If(IO.File.Exists(file), Image.FromFile(file), Nothing)
    End Sub

    ''' <summary>Saves the fields as contact index (-1 adds one); an empty name is refused with a message.</summary>
    Public Function SaveContact(ByVal index As Integer) As Boolean
        If Trim(txtName.Text) = "" Then
            MsgBox("لطفا نام را وارد کنید!", MsgBoxStyle.Exclamation, "Error")
            Return False
        End If
        ' The index must be valid in the current Book. The file is then saved and read back, so
        ' the list matches what was written.
        If index < 0 Then Book.Phone.Add(FromFields()) Else Book.Phone(index) = FromFields()
        Book.Save()
        ShowContacts()
        Return True
    End Function

    Public Sub DeleteContact(ByVal index As Integer)
        ' There is no confirmation here, so callers ask first.
        Book.Phone.RemoveAt(index)
        Book.Save()
        ShowContacts()
    End Sub

    ''' <summary>The index in the book of the selected contact, or -1.</summary>
    Private Function Selected() As Integer
        If lvContacts.SelectedItems.Count = 0 Then Return -1
        Return CInt(lvContacts.SelectedItems(0).Tag)
    End Function

    Private Sub lvContacts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvContacts.SelectedIndexChanged
        ' This event also fires when the selection is cleared, and the fields are then left as
        ' they are.
        If Selected() < 0 Then Exit Sub
        Dim p As Phone = Book.Phone(Selected())
        txtName.Text = p.Name
        txtFamily.Text = p.Family
        txtMobile_P.Text = p.Mobile_P
        txtMobile_B.Text = p.Mobile_B
        txtHome.Text = p.Home
        txtFax.Text = p.Fax
        txtEmail.Text = p.Email
        txtBirthday.Text = p.Birthday
        txtGroup.Text = p.Group
        txtAddress.Text = p.Address
        txtNote.Text = p.Note
        txtImagepath.Text = p.Imagepath
        ShowPicture()
    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        ShowContacts()
    End Sub

    Private Sub btnPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPicture.Click
        ' Cancelling leaves the current path and picture unchanged.
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        txtImagepath.Text = OpenFileDialog1.FileName
        ShowPicture()
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        ' The selection is cleared so that Add creates a new contact rather than appearing to edit
        ' the old one.
        lvContacts.SelectedItems.Clear()
        ClearFields()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Fields are cleared only when the save succeeds, so a refused empty name keeps what was
        ' typed.
        If SaveContact(-1) Then ClearFields()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If Selected() >= 0 Then SaveContact(Selected())
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If Selected() < 0 Then Exit Sub
        ' No is the default button, and the text is right-aligned for Persian. The caption is this
        ' form's title.
        If MessageBox.Show("حذف؟" & vbNewLine & txtName.Text, Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
            MessageBoxDefaultButton.Button2, MessageBoxOptions.RightAlign) = Windows.Forms.DialogResult.Yes Then
            DeleteContact(Selected())
            ClearFields()
        End If
    End Sub
End Class
