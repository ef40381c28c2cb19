<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPhoneBook
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblSearch = New System.Windows.Forms.Label
        Me.txtSearch = New System.Windows.Forms.TextBox
        Me.lvContacts = New System.Windows.Forms.ListView
        Me.colName = New System.Windows.Forms.ColumnHeader
        Me.colFamily = New System.Windows.Forms.ColumnHeader
        Me.colMobile = New System.Windows.Forms.ColumnHeader
        Me.lblName = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblFamily = New System.Windows.Forms.Label
        Me.txtFamily = New System.Windows.Forms.TextBox
        Me.lblMobile_P = New System.Windows.Forms.Label
        Me.txtMobile_P = New System.Windows.Forms.TextBox
        Me.lblMobile_B = New System.Windows.Forms.Label
        Me.txtMobile_B = New System.Windows.Forms.TextBox
        Me.lblHome = New System.Windows.Forms.Label
        Me.txtHome = New System.Windows.Forms.TextBox
        Me.lblFax = New System.Windows.Forms.Label
        Me.txtFax = New System.Windows.Forms.TextBox
        Me.lblEmail = New System.Windows.Forms.Label
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.lblBirthday = New System.Windows.Forms.Label
        Me.txtBirthday = New System.Windows.Forms.TextBox
        Me.lblGroup = New System.Windows.Forms.Label
        Me.txtGroup = New System.Windows.Forms.TextBox
        Me.lblAddress = New System.Windows.Forms.Label
        Me.txtAddress = New System.Windows.Forms.TextBox
        Me.lblNote = New System.Windows.Forms.Label
        Me.txtNote = New System.Windows.Forms.TextBox
        Me.picContact = New System.Windows.Forms.PictureBox
        Me.btnPicture = New System.Windows.Forms.Button
        Me.txtImagepath = New System.Windows.Forms.TextBox
        Me.btnNew = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SuspendLayout()
        '
        'lblSearch
        '
        Me.lblSearch.Location = New System.Drawing.Point(530, 12)
        Me.lblSearch.Size = New System.Drawing.Size(60, 20)
        Me.lblSearch.Text = "جستجو"
        Me.lblSearch.Name = "lblSearch"
        Me.lblSearch.TabIndex = 0
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(330, 9)
        Me.txtSearch.Size = New System.Drawing.Size(190, 21)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.TabIndex = 1
        '
        'lvContacts
        '
        Me.lvContacts.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colName, Me.colFamily, Me.colMobile})
        Me.lvContacts.FullRowSelect = True
        Me.lvContacts.HideSelection = False
        Me.lvContacts.Location = New System.Drawing.Point(330, 38)
        Me.lvContacts.MultiSelect = False
        Me.lvContacts.Size = New System.Drawing.Size(260, 335)
        Me.lvContacts.View = System.Windows.Forms.View.Details
        Me.lvContacts.Name = "lvContacts"
        Me.lvContacts.TabIndex = 2
        '
        'colName
        '
        Me.colName.Text = "نام"
        Me.colName.Width = 70
        Me.colName.Name = "colName"
        '
        'colFamily
        '
        Me.colFamily.Text = "نام خانوادگی"
        Me.colFamily.Width = 90
        Me.colFamily.Name = "colFamily"
        '
        'colMobile
        '
        Me.colMobile.Text = "همراه"
        Me.colMobile.Width = 95
        Me.colMobile.Name = "colMobile"
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(220, 13)
        Me.lblName.Size = New System.Drawing.Size(100, 20)
        Me.lblName.Text = "نام"
        Me.lblName.Name = "lblName"
        Me.lblName.TabIndex = 6
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(20, 10)
        Me.txtName.Size = New System.Drawing.Size(190, 21)
        Me.txtName.Name = "txtName"
        Me.txtName.TabIndex = 7
        '
        'lblFamily
        '
        Me.lblFamily.Location = New System.Drawing.Point(220, 40)
        Me.lblFamily.Size = New System.Drawing.Size(100, 20)
        Me.lblFamily.Text = "نام خانوادگی"
        Me.lblFamily.Name = "lblFamily"
        Me.lblFamily.TabIndex = 8
        '
        'txtFamily
        '
        Me.txtFamily.Location = New System.Drawing.Point(20, 37)
        Me.txtFamily.Size = New System.Drawing.Size(190, 21)
        Me.txtFamily.Name = "txtFamily"
        Me.txtFamily.TabIndex = 9
        '
        'lblMobile_P
        '
        Me.lblMobile_P.Location = New System.Drawing.Point(220, 67)
        Me.lblMobile_P.Size = New System.Drawing.Size(100, 20)
        Me.lblMobile_P.Text = "همراه شخصی"
        Me.lblMobile_P.Name = "lblMobile_P"
        Me.lblMobile_P.TabIndex = 10
        '
        'txtMobile_P
        '
        Me.txtMobile_P.Location = New System.Drawing.Point(20, 64)
        Me.txtMobile_P.Size = New System.Drawing.Size(190, 21)
        Me.txtMobile_P.Name = "txtMobile_P"
        Me.txtMobile_P.TabIndex = 11
        '
        'lblMobile_B
        '
        Me.lblMobile_B.Location = New System.Drawing.Point(220, 94)
        Me.lblMobile_B.Size = New System.Drawing.Size(100, 20)
        Me.lblMobile_B.Text = "همراه کاری"
        Me.lblMobile_B.Name = "lblMobile_B"
        Me.lblMobile_B.TabIndex = 12
        '
        'txtMobile_B
        '
        Me.txtMobile_B.Location = New System.Drawing.Point(20, 91)
        Me.txtMobile_B.Size = New System.Drawing.Size(190, 21)
        Me.txtMobile_B.Name = "txtMobile_B"
        Me.txtMobile_B.TabIndex = 13
        '
        'lblHome
        '
        Me.lblHome.Location = New System.Drawing.Point(220, 121)
        Me.lblHome.Size = New System.Drawing.Size(100, 20)
        Me.lblHome.Text = "تلفن منزل"
        Me.lblHome.Name = "lblHome"
        Me.lblHome.TabIndex = 14
        '
        'txtHome
        '
        Me.txtHome.Location = New System.Drawing.Point(20, 118)
        Me.txtHome.Size = New System.Drawing.Size(190, 21)
        Me.txtHome.Name = "txtHome"
        Me.txtHome.TabIndex = 15
        '
        'lblFax
        '
        Me.lblFax.Location = New System.Drawing.Point(220, 148)
        Me.lblFax.Size = New System.Drawing.Size(100, 20)
        Me.lblFax.Text = "دورنگار"
        Me.lblFax.Name = "lblFax"
        Me.lblFax.TabIndex = 16
        '
        'txtFax
        '
        Me.txtFax.Location = New System.Drawing.Point(20, 145)
        Me.txtFax.Size = New System.Drawing.Size(190, 21)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.TabIndex = 17
        '
        'lblEmail
        '
        Me.lblEmail.Location = New System.Drawing.Point(220, 175)
        Me.lblEmail.Size = New System.Drawing.Size(100, 20)
        Me.lblEmail.Text = "پست الکترونیک"
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.TabIndex = 18
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(20, 172)
        Me.txtEmail.Size = New System.Drawing.Size(190, 21)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.TabIndex = 19
        '
        'lblBirthday
        '
        Me.lblBirthday.Location = New System.Drawing.Point(220, 202)
        Me.lblBirthday.Size = New System.Drawing.Size(100, 20)
        Me.lblBirthday.Text = "تاریخ تولد"
        Me.lblBirthday.Name = "lblBirthday"
        Me.lblBirthday.TabIndex = 20
        '
        'txtBirthday
        '
        Me.txtBirthday.Location = New System.Drawing.Point(20, 199)
        Me.txtBirthday.Size = New System.Drawing.Size(190, 21)
        Me.txtBirthday.Name = "txtBirthday"
        Me.txtBirthday.TabIndex = 21
        '
        'lblGroup
        '
        Me.lblGroup.Location = New System.Drawing.Point(220, 229)
        Me.lblGroup.Size = New System.Drawing.Size(100, 20)
        Me.lblGroup.Text = "گروه"
        Me.lblGroup.Name = "lblGroup"
        Me.lblGroup.TabIndex = 22
        '
        'txtGroup
        '
        Me.txtGroup.Location = New System.Drawing.Point(20, 226)
        Me.txtGroup.Size = New System.Drawing.Size(190, 21)
        Me.txtGroup.Name = "txtGroup"
        Me.txtGroup.TabIndex = 23
        '
        'lblAddress
        '
        Me.lblAddress.Location = New System.Drawing.Point(220, 256)
        Me.lblAddress.Size = New System.Drawing.Size(100, 20)
        Me.lblAddress.Text = "نشانی"
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.TabIndex = 24
        '
        'txtAddress
        '
        Me.txtAddress.Location = New System.Drawing.Point(20, 253)
        Me.txtAddress.Size = New System.Drawing.Size(190, 21)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.TabIndex = 25
        '
        'lblNote
        '
        Me.lblNote.Location = New System.Drawing.Point(220, 283)
        Me.lblNote.Size = New System.Drawing.Size(100, 20)
        Me.lblNote.Text = "یادداشت"
        Me.lblNote.Name = "lblNote"
        Me.lblNote.TabIndex = 26
        '
        'txtNote
        '
        Me.txtNote.Location = New System.Drawing.Point(20, 280)
        Me.txtNote.Size = New System.Drawing.Size(190, 21)
        Me.txtNote.Name = "txtNote"
        Me.txtNote.TabIndex = 27
        '
        'picContact
        '
        Me.picContact.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picContact.Location = New System.Drawing.Point(246, 310)
        Me.picContact.Size = New System.Drawing.Size(64, 64)
        Me.picContact.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picContact.TabStop = False
        Me.picContact.Name = "picContact"
        Me.picContact.TabIndex = 28
        '
        'btnPicture
        '
        Me.btnPicture.Location = New System.Drawing.Point(150, 310)
        Me.btnPicture.Size = New System.Drawing.Size(90, 26)
        Me.btnPicture.Text = "تصویر..."
        Me.btnPicture.UseVisualStyleBackColor = True
        Me.btnPicture.Name = "btnPicture"
        Me.btnPicture.TabIndex = 29
        '
        'txtImagepath
        '
        Me.txtImagepath.Location = New System.Drawing.Point(20, 345)
        Me.txtImagepath.ReadOnly = True
        Me.txtImagepath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtImagepath.Size = New System.Drawing.Size(220, 21)
        Me.txtImagepath.Name = "txtImagepath"
        Me.txtImagepath.TabIndex = 30
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(510, 385)
        Me.btnNew.Size = New System.Drawing.Size(80, 26)
        Me.btnNew.Text = "جدید"
        Me.btnNew.UseVisualStyleBackColor = True
        Me.btnNew.Name = "btnNew"
        Me.btnNew.TabIndex = 31
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(420, 385)
        Me.btnAdd.Size = New System.Drawing.Size(80, 26)
        Me.btnAdd.Text = "افزودن"
        Me.btnAdd.UseVisualStyleBackColor = True
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.TabIndex = 32
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(330, 385)
        Me.btnEdit.Size = New System.Drawing.Size(80, 26)
        Me.btnEdit.Text = "ویرایش"
        Me.btnEdit.UseVisualStyleBackColor = True
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.TabIndex = 33
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(240, 385)
        Me.btnDelete.Size = New System.Drawing.Size(80, 26)
        Me.btnDelete.Text = "حذف"
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.TabIndex = 34
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Images|*.jpg;*.jpeg;*.png;*.bmp;*.gif"
        '
        'FrmPhoneBook
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 420)
        Me.Controls.Add(Me.lblSearch)
        Me.Controls.Add(Me.txtSearch)
        Me.Controls.Add(Me.lvContacts)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.lblFamily)
        Me.Controls.Add(Me.txtFamily)
        Me.Controls.Add(Me.lblMobile_P)
        Me.Controls.Add(Me.txtMobile_P)
        Me.Controls.Add(Me.lblMobile_B)
        Me.Controls.Add(Me.txtMobile_B)
        Me.Controls.Add(Me.lblHome)
        Me.Controls.Add(Me.txtHome)
        Me.Controls.Add(Me.lblFax)
        Me.Controls.Add(Me.txtFax)
        Me.Controls.Add(Me.lblEmail)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.lblBirthday)
        Me.Controls.Add(Me.txtBirthday)
        Me.Controls.Add(Me.lblGroup)
        Me.Controls.Add(Me.txtGroup)
        Me.Controls.Add(Me.lblAddress)
        Me.Controls.Add(Me.txtAddress)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.txtNote)
        Me.Controls.Add(Me.picContact)
        Me.Controls.Add(Me.btnPicture)
        Me.Controls.Add(Me.txtImagepath)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnDelete)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmPhoneBook"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "دفترچه تلفن"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblSearch As System.Windows.Forms.Label
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents lvContacts As System.Windows.Forms.ListView
    Friend WithEvents colName As System.Windows.Forms.ColumnHeader
    Friend WithEvents colFamily As System.Windows.Forms.ColumnHeader
    Friend WithEvents colMobile As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblFamily As System.Windows.Forms.Label
    Friend WithEvents txtFamily As System.Windows.Forms.TextBox
    Friend WithEvents lblMobile_P As System.Windows.Forms.Label
    Friend WithEvents txtMobile_P As System.Windows.Forms.TextBox
    Friend WithEvents lblMobile_B As System.Windows.Forms.Label
    Friend WithEvents txtMobile_B As System.Windows.Forms.TextBox
    Friend WithEvents lblHome As System.Windows.Forms.Label
    Friend WithEvents txtHome As System.Windows.Forms.TextBox
    Friend WithEvents lblFax As System.Windows.Forms.Label
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents lblBirthday As System.Windows.Forms.Label
    Friend WithEvents txtBirthday As System.Windows.Forms.TextBox
    Friend WithEvents lblGroup As System.Windows.Forms.Label
    Friend WithEvents txtGroup As System.Windows.Forms.TextBox
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    Friend WithEvents picContact As System.Windows.Forms.PictureBox
    Friend WithEvents btnPicture As System.Windows.Forms.Button
    Friend WithEvents txtImagepath As System.Windows.Forms.TextBox
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
