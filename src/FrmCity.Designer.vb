<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCity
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
        Me.lblProvince = New System.Windows.Forms.Label
        Me.cmbProvince = New System.Windows.Forms.ComboBox
        Me.lstCities = New System.Windows.Forms.ListBox
        Me.lblName = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblLatitude = New System.Windows.Forms.Label
        Me.txtLatitude = New System.Windows.Forms.TextBox
        Me.lblLongitude = New System.Windows.Forms.Label
        Me.txtLongitude = New System.Windows.Forms.TextBox
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblProvince
        '
        Me.lblProvince.Location = New System.Drawing.Point(320, 15)
        Me.lblProvince.Size = New System.Drawing.Size(90, 20)
        Me.lblProvince.Text = "استان"
        Me.lblProvince.Name = "lblProvince"
        Me.lblProvince.TabIndex = 0
        '
        'cmbProvince
        '
        Me.cmbProvince.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProvince.Location = New System.Drawing.Point(20, 12)
        Me.cmbProvince.Size = New System.Drawing.Size(290, 21)
        Me.cmbProvince.Name = "cmbProvince"
        Me.cmbProvince.TabIndex = 1
        '
        'lstCities
        '
        Me.lstCities.Location = New System.Drawing.Point(20, 42)
        Me.lstCities.Size = New System.Drawing.Size(290, 138)
        Me.lstCities.Name = "lstCities"
        Me.lstCities.TabIndex = 2
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(320, 195)
        Me.lblName.Size = New System.Drawing.Size(90, 20)
        Me.lblName.Text = "نام شهر"
        Me.lblName.Name = "lblName"
        Me.lblName.TabIndex = 3
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(20, 192)
        Me.txtName.Size = New System.Drawing.Size(290, 21)
        Me.txtName.Name = "txtName"
        Me.txtName.TabIndex = 4
        '
        'lblLatitude
        '
        Me.lblLatitude.Location = New System.Drawing.Point(320, 222)
        Me.lblLatitude.Size = New System.Drawing.Size(90, 20)
        Me.lblLatitude.Text = "عرض جغرافیایی"
        Me.lblLatitude.Name = "lblLatitude"
        Me.lblLatitude.TabIndex = 5
        '
        'txtLatitude
        '
        Me.txtLatitude.Location = New System.Drawing.Point(20, 219)
        Me.txtLatitude.Size = New System.Drawing.Size(290, 21)
        Me.txtLatitude.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLatitude.Name = "txtLatitude"
        Me.txtLatitude.TabIndex = 6
        '
        'lblLongitude
        '
        Me.lblLongitude.Location = New System.Drawing.Point(320, 249)
        Me.lblLongitude.Size = New System.Drawing.Size(90, 20)
        Me.lblLongitude.Text = "طول جغرافیایی"
        Me.lblLongitude.Name = "lblLongitude"
        Me.lblLongitude.TabIndex = 7
        '
        'txtLongitude
        '
        Me.txtLongitude.Location = New System.Drawing.Point(20, 246)
        Me.txtLongitude.Size = New System.Drawing.Size(290, 21)
        Me.txtLongitude.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLongitude.Name = "txtLongitude"
        Me.txtLongitude.TabIndex = 8
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(230, 278)
        Me.btnAdd.Size = New System.Drawing.Size(80, 26)
        Me.btnAdd.Text = "افزودن"
        Me.btnAdd.UseVisualStyleBackColor = True
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.TabIndex = 9
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(140, 278)
        Me.btnEdit.Size = New System.Drawing.Size(80, 26)
        Me.btnEdit.Text = "ویرایش"
        Me.btnEdit.UseVisualStyleBackColor = True
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.TabIndex = 10
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(50, 278)
        Me.btnDelete.Size = New System.Drawing.Size(80, 26)
        Me.btnDelete.Text = "حذف"
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.TabIndex = 11
        '
        'FrmCity
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 312)
        Me.Controls.Add(Me.lblProvince)
        Me.Controls.Add(Me.cmbProvince)
        Me.Controls.Add(Me.lstCities)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.lblLatitude)
        Me.Controls.Add(Me.txtLatitude)
        Me.Controls.Add(Me.lblLongitude)
        Me.Controls.Add(Me.txtLongitude)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnDelete)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmCity"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "شهرها (اوقات شرعی)"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblProvince As System.Windows.Forms.Label
    Friend WithEvents cmbProvince As System.Windows.Forms.ComboBox
    Friend WithEvents lstCities As System.Windows.Forms.ListBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblLatitude As System.Windows.Forms.Label
    Friend WithEvents txtLatitude As System.Windows.Forms.TextBox
    Friend WithEvents lblLongitude As System.Windows.Forms.Label
    Friend WithEvents txtLongitude As System.Windows.Forms.TextBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
End Class
