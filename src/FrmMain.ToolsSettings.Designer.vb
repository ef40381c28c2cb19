Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeToolsSettings()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        'cmbMonth
        Me.cmbMonth.Items.AddRange(New Object() {"فروردین", "اردیبهشت", "خرداد", "تیر", "مرداد", "شهریور", "مهر", "آبان", "آذر", "دی", "بهمن", "اسفند"})
        Me.cmbMonth.Location = New System.Drawing.Point(266, 19)
        Me.cmbMonth.Name = "cmbMonth"
        Me.cmbMonth.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbMonth.Size = New System.Drawing.Size(89, 21)
        Me.cmbMonth.TabIndex = 37
        'lbl_Owghta_Month
        Me.lbl_Owghta_Month.AutoSize = True
        Me.lbl_Owghta_Month.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Owghta_Month.Location = New System.Drawing.Point(361, 23)
        Me.lbl_Owghta_Month.Name = "lbl_Owghta_Month"
        Me.lbl_Owghta_Month.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl_Owghta_Month.Size = New System.Drawing.Size(28, 13)
        Me.lbl_Owghta_Month.TabIndex = 46
        Me.lbl_Owghta_Month.Text = "ماه :"
        'cmbDays
        Me.cmbDays.FormattingEnabled = True
        Me.cmbDays.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.cmbDays.Location = New System.Drawing.Point(409, 20)
        Me.cmbDays.Name = "cmbDays"
        Me.cmbDays.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbDays.Size = New System.Drawing.Size(42, 21)
        Me.cmbDays.TabIndex = 36
        'lbl_Owghta_Day
        Me.lbl_Owghta_Day.AutoSize = True
        Me.lbl_Owghta_Day.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Owghta_Day.Location = New System.Drawing.Point(457, 23)
        Me.lbl_Owghta_Day.Name = "lbl_Owghta_Day"
        Me.lbl_Owghta_Day.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl_Owghta_Day.Size = New System.Drawing.Size(27, 13)
        Me.lbl_Owghta_Day.TabIndex = 44
        Me.lbl_Owghta_Day.Text = "روز :"
        'LblBack_OwghatSH
        Me.LblBack_OwghatSH.BackColor = System.Drawing.Color.Transparent
        Me.LblBack_OwghatSH.Location = New System.Drawing.Point(0, 0)
        Me.LblBack_OwghatSH.Name = "LblBack_OwghatSH"
        Me.LblBack_OwghatSH.Size = New System.Drawing.Size(491, 329)
        Me.LblBack_OwghatSH.TabIndex = 17
        'GroupBox_Diffrent
        Me.GroupBox_Diffrent.Controls.Add(Me.Panel_Settings)
        Me.GroupBox_Diffrent.Controls.Add(Me.Panel_Information)
        Me.GroupBox_Diffrent.Controls.Add(Me.Panel_Application)
        Me.GroupBox_Diffrent.Controls.Add(Me.RibbonDiffrent)
        Me.GroupBox_Diffrent.Controls.Add(Me.LblBack_Diffrent)
        Me.GroupBox_Diffrent.Location = New System.Drawing.Point(0, 72)
        Me.GroupBox_Diffrent.Name = "GroupBox_Diffrent"
        Me.GroupBox_Diffrent.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox_Diffrent.Size = New System.Drawing.Size(497, 330)
        Me.GroupBox_Diffrent.TabIndex = 90
        Me.GroupBox_Diffrent.TabStop = False
        Me.GroupBox_Diffrent.Text = " متفرقه "
        Me.GroupBox_Diffrent.Visible = False
        'Panel_Settings
        Me.Panel_Settings.Controls.Add(Me.GroupP_Startup)
        Me.Panel_Settings.Controls.Add(Me.GroupP_NotifyIcon)
        Me.Panel_Settings.Controls.Add(Me.GroupP_MonthCall)
        Me.Panel_Settings.Controls.Add(Me.GroupP_ShowBallon)
        Me.Panel_Settings.Location = New System.Drawing.Point(3, 131)
        Me.Panel_Settings.Name = "Panel_Settings"
        Me.Panel_Settings.Size = New System.Drawing.Size(489, 198)
        Me.Panel_Settings.TabIndex = 93
        Me.Panel_Settings.Visible = False
        'GroupP_Startup
        Me.GroupP_Startup.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupP_Startup.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupP_Startup.Controls.Add(Me.chkStartup)
        Me.GroupP_Startup.Location = New System.Drawing.Point(4, 2)
        Me.GroupP_Startup.Name = "GroupP_Startup"
        Me.GroupP_Startup.Size = New System.Drawing.Size(481, 194)
        Me.GroupP_Startup.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupP_Startup.Style.BackColorGradientAngle = 90
        Me.GroupP_Startup.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupP_Startup.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_Startup.Style.BorderBottomWidth = 1
        Me.GroupP_Startup.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupP_Startup.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_Startup.Style.BorderLeftWidth = 1
        Me.GroupP_Startup.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_Startup.Style.BorderRightWidth = 1
        Me.GroupP_Startup.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_Startup.Style.BorderTopWidth = 1
        Me.GroupP_Startup.Style.Class = ""
        Me.GroupP_Startup.Style.CornerDiameter = 4
        Me.GroupP_Startup.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupP_Startup.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupP_Startup.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupP_Startup.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupP_Startup.StyleMouseDown.Class = ""
        Me.GroupP_Startup.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupP_Startup.StyleMouseOver.Class = ""
        Me.GroupP_Startup.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupP_Startup.TabIndex = 7
        Me.GroupP_Startup.Text = "اجرای برنامه"
        Me.GroupP_Startup.Visible = False
        'chkStartup
        Me.chkStartup.AutoSize = True
        Me.chkStartup.BackColor = System.Drawing.Color.Transparent
        Me.chkStartup.Checked = My.MySettings.Default.ShowStartup
        Me.chkStartup.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ShowStartup", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkStartup.Location = New System.Drawing.Point(133, 64)
        Me.chkStartup.Name = "chkStartup"
        Me.chkStartup.Size = New System.Drawing.Size(226, 17)
        Me.chkStartup.TabIndex = 2
        Me.chkStartup.Text = "اجرای برنامه در هنگام روشن شدن سیستم"
        Me.chkStartup.UseVisualStyleBackColor = False
        'GroupP_NotifyIcon
        Me.GroupP_NotifyIcon.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupP_NotifyIcon.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupP_NotifyIcon.Controls.Add(Me.Label6)
        Me.GroupP_NotifyIcon.Controls.Add(Me.PanelEx5)
        Me.GroupP_NotifyIcon.Controls.Add(Me.RadioIcon_Hybrid)
        Me.GroupP_NotifyIcon.Controls.Add(Me.RadioIcon_WDay)
        Me.GroupP_NotifyIcon.Controls.Add(Me.PanelEx4)
        Me.GroupP_NotifyIcon.Controls.Add(Me.RadioIcon_Day)
        Me.GroupP_NotifyIcon.Controls.Add(Me.PanelEx3)
        Me.GroupP_NotifyIcon.Controls.Add(Me.Label5)
        Me.GroupP_NotifyIcon.Location = New System.Drawing.Point(4, 2)
        Me.GroupP_NotifyIcon.Name = "GroupP_NotifyIcon"
        Me.GroupP_NotifyIcon.Size = New System.Drawing.Size(481, 194)
        Me.GroupP_NotifyIcon.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupP_NotifyIcon.Style.BackColorGradientAngle = 90
        Me.GroupP_NotifyIcon.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupP_NotifyIcon.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_NotifyIcon.Style.BorderBottomWidth = 1
        Me.GroupP_NotifyIcon.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupP_NotifyIcon.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_NotifyIcon.Style.BorderLeftWidth = 1
        Me.GroupP_NotifyIcon.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_NotifyIcon.Style.BorderRightWidth = 1
        Me.GroupP_NotifyIcon.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_NotifyIcon.Style.BorderTopWidth = 1
        Me.GroupP_NotifyIcon.Style.Class = ""
        Me.GroupP_NotifyIcon.Style.CornerDiameter = 4
        Me.GroupP_NotifyIcon.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupP_NotifyIcon.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupP_NotifyIcon.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupP_NotifyIcon.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupP_NotifyIcon.StyleMouseDown.Class = ""
        Me.GroupP_NotifyIcon.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupP_NotifyIcon.StyleMouseOver.Class = ""
        Me.GroupP_NotifyIcon.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupP_NotifyIcon.TabIndex = 5
        Me.GroupP_NotifyIcon.Text = "آیکون کنار ساعت"
        Me.GroupP_NotifyIcon.Visible = False
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(114, 154)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(284, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "* برای دیدن تغییرات یک بار برنامه را ببندید و مجددا اجرا نمایید"
        'PanelEx5
        Me.PanelEx5.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx5.Controls.Add(Me.Label2)
        Me.PanelEx5.Location = New System.Drawing.Point(14, 35)
        Me.PanelEx5.Name = "PanelEx5"
        Me.PanelEx5.Size = New System.Drawing.Size(143, 116)
        Me.PanelEx5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx5.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx5.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx5.Style.GradientAngle = 90
        Me.PanelEx5.TabIndex = 12
        'Label2
        Me.Label2.Location = New System.Drawing.Point(5, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(131, 103)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "یک حالت را از بخش نمایش تاریخ روز و یک حالت را از بخش نمایش نام روز هفته انتخاب " & _
            "کنید"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'RadioIcon_Hybrid
        Me.RadioIcon_Hybrid.AutoSize = True
        Me.RadioIcon_Hybrid.BackColor = System.Drawing.Color.Transparent
        Me.RadioIcon_Hybrid.Location = New System.Drawing.Point(22, 16)
        Me.RadioIcon_Hybrid.Name = "RadioIcon_Hybrid"
        Me.RadioIcon_Hybrid.Size = New System.Drawing.Size(132, 17)
        Me.RadioIcon_Hybrid.TabIndex = 11
        Me.RadioIcon_Hybrid.Text = "نمایش به صورت ترکیبی"
        Me.RadioIcon_Hybrid.UseVisualStyleBackColor = False
        'RadioIcon_WDay
        Me.RadioIcon_WDay.AutoSize = True
        Me.RadioIcon_WDay.BackColor = System.Drawing.Color.Transparent
        Me.RadioIcon_WDay.Location = New System.Drawing.Point(182, 16)
        Me.RadioIcon_WDay.Name = "RadioIcon_WDay"
        Me.RadioIcon_WDay.Size = New System.Drawing.Size(114, 17)
        Me.RadioIcon_WDay.TabIndex = 10
        Me.RadioIcon_WDay.Text = "نمایش نام روز هفته"
        Me.RadioIcon_WDay.UseVisualStyleBackColor = False
        'PanelEx4
        Me.PanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx4.Controls.Add(Me.PictureBox2)
        Me.PanelEx4.Controls.Add(Me.RadioBtn_Notify4)
        Me.PanelEx4.Controls.Add(Me.RadioBtn_Notify5)
        Me.PanelEx4.Controls.Add(Me.RadioBtn_Notify6)
        Me.PanelEx4.Controls.Add(Me.PictureBox3)
        Me.PanelEx4.Controls.Add(Me.PictureBox4)
        Me.PanelEx4.Location = New System.Drawing.Point(169, 35)
        Me.PanelEx4.Name = "PanelEx4"
        Me.PanelEx4.Size = New System.Drawing.Size(139, 116)
        Me.PanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx4.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx4.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx4.Style.GradientAngle = 90
        Me.PanelEx4.TabIndex = 9
        'PictureBox2
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(11, 79)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(34, 33)
        Me.PictureBox2.TabIndex = 12
        Me.PictureBox2.TabStop = False
        'RadioBtn_Notify4
        Me.RadioBtn_Notify4.AutoSize = True
        Me.RadioBtn_Notify4.BackColor = System.Drawing.Color.Transparent
        Me.RadioBtn_Notify4.Location = New System.Drawing.Point(61, 13)
        Me.RadioBtn_Notify4.Name = "RadioBtn_Notify4"
        Me.RadioBtn_Notify4.Size = New System.Drawing.Size(66, 17)
        Me.RadioBtn_Notify4.TabIndex = 7
        Me.RadioBtn_Notify4.Text = "حالت اول"
        Me.RadioBtn_Notify4.UseVisualStyleBackColor = False
        'RadioBtn_Notify5
        Me.RadioBtn_Notify5.AutoSize = True
        Me.RadioBtn_Notify5.BackColor = System.Drawing.Color.Transparent
        Me.RadioBtn_Notify5.Location = New System.Drawing.Point(58, 48)
        Me.RadioBtn_Notify5.Name = "RadioBtn_Notify5"
        Me.RadioBtn_Notify5.Size = New System.Drawing.Size(68, 17)
        Me.RadioBtn_Notify5.TabIndex = 8
        Me.RadioBtn_Notify5.Text = "حالت دوم"
        Me.RadioBtn_Notify5.UseVisualStyleBackColor = False
        'RadioBtn_Notify6
        Me.RadioBtn_Notify6.AutoSize = True
        Me.RadioBtn_Notify6.BackColor = System.Drawing.Color.Transparent
        Me.RadioBtn_Notify6.Location = New System.Drawing.Point(53, 86)
        Me.RadioBtn_Notify6.Name = "RadioBtn_Notify6"
        Me.RadioBtn_Notify6.Size = New System.Drawing.Size(74, 17)
        Me.RadioBtn_Notify6.TabIndex = 11
        Me.RadioBtn_Notify6.Text = "حالت سوم"
        Me.RadioBtn_Notify6.UseVisualStyleBackColor = False
        'PictureBox3
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(11, 6)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(34, 33)
        Me.PictureBox3.TabIndex = 9
        Me.PictureBox3.TabStop = False
        'PictureBox4
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(11, 42)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(34, 33)
        Me.PictureBox4.TabIndex = 10
        Me.PictureBox4.TabStop = False
        'RadioIcon_Day
        Me.RadioIcon_Day.AutoSize = True
        Me.RadioIcon_Day.BackColor = System.Drawing.Color.Transparent
        Me.RadioIcon_Day.Location = New System.Drawing.Point(341, 16)
        Me.RadioIcon_Day.Name = "RadioIcon_Day"
        Me.RadioIcon_Day.Size = New System.Drawing.Size(95, 17)
        Me.RadioIcon_Day.TabIndex = 8
        Me.RadioIcon_Day.Text = "نمایش تاریخ روز"
        Me.RadioIcon_Day.UseVisualStyleBackColor = False
        'PanelEx3
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx3.Controls.Add(Me.PictureBox1)
        Me.PanelEx3.Controls.Add(Me.RadioBtn_Notify1)
        Me.PanelEx3.Controls.Add(Me.RadioBtn_Notify2)
        Me.PanelEx3.Controls.Add(Me.RadioBtn_Notify3)
        Me.PanelEx3.Controls.Add(Me.Pic_Notify1)
        Me.PanelEx3.Controls.Add(Me.Pic_Notify2)
        Me.PanelEx3.Location = New System.Drawing.Point(321, 35)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(139, 116)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx3.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 7
        'PictureBox1
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 78)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(34, 33)
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        'RadioBtn_Notify1
        Me.RadioBtn_Notify1.AutoSize = True
        Me.RadioBtn_Notify1.BackColor = System.Drawing.Color.Transparent
        Me.RadioBtn_Notify1.Location = New System.Drawing.Point(62, 12)
        Me.RadioBtn_Notify1.Name = "RadioBtn_Notify1"
        Me.RadioBtn_Notify1.Size = New System.Drawing.Size(66, 17)
        Me.RadioBtn_Notify1.TabIndex = 1
        Me.RadioBtn_Notify1.Text = "حالت اول"
        Me.RadioBtn_Notify1.UseVisualStyleBackColor = False
        'RadioBtn_Notify2
        Me.RadioBtn_Notify2.AutoSize = True
        Me.RadioBtn_Notify2.BackColor = System.Drawing.Color.Transparent
        Me.RadioBtn_Notify2.Location = New System.Drawing.Point(59, 47)
        Me.RadioBtn_Notify2.Name = "RadioBtn_Notify2"
        Me.RadioBtn_Notify2.Size = New System.Drawing.Size(68, 17)
        Me.RadioBtn_Notify2.TabIndex = 2
        Me.RadioBtn_Notify2.Text = "حالت دوم"
        Me.RadioBtn_Notify2.UseVisualStyleBackColor = False
        'RadioBtn_Notify3
        Me.RadioBtn_Notify3.AutoSize = True
        Me.RadioBtn_Notify3.BackColor = System.Drawing.Color.Transparent
        Me.RadioBtn_Notify3.Location = New System.Drawing.Point(54, 85)
        Me.RadioBtn_Notify3.Name = "RadioBtn_Notify3"
        Me.RadioBtn_Notify3.Size = New System.Drawing.Size(74, 17)
        Me.RadioBtn_Notify3.TabIndex = 5
        Me.RadioBtn_Notify3.Text = "حالت سوم"
        Me.RadioBtn_Notify3.UseVisualStyleBackColor = False
        'Pic_Notify1
        Me.Pic_Notify1.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Notify1.Image = CType(resources.GetObject("Pic_Notify1.Image"), System.Drawing.Image)
        Me.Pic_Notify1.Location = New System.Drawing.Point(12, 5)
        Me.Pic_Notify1.Name = "Pic_Notify1"
        Me.Pic_Notify1.Size = New System.Drawing.Size(34, 33)
        Me.Pic_Notify1.TabIndex = 3
        Me.Pic_Notify1.TabStop = False
        'Pic_Notify2
        Me.Pic_Notify2.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Notify2.Image = CType(resources.GetObject("Pic_Notify2.Image"), System.Drawing.Image)
        Me.Pic_Notify2.Location = New System.Drawing.Point(12, 41)
        Me.Pic_Notify2.Name = "Pic_Notify2"
        Me.Pic_Notify2.Size = New System.Drawing.Size(34, 33)
        Me.Pic_Notify2.TabIndex = 4
        Me.Pic_Notify2.TabStop = False
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(253, -1)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(217, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "حالت نمایش آیکون کنار ساعت را تعیین نمایید :"
        'GroupP_MonthCall
        Me.GroupP_MonthCall.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupP_MonthCall.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupP_MonthCall.Controls.Add(Me.ChkB_OnTop)
        Me.GroupP_MonthCall.Controls.Add(Me.Lbl_month2)
        Me.GroupP_MonthCall.Controls.Add(Me.ChkBox_ShowBallon)
        Me.GroupP_MonthCall.Controls.Add(Me.Lbl_month1)
        Me.GroupP_MonthCall.Location = New System.Drawing.Point(4, 2)
        Me.GroupP_MonthCall.Name = "GroupP_MonthCall"
        Me.GroupP_MonthCall.Size = New System.Drawing.Size(481, 194)
        Me.GroupP_MonthCall.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupP_MonthCall.Style.BackColorGradientAngle = 90
        Me.GroupP_MonthCall.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupP_MonthCall.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_MonthCall.Style.BorderBottomWidth = 1
        Me.GroupP_MonthCall.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupP_MonthCall.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_MonthCall.Style.BorderLeftWidth = 1
        Me.GroupP_MonthCall.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_MonthCall.Style.BorderRightWidth = 1
        Me.GroupP_MonthCall.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_MonthCall.Style.BorderTopWidth = 1
        Me.GroupP_MonthCall.Style.Class = ""
        Me.GroupP_MonthCall.Style.CornerDiameter = 4
        Me.GroupP_MonthCall.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupP_MonthCall.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupP_MonthCall.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupP_MonthCall.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupP_MonthCall.StyleMouseDown.Class = ""
        Me.GroupP_MonthCall.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupP_MonthCall.StyleMouseOver.Class = ""
        Me.GroupP_MonthCall.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupP_MonthCall.TabIndex = 4
        Me.GroupP_MonthCall.Text = "تقویم ماهانه"
        'ChkB_OnTop
        Me.ChkB_OnTop.AutoSize = True
        Me.ChkB_OnTop.BackColor = System.Drawing.Color.Transparent
        Me.ChkB_OnTop.Checked = My.MySettings.Default.MonthOnTop
        Me.ChkB_OnTop.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "MonthOnTop", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ChkB_OnTop.Location = New System.Drawing.Point(227, 125)
        Me.ChkB_OnTop.Name = "ChkB_OnTop"
        Me.ChkB_OnTop.Size = New System.Drawing.Size(199, 17)
        Me.ChkB_OnTop.TabIndex = 3
        Me.ChkB_OnTop.Text = "همیشه فعال بودن (Alwayse On Top)"
        Me.ChkB_OnTop.UseVisualStyleBackColor = False
        'Lbl_month2
        Me.Lbl_month2.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_month2.ForeColor = System.Drawing.Color.Red
        Me.Lbl_month2.Location = New System.Drawing.Point(50, 59)
        Me.Lbl_month2.Name = "Lbl_month2"
        Me.Lbl_month2.Size = New System.Drawing.Size(394, 44)
        Me.Lbl_month2.TabIndex = 2
        Me.Lbl_month2.Text = "توجه :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "برای اینکه تنظیمات این بخش فعال شود . یک بار تقویم ماهانه را ببندید و سپس دوباره " & _
            "اجرا نمایید."
        'ChkBox_ShowBallon
        Me.ChkBox_ShowBallon.AutoSize = True
        Me.ChkBox_ShowBallon.BackColor = System.Drawing.Color.Transparent
        Me.ChkBox_ShowBallon.Checked = My.MySettings.Default.MonthBallon
        Me.ChkBox_ShowBallon.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkBox_ShowBallon.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "MonthBallon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ChkBox_ShowBallon.Location = New System.Drawing.Point(263, 40)
        Me.ChkBox_ShowBallon.Name = "ChkBox_ShowBallon"
        Me.ChkBox_ShowBallon.Size = New System.Drawing.Size(163, 17)
        Me.ChkBox_ShowBallon.TabIndex = 1
        Me.ChkBox_ShowBallon.Text = "بالن رخداد ها نمایش داده شود"
        Me.ChkBox_ShowBallon.UseVisualStyleBackColor = False
        'Lbl_month1
        Me.Lbl_month1.AutoSize = True
        Me.Lbl_month1.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_month1.Location = New System.Drawing.Point(289, 14)
        Me.Lbl_month1.Name = "Lbl_month1"
        Me.Lbl_month1.Size = New System.Drawing.Size(166, 13)
        Me.Lbl_month1.TabIndex = 0
        Me.Lbl_month1.Text = "نمایش بالن رخداد ها تقویم ماهانه :"
        'GroupP_ShowBallon
        Me.GroupP_ShowBallon.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupP_ShowBallon.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupP_ShowBallon.Controls.Add(Me.Lbl_ShowBallon3)
        Me.GroupP_ShowBallon.Controls.Add(Me.Txt_TimeBallon)
        Me.GroupP_ShowBallon.Controls.Add(Me.Lbl_ShowBallon2)
        Me.GroupP_ShowBallon.Controls.Add(Me.RadioBtn_ShowBallon2)
        Me.GroupP_ShowBallon.Controls.Add(Me.RadioBtn_ShowBallon1)
        Me.GroupP_ShowBallon.Controls.Add(Me.Lbl_ShowBallon1)
        Me.GroupP_ShowBallon.Location = New System.Drawing.Point(4, 2)
        Me.GroupP_ShowBallon.Name = "GroupP_ShowBallon"
        Me.GroupP_ShowBallon.Size = New System.Drawing.Size(481, 194)
        Me.GroupP_ShowBallon.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupP_ShowBallon.Style.BackColorGradientAngle = 90
        Me.GroupP_ShowBallon.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupP_ShowBallon.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_ShowBallon.Style.BorderBottomWidth = 1
        Me.GroupP_ShowBallon.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupP_ShowBallon.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_ShowBallon.Style.BorderLeftWidth = 1
        Me.GroupP_ShowBallon.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_ShowBallon.Style.BorderRightWidth = 1
        Me.GroupP_ShowBallon.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_ShowBallon.Style.BorderTopWidth = 1
        Me.GroupP_ShowBallon.Style.Class = ""
        Me.GroupP_ShowBallon.Style.CornerDiameter = 4
        Me.GroupP_ShowBallon.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupP_ShowBallon.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupP_ShowBallon.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupP_ShowBallon.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupP_ShowBallon.StyleMouseDown.Class = ""
        Me.GroupP_ShowBallon.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupP_ShowBallon.StyleMouseOver.Class = ""
        Me.GroupP_ShowBallon.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupP_ShowBallon.TabIndex = 3
        Me.GroupP_ShowBallon.Text = "نمایشگر رخداد"
        'Lbl_ShowBallon3
        Me.Lbl_ShowBallon3.AutoSize = True
        Me.Lbl_ShowBallon3.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_ShowBallon3.Location = New System.Drawing.Point(192, 119)
        Me.Lbl_ShowBallon3.Name = "Lbl_ShowBallon3"
        Me.Lbl_ShowBallon3.Size = New System.Drawing.Size(26, 13)
        Me.Lbl_ShowBallon3.TabIndex = 5
        Me.Lbl_ShowBallon3.Text = "ثانیه"
        'Txt_TimeBallon
        Me.Txt_TimeBallon.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "TimeBallon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Txt_TimeBallon.Location = New System.Drawing.Point(233, 114)
        Me.Txt_TimeBallon.Name = "Txt_TimeBallon"
        Me.Txt_TimeBallon.Size = New System.Drawing.Size(73, 21)
        Me.Txt_TimeBallon.TabIndex = 4
        Me.Txt_TimeBallon.Text = My.MySettings.Default.TimeBallon
        'Lbl_ShowBallon2
        Me.Lbl_ShowBallon2.AutoSize = True
        Me.Lbl_ShowBallon2.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_ShowBallon2.Location = New System.Drawing.Point(319, 117)
        Me.Lbl_ShowBallon2.Name = "Lbl_ShowBallon2"
        Me.Lbl_ShowBallon2.Size = New System.Drawing.Size(146, 13)
        Me.Lbl_ShowBallon2.TabIndex = 3
        Me.Lbl_ShowBallon2.Text = "مدت زمان نمایش بالن و پنجره :"
        'RadioBtn_ShowBallon2
        Me.RadioBtn_ShowBallon2.AutoSize = True
        Me.RadioBtn_ShowBallon2.BackColor = System.Drawing.Color.Transparent
        Me.RadioBtn_ShowBallon2.Location = New System.Drawing.Point(216, 62)
        Me.RadioBtn_ShowBallon2.Name = "RadioBtn_ShowBallon2"
        Me.RadioBtn_ShowBallon2.Size = New System.Drawing.Size(243, 17)
        Me.RadioBtn_ShowBallon2.TabIndex = 2
        Me.RadioBtn_ShowBallon2.TabStop = True
        Me.RadioBtn_ShowBallon2.Text = "نمایش بالن به صورت پنجره کوچک همراه با تصویر"
        Me.RadioBtn_ShowBallon2.UseVisualStyleBackColor = False
        'RadioBtn_ShowBallon1
        Me.RadioBtn_ShowBallon1.AutoSize = True
        Me.RadioBtn_ShowBallon1.BackColor = System.Drawing.Color.Transparent
        Me.RadioBtn_ShowBallon1.Location = New System.Drawing.Point(342, 35)
        Me.RadioBtn_ShowBallon1.Name = "RadioBtn_ShowBallon1"
        Me.RadioBtn_ShowBallon1.Size = New System.Drawing.Size(117, 17)
        Me.RadioBtn_ShowBallon1.TabIndex = 1
        Me.RadioBtn_ShowBallon1.TabStop = True
        Me.RadioBtn_ShowBallon1.Text = "نمایش به صورت بالن"
        Me.RadioBtn_ShowBallon1.UseVisualStyleBackColor = False
        'Lbl_ShowBallon1
        Me.Lbl_ShowBallon1.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_ShowBallon1.Location = New System.Drawing.Point(7, 8)
        Me.Lbl_ShowBallon1.Name = "Lbl_ShowBallon1"
        Me.Lbl_ShowBallon1.Size = New System.Drawing.Size(461, 29)
        Me.Lbl_ShowBallon1.TabIndex = 0
        Me.Lbl_ShowBallon1.Text = "در این بخش می توانید نحوه نمایش رخداد و تاریخ را در هنگام اجرای برنامه تعیین کنی" & _
            "د ."
        'Panel_Information
        Me.Panel_Information.Controls.Add(Me.GroupP_InstallWindows)
        Me.Panel_Information.Controls.Add(Me.GroupP_Connections)
        Me.Panel_Information.Location = New System.Drawing.Point(3, 131)
        Me.Panel_Information.Name = "Panel_Information"
        Me.Panel_Information.Size = New System.Drawing.Size(489, 198)
        Me.Panel_Information.TabIndex = 92
        Me.Panel_Information.Visible = False
        'GroupP_InstallWindows
        Me.GroupP_InstallWindows.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupP_InstallWindows.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupP_InstallWindows.Controls.Add(Me.TXt_TimeInstall2)
        Me.GroupP_InstallWindows.Controls.Add(Me.TXt_TimeInstall)
        Me.GroupP_InstallWindows.Controls.Add(Me.Btn_Install)
        Me.GroupP_InstallWindows.Controls.Add(Me.LBL_Diffrent_Info_1)
        Me.GroupP_InstallWindows.Location = New System.Drawing.Point(4, 2)
        Me.GroupP_InstallWindows.Name = "GroupP_InstallWindows"
        Me.GroupP_InstallWindows.Size = New System.Drawing.Size(481, 194)
        Me.GroupP_InstallWindows.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupP_InstallWindows.Style.BackColorGradientAngle = 90
        Me.GroupP_InstallWindows.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupP_InstallWindows.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_InstallWindows.Style.BorderBottomWidth = 1
        Me.GroupP_InstallWindows.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupP_InstallWindows.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_InstallWindows.Style.BorderLeftWidth = 1
        Me.GroupP_InstallWindows.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_InstallWindows.Style.BorderRightWidth = 1
        Me.GroupP_InstallWindows.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_InstallWindows.Style.BorderTopWidth = 1
        Me.GroupP_InstallWindows.Style.Class = ""
        Me.GroupP_InstallWindows.Style.CornerDiameter = 4
        Me.GroupP_InstallWindows.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupP_InstallWindows.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupP_InstallWindows.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupP_InstallWindows.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupP_InstallWindows.StyleMouseDown.Class = ""
        Me.GroupP_InstallWindows.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupP_InstallWindows.StyleMouseOver.Class = ""
        Me.GroupP_InstallWindows.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupP_InstallWindows.TabIndex = 3
        Me.GroupP_InstallWindows.Text = "تعیین زمان نصب ویندوز"
        'TXt_TimeInstall2
        Me.TXt_TimeInstall2.Location = New System.Drawing.Point(168, 140)
        Me.TXt_TimeInstall2.Name = "TXt_TimeInstall2"
        Me.TXt_TimeInstall2.ReadOnly = True
        Me.TXt_TimeInstall2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TXt_TimeInstall2.Size = New System.Drawing.Size(167, 21)
        Me.TXt_TimeInstall2.TabIndex = 6
        'TXt_TimeInstall
        Me.TXt_TimeInstall.Location = New System.Drawing.Point(169, 106)
        Me.TXt_TimeInstall.Name = "TXt_TimeInstall"
        Me.TXt_TimeInstall.ReadOnly = True
        Me.TXt_TimeInstall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TXt_TimeInstall.Size = New System.Drawing.Size(167, 21)
        Me.TXt_TimeInstall.TabIndex = 5
        'Btn_Install
        Me.Btn_Install.Location = New System.Drawing.Point(169, 64)
        Me.Btn_Install.Name = "Btn_Install"
        Me.Btn_Install.Size = New System.Drawing.Size(167, 27)
        Me.Btn_Install.TabIndex = 4
        Me.Btn_Install.Text = "تعیین زمان نصب ویندوز"
        Me.Btn_Install.UseVisualStyleBackColor = True
        'LBL_Diffrent_Info_1
        Me.LBL_Diffrent_Info_1.BackColor = System.Drawing.Color.Transparent
        Me.LBL_Diffrent_Info_1.Location = New System.Drawing.Point(4, 25)
        Me.LBL_Diffrent_Info_1.Name = "LBL_Diffrent_Info_1"
        Me.LBL_Diffrent_Info_1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LBL_Diffrent_Info_1.Size = New System.Drawing.Size(467, 25)
        Me.LBL_Diffrent_Info_1.TabIndex = 3
        Me.LBL_Diffrent_Info_1.Text = "از طریق این بخش می توانید زمان نصب ویندوز را به دست آورید ."
        'GroupP_Connections
        Me.GroupP_Connections.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupP_Connections.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupP_Connections.Controls.Add(Me.Btn_Last_Connect)
        Me.GroupP_Connections.Controls.Add(Me.txt_Last_COnnect)
        Me.GroupP_Connections.Location = New System.Drawing.Point(4, 2)
        Me.GroupP_Connections.Name = "GroupP_Connections"
        Me.GroupP_Connections.Size = New System.Drawing.Size(481, 194)
        Me.GroupP_Connections.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupP_Connections.Style.BackColorGradientAngle = 90
        Me.GroupP_Connections.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupP_Connections.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_Connections.Style.BorderBottomWidth = 1
        Me.GroupP_Connections.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupP_Connections.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_Connections.Style.BorderLeftWidth = 1
        Me.GroupP_Connections.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_Connections.Style.BorderRightWidth = 1
        Me.GroupP_Connections.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_Connections.Style.BorderTopWidth = 1
        Me.GroupP_Connections.Style.Class = ""
        Me.GroupP_Connections.Style.CornerDiameter = 4
        Me.GroupP_Connections.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupP_Connections.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupP_Connections.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupP_Connections.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupP_Connections.StyleMouseDown.Class = ""
        Me.GroupP_Connections.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupP_Connections.StyleMouseOver.Class = ""
        Me.GroupP_Connections.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupP_Connections.TabIndex = 2
        Me.GroupP_Connections.Text = "Connections"
        'Btn_Last_Connect
        Me.Btn_Last_Connect.Location = New System.Drawing.Point(273, 57)
        Me.Btn_Last_Connect.Name = "Btn_Last_Connect"
        Me.Btn_Last_Connect.Size = New System.Drawing.Size(195, 27)
        Me.Btn_Last_Connect.TabIndex = 7
        Me.Btn_Last_Connect.Text = "اطلاعات آخرین اتصال به اینترنت"
        Me.Btn_Last_Connect.UseVisualStyleBackColor = True
        'txt_Last_COnnect
        Me.txt_Last_COnnect.Location = New System.Drawing.Point(7, 94)
        Me.txt_Last_COnnect.Multiline = True
        Me.txt_Last_COnnect.Name = "txt_Last_COnnect"
        Me.txt_Last_COnnect.ReadOnly = True
        Me.txt_Last_COnnect.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txt_Last_COnnect.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_Last_COnnect.Size = New System.Drawing.Size(459, 62)
        Me.txt_Last_COnnect.TabIndex = 6
        'Panel_Application
        Me.Panel_Application.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Application.Controls.Add(Me.GroupP_CodeProvince)
        Me.Panel_Application.Controls.Add(Me.GroupP_WeekdayN)
        Me.Panel_Application.Controls.Add(Me.GroupP_YearName)
        Me.Panel_Application.Controls.Add(Me.GroupP_ShowNumDay)
        Me.Panel_Application.Location = New System.Drawing.Point(3, 131)
        Me.Panel_Application.Name = "Panel_Application"
        Me.Panel_Application.Size = New System.Drawing.Size(489, 198)
        Me.Panel_Application.TabIndex = 20
        'GroupP_CodeProvince
        Me.GroupP_CodeProvince.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupP_CodeProvince.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupP_CodeProvince.Controls.Add(Me.Lbl_ProvinceCitySearch)
        Me.GroupP_CodeProvince.Controls.Add(Me.Txt_CityProvince)
        Me.GroupP_CodeProvince.Controls.Add(Me.Lbl_CodeCitySearch)
        Me.GroupP_CodeProvince.Controls.Add(Me.Lbl_CityName)
        Me.GroupP_CodeProvince.Controls.Add(Me.Txt_CityCodes)
        Me.GroupP_CodeProvince.Controls.Add(Me.Txt_CityName)
        Me.GroupP_CodeProvince.Controls.Add(Me.DgvCode)
        Me.GroupP_CodeProvince.Location = New System.Drawing.Point(4, 2)
    End Sub
End Class
