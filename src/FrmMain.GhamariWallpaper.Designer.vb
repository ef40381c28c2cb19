Imports DevComponents.DotNetBar
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region " وسایل مورد نظر "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeGhamariWallpaper()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.LBlArea_1.Location = New System.Drawing.Point(313, 42)
        Me.LBlArea_1.Name = "LBlArea_1"
        Me.LBlArea_1.Size = New System.Drawing.Size(21, 13)
        Me.LBlArea_1.TabIndex = 17
        Me.LBlArea_1.Text = "از :"
        '
        'LBlArea_3
        '
        Me.LBlArea_3.AutoSize = True
        Me.LBlArea_3.Location = New System.Drawing.Point(315, 119)
        Me.LBlArea_3.Name = "LBlArea_3"
        Me.LBlArea_3.Size = New System.Drawing.Size(23, 13)
        Me.LBlArea_3.TabIndex = 16
        Me.LBlArea_3.Text = "به :"
        '
        'cboAreaTo
        '
        Me.cboAreaTo.FormattingEnabled = True
        Me.cboAreaTo.Items.AddRange(New Object() {"اینچ مربع", "فوت مربع", "یارد مربع", "مایل مربع", "سانتیمتر مربع", "متر مربع", "کیلومتر مربع", "جریب", "هکتار"})
        Me.cboAreaTo.Location = New System.Drawing.Point(128, 112)
        Me.cboAreaTo.Name = "cboAreaTo"
        Me.cboAreaTo.Size = New System.Drawing.Size(136, 21)
        Me.cboAreaTo.TabIndex = 15
        '
        'cboAreaFrom
        '
        Me.cboAreaFrom.FormattingEnabled = True
        Me.cboAreaFrom.Items.AddRange(New Object() {"اینچ مربع", "فوت مربع", "یارد مربع", "مایل مربع", "سانتیمتر مربع", "متر مربع", "کیلومتر مربع", "جریب", "هکتار"})
        Me.cboAreaFrom.Location = New System.Drawing.Point(128, 39)
        Me.cboAreaFrom.Name = "cboAreaFrom"
        Me.cboAreaFrom.Size = New System.Drawing.Size(136, 21)
        Me.cboAreaFrom.TabIndex = 14
        '
        'SuperTabItem2
        '
        Me.SuperTabItem2.AttachedControl = Me.SuperTabControlPanel2
        Me.SuperTabItem2.GlobalItem = False
        Me.SuperTabItem2.Name = "SuperTabItem2"
        Me.SuperTabItem2.Text = "مساحت"
        '
        'LblBack_Convert
        '
        Me.LblBack_Convert.BackColor = System.Drawing.Color.Transparent
        Me.LblBack_Convert.Location = New System.Drawing.Point(0, 0)
        Me.LblBack_Convert.Name = "LblBack_Convert"
        Me.LblBack_Convert.Size = New System.Drawing.Size(491, 329)
        Me.LblBack_Convert.TabIndex = 12
        '
        'GroupBox_GHamariSetting
        '
        Me.GroupBox_GHamariSetting.BackgroundImage = CType(resources.GetObject("GroupBox_GHamariSetting.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox_GHamariSetting.Controls.Add(Me.TxtDayGh)
        Me.GroupBox_GHamariSetting.Controls.Add(Me.TxtMonthGh)
        Me.GroupBox_GHamariSetting.Controls.Add(Me.TxtYearGH)
        Me.GroupBox_GHamariSetting.Controls.Add(Me.Label9)
        Me.GroupBox_GHamariSetting.Controls.Add(Me.RadioBtn_ReduceDay)
        Me.GroupBox_GHamariSetting.Controls.Add(Me.RadioBtn_AddDay)
        Me.GroupBox_GHamariSetting.Controls.Add(Me.TxtSetting_GH)
        Me.GroupBox_GHamariSetting.Controls.Add(Me.LblComment_Ghamari)
        Me.GroupBox_GHamariSetting.Controls.Add(Me.LblBack_GHamariSetting)
        Me.GroupBox_GHamariSetting.Location = New System.Drawing.Point(0, 72)
        Me.GroupBox_GHamariSetting.Name = "GroupBox_GHamariSetting"
        Me.GroupBox_GHamariSetting.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox_GHamariSetting.Size = New System.Drawing.Size(497, 330)
        Me.GroupBox_GHamariSetting.TabIndex = 85
        Me.GroupBox_GHamariSetting.TabStop = False
        Me.GroupBox_GHamariSetting.Text = " تنظیم ماه قمری "
        Me.GroupBox_GHamariSetting.Visible = False
        '
        'TxtDayGh
        '
        Me.TxtDayGh.Location = New System.Drawing.Point(128, 303)
        Me.TxtDayGh.Name = "TxtDayGh"
        Me.TxtDayGh.ReadOnly = True
        Me.TxtDayGh.Size = New System.Drawing.Size(51, 21)
        Me.TxtDayGh.TabIndex = 21
        Me.TxtDayGh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtMonthGh
        '
        Me.TxtMonthGh.Location = New System.Drawing.Point(71, 303)
        Me.TxtMonthGh.Name = "TxtMonthGh"
        Me.TxtMonthGh.ReadOnly = True
        Me.TxtMonthGh.Size = New System.Drawing.Size(51, 21)
        Me.TxtMonthGh.TabIndex = 20
        Me.TxtMonthGh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtYearGH
        '
        Me.TxtYearGH.Location = New System.Drawing.Point(14, 303)
        Me.TxtYearGH.Name = "TxtYearGH"
        Me.TxtYearGH.ReadOnly = True
        Me.TxtYearGH.Size = New System.Drawing.Size(51, 21)
        Me.TxtYearGH.TabIndex = 19
        Me.TxtYearGH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(219, 212)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "===>"
        '
        'RadioBtn_ReduceDay
        '
        Me.RadioBtn_ReduceDay.AutoSize = True
        Me.RadioBtn_ReduceDay.BackColor = System.Drawing.Color.Transparent
        Me.RadioBtn_ReduceDay.Checked = My.MySettings.Default.Radio_ReduceDay
        Me.RadioBtn_ReduceDay.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Radio_ReduceDay", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioBtn_ReduceDay.Location = New System.Drawing.Point(266, 221)
        Me.RadioBtn_ReduceDay.Name = "RadioBtn_ReduceDay"
        Me.RadioBtn_ReduceDay.Size = New System.Drawing.Size(54, 17)
        Me.RadioBtn_ReduceDay.TabIndex = 17
        Me.RadioBtn_ReduceDay.TabStop = True
        Me.RadioBtn_ReduceDay.Text = "روز کم"
        Me.RadioBtn_ReduceDay.UseVisualStyleBackColor = False
        '
        'RadioBtn_AddDay
        '
        Me.RadioBtn_AddDay.AutoSize = True
        Me.RadioBtn_AddDay.BackColor = System.Drawing.Color.Transparent
        Me.RadioBtn_AddDay.Checked = My.MySettings.Default.Radio_AddDay
        Me.RadioBtn_AddDay.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Radio_AddDay", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioBtn_AddDay.Location = New System.Drawing.Point(264, 194)
        Me.RadioBtn_AddDay.Name = "RadioBtn_AddDay"
        Me.RadioBtn_AddDay.Size = New System.Drawing.Size(56, 17)
        Me.RadioBtn_AddDay.TabIndex = 16
        Me.RadioBtn_AddDay.Text = "روز زیاد"
        Me.RadioBtn_AddDay.UseVisualStyleBackColor = False
        '
        'TxtSetting_GH
        '
        Me.TxtSetting_GH.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Value_Day", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TxtSetting_GH.Location = New System.Drawing.Point(158, 209)
        Me.TxtSetting_GH.Name = "TxtSetting_GH"
        Me.TxtSetting_GH.Size = New System.Drawing.Size(54, 21)
        Me.TxtSetting_GH.TabIndex = 15
        Me.TxtSetting_GH.Text = My.MySettings.Default.Value_Day
        Me.TxtSetting_GH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblComment_Ghamari
        '
        Me.LblComment_Ghamari.BackColor = System.Drawing.Color.Transparent
        Me.LblComment_Ghamari.ForeColor = System.Drawing.Color.Black
        Me.LblComment_Ghamari.Location = New System.Drawing.Point(22, 19)
        Me.LblComment_Ghamari.Name = "LblComment_Ghamari"
        Me.LblComment_Ghamari.Size = New System.Drawing.Size(453, 161)
        Me.LblComment_Ghamari.TabIndex = 14
        Me.LblComment_Ghamari.Text = resources.GetString("LblComment_Ghamari.Text")
        Me.LblComment_Ghamari.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblBack_GHamariSetting
        '
        Me.LblBack_GHamariSetting.BackColor = System.Drawing.Color.Transparent
        Me.LblBack_GHamariSetting.Location = New System.Drawing.Point(0, 0)
        Me.LblBack_GHamariSetting.Name = "LblBack_GHamariSetting"
        Me.LblBack_GHamariSetting.Size = New System.Drawing.Size(491, 329)
        Me.LblBack_GHamariSetting.TabIndex = 13
        '
        'GroupBox_WallManage
        '
        Me.GroupBox_WallManage.Controls.Add(Me.ExpandablePanel1)
        Me.GroupBox_WallManage.Controls.Add(Me.RibbonControlPicM)
        Me.GroupBox_WallManage.Controls.Add(Me.PnlBackPic)
        Me.GroupBox_WallManage.Controls.Add(Me.LblFullTime)
        Me.GroupBox_WallManage.Controls.Add(Me.cbListViewCombo)
        Me.GroupBox_WallManage.Controls.Add(Me.lvWallPapers)
        Me.GroupBox_WallManage.Controls.Add(Me.LblBack_WallManage)
        Me.GroupBox_WallManage.Location = New System.Drawing.Point(0, 72)
        Me.GroupBox_WallManage.Name = "GroupBox_WallManage"
        Me.GroupBox_WallManage.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox_WallManage.Size = New System.Drawing.Size(497, 330)
        Me.GroupBox_WallManage.TabIndex = 86
        Me.GroupBox_WallManage.TabStop = False
        Me.GroupBox_WallManage.Text = " مدیریت کاغذ دیواری "
        Me.GroupBox_WallManage.Visible = False
        '
        'ExpandablePanel1
        '
        Me.ExpandablePanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ExpandablePanel1.Controls.Add(Me.ListView_thumb)
        Me.ExpandablePanel1.Expanded = False
        Me.ExpandablePanel1.ExpandedBounds = New System.Drawing.Rectangle(3, 2, 492, 326)
        Me.ExpandablePanel1.Location = New System.Drawing.Point(3, 2)
        Me.ExpandablePanel1.Name = "ExpandablePanel1"
        Me.ExpandablePanel1.Size = New System.Drawing.Size(492, 26)
        Me.ExpandablePanel1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpandablePanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ExpandablePanel1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandablePanel1.Style.GradientAngle = 90
        Me.ExpandablePanel1.TabIndex = 21
        Me.ExpandablePanel1.TitleStyle.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel1.TitleStyle.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel1.TitleStyle.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpandablePanel1.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.RaisedInner
        Me.ExpandablePanel1.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel1.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel1.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel1.TitleText = "مدیریت کاغذ دیواری"
        '
        'ListView_thumb
        '
        Me.ListView_thumb.BackColor = System.Drawing.Color.White
        Me.ListView_thumb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListView_thumb.Location = New System.Drawing.Point(3, 27)
        Me.ListView_thumb.MultiSelect = False
        Me.ListView_thumb.Name = "ListView_thumb"
        Me.ListView_thumb.ShowItemToolTips = True
        Me.ListView_thumb.Size = New System.Drawing.Size(486, 296)
        Me.ListView_thumb.TabIndex = 3
        Me.ListView_thumb.UseCompatibleStateImageBehavior = False
        '
        'RibbonControlPicM
        '
        Me.RibbonControlPicM.BackgroundStyle.Class = ""
        Me.RibbonControlPicM.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonControlPicM.Controls.Add(Me.RibbonPanel1)
        Me.RibbonControlPicM.Controls.Add(Me.RibbonPanel7)
        Me.RibbonControlPicM.Controls.Add(Me.RibbonPanel3)
        Me.RibbonControlPicM.Controls.Add(Me.RibbonPanel2)
        Me.RibbonControlPicM.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.RibbonTabApplication, Me.RibbonTabSetting, Me.RibbonTabHelp, Me.RibbonTabList})
        Me.RibbonControlPicM.KeyTipsFont = New System.Drawing.Font("Tahoma", 7.0!)
        Me.RibbonControlPicM.Location = New System.Drawing.Point(3, 29)
        Me.RibbonControlPicM.Name = "RibbonControlPicM"
        Me.RibbonControlPicM.Padding = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.RibbonControlPicM.QuickToolbarItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem1, Me.QatCustomizeItem1})
        Me.RibbonControlPicM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RibbonControlPicM.Size = New System.Drawing.Size(491, 109)
        Me.RibbonControlPicM.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonControlPicM.SystemText.MaximizeRibbonText = "&Maximize the Ribbon"
        Me.RibbonControlPicM.SystemText.MinimizeRibbonText = "Mi&nimize the Ribbon"
        Me.RibbonControlPicM.SystemText.QatAddItemText = "&Add to Quick Access Toolbar"
        Me.RibbonControlPicM.SystemText.QatCustomizeMenuLabel = "<b>Customize Quick Access Toolbar</b>"
        Me.RibbonControlPicM.SystemText.QatCustomizeText = "&Customize Quick Access Toolbar..."
        Me.RibbonControlPicM.SystemText.QatDialogAddButton = "&Add >>"
        Me.RibbonControlPicM.SystemText.QatDialogCancelButton = "Cancel"
        Me.RibbonControlPicM.SystemText.QatDialogCaption = "Customize Quick Access Toolbar"
        Me.RibbonControlPicM.SystemText.QatDialogCategoriesLabel = "&Choose commands from:"
        Me.RibbonControlPicM.SystemText.QatDialogOkButton = "OK"
        Me.RibbonControlPicM.SystemText.QatDialogPlacementCheckbox = "&Place Quick Access Toolbar below the Ribbon"
        Me.RibbonControlPicM.SystemText.QatDialogRemoveButton = "&Remove"
        Me.RibbonControlPicM.SystemText.QatPlaceAboveRibbonText = "&Place Quick Access Toolbar above the Ribbon"
        Me.RibbonControlPicM.SystemText.QatPlaceBelowRibbonText = "&Place Quick Access Toolbar below the Ribbon"
        Me.RibbonControlPicM.SystemText.QatRemoveItemText = "&Remove from Quick Access Toolbar"
        Me.RibbonControlPicM.TabGroupHeight = 14
        Me.RibbonControlPicM.TabIndex = 19
        '
        'RibbonPanel1
        '
        Me.RibbonPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonPanel1.Controls.Add(Me.RibbonBarImage)
        Me.RibbonPanel1.Controls.Add(Me.RibbonBarDelete)
        Me.RibbonPanel1.Controls.Add(Me.RibbonBarAdd)
        Me.RibbonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel1.Location = New System.Drawing.Point(0, 26)
        Me.RibbonPanel1.Name = "RibbonPanel1"
        Me.RibbonPanel1.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RibbonPanel1.Size = New System.Drawing.Size(491, 81)
        Me.RibbonPanel1.Style.Class = ""
        Me.RibbonPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel1.StyleMouseDown.Class = ""
        Me.RibbonPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel1.StyleMouseOver.Class = ""
        Me.RibbonPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel1.TabIndex = 1
        '
        'RibbonBarImage
        '
        Me.RibbonBarImage.AutoOverflowEnabled = True
        Me.RibbonBarImage.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBarImage.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarImage.BackgroundStyle.Class = ""
        Me.RibbonBarImage.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarImage.ContainerControlProcessDialogKey = True
        Me.RibbonBarImage.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBarImage.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BtnSet})
        Me.RibbonBarImage.Location = New System.Drawing.Point(302, 0)
        Me.RibbonBarImage.Name = "RibbonBarImage"
        Me.RibbonBarImage.Size = New System.Drawing.Size(186, 78)
        Me.RibbonBarImage.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonBarImage.TabIndex = 2
        Me.RibbonBarImage.Text = "تصویر"
        Me.RibbonBarImage.TitleStyle.Class = ""
        Me.RibbonBarImage.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarImage.TitleStyleMouseOver.Class = ""
        Me.RibbonBarImage.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'BtnSet
        '
        Me.BtnSet.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.BtnSet.FixedSize = New System.Drawing.Size(175, 1)
        Me.BtnSet.Name = "BtnSet"
        Me.BtnSet.SubItemsExpandWidth = 14
        Me.BtnSet.Text = "قرار گرفتن روی دسکتاپ"
        '
        'RibbonBarDelete
        '
        Me.RibbonBarDelete.AutoOverflowEnabled = True
        Me.RibbonBarDelete.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBarDelete.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarDelete.BackgroundStyle.Class = ""
        Me.RibbonBarDelete.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarDelete.ContainerControlProcessDialogKey = True
        Me.RibbonBarDelete.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBarDelete.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BtnDeleteAll, Me.LabelItem1, Me.BtnDelete})
        Me.RibbonBarDelete.Location = New System.Drawing.Point(103, 0)
        Me.RibbonBarDelete.Name = "RibbonBarDelete"
        Me.RibbonBarDelete.Size = New System.Drawing.Size(199, 78)
        Me.RibbonBarDelete.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonBarDelete.TabIndex = 1
        Me.RibbonBarDelete.Text = "حذف"
        Me.RibbonBarDelete.TitleStyle.Class = ""
        Me.RibbonBarDelete.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarDelete.TitleStyleMouseOver.Class = ""
        Me.RibbonBarDelete.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'BtnDeleteAll
        '
        Me.BtnDeleteAll.Image = CType(resources.GetObject("BtnDeleteAll.Image"), System.Drawing.Image)
        Me.BtnDeleteAll.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.BtnDeleteAll.Name = "BtnDeleteAll"
        Me.BtnDeleteAll.SubItemsExpandWidth = 14
        Me.BtnDeleteAll.Text = "حذف تمام تصاویر"
        '
        'LabelItem1
        '
        Me.LabelItem1.Name = "LabelItem1"
        Me.LabelItem1.Text = "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|"
        '
        'BtnDelete
        '
        Me.BtnDelete.Image = CType(resources.GetObject("BtnDelete.Image"), System.Drawing.Image)
        Me.BtnDelete.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.SubItemsExpandWidth = 14
        Me.BtnDelete.Text = "حذف تصویر انتخابی"
        '
        'RibbonBarAdd
        '
        Me.RibbonBarAdd.AutoOverflowEnabled = True
        Me.RibbonBarAdd.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBarAdd.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarAdd.BackgroundStyle.Class = ""
        Me.RibbonBarAdd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarAdd.ContainerControlProcessDialogKey = True
        Me.RibbonBarAdd.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBarAdd.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BtnAdd})
        Me.RibbonBarAdd.Location = New System.Drawing.Point(3, 0)
        Me.RibbonBarAdd.Name = "RibbonBarAdd"
        Me.RibbonBarAdd.Size = New System.Drawing.Size(100, 78)
        Me.RibbonBarAdd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonBarAdd.TabIndex = 0
        Me.RibbonBarAdd.Text = "اضافه نمودن"
        Me.RibbonBarAdd.TitleStyle.Class = ""
        Me.RibbonBarAdd.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarAdd.TitleStyleMouseOver.Class = ""
        Me.RibbonBarAdd.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'BtnAdd
        '
        Me.BtnAdd.Image = CType(resources.GetObject("BtnAdd.Image"), System.Drawing.Image)
        Me.BtnAdd.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.SubItemsExpandWidth = 14
        Me.BtnAdd.Text = "اضافه کردن تصویر"
        '
        'RibbonPanel7
        '
        Me.RibbonPanel7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonPanel7.Controls.Add(Me.RibbonBarMode)
        Me.RibbonPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel7.Location = New System.Drawing.Point(0, 26)
        Me.RibbonPanel7.Name = "RibbonPanel7"
        Me.RibbonPanel7.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel7.Size = New System.Drawing.Size(491, 81)
        Me.RibbonPanel7.Style.Class = ""
        Me.RibbonPanel7.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel7.StyleMouseDown.Class = ""
        Me.RibbonPanel7.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel7.StyleMouseOver.Class = ""
        Me.RibbonPanel7.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel7.TabIndex = 4
        Me.RibbonPanel7.Visible = False
        '
        'RibbonBarMode
        '
        Me.RibbonBarMode.AutoOverflowEnabled = True
        Me.RibbonBarMode.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBarMode.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarMode.BackgroundStyle.Class = ""
        Me.RibbonBarMode.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarMode.ContainerControlProcessDialogKey = True
        Me.RibbonBarMode.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBarMode.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BtnCentered, Me.LabelItem6, Me.BtnTiled, Me.LabelItem8, Me.BtnStretched})
        Me.RibbonBarMode.Location = New System.Drawing.Point(3, 0)
        Me.RibbonBarMode.Name = "RibbonBarMode"
        Me.RibbonBarMode.Size = New System.Drawing.Size(190, 78)
        Me.RibbonBarMode.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonBarMode.TabIndex = 0
        Me.RibbonBarMode.Text = "تغییر همه به حالت"
        Me.RibbonBarMode.TitleStyle.Class = ""
        Me.RibbonBarMode.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarMode.TitleStyleMouseOver.Class = ""
        Me.RibbonBarMode.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'BtnCentered
        '
        Me.BtnCentered.Image = CType(resources.GetObject("BtnCentered.Image"), System.Drawing.Image)
        Me.BtnCentered.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.BtnCentered.Name = "BtnCentered"
        Me.BtnCentered.SubItemsExpandWidth = 14
        Me.BtnCentered.Text = "Centered"
        '
        'LabelItem6
        '
        Me.LabelItem6.Name = "LabelItem6"
        Me.LabelItem6.Text = "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|"
        '
        'BtnTiled
        '
        Me.BtnTiled.Image = CType(resources.GetObject("BtnTiled.Image"), System.Drawing.Image)
        Me.BtnTiled.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.BtnTiled.Name = "BtnTiled"
        Me.BtnTiled.SubItemsExpandWidth = 14
        Me.BtnTiled.Text = "Tiled"
        '
        'LabelItem8
        '
        Me.LabelItem8.Name = "LabelItem8"
        Me.LabelItem8.Text = "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|"
        '
        'BtnStretched
        '
        Me.BtnStretched.Image = CType(resources.GetObject("BtnStretched.Image"), System.Drawing.Image)
        Me.BtnStretched.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.BtnStretched.Name = "BtnStretched"
        Me.BtnStretched.SubItemsExpandWidth = 14
        Me.BtnStretched.Text = "Stretched"
        '
        'RibbonPanel3
        '
        Me.RibbonPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonPanel3.Controls.Add(Me.RibbonBarHelp)
        Me.RibbonPanel3.Controls.Add(Me.RibbonBarTimes)
        Me.RibbonPanel3.Controls.Add(Me.RibbonBarNote)
        Me.RibbonPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel3.Location = New System.Drawing.Point(0, 26)
        Me.RibbonPanel3.Name = "RibbonPanel3"
        Me.RibbonPanel3.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel3.Size = New System.Drawing.Size(491, 81)
        Me.RibbonPanel3.Style.Class = ""
        Me.RibbonPanel3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel3.StyleMouseDown.Class = ""
        Me.RibbonPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel3.StyleMouseOver.Class = ""
        Me.RibbonPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel3.TabIndex = 3
        Me.RibbonPanel3.Visible = False
        '
        'RibbonBarHelp
        '
        Me.RibbonBarHelp.AutoOverflowEnabled = True
        Me.RibbonBarHelp.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBarHelp.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarHelp.BackgroundStyle.Class = ""
        Me.RibbonBarHelp.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarHelp.ContainerControlProcessDialogKey = True
        Me.RibbonBarHelp.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBarHelp.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem7})
        Me.RibbonBarHelp.Location = New System.Drawing.Point(296, 0)
        Me.RibbonBarHelp.Name = "RibbonBarHelp"
        Me.RibbonBarHelp.Size = New System.Drawing.Size(189, 78)
        Me.RibbonBarHelp.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonBarHelp.TabIndex = 2
        Me.RibbonBarHelp.Text = "راهنمایی"
        Me.RibbonBarHelp.TitleStyle.Class = ""
        Me.RibbonBarHelp.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarHelp.TitleStyleMouseOver.Class = ""
        Me.RibbonBarHelp.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'LabelItem7
        '
        Me.LabelItem7.Name = "LabelItem7"
        Me.LabelItem7.Text = "میتوانید برای اضافه کردن تصویر فایل " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "مورد نظر را به درون لیست درگ کنید"
        Me.LabelItem7.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'RibbonBarTimes
        '
        Me.RibbonBarTimes.AutoOverflowEnabled = True
        Me.RibbonBarTimes.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBarTimes.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarTimes.BackgroundStyle.Class = ""
        Me.RibbonBarTimes.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarTimes.ContainerControlProcessDialogKey = True
        Me.RibbonBarTimes.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBarTimes.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItemTime})
        Me.RibbonBarTimes.Location = New System.Drawing.Point(228, 0)
        Me.RibbonBarTimes.Name = "RibbonBarTimes"
        Me.RibbonBarTimes.Size = New System.Drawing.Size(68, 78)
        Me.RibbonBarTimes.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonBarTimes.TabIndex = 1
        Me.RibbonBarTimes.Text = "زمان"
        Me.RibbonBarTimes.TitleStyle.Class = ""
        Me.RibbonBarTimes.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarTimes.TitleStyleMouseOver.Class = ""
        Me.RibbonBarTimes.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'LabelItemTime
        '
        Me.LabelItemTime.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelItemTime.Name = "LabelItemTime"
        Me.LabelItemTime.Text = "0 : 0 : 0"
        Me.LabelItemTime.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'RibbonBarNote
        '
        Me.RibbonBarNote.AutoOverflowEnabled = True
        Me.RibbonBarNote.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBarNote.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarNote.BackgroundStyle.Class = ""
        Me.RibbonBarNote.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarNote.ContainerControlProcessDialogKey = True
        Me.RibbonBarNote.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBarNote.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem5})
        Me.RibbonBarNote.Location = New System.Drawing.Point(3, 0)
        Me.RibbonBarNote.Name = "RibbonBarNote"
        Me.RibbonBarNote.Size = New System.Drawing.Size(225, 78)
        Me.RibbonBarNote.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonBarNote.TabIndex = 0
        Me.RibbonBarNote.Text = "توجه"
        Me.RibbonBarNote.TitleStyle.Class = ""
        Me.RibbonBarNote.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarNote.TitleStyleMouseOver.Class = ""
        Me.RibbonBarNote.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'LabelItem5
        '
        Me.LabelItem5.Name = "LabelItem5"
        Me.LabelItem5.Text = "قبل از درج زمان بخش راهنمایی را مطالعه نمایید"
        Me.LabelItem5.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'RibbonPanel2
        '
        Me.RibbonPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonPanel2.Controls.Add(Me.RibbonBarSetTime)
        Me.RibbonPanel2.Controls.Add(Me.RibbonBarEnabled)
        Me.RibbonPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel2.Location = New System.Drawing.Point(0, 26)
        Me.RibbonPanel2.Name = "RibbonPanel2"
        Me.RibbonPanel2.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel2.Size = New System.Drawing.Size(491, 81)
        Me.RibbonPanel2.Style.Class = ""
        Me.RibbonPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel2.StyleMouseDown.Class = ""
        Me.RibbonPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel2.StyleMouseOver.Class = ""
        Me.RibbonPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel2.TabIndex = 2
        Me.RibbonPanel2.Visible = False
        '
        'RibbonBarSetTime
        '
        Me.RibbonBarSetTime.AutoOverflowEnabled = True
        Me.RibbonBarSetTime.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBarSetTime.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarSetTime.BackgroundStyle.Class = ""
        Me.RibbonBarSetTime.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarSetTime.ContainerControlProcessDialogKey = True
        Me.RibbonBarSetTime.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBarSetTime.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Txt_H, Me.LabelItem3, Me.Txt_M, Me.LabelItem4, Me.Txt_S})
        Me.RibbonBarSetTime.Location = New System.Drawing.Point(310, 0)
        Me.RibbonBarSetTime.Name = "RibbonBarSetTime"
        Me.RibbonBarSetTime.Size = New System.Drawing.Size(175, 78)
        Me.RibbonBarSetTime.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonBarSetTime.TabIndex = 1
        Me.RibbonBarSetTime.Text = "تعیین زمان"
        Me.RibbonBarSetTime.TitleStyle.Class = ""
        Me.RibbonBarSetTime.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarSetTime.TitleStyleMouseOver.Class = ""
        Me.RibbonBarSetTime.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'Txt_H
        '
        Me.Txt_H.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.Txt_H.Name = "Txt_H"
        Me.Txt_H.Text = My.MySettings.Default.Hour
        Me.Txt_H.TextBoxWidth = 30
        Me.Txt_H.Tooltip = "ساعت"
        Me.Txt_H.WatermarkColor = System.Drawing.SystemColors.GrayText
        '
        'LabelItem3
        '
        Me.LabelItem3.Name = "LabelItem3"
        Me.LabelItem3.Text = ":"
        '
        'Txt_M
        '
        Me.Txt_M.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.Txt_M.Name = "Txt_M"
        Me.Txt_M.Text = My.MySettings.Default.Minute
        Me.Txt_M.TextBoxWidth = 30
        Me.Txt_M.Tooltip = "دقیقه"
        Me.Txt_M.WatermarkColor = System.Drawing.SystemColors.GrayText
        '
        'LabelItem4
        '
        Me.LabelItem4.Name = "LabelItem4"
        Me.LabelItem4.Text = ":"
        '
        'Txt_S
        '
        Me.Txt_S.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.Txt_S.Name = "Txt_S"
        Me.Txt_S.Text = My.MySettings.Default.Second
        Me.Txt_S.TextBoxWidth = 30
        Me.Txt_S.Tooltip = "ثانیه"
        Me.Txt_S.WatermarkColor = System.Drawing.SystemColors.GrayText
        '
        'RibbonBarEnabled
        '
        Me.RibbonBarEnabled.AutoOverflowEnabled = True
        Me.RibbonBarEnabled.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBarEnabled.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarEnabled.BackgroundStyle.Class = ""
        Me.RibbonBarEnabled.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarEnabled.ContainerControlProcessDialogKey = True
        Me.RibbonBarEnabled.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBarEnabled.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ChkPicMEnable, Me.LabelItem2, Me.ChkPicMRandom})
        Me.RibbonBarEnabled.Location = New System.Drawing.Point(3, 0)
        Me.RibbonBarEnabled.Name = "RibbonBarEnabled"
        Me.RibbonBarEnabled.Size = New System.Drawing.Size(307, 78)
        Me.RibbonBarEnabled.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonBarEnabled.TabIndex = 0
        Me.RibbonBarEnabled.Text = "فعالیت"
        Me.RibbonBarEnabled.TitleStyle.Class = ""
        Me.RibbonBarEnabled.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarEnabled.TitleStyleMouseOver.Class = ""
        Me.RibbonBarEnabled.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ChkPicMEnable
        '
        Me.ChkPicMEnable.Name = "ChkPicMEnable"
        Me.ChkPicMEnable.Text = "فعال بودن زمان سنج"
        '
        'LabelItem2
        '
        Me.LabelItem2.Name = "LabelItem2"
        Me.LabelItem2.Text = "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|"
        '
        'ChkPicMRandom
        '
        Me.ChkPicMRandom.Checked = True
        Me.ChkPicMRandom.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkPicMRandom.Name = "ChkPicMRandom"
        Me.ChkPicMRandom.Text = "انتخاب تصاویر به صورت تصادفی"

        '
        'RibbonTabApplication
        '
        Me.RibbonTabApplication.Checked = True
        Me.RibbonTabApplication.Name = "RibbonTabApplication"
        Me.RibbonTabApplication.Panel = Me.RibbonPanel1
        Me.RibbonTabApplication.Text = "امکانات"
        '
        'RibbonTabSetting
        '
        Me.RibbonTabSetting.Name = "RibbonTabSetting"
        Me.RibbonTabSetting.Panel = Me.RibbonPanel2
        Me.RibbonTabSetting.Text = "تنظیمات"
        '
        'RibbonTabHelp
        '
        Me.RibbonTabHelp.Name = "RibbonTabHelp"
        Me.RibbonTabHelp.Panel = Me.RibbonPanel3
        Me.RibbonTabHelp.Text = "کمک"
        '
        'RibbonTabList
        '
        Me.RibbonTabList.Name = "RibbonTabList"
        Me.RibbonTabList.Panel = Me.RibbonPanel7
        Me.RibbonTabList.Text = "تنظیم لیست"
        '
        'ButtonItem1
        '
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.Text = "ButtonItem1"
        '
        'QatCustomizeItem1
        '
        Me.QatCustomizeItem1.Name = "QatCustomizeItem1"
        '
        'PnlBackPic
        '
        Me.PnlBackPic.BackColor = System.Drawing.Color.Transparent
        Me.PnlBackPic.BackgroundImage = CType(resources.GetObject("PnlBackPic.BackgroundImage"), System.Drawing.Image)
        Me.PnlBackPic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlBackPic.Controls.Add(Me.LblS)
        Me.PnlBackPic.Controls.Add(Me.PicDesk)
        Me.PnlBackPic.Controls.Add(Me.LblM)
        Me.PnlBackPic.Controls.Add(Me.LblH)
        Me.PnlBackPic.Location = New System.Drawing.Point(319, 167)
        Me.PnlBackPic.Name = "PnlBackPic"
        Me.PnlBackPic.Size = New System.Drawing.Size(169, 152)
        Me.PnlBackPic.TabIndex = 18
        '
        'LblS
        '
        Me.LblS.AutoSize = True
        Me.LblS.Location = New System.Drawing.Point(146, 128)
        Me.LblS.Name = "LblS"
        Me.LblS.Size = New System.Drawing.Size(13, 13)
        Me.LblS.TabIndex = 0
        Me.LblS.Text = "0"
        Me.LblS.Visible = False
        '
        'LblM
        '
        Me.LblM.AutoSize = True
        Me.LblM.Location = New System.Drawing.Point(127, 128)
        Me.LblM.Name = "LblM"
        Me.LblM.Size = New System.Drawing.Size(13, 13)
        Me.LblM.TabIndex = 0
        Me.LblM.Text = "0"
        Me.LblM.Visible = False
        '
        'LblH
        '
        Me.LblH.AutoSize = True
        Me.LblH.Location = New System.Drawing.Point(111, 128)
        Me.LblH.Name = "LblH"
        Me.LblH.Size = New System.Drawing.Size(13, 13)
        Me.LblH.TabIndex = 0
        Me.LblH.Text = "0"
        Me.LblH.Visible = False
        '
        'LblFullTime
        '
        Me.LblFullTime.BackColor = System.Drawing.Color.Transparent
        Me.LblFullTime.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblFullTime.Location = New System.Drawing.Point(357, 146)
        Me.LblFullTime.Name = "LblFullTime"
        Me.LblFullTime.Size = New System.Drawing.Size(95, 19)
        Me.LblFullTime.TabIndex = 17
        Me.LblFullTime.Text = "0 : 0 : 0"
        Me.LblFullTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbListViewCombo
        '
        Me.cbListViewCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbListViewCombo.Location = New System.Drawing.Point(3, 303)
        Me.cbListViewCombo.Name = "cbListViewCombo"
        Me.cbListViewCombo.Size = New System.Drawing.Size(88, 21)
        Me.cbListViewCombo.TabIndex = 16
        Me.cbListViewCombo.Visible = False
        '
        'lvWallPapers
        '
        Me.lvWallPapers.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lvWallPapers.AllowDrop = True
        Me.lvWallPapers.GridLines = True
        Me.lvWallPapers.Location = New System.Drawing.Point(7, 169)
        Me.lvWallPapers.Name = "lvWallPapers"
        Me.lvWallPapers.Size = New System.Drawing.Size(299, 150)
        Me.lvWallPapers.TabIndex = 15
        Me.lvWallPapers.UseCompatibleStateImageBehavior = False
        '
        'LblBack_WallManage
        '
        Me.LblBack_WallManage.BackColor = System.Drawing.Color.Transparent
        Me.LblBack_WallManage.Location = New System.Drawing.Point(0, 0)
        Me.LblBack_WallManage.Name = "LblBack_WallManage"
        Me.LblBack_WallManage.Size = New System.Drawing.Size(491, 329)
        Me.LblBack_WallManage.TabIndex = 14
        '
        'dialogWallPapers
        '
        Me.dialogWallPapers.Multiselect = True
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth24Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(128, 128)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'GroupBox_Information
        '
        Me.GroupBox_Information.Controls.Add(Me.SuperTabControl1)
        Me.GroupBox_Information.Controls.Add(Me.LblBack_Information)
        Me.GroupBox_Information.Location = New System.Drawing.Point(0, 72)
        Me.GroupBox_Information.Name = "GroupBox_Information"
        Me.GroupBox_Information.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox_Information.Size = New System.Drawing.Size(497, 330)
        Me.GroupBox_Information.TabIndex = 87
        Me.GroupBox_Information.TabStop = False
        Me.GroupBox_Information.Text = " اطلاعات "
        Me.GroupBox_Information.Visible = False
        '
        'SuperTabControl1
        '
        Me.SuperTabControl1.AntiAlias = True
        Me.SuperTabControl1.ControlBox.CloseBox.Name = ""
        Me.SuperTabControl1.ControlBox.MenuBox.Name = ""
        Me.SuperTabControl1.ControlBox.Name = ""
        Me.SuperTabControl1.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabControl1.ControlBox.MenuBox, Me.SuperTabControl1.ControlBox.CloseBox})
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel16)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel15)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel14)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel11)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel12)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel13)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel10)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel17)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel9)
        Me.SuperTabControl1.Location = New System.Drawing.Point(6, 14)
        Me.SuperTabControl1.Name = "SuperTabControl1"
        Me.SuperTabControl1.ReorderTabsEnabled = True
        Me.SuperTabControl1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SuperTabControl1.SelectedTabFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SuperTabControl1.SelectedTabIndex = 6
        Me.SuperTabControl1.Size = New System.Drawing.Size(486, 310)
        Me.SuperTabControl1.TabAlignment = DevComponents.DotNetBar.eTabStripAlignment.Right
        Me.SuperTabControl1.TabFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.SuperTabControl1.TabIndex = 16
        Me.SuperTabControl1.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem9, Me.SuperTabItem10, Me.SuperTabItem13, Me.SuperTabItem12, Me.SuperTabItem11, Me.SuperTabItem14, Me.SuperTabItem15, Me.SuperTabItem16, Me.SuperTabItem17})
        Me.SuperTabControl1.Text = "مبدا تاریخ هجری قمری"
        '
        'SuperTabControlPanel9
        '
        Me.SuperTabControlPanel9.Controls.Add(Me.PanelInfo_Messenger)
        Me.SuperTabControlPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel9.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel9.Name = "SuperTabControlPanel9"
        Me.SuperTabControlPanel9.Size = New System.Drawing.Size(343, 310)
        Me.SuperTabControlPanel9.TabIndex = 1
        Me.SuperTabControlPanel9.TabItem = Me.SuperTabItem9
    End Sub

#End Region
End Class
