Partial Public Class FrmMain

    ''' <summary>
    ''' The last part of InitializeComponent: the items and views the other parts leave
    ''' unset, the form's top-level controls and its own properties.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeAboutHelp()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        '
        'RibbonTabItem1
        '
        Me.RibbonTabItem1.Name = "RibbonTabItem1"
        Me.RibbonTabItem1.Panel = Me.RibbonPanel4
        Me.RibbonTabItem1.Text = "برنامه ها"
        Me.RibbonTabItem1.Checked = True
        '
        'RibbonTabItem2
        '
        Me.RibbonTabItem2.Name = "RibbonTabItem2"
        Me.RibbonTabItem2.Panel = Me.RibbonPanel5
        Me.RibbonTabItem2.Text = "اطلاعات"
        '
        'RibbonTabItem3
        '
        Me.RibbonTabItem3.Name = "RibbonTabItem3"
        Me.RibbonTabItem3.Panel = Me.RibbonPanel6
        Me.RibbonTabItem3.Text = "تنظیمات"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Text = "ButtonItem2"
        '
        'QatCustomizeItem2
        '
        Me.QatCustomizeItem2.Name = "QatCustomizeItem2"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.Name = "ButtonItem3"
        '
        'ButtonItem4
        '
        Me.ButtonItem4.Name = "ButtonItem4"
        '
        'ItemContainer1
        '
        Me.ItemContainer1.Name = "ItemContainer1"
        '
        'RibbonBar1
        '
        Me.RibbonBar1.AutoOverflowEnabled = True
        Me.RibbonBar1.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBar1.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar1.BackgroundStyle.Class = ""
        Me.RibbonBar1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar1.ContainerControlProcessDialogKey = True
        Me.RibbonBar1.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BtnItem_SHowBallon})
        Me.RibbonBar1.Location = New System.Drawing.Point(3, 0)
        Me.RibbonBar1.Name = "RibbonBar1"
        Me.RibbonBar1.Size = New System.Drawing.Size(116, 85)
        Me.RibbonBar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonBar1.TabIndex = 0
        Me.RibbonBar1.Text = "نمایش رخداد"
        Me.RibbonBar1.TitleStyle.Class = ""
        Me.RibbonBar1.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar1.TitleStyleMouseOver.Class = ""
        Me.RibbonBar1.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'BtnItem_SHowBallon
        '
        Me.BtnItem_SHowBallon.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.BtnItem_SHowBallon.Image = CType(resources.GetObject("BtnItem_SHowBallon.Image"), System.Drawing.Image)
        Me.BtnItem_SHowBallon.ImagePosition = DevComponents.DotNetBar.eImagePosition.Bottom
        Me.BtnItem_SHowBallon.Name = "BtnItem_SHowBallon"
        Me.BtnItem_SHowBallon.SubItemsExpandWidth = 14
        Me.BtnItem_SHowBallon.Text = "بالون رخداد"
        '
        'LblBack_Diffrent
        '
        Me.LblBack_Diffrent.BackColor = System.Drawing.Color.Transparent
        Me.LblBack_Diffrent.Location = New System.Drawing.Point(0, 0)
        Me.LblBack_Diffrent.Name = "LblBack_Diffrent"
        Me.LblBack_Diffrent.Size = New System.Drawing.Size(491, 329)
        '
        'LblGHDate, LblMiladiDate, LblMiladi_Tom: Mono does not mirror a right-to-left label's
        'alignment as Windows does, so their text is put on the left, clear of the event pictures
        '
        Me.LblGHDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblMiladiDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblMiladi_Tom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblNotify
        '
        Me.LblNotify.AutoSize = True
        Me.LblNotify.Location = New System.Drawing.Point(160, 548)
        Me.LblNotify.Name = "LblNotify"
        Me.LblNotify.Size = New System.Drawing.Size(13, 13)
        Me.LblNotify.Text = "1"
        '
        'GroupBox_About
        '
        Me.GroupBox_About.Controls.Add(Me.linkLbL_About)
        Me.GroupBox_About.Controls.Add(Me.Txt_About_Email)
        Me.GroupBox_About.Controls.Add(Me.LbL_About_6)
        Me.GroupBox_About.Controls.Add(Me.LbL_About_5)
        Me.GroupBox_About.Controls.Add(Me.LbL_About_4)
        Me.GroupBox_About.Controls.Add(Me.LbL_About_3)
        Me.GroupBox_About.Controls.Add(Me.LbL_About_2)
        Me.GroupBox_About.Controls.Add(Me.LbL_About_1)
        Me.GroupBox_About.Controls.Add(Me.Pic_About_2)
        Me.GroupBox_About.Controls.Add(Me.Pic_About_1)
        Me.GroupBox_About.Controls.Add(Me.LblBack_About)
        Me.GroupBox_About.Location = New System.Drawing.Point(0, 72)
        Me.GroupBox_About.Name = "GroupBox_About"
        Me.GroupBox_About.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox_About.Size = New System.Drawing.Size(497, 330)
        Me.GroupBox_About.TabStop = False
        Me.GroupBox_About.Text = " درباره "
        Me.GroupBox_About.Visible = False
        '
        'LbL_About_1
        '
        Me.LbL_About_1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LbL_About_1.Location = New System.Drawing.Point(20, 20)
        Me.LbL_About_1.Name = "LbL_About_1"
        Me.LbL_About_1.Size = New System.Drawing.Size(460, 25)
        Me.LbL_About_1.Text = "تقویم پرینرا ۵"
        Me.LbL_About_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbL_About_2
        '
        Me.LbL_About_2.Location = New System.Drawing.Point(20, 50)
        Me.LbL_About_2.Name = "LbL_About_2"
        Me.LbL_About_2.Size = New System.Drawing.Size(460, 20)
        Me.LbL_About_2.Text = "تاریخ های شمسی، قمری و میلادی و رخداد های هر روز"
        Me.LbL_About_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbL_About_3
        '
        Me.LbL_About_3.Location = New System.Drawing.Point(20, 75)
        Me.LbL_About_3.Name = "LbL_About_3"
        Me.LbL_About_3.Size = New System.Drawing.Size(460, 20)
        Me.LbL_About_3.Text = "اوقات شرعی، تبدیل تاریخ، مبدل واحد ها، کاغذدیواری، هشدار و دفترچه تلفن"
        Me.LbL_About_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbL_About_4
        '
        Me.LbL_About_4.Location = New System.Drawing.Point(20, 100)
        Me.LbL_About_4.Name = "LbL_About_4"
        Me.LbL_About_4.Size = New System.Drawing.Size(460, 20)
        Me.LbL_About_4.Text = "نسخه 5"
        Me.LbL_About_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pic_About_2
        '
        Me.Pic_About_2.BackColor = System.Drawing.Color.Transparent
        Me.Pic_About_2.Image = CType(resources.GetObject("Pic_About_2.Image"), System.Drawing.Image)
        Me.Pic_About_2.Location = New System.Drawing.Point(380, 137)
        Me.Pic_About_2.Name = "Pic_About_2"
        Me.Pic_About_2.Size = New System.Drawing.Size(64, 64)
        Me.Pic_About_2.TabStop = False
        '
        'LbL_About_5
        '
        Me.LbL_About_5.Location = New System.Drawing.Point(330, 262)
        Me.LbL_About_5.Name = "LbL_About_5"
        Me.LbL_About_5.Size = New System.Drawing.Size(140, 20)
        Me.LbL_About_5.Text = "پست الکترونیک :"
        '
        'Txt_About_Email
        '
        Me.Txt_About_Email.Location = New System.Drawing.Point(50, 260)
        Me.Txt_About_Email.Name = "Txt_About_Email"
        Me.Txt_About_Email.ReadOnly = True
        Me.Txt_About_Email.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt_About_Email.Size = New System.Drawing.Size(270, 21)
        Me.Txt_About_Email.Text = "info@calendar-author.example"
        '
        'LbL_About_6
        '
        Me.LbL_About_6.Location = New System.Drawing.Point(330, 290)
        Me.LbL_About_6.Name = "LbL_About_6"
        Me.LbL_About_6.Size = New System.Drawing.Size(140, 20)
        Me.LbL_About_6.Text = "وب سایت :"
        '
        'linkLbL_About
        '
        Me.linkLbL_About.Location = New System.Drawing.Point(50, 290)
        Me.linkLbL_About.Name = "linkLbL_About"
        Me.linkLbL_About.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.linkLbL_About.Size = New System.Drawing.Size(270, 20)
        Me.linkLbL_About.TabStop = True
        Me.linkLbL_About.Text = "www.calendar-author.example"
        '
        'LblBack_About
        '
        Me.LblBack_About.BackColor = System.Drawing.Color.Transparent
        Me.LblBack_About.Location = New System.Drawing.Point(0, 0)
        Me.LblBack_About.Name = "LblBack_About"
        Me.LblBack_About.Size = New System.Drawing.Size(491, 329)
        '
        'GroupBox_Help
        '
        Me.GroupBox_Help.Controls.Add(Me.PanelHelp_1)
        Me.GroupBox_Help.Controls.Add(Me.LblBack_Help)
        Me.GroupBox_Help.Location = New System.Drawing.Point(0, 72)
        Me.GroupBox_Help.Name = "GroupBox_Help"
        Me.GroupBox_Help.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox_Help.Size = New System.Drawing.Size(497, 330)
        Me.GroupBox_Help.TabStop = False
        Me.GroupBox_Help.Text = " راهنما "
        Me.GroupBox_Help.Visible = False
        '
        'PanelHelp_1
        '
        Me.PanelHelp_1.AutoScroll = True
        Me.PanelHelp_1.BackColor = System.Drawing.Color.Transparent
        Me.PanelHelp_1.Controls.Add(Me.LblHelp_1)
        Me.PanelHelp_1.Location = New System.Drawing.Point(6, 20)
        Me.PanelHelp_1.Name = "PanelHelp_1"
        Me.PanelHelp_1.Size = New System.Drawing.Size(485, 303)
        '
        'LblHelp_1
        '
        Me.LblHelp_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblHelp_1.Name = "LblHelp_1"
        Me.LblHelp_1.Text = "برنامه در کنار ساعت ویندوز اجرا می شود. با دو بار کلیک روی آیکون آن، پنجره برنامه باز می شود." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "با دکمه های پایین پنجره می توانید تقویم امروز، جستجوی رخداد ها، اوقات شرعی، تنظیم ماه قمری، تبدیل تاریخ، مبدل ها، کاغذدیواری، تقویم ماهانه، دفترچه تلفن، اطلاعات، ویرایشگر رخداد و هشدار ها را باز کنید." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "با کلیک راست روی آیکون کنار ساعت، رخداد ها و ذکر روز را ببینید، تاریخ ها را به حافظه بفرستید یا از برنامه خارج شوید."
        '
        'LblBack_Help
        '
        Me.LblBack_Help.BackColor = System.Drawing.Color.Transparent
        Me.LblBack_Help.Location = New System.Drawing.Point(0, 0)
        Me.LblBack_Help.Name = "LblBack_Help"
        Me.LblBack_Help.Size = New System.Drawing.Size(491, 329)
        '
        'cbListViewCombo
        '
        Me.cbListViewCombo.Items.AddRange(New Object() {"Centered", "Tiled", "Stretched"})
        '
        'lvWallPapers: a row's file name, style, full path and whether it is the current wallpaper
        '
        Me.lvWallPapers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() { _
            New System.Windows.Forms.ColumnHeader With {.Text = "نام تصویر", .Width = 80}, New System.Windows.Forms.ColumnHeader With {.Text = "حالت", .Width = 88}, _
            New System.Windows.Forms.ColumnHeader With {.Text = "مسیر", .Width = 85}, New System.Windows.Forms.ColumnHeader With {.Text = "جاری", .Width = 40}})
        Me.lvWallPapers.View = System.Windows.Forms.View.Details
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'FrmMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(498, 506)
        Me.Controls.Add(Me.GroupBox_Calendar)
        Me.Controls.Add(Me.GroupBox_Search)
        Me.Controls.Add(Me.GroupBox_OwghatSH)
        Me.Controls.Add(Me.GroupBox_GHamariSetting)
        Me.Controls.Add(Me.GroupBox_Diffrent)
        Me.Controls.Add(Me.GroupBox_Convert)
        Me.Controls.Add(Me.GroupBox_WallManage)
        Me.Controls.Add(Me.GroupBox_Information)
        Me.Controls.Add(Me.GroupBox_Alert)
        Me.Controls.Add(Me.GroupBox_About)
        Me.Controls.Add(Me.GroupBox_Help)
        Me.Controls.Add(Me.PanelTop)
        Me.Controls.Add(Me.PanelTool)
        Me.Controls.Add(Me.BubbleBarDown)
        Me.Controls.Add(Me.PicAnimal1)
        Me.Controls.Add(Me.PicAnimal2)
        Me.Controls.Add(Me.PicAnimal3)
        Me.Controls.Add(Me.PicAnimal4)
        Me.Controls.Add(Me.PicAnimal5)
        Me.Controls.Add(Me.PicAnimal6)
        Me.Controls.Add(Me.PicAnimal7)
        Me.Controls.Add(Me.PicAnimal8)
        Me.Controls.Add(Me.PicAnimal9)
        Me.Controls.Add(Me.PicAnimal10)
        Me.Controls.Add(Me.PicAnimal11)
        Me.Controls.Add(Me.PicAnimal12)
        Me.Controls.Add(Me.PicSeason1)
        Me.Controls.Add(Me.PicSeason2)
        Me.Controls.Add(Me.PicSeason3)
        Me.Controls.Add(Me.PicSeason4)
        Me.Controls.Add(Me.Pic_H)
        Me.Controls.Add(Me.Pic_NH)
        Me.Controls.Add(Me.Lbl_SH)
        Me.Controls.Add(Me.Lbl_GH)
        Me.Controls.Add(Me.Lbl_M)
        Me.Controls.Add(Me.Lbl_SH_Tom)
        Me.Controls.Add(Me.Lbl_Gh_Tom)
        Me.Controls.Add(Me.Lbl_M_Tom)
        Me.Controls.Add(Me.Lbl_Notify)
        Me.Controls.Add(Me.LblNotify)
        Me.Controls.Add(Me.LblC_AZ)
        Me.Controls.Add(Me.Lbl_Counter)
        Me.Controls.Add(Me.Lbl_Counter_Tom)
        Me.Controls.Add(Me.lblPasswordNote)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmMain"
        Me.Opacity = 0.0R
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تقویم پرینرا"
        Me.PanelTop.ResumeLayout(False)
        CType(Me.PictureSeason, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAnimal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTool.ResumeLayout(False)
        Me.GroupBox_Calendar.ResumeLayout(False)
        Me.PanelTommorow.ResumeLayout(False)
        CType(Me.Pic_Holiday_Tom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelToday.ResumeLayout(False)
        CType(Me.Pic_Holiday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BubbleBarDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_H, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_NH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAnimal12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAnimal11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAnimal10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAnimal9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAnimal8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAnimal7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAnimal6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAnimal5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAnimal4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAnimal3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAnimal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAnimal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSeason4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSeason3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSeason2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSeason1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDesk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_About_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Search.ResumeLayout(False)
        CType(Me.dgvShamsi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBox_Convert.ResumeLayout(False)
        CType(Me.SuperTabConverter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabConverter.ResumeLayout(False)
        Me.SuperTabControlPanel1.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        Me.PanelEx1.ResumeLayout(False)
        Me.SuperTabControlPanel3.ResumeLayout(False)
        Me.SuperTabControlPanel8.ResumeLayout(False)
        Me.SuperTabControlPanel7.ResumeLayout(False)
        Me.SuperTabControlPanel6.ResumeLayout(False)
        Me.SuperTabControlPanel5.ResumeLayout(False)
        Me.SuperTabControlPanel4.ResumeLayout(False)
        Me.SuperTabControlPanel2.ResumeLayout(False)
        Me.GroupBox_GHamariSetting.ResumeLayout(False)
        Me.GroupBox_WallManage.ResumeLayout(False)
        Me.ExpandablePanel1.ResumeLayout(False)
        Me.RibbonControlPicM.ResumeLayout(False)
        Me.RibbonPanel1.ResumeLayout(False)
        Me.RibbonPanel7.ResumeLayout(False)
        Me.RibbonPanel3.ResumeLayout(False)
        Me.RibbonPanel2.ResumeLayout(False)
        Me.PnlBackPic.ResumeLayout(False)
        Me.GroupBox_Information.ResumeLayout(False)
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl1.ResumeLayout(False)
        Me.SuperTabControlPanel9.ResumeLayout(False)
        Me.PanelInfo_Messenger.ResumeLayout(False)
        Me.SuperTabControlPanel17.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.SuperTabControlPanel15.ResumeLayout(False)
        Me.PanelInfo_DoaDays.ResumeLayout(False)
        Me.SuperTabControlPanel16.ResumeLayout(False)
        Me.PanelInfo_AhadisNoroz.ResumeLayout(False)
        Me.SuperTabControlPanel12.ResumeLayout(False)
        Me.SuperTabControlPanel13.ResumeLayout(False)
        Me.SuperTabControlPanel10.ResumeLayout(False)
        Me.PanelInfo_Emam.ResumeLayout(False)
        Me.SuperTabControlPanel11.ResumeLayout(False)
        Me.SuperTabControlPanel14.ResumeLayout(False)
        Me.GroupBox_Alert.ResumeLayout(False)
        Me.PanelEx_PassAlert.ResumeLayout(False)
        Me.PanelEx_Alert.ResumeLayout(False)
        CType(Me.erpPassword, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_OwghatSH.ResumeLayout(False)
        Me.GroupBox_Diffrent.ResumeLayout(False)
        Me.Panel_Settings.ResumeLayout(False)
        Me.GroupP_Startup.ResumeLayout(False)
        Me.GroupP_NotifyIcon.ResumeLayout(False)
        Me.PanelEx5.ResumeLayout(False)
        Me.PanelEx4.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx3.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Notify1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Notify2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupP_MonthCall.ResumeLayout(False)
        Me.GroupP_ShowBallon.ResumeLayout(False)
        Me.Panel_Information.ResumeLayout(False)
        Me.GroupP_InstallWindows.ResumeLayout(False)
        Me.GroupP_Connections.ResumeLayout(False)
        Me.Panel_Application.ResumeLayout(False)
        Me.GroupP_CodeProvince.ResumeLayout(False)
        CType(Me.DgvCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupP_WeekdayN.ResumeLayout(False)
        Me.GroupP_YearName.ResumeLayout(False)
        CType(Me.Pic_YearName_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupP_ShowNumDay.ResumeLayout(False)
        Me.RibbonDiffrent.ResumeLayout(False)
        Me.RibbonPanel4.ResumeLayout(False)
        Me.RibbonPanel5.ResumeLayout(False)
        Me.RibbonPanel6.ResumeLayout(False)
        Me.GroupBox_About.ResumeLayout(False)
        CType(Me.Pic_About_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Help.ResumeLayout(False)
        Me.PanelHelp_1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
