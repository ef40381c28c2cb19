<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAddTask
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
        Me.lblName = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblDate = New System.Windows.Forms.Label
        Me.dtpDate = New System.Windows.Forms.MaskedTextBox
        Me.lblTime = New System.Windows.Forms.Label
        Me.dtpTime = New System.Windows.Forms.DateTimePicker
        Me.lblType = New System.Windows.Forms.Label
        Me.cmbType = New System.Windows.Forms.ComboBox
        Me.lblKind = New System.Windows.Forms.Label
        Me.cmbKind = New System.Windows.Forms.ComboBox
        Me.lblMessage = New System.Windows.Forms.Label
        Me.txtMessage = New System.Windows.Forms.TextBox
        Me.chkEnabled = New System.Windows.Forms.CheckBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(250, 15)
        Me.lblName.Size = New System.Drawing.Size(90, 20)
        Me.lblName.Text = "نام هشدار"
        Me.lblName.Name = "lblName"
        Me.lblName.TabIndex = 0
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(20, 12)
        Me.txtName.Size = New System.Drawing.Size(220, 21)
        Me.txtName.Name = "txtName"
        Me.txtName.TabIndex = 1
        '
        'lblDate
        '
        Me.lblDate.Location = New System.Drawing.Point(250, 45)
        Me.lblDate.Size = New System.Drawing.Size(90, 20)
        Me.lblDate.Text = "تاریخ (شمسی)"
        Me.lblDate.Name = "lblDate"
        Me.lblDate.TabIndex = 2
        '
        'dtpDate
        '
        Me.dtpDate.Location = New System.Drawing.Point(140, 42)
        Me.dtpDate.Mask = "0000/00/00"
        Me.dtpDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dtpDate.Size = New System.Drawing.Size(100, 21)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.TabIndex = 3
        '
        'lblTime
        '
        Me.lblTime.Location = New System.Drawing.Point(250, 75)
        Me.lblTime.Size = New System.Drawing.Size(90, 20)
        Me.lblTime.Text = "ساعت"
        Me.lblTime.Name = "lblTime"
        Me.lblTime.TabIndex = 4
        '
        'dtpTime
        '
        Me.dtpTime.CustomFormat = "HH:mm"
        Me.dtpTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTime.Location = New System.Drawing.Point(140, 72)
        Me.dtpTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dtpTime.ShowUpDown = True
        Me.dtpTime.Size = New System.Drawing.Size(100, 21)
        Me.dtpTime.Name = "dtpTime"
        Me.dtpTime.TabIndex = 5
        '
        'lblType
        '
        Me.lblType.Location = New System.Drawing.Point(250, 105)
        Me.lblType.Size = New System.Drawing.Size(90, 20)
        Me.lblType.Text = "نوع"
        Me.lblType.Name = "lblType"
        Me.lblType.TabIndex = 6
        '
        'cmbType
        '
        Me.cmbType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbType.Items.AddRange(New Object() {"یک بار در این تاریخ و ساعت", "در این تاریخ، هنگام اجرای برنامه", "هر روز در این ساعت", "هنگام اجرای برنامه"})
        Me.cmbType.Location = New System.Drawing.Point(20, 102)
        Me.cmbType.Size = New System.Drawing.Size(220, 21)
        Me.cmbType.Name = "cmbType"
        Me.cmbType.TabIndex = 7
        '
        'lblKind
        '
        Me.lblKind.Location = New System.Drawing.Point(250, 135)
        Me.lblKind.Size = New System.Drawing.Size(90, 20)
        Me.lblKind.Text = "حالت هشدار"
        Me.lblKind.Name = "lblKind"
        Me.lblKind.TabIndex = 8
        '
        'cmbKind
        '
        Me.cmbKind.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKind.Items.AddRange(New Object() {"بالون", "پیغام"})
        Me.cmbKind.Location = New System.Drawing.Point(20, 132)
        Me.cmbKind.Size = New System.Drawing.Size(220, 21)
        Me.cmbKind.Name = "cmbKind"
        Me.cmbKind.TabIndex = 9
        '
        'lblMessage
        '
        Me.lblMessage.Location = New System.Drawing.Point(250, 165)
        Me.lblMessage.Size = New System.Drawing.Size(90, 20)
        Me.lblMessage.Text = "پیغام"
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.TabIndex = 10
        '
        'txtMessage
        '
        Me.txtMessage.Location = New System.Drawing.Point(20, 162)
        Me.txtMessage.Size = New System.Drawing.Size(220, 21)
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.TabIndex = 11
        '
        'chkEnabled
        '
        Me.chkEnabled.Checked = True
        Me.chkEnabled.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkEnabled.Location = New System.Drawing.Point(20, 192)
        Me.chkEnabled.Size = New System.Drawing.Size(220, 20)
        Me.chkEnabled.Text = "فعال"
        Me.chkEnabled.Name = "chkEnabled"
        Me.chkEnabled.TabIndex = 12
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(170, 228)
        Me.btnOK.Size = New System.Drawing.Size(80, 26)
        Me.btnOK.Text = "تایید"
        Me.btnOK.UseVisualStyleBackColor = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.TabIndex = 13
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(80, 228)
        Me.btnCancel.Size = New System.Drawing.Size(80, 26)
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 14
        '
        'FrmAddTask
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(360, 270)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.dtpDate)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.dtpTime)
        Me.Controls.Add(Me.lblType)
        Me.Controls.Add(Me.cmbType)
        Me.Controls.Add(Me.lblKind)
        Me.Controls.Add(Me.cmbKind)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.txtMessage)
        Me.Controls.Add(Me.chkEnabled)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.Name = "FrmAddTask"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "هشدار"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents dtpTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents cmbType As System.Windows.Forms.ComboBox
    Friend WithEvents lblKind As System.Windows.Forms.Label
    Friend WithEvents cmbKind As System.Windows.Forms.ComboBox
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents txtMessage As System.Windows.Forms.TextBox
    Friend WithEvents chkEnabled As System.Windows.Forms.CheckBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
