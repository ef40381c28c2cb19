<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEventEditor
    Inherits DevComponents.DotNetBar.Office2007Form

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
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmEventEditor))
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.Group_Edit = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.Lbl_Comment2 = New System.Windows.Forms.Label
        Me.PicEvent = New DevComponents.DotNetBar.Controls.ReflectionImage
        Me.TxtMonth = New System.Windows.Forms.TextBox
        Me.Lbl_Comment = New System.Windows.Forms.Label
        Me.BtnOK = New System.Windows.Forms.Button
        Me.BtnNone = New System.Windows.Forms.Button
        Me.Lbl_1 = New System.Windows.Forms.Label
        Me.cmbMonth = New System.Windows.Forms.ComboBox
        Me.cmbDays = New System.Windows.Forms.ComboBox
        Me.Lbl_2 = New System.Windows.Forms.Label
        Me.Lbl_3 = New System.Windows.Forms.Label
        Me.Lbl_5 = New System.Windows.Forms.Label
        Me.Lbl_7 = New System.Windows.Forms.Label
        Me.Lbl_4 = New System.Windows.Forms.Label
        Me.Lbl_6 = New System.Windows.Forms.Label
        Me.CmbLoad = New System.Windows.Forms.ComboBox
        Me.BtnPicture = New System.Windows.Forms.Button
        Me.ChkHoliday = New System.Windows.Forms.CheckBox
        Me.TxtImage = New System.Windows.Forms.TextBox
        Me.TxtHoliday = New System.Windows.Forms.TextBox
        Me.TxtEvent = New System.Windows.Forms.TextBox
        Me.TxtDate = New System.Windows.Forms.TextBox
        Me.StList = New System.Windows.Forms.ListView
        Me.DayC = New System.Windows.Forms.ColumnHeader
        Me.MonthC = New System.Windows.Forms.ColumnHeader
        Me.EventC = New System.Windows.Forms.ColumnHeader
        Me.HolidayC = New System.Windows.Forms.ColumnHeader
        Me.DateC = New System.Windows.Forms.ColumnHeader
        Me.PictureC = New System.Windows.Forms.ColumnHeader
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Group_Edit.SuspendLayout()
        Me.SuspendLayout()
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2007Black
        '
        'Group_Edit
        '
        Me.Group_Edit.CanvasColor = System.Drawing.SystemColors.Control
        Me.Group_Edit.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Group_Edit.Controls.Add(Me.Lbl_Comment2)
        Me.Group_Edit.Controls.Add(Me.PicEvent)
        Me.Group_Edit.Controls.Add(Me.TxtMonth)
        Me.Group_Edit.Controls.Add(Me.Lbl_Comment)
        Me.Group_Edit.Controls.Add(Me.BtnOK)
        Me.Group_Edit.Controls.Add(Me.BtnNone)
        Me.Group_Edit.Controls.Add(Me.Lbl_1)
        Me.Group_Edit.Controls.Add(Me.cmbMonth)
        Me.Group_Edit.Controls.Add(Me.cmbDays)
        Me.Group_Edit.Controls.Add(Me.Lbl_2)
        Me.Group_Edit.Controls.Add(Me.Lbl_3)
        Me.Group_Edit.Controls.Add(Me.Lbl_5)
        Me.Group_Edit.Controls.Add(Me.Lbl_7)
        Me.Group_Edit.Controls.Add(Me.Lbl_4)
        Me.Group_Edit.Controls.Add(Me.Lbl_6)
        Me.Group_Edit.Controls.Add(Me.CmbLoad)
        Me.Group_Edit.Controls.Add(Me.BtnPicture)
        Me.Group_Edit.Controls.Add(Me.ChkHoliday)
        Me.Group_Edit.Controls.Add(Me.TxtImage)
        Me.Group_Edit.Controls.Add(Me.TxtHoliday)
        Me.Group_Edit.Controls.Add(Me.TxtEvent)
        Me.Group_Edit.Controls.Add(Me.TxtDate)
        Me.Group_Edit.Location = New System.Drawing.Point(1, 5)
        Me.Group_Edit.Name = "Group_Edit"
        Me.Group_Edit.Size = New System.Drawing.Size(462, 235)
        '
        '
        '
        Me.Group_Edit.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.Group_Edit.Style.BackColorGradientAngle = 90
        Me.Group_Edit.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.Group_Edit.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Group_Edit.Style.BorderBottomWidth = 1
        Me.Group_Edit.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.Group_Edit.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Group_Edit.Style.BorderLeftWidth = 1
        Me.Group_Edit.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Group_Edit.Style.BorderRightWidth = 1
        Me.Group_Edit.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Group_Edit.Style.BorderTopWidth = 1
        Me.Group_Edit.Style.Class = ""
        Me.Group_Edit.Style.CornerDiameter = 4
        Me.Group_Edit.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.Group_Edit.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.Group_Edit.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.Group_Edit.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.Group_Edit.StyleMouseDown.Class = ""
        Me.Group_Edit.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.Group_Edit.StyleMouseOver.Class = ""
        Me.Group_Edit.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Group_Edit.TabIndex = 0
        Me.Group_Edit.Text = " ویرایش "
        '
        'Lbl_Comment2
        '
        Me.Lbl_Comment2.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Comment2.Location = New System.Drawing.Point(3, 121)
        Me.Lbl_Comment2.Name = "Lbl_Comment2"
        Me.Lbl_Comment2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Lbl_Comment2.Size = New System.Drawing.Size(133, 92)
        Me.Lbl_Comment2.TabIndex = 126
        Me.Lbl_Comment2.Text = "قبل از اعمال تغییرات از فایل Events یک کپی تهیه کرده تا در صورت بروز مشکل جایگزین" & _
            " فایل قبلی نمایید"
        Me.Lbl_Comment2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PicEvent
        '
        '
        '
        '
        Me.PicEvent.BackgroundStyle.Class = ""
        Me.PicEvent.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PicEvent.Image = CType(resources.GetObject("PicEvent.Image"), System.Drawing.Image)
        Me.PicEvent.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PicEvent.Location = New System.Drawing.Point(149, 127)
        Me.PicEvent.Name = "PicEvent"
        Me.PicEvent.Size = New System.Drawing.Size(48, 77)
        Me.PicEvent.TabIndex = 125
        '
        'TxtMonth
        '
        Me.TxtMonth.Location = New System.Drawing.Point(308, 63)
        Me.TxtMonth.Name = "TxtMonth"
        Me.TxtMonth.Size = New System.Drawing.Size(81, 21)
        Me.TxtMonth.TabIndex = 124
        '
        'Lbl_Comment
        '
        Me.Lbl_Comment.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Comment.ForeColor = System.Drawing.Color.Crimson
        Me.Lbl_Comment.Location = New System.Drawing.Point(6, 47)
        Me.Lbl_Comment.Name = "Lbl_Comment"
        Me.Lbl_Comment.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Lbl_Comment.Size = New System.Drawing.Size(181, 78)
        Me.Lbl_Comment.TabIndex = 123
        Me.Lbl_Comment.Text = "اندازه تصویر انتخابی باید 48 در 48 باشد . تصویر مورد نظر را در پوشه Images واقع د" & _
            "ر مسیر نصب برنامه کپی نمایید ."
        Me.Lbl_Comment.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnOK
        '
        Me.BtnOK.Location = New System.Drawing.Point(6, 6)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(181, 31)
        Me.BtnOK.TabIndex = 122
        Me.BtnOK.Text = "ثبت ویرایش"
        Me.BtnOK.UseVisualStyleBackColor = True
        '
        'BtnNone
        '
        Me.BtnNone.BackgroundImage = CType(resources.GetObject("BtnNone.BackgroundImage"), System.Drawing.Image)
        Me.BtnNone.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnNone.Location = New System.Drawing.Point(203, 182)
        Me.BtnNone.Name = "BtnNone"
        Me.BtnNone.Size = New System.Drawing.Size(29, 22)
        Me.BtnNone.TabIndex = 121
        Me.BtnNone.UseVisualStyleBackColor = True
        '
        'Lbl_1
        '
        Me.Lbl_1.AutoSize = True
        Me.Lbl_1.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_1.Location = New System.Drawing.Point(368, 6)
        Me.Lbl_1.Name = "Lbl_1"
        Me.Lbl_1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Lbl_1.Size = New System.Drawing.Size(80, 13)
        Me.Lbl_1.TabIndex = 120
        Me.Lbl_1.Text = "بارگزاری رویداد :"
        Me.Lbl_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbMonth
        '
        Me.cmbMonth.FormattingEnabled = True
        Me.cmbMonth.Items.AddRange(New Object() {"فروردین", "اردیبهشت", "خرداد", "تیر", "مرداد", "شهریور", "مهر", "آبان", "آذر", "دی", "بهمن", "اسفند"})
        Me.cmbMonth.Location = New System.Drawing.Point(203, 63)
        Me.cmbMonth.Name = "cmbMonth"
        Me.cmbMonth.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbMonth.Size = New System.Drawing.Size(94, 21)
        Me.cmbMonth.TabIndex = 119
        '
        'cmbDays
        '
        Me.cmbDays.FormattingEnabled = True
        Me.cmbDays.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.cmbDays.Location = New System.Drawing.Point(203, 33)
        Me.cmbDays.Name = "cmbDays"
        Me.cmbDays.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbDays.Size = New System.Drawing.Size(186, 21)
        Me.cmbDays.TabIndex = 118
        '
        'Lbl_2
        '
        Me.Lbl_2.AutoSize = True
        Me.Lbl_2.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_2.Location = New System.Drawing.Point(410, 35)
        Me.Lbl_2.Name = "Lbl_2"
        Me.Lbl_2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Lbl_2.Size = New System.Drawing.Size(27, 13)
        Me.Lbl_2.TabIndex = 117
        Me.Lbl_2.Text = "روز :"
        Me.Lbl_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_3
        '
        Me.Lbl_3.AutoSize = True
        Me.Lbl_3.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_3.Location = New System.Drawing.Point(410, 65)
        Me.Lbl_3.Name = "Lbl_3"
        Me.Lbl_3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Lbl_3.Size = New System.Drawing.Size(28, 13)
        Me.Lbl_3.TabIndex = 116
        Me.Lbl_3.Text = "ماه :"
        Me.Lbl_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_5
        '
        Me.Lbl_5.AutoSize = True
        Me.Lbl_5.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_5.Location = New System.Drawing.Point(410, 125)
        Me.Lbl_5.Name = "Lbl_5"
        Me.Lbl_5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Lbl_5.Size = New System.Drawing.Size(43, 13)
        Me.Lbl_5.TabIndex = 115
        Me.Lbl_5.Text = "تعطیل :"
        Me.Lbl_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_7
        '
        Me.Lbl_7.AutoSize = True
        Me.Lbl_7.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_7.Location = New System.Drawing.Point(407, 185)
        Me.Lbl_7.Name = "Lbl_7"
        Me.Lbl_7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Lbl_7.Size = New System.Drawing.Size(39, 13)
        Me.Lbl_7.TabIndex = 114
        Me.Lbl_7.Text = "تصویر :"
        Me.Lbl_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_4
        '
        Me.Lbl_4.AutoSize = True
        Me.Lbl_4.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_4.Location = New System.Drawing.Point(409, 95)
        Me.Lbl_4.Name = "Lbl_4"
        Me.Lbl_4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Lbl_4.Size = New System.Drawing.Size(39, 13)
        Me.Lbl_4.TabIndex = 113
        Me.Lbl_4.Text = "رخداد :"
        Me.Lbl_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_6
        '
        Me.Lbl_6.AutoSize = True
        Me.Lbl_6.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_6.Location = New System.Drawing.Point(408, 155)
        Me.Lbl_6.Name = "Lbl_6"
        Me.Lbl_6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Lbl_6.Size = New System.Drawing.Size(35, 13)
        Me.Lbl_6.TabIndex = 112
        Me.Lbl_6.Text = "تاریخ :"
        Me.Lbl_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CmbLoad
        '
        Me.CmbLoad.FormattingEnabled = True
        Me.CmbLoad.Items.AddRange(New Object() {"رخداد های ملی", "رخداد های مذهبی", "رخداد های بین المللی", "رخداد های شخصی"})
        Me.CmbLoad.Location = New System.Drawing.Point(203, 6)
        Me.CmbLoad.Name = "CmbLoad"
        Me.CmbLoad.Size = New System.Drawing.Size(159, 21)
        Me.CmbLoad.TabIndex = 111
        '
        'BtnPicture
        '
        Me.BtnPicture.Location = New System.Drawing.Point(238, 182)
        Me.BtnPicture.Name = "BtnPicture"
        Me.BtnPicture.Size = New System.Drawing.Size(29, 22)
        Me.BtnPicture.TabIndex = 110
        Me.BtnPicture.Text = "..."
        Me.BtnPicture.UseVisualStyleBackColor = True
        '
        'ChkHoliday
        '
        Me.ChkHoliday.AutoSize = True
        Me.ChkHoliday.Location = New System.Drawing.Point(393, 127)
        Me.ChkHoliday.Name = "ChkHoliday"
        Me.ChkHoliday.Size = New System.Drawing.Size(15, 14)
        Me.ChkHoliday.TabIndex = 109
        Me.ChkHoliday.UseVisualStyleBackColor = True
        '
        'TxtImage
        '
        Me.TxtImage.Location = New System.Drawing.Point(273, 183)
        Me.TxtImage.Name = "TxtImage"
        Me.TxtImage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtImage.Size = New System.Drawing.Size(116, 21)
        Me.TxtImage.TabIndex = 108
        '
        'TxtHoliday
        '
        Me.TxtHoliday.Location = New System.Drawing.Point(203, 123)
        Me.TxtHoliday.Name = "TxtHoliday"
        Me.TxtHoliday.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtHoliday.Size = New System.Drawing.Size(186, 21)
        Me.TxtHoliday.TabIndex = 106
        '
        'TxtEvent
        '
        Me.TxtEvent.Location = New System.Drawing.Point(203, 93)
        Me.TxtEvent.Name = "TxtEvent"
        Me.TxtEvent.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TxtEvent.Size = New System.Drawing.Size(186, 21)
        Me.TxtEvent.TabIndex = 105
        '
        'TxtDate
        '
        Me.TxtDate.Location = New System.Drawing.Point(203, 153)
        Me.TxtDate.Name = "TxtDate"
        Me.TxtDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtDate.Size = New System.Drawing.Size(186, 21)
        Me.TxtDate.TabIndex = 107
        '
        'StList
        '
        Me.StList.AllowColumnReorder = True
        Me.StList.BackColor = System.Drawing.Color.White
        Me.StList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.DayC, Me.MonthC, Me.EventC, Me.HolidayC, Me.DateC, Me.PictureC})
        Me.StList.FullRowSelect = True
        Me.StList.Location = New System.Drawing.Point(1, 246)
        Me.StList.MultiSelect = False
        Me.StList.Name = "StList"
        Me.StList.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StList.RightToLeftLayout = True
        Me.StList.Size = New System.Drawing.Size(462, 181)
        Me.StList.TabIndex = 37
        Me.StList.UseCompatibleStateImageBehavior = False
        Me.StList.View = System.Windows.Forms.View.Details
        '
        'DayC
        '
        Me.DayC.Text = "روز"
        Me.DayC.Width = 42
        '
        'MonthC
        '
        Me.MonthC.Text = "ماه"
        Me.MonthC.Width = 87
        '
        'EventC
        '
        Me.EventC.Text = "رخداد"
        Me.EventC.Width = 261
        '
        'HolidayC
        '
        Me.HolidayC.Text = "تعطیل"
        Me.HolidayC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DateC
        '
        Me.DateC.Text = "تاریخ"
        Me.DateC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureC
        '
        Me.PictureC.Text = "تصویر"
        Me.PictureC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PictureC.Width = 130
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.White
        '
        'FrmEventEditor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(464, 430)
        Me.Controls.Add(Me.StList)
        Me.Controls.Add(Me.Group_Edit)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmEventEditor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Events Editor"
        Me.Group_Edit.ResumeLayout(False)
        Me.Group_Edit.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents Group_Edit As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Lbl_Comment2 As System.Windows.Forms.Label
    Friend WithEvents PicEvent As DevComponents.DotNetBar.Controls.ReflectionImage
    Friend WithEvents TxtMonth As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Comment As System.Windows.Forms.Label
    Friend WithEvents BtnOK As System.Windows.Forms.Button
    Friend WithEvents BtnNone As System.Windows.Forms.Button
    Friend WithEvents Lbl_1 As System.Windows.Forms.Label
    Friend WithEvents cmbMonth As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDays As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_5 As System.Windows.Forms.Label
    Friend WithEvents Lbl_7 As System.Windows.Forms.Label
    Friend WithEvents Lbl_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl_6 As System.Windows.Forms.Label
    Friend WithEvents CmbLoad As System.Windows.Forms.ComboBox
    Friend WithEvents BtnPicture As System.Windows.Forms.Button
    Friend WithEvents ChkHoliday As System.Windows.Forms.CheckBox
    Friend WithEvents TxtImage As System.Windows.Forms.TextBox
    Friend WithEvents TxtHoliday As System.Windows.Forms.TextBox
    Friend WithEvents TxtEvent As System.Windows.Forms.TextBox
    Friend WithEvents TxtDate As System.Windows.Forms.TextBox
    Friend WithEvents StList As System.Windows.Forms.ListView
    Friend WithEvents DayC As System.Windows.Forms.ColumnHeader
    Friend WithEvents MonthC As System.Windows.Forms.ColumnHeader
    Friend WithEvents EventC As System.Windows.Forms.ColumnHeader
    Friend WithEvents HolidayC As System.Windows.Forms.ColumnHeader
    Friend WithEvents DateC As System.Windows.Forms.ColumnHeader
    Friend WithEvents PictureC As System.Windows.Forms.ColumnHeader
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
