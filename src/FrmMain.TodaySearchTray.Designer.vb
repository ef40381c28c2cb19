Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeTodaySearchTray()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'LblSH_Tom
        '
        Me.LblSH_Tom.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblSH_Tom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblSH_Tom.Location = New System.Drawing.Point(20, 61)
        Me.LblSH_Tom.Name = "LblSH_Tom"
        Me.LblSH_Tom.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblSH_Tom.Size = New System.Drawing.Size(185, 23)
        Me.LblSH_Tom.TabIndex = 56
        Me.LblSH_Tom.Text = "----------"
        Me.LblSH_Tom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblFullSH_Tom
        '
        Me.LblFullSH_Tom.BackColor = System.Drawing.Color.Transparent
        Me.LblFullSH_Tom.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblFullSH_Tom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblFullSH_Tom.Location = New System.Drawing.Point(20, 38)
        Me.LblFullSH_Tom.Name = "LblFullSH_Tom"
        Me.LblFullSH_Tom.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblFullSH_Tom.Size = New System.Drawing.Size(185, 22)
        Me.LblFullSH_Tom.TabIndex = 55
        Me.LblFullSH_Tom.Text = "----------"
        Me.LblFullSH_Tom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblBack_TommorowPane
        '
        Me.LblBack_TommorowPane.Location = New System.Drawing.Point(0, 0)
        Me.LblBack_TommorowPane.Name = "LblBack_TommorowPane"
        Me.LblBack_TommorowPane.Size = New System.Drawing.Size(216, 322)
        Me.LblBack_TommorowPane.TabIndex = 1
        '
        'PanelToday
        '
        Me.PanelToday.BackColor = System.Drawing.Color.Transparent
        Me.PanelToday.BackgroundImage = CType(resources.GetObject("PanelToday.BackgroundImage"), System.Drawing.Image)
        Me.PanelToday.Controls.Add(Me.BtnHadis)
        Me.PanelToday.Controls.Add(Me.LblHadis)
        Me.PanelToday.Controls.Add(Me.PicEvent)
        Me.PanelToday.Controls.Add(Me.Pic_Holiday)
        Me.PanelToday.Controls.Add(Me.LblTitle_today)
        Me.PanelToday.Controls.Add(Me.Lbl_N)
        Me.PanelToday.Controls.Add(Me.LblGHDate)
        Me.PanelToday.Controls.Add(Me.LblEvent)
        Me.PanelToday.Controls.Add(Me.LblMiladiDate)
        Me.PanelToday.Controls.Add(Me.LblZekr)
        Me.PanelToday.Controls.Add(Me.LblSHDate)
        Me.PanelToday.Controls.Add(Me.LblKabise)
        Me.PanelToday.Controls.Add(Me.LblFullDate)
        Me.PanelToday.Controls.Add(Me.LblBack_TodayPane)
        Me.PanelToday.Location = New System.Drawing.Point(6, 7)
        Me.PanelToday.Name = "PanelToday"
        Me.PanelToday.Size = New System.Drawing.Size(266, 326)
        Me.PanelToday.TabIndex = 11
        '
        'BtnHadis
        '
        Me.BtnHadis.BackgroundImage = CType(resources.GetObject("BtnHadis.BackgroundImage"), System.Drawing.Image)
        Me.BtnHadis.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnHadis.Location = New System.Drawing.Point(223, 12)
        Me.BtnHadis.Name = "BtnHadis"
        Me.BtnHadis.Size = New System.Drawing.Size(28, 28)
        Me.BtnHadis.TabIndex = 69
        Me.ToolTip1.SetToolTip(Me.BtnHadis, "حدیثی دیگر از چهارده معصوم")
        Me.BtnHadis.UseVisualStyleBackColor = True
        '
        'LblHadis
        '
        Me.LblHadis.Location = New System.Drawing.Point(17, 237)
        Me.LblHadis.Name = "LblHadis"
        Me.LblHadis.Size = New System.Drawing.Size(231, 66)
        Me.LblHadis.TabIndex = 68
        Me.LblHadis.Text = "بسم الله الرحمن الرحیم"
        Me.LblHadis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PicEvent
        '
        '
        '
        '
        Me.PicEvent.BackgroundStyle.Class = ""
        Me.PicEvent.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PicEvent.Image = CType(resources.GetObject("PicEvent.Image"), System.Drawing.Image)
        Me.PicEvent.Location = New System.Drawing.Point(200, 83)
        Me.PicEvent.Name = "PicEvent"
        Me.PicEvent.Size = New System.Drawing.Size(48, 77)
        Me.PicEvent.TabIndex = 63
        '
        'Pic_Holiday
        '
        Me.Pic_Holiday.Image = CType(resources.GetObject("Pic_Holiday.Image"), System.Drawing.Image)
        Me.Pic_Holiday.Location = New System.Drawing.Point(18, 15)
        Me.Pic_Holiday.Name = "Pic_Holiday"
        Me.Pic_Holiday.Size = New System.Drawing.Size(23, 22)
        Me.Pic_Holiday.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Holiday.TabIndex = 62
        Me.Pic_Holiday.TabStop = False
        '
        'LblTitle_today
        '
        Me.LblTitle_today.BackColor = System.Drawing.Color.Transparent
        Me.LblTitle_today.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblTitle_today.ForeColor = System.Drawing.Color.White
        Me.LblTitle_today.Location = New System.Drawing.Point(20, 14)
        Me.LblTitle_today.Name = "LblTitle_today"
        Me.LblTitle_today.Size = New System.Drawing.Size(229, 21)
        Me.LblTitle_today.TabIndex = 61
        Me.LblTitle_today.Text = "امروز"
        Me.LblTitle_today.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_N
        '
        Me.Lbl_N.Location = New System.Drawing.Point(16, 142)
        Me.Lbl_N.Name = "Lbl_N"
        Me.Lbl_N.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Lbl_N.Size = New System.Drawing.Size(28, 18)
        Me.Lbl_N.TabIndex = 60
        Me.Lbl_N.Text = "0"
        Me.Lbl_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblGHDate
        '
        Me.LblGHDate.BackColor = System.Drawing.Color.Transparent
        Me.LblGHDate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblGHDate.Location = New System.Drawing.Point(17, 83)
        Me.LblGHDate.Name = "LblGHDate"
        Me.LblGHDate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblGHDate.Size = New System.Drawing.Size(232, 28)
        Me.LblGHDate.TabIndex = 58
        Me.LblGHDate.Text = "----------"
        Me.LblGHDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblEvent
        '
        Me.LblEvent.BackColor = System.Drawing.Color.Transparent
        Me.LblEvent.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblEvent.ForeColor = System.Drawing.Color.Black
        Me.LblEvent.Location = New System.Drawing.Point(17, 148)
        Me.LblEvent.Name = "LblEvent"
        Me.LblEvent.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblEvent.Size = New System.Drawing.Size(232, 53)
        Me.LblEvent.TabIndex = 57
        Me.LblEvent.Text = "هیچ رخدادی در این روز ثبت نشده است"
        Me.LblEvent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMiladiDate
        '
        Me.LblMiladiDate.BackColor = System.Drawing.Color.Transparent
        Me.LblMiladiDate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblMiladiDate.Location = New System.Drawing.Point(17, 111)
        Me.LblMiladiDate.Name = "LblMiladiDate"
        Me.LblMiladiDate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblMiladiDate.Size = New System.Drawing.Size(232, 28)
        Me.LblMiladiDate.TabIndex = 56
        Me.LblMiladiDate.Text = "----------"
        Me.LblMiladiDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblZekr
        '
        Me.LblZekr.BackColor = System.Drawing.Color.Transparent
        Me.LblZekr.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblZekr.Location = New System.Drawing.Point(17, 201)
        Me.LblZekr.Name = "LblZekr"
        Me.LblZekr.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblZekr.Size = New System.Drawing.Size(229, 36)
        Me.LblZekr.TabIndex = 55
        Me.LblZekr.Text = "----------"
        Me.LblZekr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblSHDate
        '
        Me.LblSHDate.BackColor = System.Drawing.Color.Transparent
        Me.LblSHDate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblSHDate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblSHDate.Location = New System.Drawing.Point(17, 60)
        Me.LblSHDate.Name = "LblSHDate"
        Me.LblSHDate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblSHDate.Size = New System.Drawing.Size(108, 23)
        Me.LblSHDate.TabIndex = 54
        Me.LblSHDate.Text = "----------"
        Me.LblSHDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblKabise
        '
        Me.LblKabise.BackColor = System.Drawing.Color.Transparent
        Me.LblKabise.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblKabise.Location = New System.Drawing.Point(118, 60)
        Me.LblKabise.Name = "LblKabise"
        Me.LblKabise.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblKabise.Size = New System.Drawing.Size(131, 25)
        Me.LblKabise.TabIndex = 53
        Me.LblKabise.Text = "----------"
        Me.LblKabise.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblFullDate
        '
        Me.LblFullDate.BackColor = System.Drawing.Color.Transparent
        Me.LblFullDate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblFullDate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblFullDate.Location = New System.Drawing.Point(17, 38)
        Me.LblFullDate.Name = "LblFullDate"
        Me.LblFullDate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblFullDate.Size = New System.Drawing.Size(232, 22)
        Me.LblFullDate.TabIndex = 52
        Me.LblFullDate.Text = "----------"
        Me.LblFullDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblBack_TodayPane
        '
        Me.LblBack_TodayPane.Location = New System.Drawing.Point(0, 0)
        Me.LblBack_TodayPane.Name = "LblBack_TodayPane"
        Me.LblBack_TodayPane.Size = New System.Drawing.Size(263, 322)
        Me.LblBack_TodayPane.TabIndex = 0
        '
        'LblBack_Calendar
        '
        Me.LblBack_Calendar.BackColor = System.Drawing.Color.Transparent
        Me.LblBack_Calendar.Location = New System.Drawing.Point(0, 0)
        Me.LblBack_Calendar.Name = "LblBack_Calendar"
        Me.LblBack_Calendar.Size = New System.Drawing.Size(491, 329)
        Me.LblBack_Calendar.TabIndex = 10
        '
        'BubbleBarDown
        '
        Me.BubbleBarDown.Alignment = DevComponents.DotNetBar.eBubbleButtonAlignment.Center
        Me.BubbleBarDown.AntiAlias = True
        Me.BubbleBarDown.BackColor = System.Drawing.Color.Transparent
        Me.BubbleBarDown.BackgroundImage = CType(resources.GetObject("BubbleBarDown.BackgroundImage"), System.Drawing.Image)
        Me.BubbleBarDown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        '
        '
        '
        Me.BubbleBarDown.BackgroundStyle.Class = ""
        Me.BubbleBarDown.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.BubbleBarDown.ButtonBackAreaStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.BubbleBarDown.ButtonBackAreaStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.BubbleBarDown.ButtonBackAreaStyle.BorderBottomWidth = 1
        Me.BubbleBarDown.ButtonBackAreaStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.BubbleBarDown.ButtonBackAreaStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.BubbleBarDown.ButtonBackAreaStyle.BorderLeftWidth = 1
        Me.BubbleBarDown.ButtonBackAreaStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.BubbleBarDown.ButtonBackAreaStyle.BorderRightWidth = 1
        Me.BubbleBarDown.ButtonBackAreaStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.BubbleBarDown.ButtonBackAreaStyle.BorderTopWidth = 1
        Me.BubbleBarDown.ButtonBackAreaStyle.Class = ""
        Me.BubbleBarDown.ButtonBackAreaStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BubbleBarDown.ButtonBackAreaStyle.PaddingBottom = 3
        Me.BubbleBarDown.ButtonBackAreaStyle.PaddingLeft = 3
        Me.BubbleBarDown.ButtonBackAreaStyle.PaddingRight = 3
        Me.BubbleBarDown.ButtonBackAreaStyle.PaddingTop = 3
        Me.BubbleBarDown.ImageSizeLarge = New System.Drawing.Size(70, 70)
        Me.BubbleBarDown.ImageSizeNormal = New System.Drawing.Size(50, 50)
        Me.BubbleBarDown.Location = New System.Drawing.Point(0, 402)
        Me.BubbleBarDown.MouseOverTabColors.BorderColor = System.Drawing.SystemColors.Highlight
        Me.BubbleBarDown.Name = "BubbleBarDown"
        Me.BubbleBarDown.SelectedTab = Me.BarTabMain
        Me.BubbleBarDown.SelectedTabColors.BorderColor = System.Drawing.Color.Black
        Me.BubbleBarDown.Size = New System.Drawing.Size(498, 82)
        Me.BubbleBarDown.TabIndex = 13
        Me.BubbleBarDown.Tabs.Add(Me.BarTabMain)
        Me.BubbleBarDown.Tabs.Add(Me.BarTabApplication)
        '
        'BarTabMain
        '
        Me.BarTabMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BarTabMain.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(146, Byte), Integer))
        Me.BarTabMain.Buttons.AddRange(New DevComponents.DotNetBar.BubbleButton() {Me.BubbleBtn_Calendar, Me.BubbleBtn_Search, Me.BubbleBtn_Owghat, Me.BubbleBtn_GHSetting, Me.BubbleBtn_Gadget, Me.BubbleBtn_About, Me.BubbleBtn_Help})
        Me.BarTabMain.DarkBorderColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.BarTabMain.LightBorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BarTabMain.Name = "BarTabMain"
        Me.BarTabMain.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Apple
        Me.BarTabMain.Text = "منوی اصلی"
        Me.BarTabMain.TextColor = System.Drawing.Color.Black
        '
        'BubbleBtn_Calendar
        '
        Me.BubbleBtn_Calendar.Image = CType(resources.GetObject("BubbleBtn_Calendar.Image"), System.Drawing.Image)
        Me.BubbleBtn_Calendar.ImageLarge = CType(resources.GetObject("BubbleBtn_Calendar.ImageLarge"), System.Drawing.Image)
        Me.BubbleBtn_Calendar.Name = "BubbleBtn_Calendar"
        Me.BubbleBtn_Calendar.TooltipText = "تقویم"
        '
        'BubbleBtn_Search
        '
        Me.BubbleBtn_Search.Image = CType(resources.GetObject("BubbleBtn_Search.Image"), System.Drawing.Image)
        Me.BubbleBtn_Search.ImageLarge = CType(resources.GetObject("BubbleBtn_Search.ImageLarge"), System.Drawing.Image)
        Me.BubbleBtn_Search.Name = "BubbleBtn_Search"
        Me.BubbleBtn_Search.TooltipText = "جستجوگر رخداد"
        '
        'BubbleBtn_Owghat
        '
        Me.BubbleBtn_Owghat.Image = CType(resources.GetObject("BubbleBtn_Owghat.Image"), System.Drawing.Image)
        Me.BubbleBtn_Owghat.ImageLarge = CType(resources.GetObject("BubbleBtn_Owghat.ImageLarge"), System.Drawing.Image)
        Me.BubbleBtn_Owghat.Name = "BubbleBtn_Owghat"
        Me.BubbleBtn_Owghat.TooltipText = "اوقات شرعی"
        '
        'BubbleBtn_GHSetting
        '
        Me.BubbleBtn_GHSetting.Image = CType(resources.GetObject("BubbleBtn_GHSetting.Image"), System.Drawing.Image)
        Me.BubbleBtn_GHSetting.ImageLarge = CType(resources.GetObject("BubbleBtn_GHSetting.ImageLarge"), System.Drawing.Image)
        Me.BubbleBtn_GHSetting.Name = "BubbleBtn_GHSetting"
        Me.BubbleBtn_GHSetting.TooltipText = "تنظیم ماه قمری"
        '
        'BubbleBtn_Gadget
        '
        Me.BubbleBtn_Gadget.Image = CType(resources.GetObject("BubbleBtn_Gadget.Image"), System.Drawing.Image)
        Me.BubbleBtn_Gadget.ImageLarge = CType(resources.GetObject("BubbleBtn_Gadget.ImageLarge"), System.Drawing.Image)
        Me.BubbleBtn_Gadget.Name = "BubbleBtn_Gadget"
        Me.BubbleBtn_Gadget.TooltipText = "ابزار ها"
        '
        'BubbleBtn_About
        '
        Me.BubbleBtn_About.Image = CType(resources.GetObject("BubbleBtn_About.Image"), System.Drawing.Image)
        Me.BubbleBtn_About.ImageLarge = CType(resources.GetObject("BubbleBtn_About.ImageLarge"), System.Drawing.Image)
        Me.BubbleBtn_About.Name = "BubbleBtn_About"
        Me.BubbleBtn_About.TooltipText = "درباره"
        '
        'BubbleBtn_Help
        '
        Me.BubbleBtn_Help.Image = CType(resources.GetObject("BubbleBtn_Help.Image"), System.Drawing.Image)
        Me.BubbleBtn_Help.ImageLarge = CType(resources.GetObject("BubbleBtn_Help.ImageLarge"), System.Drawing.Image)
        Me.BubbleBtn_Help.Name = "BubbleBtn_Help"
        Me.BubbleBtn_Help.TooltipText = "(کمک ( راهنمایی "
        '
        'BarTabApplication
        '
        Me.BarTabApplication.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BarTabApplication.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.BarTabApplication.Buttons.AddRange(New DevComponents.DotNetBar.BubbleButton() {Me.BubbleBtn_Convert, Me.BubbleBtn_PicM, Me.BubbleBtn_MonthCAl, Me.BubbleBtn_Phone, Me.BubbleBtn_Information, Me.BubbleBtn_EditEvent, Me.BubbleBtn_Alert})
        Me.BarTabApplication.DarkBorderColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.BarTabApplication.LightBorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BarTabApplication.Name = "BarTabApplication"
        Me.BarTabApplication.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Yellow
        Me.BarTabApplication.Text = " Application"
        Me.BarTabApplication.TextColor = System.Drawing.Color.Black
        '
        'BubbleBtn_Convert
        '
        Me.BubbleBtn_Convert.Image = CType(resources.GetObject("BubbleBtn_Convert.Image"), System.Drawing.Image)
        Me.BubbleBtn_Convert.ImageLarge = CType(resources.GetObject("BubbleBtn_Convert.ImageLarge"), System.Drawing.Image)
        Me.BubbleBtn_Convert.Name = "BubbleBtn_Convert"
        Me.BubbleBtn_Convert.TooltipText = "مبدل تاریخ و عدد"
        '
        'BubbleBtn_PicM
        '
        Me.BubbleBtn_PicM.Image = CType(resources.GetObject("BubbleBtn_PicM.Image"), System.Drawing.Image)
        Me.BubbleBtn_PicM.ImageLarge = CType(resources.GetObject("BubbleBtn_PicM.ImageLarge"), System.Drawing.Image)
        Me.BubbleBtn_PicM.Name = "BubbleBtn_PicM"
        Me.BubbleBtn_PicM.TooltipText = "مدیریت کاغذ دیواری"
        '
        'BubbleBtn_MonthCAl
        '
        Me.BubbleBtn_MonthCAl.Image = CType(resources.GetObject("BubbleBtn_MonthCAl.Image"), System.Drawing.Image)
        Me.BubbleBtn_MonthCAl.ImageLarge = CType(resources.GetObject("BubbleBtn_MonthCAl.ImageLarge"), System.Drawing.Image)
        Me.BubbleBtn_MonthCAl.Name = "BubbleBtn_MonthCAl"
        Me.BubbleBtn_MonthCAl.TooltipText = "تقویم ماهانه"
        '
        'BubbleBtn_Phone
        '
        Me.BubbleBtn_Phone.Image = CType(resources.GetObject("BubbleBtn_Phone.Image"), System.Drawing.Image)
        Me.BubbleBtn_Phone.ImageLarge = CType(resources.GetObject("BubbleBtn_Phone.ImageLarge"), System.Drawing.Image)
        Me.BubbleBtn_Phone.Name = "BubbleBtn_Phone"
        Me.BubbleBtn_Phone.TooltipText = "دفترچه تلفن"
        '
        'BubbleBtn_Information
        '
        Me.BubbleBtn_Information.Image = CType(resources.GetObject("BubbleBtn_Information.Image"), System.Drawing.Image)
        Me.BubbleBtn_Information.ImageLarge = CType(resources.GetObject("BubbleBtn_Information.ImageLarge"), System.Drawing.Image)
        Me.BubbleBtn_Information.Name = "BubbleBtn_Information"
        Me.BubbleBtn_Information.TooltipText = "اطلاعات"
        '
        'BubbleBtn_EditEvent
        '
        Me.BubbleBtn_EditEvent.Image = CType(resources.GetObject("BubbleBtn_EditEvent.Image"), System.Drawing.Image)
        Me.BubbleBtn_EditEvent.ImageLarge = CType(resources.GetObject("BubbleBtn_EditEvent.ImageLarge"), System.Drawing.Image)
        Me.BubbleBtn_EditEvent.Name = "BubbleBtn_EditEvent"
        Me.BubbleBtn_EditEvent.TooltipText = "ویرایشگر رخداد"
        '
        'BubbleBtn_Alert
        '
        Me.BubbleBtn_Alert.Image = CType(resources.GetObject("BubbleBtn_Alert.Image"), System.Drawing.Image)
        Me.BubbleBtn_Alert.ImageLarge = CType(resources.GetObject("BubbleBtn_Alert.ImageLarge"), System.Drawing.Image)
        Me.BubbleBtn_Alert.Name = "BubbleBtn_Alert"
        Me.BubbleBtn_Alert.TooltipText = "هشدار روزانه"
        '
        'Pic_H
        '
        Me.Pic_H.Image = CType(resources.GetObject("Pic_H.Image"), System.Drawing.Image)
        Me.Pic_H.Location = New System.Drawing.Point(482, 548)
        Me.Pic_H.Name = "Pic_H"
        Me.Pic_H.Size = New System.Drawing.Size(17, 16)
        Me.Pic_H.TabIndex = 53
        Me.Pic_H.TabStop = False
        '
        'Pic_NH
        '
        Me.Pic_NH.Image = CType(resources.GetObject("Pic_NH.Image"), System.Drawing.Image)
        Me.Pic_NH.Location = New System.Drawing.Point(459, 548)
        Me.Pic_NH.Name = "Pic_NH"
        Me.Pic_NH.Size = New System.Drawing.Size(17, 16)
        Me.Pic_NH.TabIndex = 52
        Me.Pic_NH.TabStop = False
        '
        'PicAnimal12
        '
        Me.PicAnimal12.Image = CType(resources.GetObject("PicAnimal12.Image"), System.Drawing.Image)
        Me.PicAnimal12.Location = New System.Drawing.Point(565, 569)
        Me.PicAnimal12.Name = "PicAnimal12"
        Me.PicAnimal12.Size = New System.Drawing.Size(26, 30)
        Me.PicAnimal12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicAnimal12.TabIndex = 69
        Me.PicAnimal12.TabStop = False
        '
        'PicAnimal11
        '
        Me.PicAnimal11.Image = CType(resources.GetObject("PicAnimal11.Image"), System.Drawing.Image)
        Me.PicAnimal11.Location = New System.Drawing.Point(533, 569)
        Me.PicAnimal11.Name = "PicAnimal11"
        Me.PicAnimal11.Size = New System.Drawing.Size(26, 30)
        Me.PicAnimal11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicAnimal11.TabIndex = 68
        Me.PicAnimal11.TabStop = False
        '
        'PicAnimal10
        '
        Me.PicAnimal10.Image = CType(resources.GetObject("PicAnimal10.Image"), System.Drawing.Image)
        Me.PicAnimal10.Location = New System.Drawing.Point(501, 569)
        Me.PicAnimal10.Name = "PicAnimal10"
        Me.PicAnimal10.Size = New System.Drawing.Size(26, 30)
        Me.PicAnimal10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicAnimal10.TabIndex = 67
        Me.PicAnimal10.TabStop = False
        '
        'PicAnimal9
        '
        Me.PicAnimal9.Image = CType(resources.GetObject("PicAnimal9.Image"), System.Drawing.Image)
        Me.PicAnimal9.Location = New System.Drawing.Point(469, 569)
        Me.PicAnimal9.Name = "PicAnimal9"
        Me.PicAnimal9.Size = New System.Drawing.Size(26, 30)
        Me.PicAnimal9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicAnimal9.TabIndex = 66
        Me.PicAnimal9.TabStop = False
        '
        'PicAnimal8
        '
        Me.PicAnimal8.Image = CType(resources.GetObject("PicAnimal8.Image"), System.Drawing.Image)
        Me.PicAnimal8.Location = New System.Drawing.Point(437, 569)
        Me.PicAnimal8.Name = "PicAnimal8"
        Me.PicAnimal8.Size = New System.Drawing.Size(26, 30)
        Me.PicAnimal8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicAnimal8.TabIndex = 65
        Me.PicAnimal8.TabStop = False
        '
        'PicAnimal7
        '
        Me.PicAnimal7.Image = CType(resources.GetObject("PicAnimal7.Image"), System.Drawing.Image)
        Me.PicAnimal7.Location = New System.Drawing.Point(405, 569)
        Me.PicAnimal7.Name = "PicAnimal7"
        Me.PicAnimal7.Size = New System.Drawing.Size(26, 30)
        Me.PicAnimal7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicAnimal7.TabIndex = 64
        Me.PicAnimal7.TabStop = False
        '
        'PicAnimal6
        '
        Me.PicAnimal6.Image = CType(resources.GetObject("PicAnimal6.Image"), System.Drawing.Image)
        Me.PicAnimal6.Location = New System.Drawing.Point(373, 569)
        Me.PicAnimal6.Name = "PicAnimal6"
        Me.PicAnimal6.Size = New System.Drawing.Size(26, 30)
        Me.PicAnimal6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicAnimal6.TabIndex = 63
        Me.PicAnimal6.TabStop = False
        '
        'PicAnimal5
        '
        Me.PicAnimal5.Image = CType(resources.GetObject("PicAnimal5.Image"), System.Drawing.Image)
        Me.PicAnimal5.Location = New System.Drawing.Point(341, 569)
        Me.PicAnimal5.Name = "PicAnimal5"
        Me.PicAnimal5.Size = New System.Drawing.Size(26, 30)
        Me.PicAnimal5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicAnimal5.TabIndex = 62
        Me.PicAnimal5.TabStop = False
        '
        'PicAnimal4
        '
        Me.PicAnimal4.Image = CType(resources.GetObject("PicAnimal4.Image"), System.Drawing.Image)
        Me.PicAnimal4.Location = New System.Drawing.Point(312, 569)
        Me.PicAnimal4.Name = "PicAnimal4"
        Me.PicAnimal4.Size = New System.Drawing.Size(26, 30)
        Me.PicAnimal4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicAnimal4.TabIndex = 61
        Me.PicAnimal4.TabStop = False
        '
        'PicAnimal3
        '
        Me.PicAnimal3.Image = CType(resources.GetObject("PicAnimal3.Image"), System.Drawing.Image)
        Me.PicAnimal3.Location = New System.Drawing.Point(280, 569)
        Me.PicAnimal3.Name = "PicAnimal3"
        Me.PicAnimal3.Size = New System.Drawing.Size(26, 30)
        Me.PicAnimal3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicAnimal3.TabIndex = 60
        Me.PicAnimal3.TabStop = False
        '
        'PicAnimal2
        '
        Me.PicAnimal2.Image = CType(resources.GetObject("PicAnimal2.Image"), System.Drawing.Image)
        Me.PicAnimal2.Location = New System.Drawing.Point(248, 569)
        Me.PicAnimal2.Name = "PicAnimal2"
        Me.PicAnimal2.Size = New System.Drawing.Size(26, 30)
        Me.PicAnimal2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicAnimal2.TabIndex = 59
        Me.PicAnimal2.TabStop = False
        '
        'PicAnimal1
        '
        Me.PicAnimal1.Image = CType(resources.GetObject("PicAnimal1.Image"), System.Drawing.Image)
        Me.PicAnimal1.Location = New System.Drawing.Point(216, 569)
        Me.PicAnimal1.Name = "PicAnimal1"
        Me.PicAnimal1.Size = New System.Drawing.Size(26, 30)
        Me.PicAnimal1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicAnimal1.TabIndex = 58
        Me.PicAnimal1.TabStop = False
        '
        'PicSeason4
        '
        Me.PicSeason4.Image = CType(resources.GetObject("PicSeason4.Image"), System.Drawing.Image)
        Me.PicSeason4.Location = New System.Drawing.Point(162, 570)
        Me.PicSeason4.Name = "PicSeason4"
        Me.PicSeason4.Size = New System.Drawing.Size(47, 30)
        Me.PicSeason4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicSeason4.TabIndex = 57
        Me.PicSeason4.TabStop = False
        '
        'PicSeason3
        '
        Me.PicSeason3.Image = CType(resources.GetObject("PicSeason3.Image"), System.Drawing.Image)
        Me.PicSeason3.Location = New System.Drawing.Point(109, 570)
        Me.PicSeason3.Name = "PicSeason3"
        Me.PicSeason3.Size = New System.Drawing.Size(47, 30)
        Me.PicSeason3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicSeason3.TabIndex = 56
        Me.PicSeason3.TabStop = False
        '
        'PicSeason2
        '
        Me.PicSeason2.Image = CType(resources.GetObject("PicSeason2.Image"), System.Drawing.Image)
        Me.PicSeason2.Location = New System.Drawing.Point(56, 570)
        Me.PicSeason2.Name = "PicSeason2"
        Me.PicSeason2.Size = New System.Drawing.Size(47, 30)
        Me.PicSeason2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicSeason2.TabIndex = 55
        Me.PicSeason2.TabStop = False
        '
        'PicSeason1
        '
        Me.PicSeason1.Image = CType(resources.GetObject("PicSeason1.Image"), System.Drawing.Image)
        Me.PicSeason1.Location = New System.Drawing.Point(3, 570)
        Me.PicSeason1.Name = "PicSeason1"
        Me.PicSeason1.Size = New System.Drawing.Size(47, 30)
        Me.PicSeason1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicSeason1.TabIndex = 54
        Me.PicSeason1.TabStop = False
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.White
        '
        'PicDesk
        '
        Me.PicDesk.BackColor = System.Drawing.Color.Transparent
        Me.PicDesk.Location = New System.Drawing.Point(11, 15)
        Me.PicDesk.Name = "PicDesk"
        Me.PicDesk.Size = New System.Drawing.Size(145, 94)
        Me.PicDesk.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDesk.TabIndex = 28
        Me.PicDesk.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDesk, "برای قرار گرفتن روی دسکتاپ دابل کلیک کنید")
        '
        'Pic_About_1
        '
        Me.Pic_About_1.BackColor = System.Drawing.Color.Transparent
        Me.Pic_About_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Pic_About_1.Image = CType(resources.GetObject("Pic_About_1.Image"), System.Drawing.Image)
        Me.Pic_About_1.Location = New System.Drawing.Point(50, 137)
        Me.Pic_About_1.Name = "Pic_About_1"
        Me.Pic_About_1.Size = New System.Drawing.Size(266, 107)
        Me.Pic_About_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_About_1.TabIndex = 27
        Me.Pic_About_1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pic_About_1, "PrineRa Soft Logo")
        '
        'Lbl_M_Tom
        '
        Me.Lbl_M_Tom.AutoSize = True
        Me.Lbl_M_Tom.Location = New System.Drawing.Point(321, 548)
        Me.Lbl_M_Tom.Name = "Lbl_M_Tom"
        Me.Lbl_M_Tom.Size = New System.Drawing.Size(23, 13)
        Me.Lbl_M_Tom.TabIndex = 73
        Me.Lbl_M_Tom.Text = "1/1"
        '
        'Lbl_Gh_Tom
        '
        Me.Lbl_Gh_Tom.AutoSize = True
        Me.Lbl_Gh_Tom.Location = New System.Drawing.Point(292, 548)
        Me.Lbl_Gh_Tom.Name = "Lbl_Gh_Tom"
        Me.Lbl_Gh_Tom.Size = New System.Drawing.Size(23, 13)
        Me.Lbl_Gh_Tom.TabIndex = 74
        Me.Lbl_Gh_Tom.Text = "1/1"
        '
        'Lbl_SH_Tom
        '
        Me.Lbl_SH_Tom.AutoSize = True
        Me.Lbl_SH_Tom.Location = New System.Drawing.Point(263, 548)
        Me.Lbl_SH_Tom.Name = "Lbl_SH_Tom"
        Me.Lbl_SH_Tom.Size = New System.Drawing.Size(23, 13)
        Me.Lbl_SH_Tom.TabIndex = 75
        Me.Lbl_SH_Tom.Text = "1/1"
        '
        'Lbl_M
        '
        Me.Lbl_M.AutoSize = True
        Me.Lbl_M.Location = New System.Drawing.Point(191, 548)
        Me.Lbl_M.Name = "Lbl_M"
        Me.Lbl_M.Size = New System.Drawing.Size(23, 13)
        Me.Lbl_M.TabIndex = 70
        Me.Lbl_M.Text = "1/1"
        '
        'Lbl_GH
        '
        Me.Lbl_GH.AutoSize = True
        Me.Lbl_GH.Location = New System.Drawing.Point(162, 548)
        Me.Lbl_GH.Name = "Lbl_GH"
        Me.Lbl_GH.Size = New System.Drawing.Size(23, 13)
        Me.Lbl_GH.TabIndex = 71
        Me.Lbl_GH.Text = "1/1"
        '
        'Lbl_SH
        '
        Me.Lbl_SH.AutoSize = True
        Me.Lbl_SH.Location = New System.Drawing.Point(133, 548)
        Me.Lbl_SH.Name = "Lbl_SH"
        Me.Lbl_SH.Size = New System.Drawing.Size(23, 13)
        Me.Lbl_SH.TabIndex = 72
        Me.Lbl_SH.Text = "1/1"
        '
        'Lbl_Notify
        '
        Me.Lbl_Notify.AutoSize = True
        Me.Lbl_Notify.Location = New System.Drawing.Point(505, 548)
        Me.Lbl_Notify.Name = "Lbl_Notify"
        Me.Lbl_Notify.Size = New System.Drawing.Size(13, 13)
        Me.Lbl_Notify.TabIndex = 79
        Me.Lbl_Notify.Text = "0"
        '
        'LblC_AZ
        '
        Me.LblC_AZ.AutoSize = True
        Me.LblC_AZ.Location = New System.Drawing.Point(432, 547)
        Me.LblC_AZ.Name = "LblC_AZ"
        Me.LblC_AZ.Size = New System.Drawing.Size(13, 13)
        Me.LblC_AZ.TabIndex = 78
        Me.LblC_AZ.Text = "1"
        '
        'Lbl_Counter_Tom
        '
        Me.Lbl_Counter_Tom.AutoSize = True
        Me.Lbl_Counter_Tom.Location = New System.Drawing.Point(405, 548)
        Me.Lbl_Counter_Tom.Name = "Lbl_Counter_Tom"
        Me.Lbl_Counter_Tom.Size = New System.Drawing.Size(13, 13)
        Me.Lbl_Counter_Tom.TabIndex = 77
        Me.Lbl_Counter_Tom.Text = "0"
        '
        'Lbl_Counter
        '
        Me.Lbl_Counter.AutoSize = True
        Me.Lbl_Counter.Location = New System.Drawing.Point(386, 548)
        Me.Lbl_Counter.Name = "Lbl_Counter"
        Me.Lbl_Counter.Size = New System.Drawing.Size(13, 13)
        Me.Lbl_Counter.TabIndex = 76
        Me.Lbl_Counter.Text = "0"
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        '
        'GroupBox_Search
        '
        Me.GroupBox_Search.BackgroundImage = CType(resources.GetObject("GroupBox_Search.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox_Search.Controls.Add(Me.dgvShamsi)
        Me.GroupBox_Search.Controls.Add(Me.Lbl_search_3)
        Me.GroupBox_Search.Controls.Add(Me.Txt_search_Event)
        Me.GroupBox_Search.Controls.Add(Me.Lbl_search_2)
        Me.GroupBox_Search.Controls.Add(Me.Txt_Search_Month)
        Me.GroupBox_Search.Controls.Add(Me.Lbl_Search_1)
        Me.GroupBox_Search.Controls.Add(Me.Txt_Search_day)
        Me.GroupBox_Search.Controls.Add(Me.CmbLoad)
        Me.GroupBox_Search.Controls.Add(Me.Lbl_search_4)
        Me.GroupBox_Search.Controls.Add(Me.LblBack_Search)
        Me.GroupBox_Search.Location = New System.Drawing.Point(0, 72)
        Me.GroupBox_Search.Name = "GroupBox_Search"
        Me.GroupBox_Search.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox_Search.Size = New System.Drawing.Size(497, 330)
        Me.GroupBox_Search.TabIndex = 83
        Me.GroupBox_Search.TabStop = False
        Me.GroupBox_Search.Text = " جست وجو "
        Me.GroupBox_Search.Visible = False
        '
        'dgvShamsi
        '
        Me.dgvShamsi.AllowUserToAddRows = False
        Me.dgvShamsi.BackgroundColor = System.Drawing.Color.White
        Me.dgvShamsi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvShamsi.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvShamsi.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.dgvShamsi.HighlightSelectedColumnHeaders = False
        Me.dgvShamsi.Location = New System.Drawing.Point(22, 155)
        Me.dgvShamsi.Name = "dgvShamsi"
        Me.dgvShamsi.ReadOnly = True
        Me.dgvShamsi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dgvShamsi.Size = New System.Drawing.Size(454, 158)
        Me.dgvShamsi.TabIndex = 91
        '
        'Lbl_search_3
        '
        Me.Lbl_search_3.AutoSize = True
        Me.Lbl_search_3.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_search_3.Location = New System.Drawing.Point(160, 84)
        Me.Lbl_search_3.Name = "Lbl_search_3"
        Me.Lbl_search_3.Size = New System.Drawing.Size(39, 13)
        Me.Lbl_search_3.TabIndex = 98
        Me.Lbl_search_3.Text = "رخداد :"
        '
        'Txt_search_Event
        '
        Me.Txt_search_Event.Location = New System.Drawing.Point(22, 100)
        Me.Txt_search_Event.Name = "Txt_search_Event"
        Me.Txt_search_Event.Size = New System.Drawing.Size(314, 21)
        Me.Txt_search_Event.TabIndex = 97
        '
        'Lbl_search_2
        '
        Me.Lbl_search_2.AutoSize = True
        Me.Lbl_search_2.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_search_2.Location = New System.Drawing.Point(376, 78)
        Me.Lbl_search_2.Name = "Lbl_search_2"
        Me.Lbl_search_2.Size = New System.Drawing.Size(28, 13)
        Me.Lbl_search_2.TabIndex = 96
        Me.Lbl_search_2.Text = "ماه :"
        '
        'Txt_Search_Month
        '
        Me.Txt_Search_Month.Location = New System.Drawing.Point(342, 100)
        Me.Txt_Search_Month.Name = "Txt_Search_Month"
        Me.Txt_Search_Month.Size = New System.Drawing.Size(89, 21)
        Me.Txt_Search_Month.TabIndex = 95
        '
        'Lbl_Search_1
        '
        Me.Lbl_Search_1.AutoSize = True
        Me.Lbl_Search_1.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Search_1.Location = New System.Drawing.Point(444, 78)
        Me.Lbl_Search_1.Name = "Lbl_Search_1"
        Me.Lbl_Search_1.Size = New System.Drawing.Size(27, 13)
        Me.Lbl_Search_1.TabIndex = 94
        Me.Lbl_Search_1.Text = "روز :"
        '
        'Txt_Search_day
        '
        Me.Txt_Search_day.Location = New System.Drawing.Point(437, 100)
        Me.Txt_Search_day.Name = "Txt_Search_day"
        Me.Txt_Search_day.Size = New System.Drawing.Size(42, 21)
        Me.Txt_Search_day.TabIndex = 93
        '
        'CmbLoad
        '
        Me.CmbLoad.FormattingEnabled = True
        Me.CmbLoad.Items.AddRange(New Object() {"رخداد های ملی", "رخداد های مذهبی", "رخداد های بین المللی", "رخداد های شخصی"})
        Me.CmbLoad.Location = New System.Drawing.Point(185, 43)
        Me.CmbLoad.Name = "CmbLoad"
        Me.CmbLoad.Size = New System.Drawing.Size(159, 21)
        Me.CmbLoad.TabIndex = 92
        '
        'Lbl_search_4
        '
        Me.Lbl_search_4.AutoSize = True
        Me.Lbl_search_4.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_search_4.Location = New System.Drawing.Point(362, 45)
        Me.Lbl_search_4.Name = "Lbl_search_4"
        Me.Lbl_search_4.Size = New System.Drawing.Size(110, 13)
        Me.Lbl_search_4.TabIndex = 91
        Me.Lbl_search_4.Text = "جست و جو بر اساس :"
        '
        'LblBack_Search
        '
        Me.LblBack_Search.BackColor = System.Drawing.Color.Transparent
        Me.LblBack_Search.Location = New System.Drawing.Point(0, 0)
        Me.LblBack_Search.Name = "LblBack_Search"
        Me.LblBack_Search.Size = New System.Drawing.Size(491, 329)
        Me.LblBack_Search.TabIndex = 11
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.نمایشپنجرهToolStripMenuItem, Me.ToolStripSeparator1, Me.حدیثیازحضرتمحمدصToolStripMenuItem, Me.ToolStripSeparator2, Me.نمایشرخدادوتاریخToolStripMenuItem, Me.ToolStripSeparator3, Me.ذکرروزToolStripMenuItem, Me.ToolStripSeparator5, Me.فرستادنتاریخبهحافظهموقتToolStripMenuItem, Me.ToolStripSeparator4, Me.امکاناتToolStripMenuItem, Me.ToolStripSeparator6, Me.تنظیماتToolStripMenuItem, Me.ToolStripSeparator7, Me.جستجوToolStripMenuItem, Me.ToolStripSeparator8, Me.دربارهToolStripMenuItem, Me.ToolStripSeparator10, Me.خروجToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(212, 278)
        '
        'نمایشپنجرهToolStripMenuItem
        '
        Me.نمایشپنجرهToolStripMenuItem.Image = CType(resources.GetObject("نمایشپنجرهToolStripMenuItem.Image"), System.Drawing.Image)
        Me.نمایشپنجرهToolStripMenuItem.Name = "نمایشپنجرهToolStripMenuItem"
        Me.نمایشپنجرهToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.نمایشپنجرهToolStripMenuItem.Text = "نمایش پنجره"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(208, 6)
        '
        'حدیثیازحضرتمحمدصToolStripMenuItem
        '
        Me.حدیثیازحضرتمحمدصToolStripMenuItem.Image = CType(resources.GetObject("حدیثیازحضرتمحمدصToolStripMenuItem.Image"), System.Drawing.Image)
        Me.حدیثیازحضرتمحمدصToolStripMenuItem.Name = "حدیثیازحضرتمحمدصToolStripMenuItem"
        Me.حدیثیازحضرتمحمدصToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.حدیثیازحضرتمحمدصToolStripMenuItem.Text = "حدیثی از چهارده معصوم"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(208, 6)
        '
        'نمایشرخدادوتاریخToolStripMenuItem
        '
        Me.نمایشرخدادوتاریخToolStripMenuItem.Image = CType(resources.GetObject("نمایشرخدادوتاریخToolStripMenuItem.Image"), System.Drawing.Image)
        Me.نمایشرخدادوتاریخToolStripMenuItem.Name = "نمایشرخدادوتاریخToolStripMenuItem"
        Me.نمایشرخدادوتاریخToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.نمایشرخدادوتاریخToolStripMenuItem.Text = "نمایش رخداد و تاریخ"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(208, 6)
        '
        'ذکرروزToolStripMenuItem
        '
        Me.ذکرروزToolStripMenuItem.Image = CType(resources.GetObject("ذکرروزToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ذکرروزToolStripMenuItem.Name = "ذکرروزToolStripMenuItem"
        Me.ذکرروزToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.ذکرروزToolStripMenuItem.Text = "ذکر روز"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(208, 6)
        '
        'فرستادنتاریخبهحافظهموقتToolStripMenuItem
        '
        Me.فرستادنتاریخبهحافظهموقتToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11})
        Me.فرستادنتاریخبهحافظهموقتToolStripMenuItem.Image = CType(resources.GetObject("فرستادنتاریخبهحافظهموقتToolStripMenuItem.Image"), System.Drawing.Image)
        Me.فرستادنتاریخبهحافظهموقتToolStripMenuItem.Name = "فرستادنتاریخبهحافظهموقتToolStripMenuItem"
        Me.فرستادنتاریخبهحافظهموقتToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.فرستادنتاریخبهحافظهموقتToolStripMenuItem.Text = "فرستادن تاریخ به حافظه موقت"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Image = CType(resources.GetObject("ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(104, 22)
        Me.ToolStripMenuItem2.Text = "------"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Image = CType(resources.GetObject("ToolStripMenuItem3.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(104, 22)
        Me.ToolStripMenuItem3.Text = "------"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Image = CType(resources.GetObject("ToolStripMenuItem4.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(104, 22)
        Me.ToolStripMenuItem4.Text = "------"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Image = CType(resources.GetObject("ToolStripMenuItem5.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(104, 22)
        Me.ToolStripMenuItem5.Text = "------"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Image = CType(resources.GetObject("ToolStripMenuItem6.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(104, 22)
        Me.ToolStripMenuItem6.Text = "------"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Image = CType(resources.GetObject("ToolStripMenuItem7.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(104, 22)
        Me.ToolStripMenuItem7.Text = "------"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Image = CType(resources.GetObject("ToolStripMenuItem8.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(104, 22)
        Me.ToolStripMenuItem8.Text = "------"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Image = CType(resources.GetObject("ToolStripMenuItem9.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(104, 22)
        Me.ToolStripMenuItem9.Text = "------"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Image = CType(resources.GetObject("ToolStripMenuItem10.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(104, 22)
        Me.ToolStripMenuItem10.Text = "------"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Image = CType(resources.GetObject("ToolStripMenuItem11.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(104, 22)
        Me.ToolStripMenuItem11.Text = "------"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(208, 6)
        '
        'امکاناتToolStripMenuItem
        '
        Me.امکاناتToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.مبدلToolStripMenuItem, Me.مدیریتکاغذدیواریToolStripMenuItem, Me.اطلاعاتToolStripMenuItem, Me.دفترچهتلفنToolStripMenuItem, Me.تقویمماهانهToolStripMenuItem, Me.اوقاتشرعیToolStripMenuItem, Me.هشدارروزانهToolStripMenuItem})
        Me.امکاناتToolStripMenuItem.Image = CType(resources.GetObject("امکاناتToolStripMenuItem.Image"), System.Drawing.Image)
        Me.امکاناتToolStripMenuItem.Name = "امکاناتToolStripMenuItem"
        Me.امکاناتToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.امکاناتToolStripMenuItem.Text = "امکانات"
        '
        'مبدلToolStripMenuItem
        '
        Me.مبدلToolStripMenuItem.Image = CType(resources.GetObject("مبدلToolStripMenuItem.Image"), System.Drawing.Image)
        Me.مبدلToolStripMenuItem.Name = "مبدلToolStripMenuItem"
        Me.مبدلToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.مبدلToolStripMenuItem.Text = "مبدل"
        '
        'مدیریتکاغذدیواریToolStripMenuItem
        '
        Me.مدیریتکاغذدیواریToolStripMenuItem.Image = CType(resources.GetObject("مدیریتکاغذدیواریToolStripMenuItem.Image"), System.Drawing.Image)
        Me.مدیریتکاغذدیواریToolStripMenuItem.Name = "مدیریتکاغذدیواریToolStripMenuItem"
        Me.مدیریتکاغذدیواریToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.مدیریتکاغذدیواریToolStripMenuItem.Text = "مدیریت کاغذ دیواری"
        '
        'اطلاعاتToolStripMenuItem
        '
        Me.اطلاعاتToolStripMenuItem.Image = CType(resources.GetObject("اطلاعاتToolStripMenuItem.Image"), System.Drawing.Image)
        Me.اطلاعاتToolStripMenuItem.Name = "اطلاعاتToolStripMenuItem"
        Me.اطلاعاتToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.اطلاعاتToolStripMenuItem.Text = "اطلاعات"
        '
        'دفترچهتلفنToolStripMenuItem
        '
        Me.دفترچهتلفنToolStripMenuItem.Image = CType(resources.GetObject("دفترچهتلفنToolStripMenuItem.Image"), System.Drawing.Image)
        Me.دفترچهتلفنToolStripMenuItem.Name = "دفترچهتلفنToolStripMenuItem"
        Me.دفترچهتلفنToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.دفترچهتلفنToolStripMenuItem.Text = "دفترچه تلفن"
        '
        'تقویمماهانهToolStripMenuItem
        '
        Me.تقویمماهانهToolStripMenuItem.Checked = Global.PrineRa.Calendar_5.My.MySettings.Default.ShowMonthCAl
        Me.تقویمماهانهToolStripMenuItem.Image = CType(resources.GetObject("تقویمماهانهToolStripMenuItem.Image"), System.Drawing.Image)
        Me.تقویمماهانهToolStripMenuItem.Name = "تقویمماهانهToolStripMenuItem"
        Me.تقویمماهانهToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.تقویمماهانهToolStripMenuItem.Text = "تقویم ماهانه"
        '
        'اوقاتشرعیToolStripMenuItem
        '
        Me.اوقاتشرعیToolStripMenuItem.Image = CType(resources.GetObject("اوقاتشرعیToolStripMenuItem.Image"), System.Drawing.Image)
        Me.اوقاتشرعیToolStripMenuItem.Name = "اوقاتشرعیToolStripMenuItem"
        Me.اوقاتشرعیToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.اوقاتشرعیToolStripMenuItem.Text = "اوقات شرعی"
        '
        'هشدارروزانهToolStripMenuItem
        '
        Me.هشدارروزانهToolStripMenuItem.Image = CType(resources.GetObject("هشدارروزانهToolStripMenuItem.Image"), System.Drawing.Image)
    End Sub

End Class
