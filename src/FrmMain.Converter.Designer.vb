Imports System.ComponentModel
Imports DevComponents.DotNetBar
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeConverter()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        '
        'هشدارروزانهToolStripMenuItem
        '
        Me.هشدارروزانهToolStripMenuItem.Name = "هشدارروزانهToolStripMenuItem"
        Me.هشدارروزانهToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.هشدارروزانهToolStripMenuItem.Text = "هشدار روزانه"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(208, 6)
        '
        'تنظیماتToolStripMenuItem
        '
        Me.تنظیماتToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.تقویمماهانهToolStripMenuItem1, Me.تنظیمماهقمریToolStripMenuItem, Me.شهرهااوقاتشرعیToolStripMenuItem, Me.ویرایشگررخدادToolStripMenuItem, Me.آیکونکنارساعتToolStripMenuItem})
        Me.تنظیماتToolStripMenuItem.Image = CType(resources.GetObject("تنظیماتToolStripMenuItem.Image"), System.Drawing.Image)
        Me.تنظیماتToolStripMenuItem.Name = "تنظیماتToolStripMenuItem"
        Me.تنظیماتToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.تنظیماتToolStripMenuItem.Text = "تنظیمات"
        '
        'تقویمماهانهToolStripMenuItem1
        '
        Me.تقویمماهانهToolStripMenuItem1.Image = CType(resources.GetObject("تقویمماهانهToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.تقویمماهانهToolStripMenuItem1.Name = "تقویمماهانهToolStripMenuItem1"
        Me.تقویمماهانهToolStripMenuItem1.Size = New System.Drawing.Size(177, 22)
        Me.تقویمماهانهToolStripMenuItem1.Text = "تقویم ماهانه"
        '
        'تنظیمماهقمریToolStripMenuItem
        '
        Me.تنظیمماهقمریToolStripMenuItem.Image = CType(resources.GetObject("تنظیمماهقمریToolStripMenuItem.Image"), System.Drawing.Image)
        Me.تنظیمماهقمریToolStripMenuItem.Name = "تنظیمماهقمریToolStripMenuItem"
        Me.تنظیمماهقمریToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.تنظیمماهقمریToolStripMenuItem.Text = "تنظیم ماه قمری"
        '
        'شهرهااوقاتشرعیToolStripMenuItem
        '
        Me.شهرهااوقاتشرعیToolStripMenuItem.Image = CType(resources.GetObject("شهرهااوقاتشرعیToolStripMenuItem.Image"), System.Drawing.Image)
        Me.شهرهااوقاتشرعیToolStripMenuItem.Name = "شهرهااوقاتشرعیToolStripMenuItem"
        Me.شهرهااوقاتشرعیToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.شهرهااوقاتشرعیToolStripMenuItem.Text = "شهر ها (اوقات شرعی)"
        '
        'ویرایشگررخدادToolStripMenuItem
        '
        Me.ویرایشگررخدادToolStripMenuItem.Image = CType(resources.GetObject("ویرایشگررخدادToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ویرایشگررخدادToolStripMenuItem.Name = "ویرایشگررخدادToolStripMenuItem"
        Me.ویرایشگررخدادToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.ویرایشگررخدادToolStripMenuItem.Text = "ویرایشگر رخداد"
        '
        'آیکونکنارساعتToolStripMenuItem
        '
        Me.آیکونکنارساعتToolStripMenuItem.Image = CType(resources.GetObject("آیکونکنارساعتToolStripMenuItem.Image"), System.Drawing.Image)
        Me.آیکونکنارساعتToolStripMenuItem.Name = "آیکونکنارساعتToolStripMenuItem"
        Me.آیکونکنارساعتToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.آیکونکنارساعتToolStripMenuItem.Text = "آیکون کنار ساعت"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(208, 6)
        '
        'جستجوToolStripMenuItem
        '
        Me.جستجوToolStripMenuItem.Image = CType(resources.GetObject("جستجوToolStripMenuItem.Image"), System.Drawing.Image)
        Me.جستجوToolStripMenuItem.Name = "جستجوToolStripMenuItem"
        Me.جستجوToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.جستجوToolStripMenuItem.Text = "جستجو"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(208, 6)
        '
        'دربارهToolStripMenuItem
        '
        Me.دربارهToolStripMenuItem.Image = CType(resources.GetObject("دربارهToolStripMenuItem.Image"), System.Drawing.Image)
        Me.دربارهToolStripMenuItem.Name = "دربارهToolStripMenuItem"
        Me.دربارهToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.دربارهToolStripMenuItem.Text = "درباره"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(208, 6)
        '
        'خروجToolStripMenuItem
        '
        Me.خروجToolStripMenuItem.Image = CType(resources.GetObject("خروجToolStripMenuItem.Image"), System.Drawing.Image)
        Me.خروجToolStripMenuItem.Name = "خروجToolStripMenuItem"
        Me.خروجToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.خروجToolStripMenuItem.Text = "خروج"
        '
        'GroupBox_Convert
        '
        Me.GroupBox_Convert.BackgroundImage = CType(resources.GetObject("GroupBox_Convert.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox_Convert.Controls.Add(Me.SuperTabConverter)
        Me.GroupBox_Convert.Controls.Add(Me.LblBack_Convert)
        Me.GroupBox_Convert.Location = New System.Drawing.Point(0, 72)
        Me.GroupBox_Convert.Name = "GroupBox_Convert"
        Me.GroupBox_Convert.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox_Convert.Size = New System.Drawing.Size(497, 330)
        Me.GroupBox_Convert.TabIndex = 84
        Me.GroupBox_Convert.TabStop = False
        Me.GroupBox_Convert.Text = " مبدل "
        Me.GroupBox_Convert.Visible = False
        '
        'SuperTabConverter
        '
        Me.SuperTabConverter.AntiAlias = True
        Me.SuperTabConverter.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SuperTabConverter.ControlBox.CloseBox.Name = ""
        '
        '
        '
        Me.SuperTabConverter.ControlBox.MenuBox.Name = ""
        Me.SuperTabConverter.ControlBox.Name = ""
        Me.SuperTabConverter.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabConverter.ControlBox.MenuBox, Me.SuperTabConverter.ControlBox.CloseBox})
        Me.SuperTabConverter.Controls.Add(Me.SuperTabControlPanel1)
        Me.SuperTabConverter.Controls.Add(Me.SuperTabControlPanel3)
        Me.SuperTabConverter.Controls.Add(Me.SuperTabControlPanel8)
        Me.SuperTabConverter.Controls.Add(Me.SuperTabControlPanel7)
        Me.SuperTabConverter.Controls.Add(Me.SuperTabControlPanel6)
        Me.SuperTabConverter.Controls.Add(Me.SuperTabControlPanel5)
        Me.SuperTabConverter.Controls.Add(Me.SuperTabControlPanel4)
        Me.SuperTabConverter.Controls.Add(Me.SuperTabControlPanel2)
        Me.SuperTabConverter.Location = New System.Drawing.Point(6, 14)
        Me.SuperTabConverter.Name = "SuperTabConverter"
        Me.SuperTabConverter.ReorderTabsEnabled = True
        Me.SuperTabConverter.SelectedTabFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SuperTabConverter.SelectedTabIndex = 0
        Me.SuperTabConverter.Size = New System.Drawing.Size(485, 313)
        Me.SuperTabConverter.TabAlignment = DevComponents.DotNetBar.eTabStripAlignment.Top
        Me.SuperTabConverter.TabFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.SuperTabConverter.TabIndex = 33
        Me.SuperTabConverter.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem1, Me.SuperTabItem3, Me.SuperTabItem2, Me.SuperTabItem4, Me.SuperTabItem5, Me.SuperTabItem6, Me.SuperTabItem7, Me.SuperTabItem8})
        Me.SuperTabConverter.TabStyle = DevComponents.DotNetBar.eSuperTabStyle.Office2010BackstageBlue
        '
        'SuperTabControlPanel1
        '
        Me.SuperTabControlPanel1.Controls.Add(Me.txtCon_Date_O)
        Me.SuperTabControlPanel1.Controls.Add(Me.BtnConvert)
        Me.SuperTabControlPanel1.Controls.Add(Me.PanelEx2)
        Me.SuperTabControlPanel1.Controls.Add(Me.LblConvert_2)
        Me.SuperTabControlPanel1.Controls.Add(Me.LblConvert_3)
        Me.SuperTabControlPanel1.Controls.Add(Me.PanelEx1)
        Me.SuperTabControlPanel1.Controls.Add(Me.txtCon_Date_I)
        Me.SuperTabControlPanel1.Controls.Add(Me.LblConvert_1)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(86, 0)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(399, 313)
        Me.SuperTabControlPanel1.TabIndex = 1
        Me.SuperTabControlPanel1.TabItem = Me.SuperTabItem1
        '
        'txtCon_Date_O
        '
        Me.txtCon_Date_O.Location = New System.Drawing.Point(145, 257)
        Me.txtCon_Date_O.Name = "txtCon_Date_O"
        Me.txtCon_Date_O.ReadOnly = True
        Me.txtCon_Date_O.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCon_Date_O.Size = New System.Drawing.Size(111, 21)
        Me.txtCon_Date_O.TabIndex = 12
        '
        'BtnConvert
        '
        Me.BtnConvert.Location = New System.Drawing.Point(160, 201)
        Me.BtnConvert.Name = "BtnConvert"
        Me.BtnConvert.Size = New System.Drawing.Size(75, 23)
        Me.BtnConvert.TabIndex = 11
        Me.BtnConvert.Text = "تبدیل"
        Me.BtnConvert.UseVisualStyleBackColor = True
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.Controls.Add(Me.Radio_To_Ghamari)
        Me.PanelEx2.Controls.Add(Me.Radio_To_Miladi)
        Me.PanelEx2.Controls.Add(Me.Radio_To_Shamsi)
        Me.PanelEx2.Location = New System.Drawing.Point(48, 148)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(280, 31)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 10
        '
        'Radio_To_Ghamari
        '
        Me.Radio_To_Ghamari.AutoSize = True
        Me.Radio_To_Ghamari.BackColor = System.Drawing.Color.Transparent
        Me.Radio_To_Ghamari.Location = New System.Drawing.Point(17, 7)
        Me.Radio_To_Ghamari.Name = "Radio_To_Ghamari"
        Me.Radio_To_Ghamari.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Radio_To_Ghamari.Size = New System.Drawing.Size(52, 17)
        Me.Radio_To_Ghamari.TabIndex = 12
        Me.Radio_To_Ghamari.Text = "قمری"
        Me.Radio_To_Ghamari.UseVisualStyleBackColor = False
        '
        'Radio_To_Miladi
        '
        Me.Radio_To_Miladi.AutoSize = True
        Me.Radio_To_Miladi.BackColor = System.Drawing.Color.Transparent
        Me.Radio_To_Miladi.Checked = True
        Me.Radio_To_Miladi.Location = New System.Drawing.Point(107, 7)
        Me.Radio_To_Miladi.Name = "Radio_To_Miladi"
        Me.Radio_To_Miladi.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Radio_To_Miladi.Size = New System.Drawing.Size(58, 17)
        Me.Radio_To_Miladi.TabIndex = 11
        Me.Radio_To_Miladi.TabStop = True
        Me.Radio_To_Miladi.Text = "میلادی"
        Me.Radio_To_Miladi.UseVisualStyleBackColor = False
        '
        'Radio_To_Shamsi
        '
        Me.Radio_To_Shamsi.AutoSize = True
        Me.Radio_To_Shamsi.BackColor = System.Drawing.Color.Transparent
        Me.Radio_To_Shamsi.Location = New System.Drawing.Point(198, 7)
        Me.Radio_To_Shamsi.Name = "Radio_To_Shamsi"
        Me.Radio_To_Shamsi.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Radio_To_Shamsi.Size = New System.Drawing.Size(66, 17)
        Me.Radio_To_Shamsi.TabIndex = 10
        Me.Radio_To_Shamsi.TabStop = True
        Me.Radio_To_Shamsi.Text = "شمسی"
        Me.Radio_To_Shamsi.UseVisualStyleBackColor = False
        '
        'LblConvert_2
        '
        Me.LblConvert_2.AutoSize = True
        Me.LblConvert_2.BackColor = System.Drawing.Color.Transparent
        Me.LblConvert_2.Location = New System.Drawing.Point(345, 157)
        Me.LblConvert_2.Name = "LblConvert_2"
        Me.LblConvert_2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblConvert_2.Size = New System.Drawing.Size(23, 13)
        Me.LblConvert_2.TabIndex = 6
        Me.LblConvert_2.Text = "به :"
        '
        'LblConvert_3
        '
        Me.LblConvert_3.AutoSize = True
        Me.LblConvert_3.BackColor = System.Drawing.Color.Transparent
        Me.LblConvert_3.Location = New System.Drawing.Point(345, 99)
        Me.LblConvert_3.Name = "LblConvert_3"
        Me.LblConvert_3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblConvert_3.Size = New System.Drawing.Size(21, 13)
        Me.LblConvert_3.TabIndex = 5
        Me.LblConvert_3.Text = "از :"
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.Radio_Of_Miladi)
        Me.PanelEx1.Controls.Add(Me.Radio_Of_GHamari)
        Me.PanelEx1.Controls.Add(Me.Radio_Of_Shamsi)
        Me.PanelEx1.Location = New System.Drawing.Point(48, 91)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(280, 31)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.PanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 4
        '
        'Radio_Of_Miladi
        '
        Me.Radio_Of_Miladi.AutoSize = True
        Me.Radio_Of_Miladi.Location = New System.Drawing.Point(14, 7)
        Me.Radio_Of_Miladi.Name = "Radio_Of_Miladi"
        Me.Radio_Of_Miladi.Size = New System.Drawing.Size(58, 17)
        Me.Radio_Of_Miladi.TabIndex = 2
        Me.Radio_Of_Miladi.Text = "میلادی"
        Me.Radio_Of_Miladi.UseVisualStyleBackColor = True
        '
        'Radio_Of_GHamari
        '
        Me.Radio_Of_GHamari.AutoSize = True
        Me.Radio_Of_GHamari.Location = New System.Drawing.Point(115, 7)
        Me.Radio_Of_GHamari.Name = "Radio_Of_GHamari"
        Me.Radio_Of_GHamari.Size = New System.Drawing.Size(52, 17)
        Me.Radio_Of_GHamari.TabIndex = 1
        Me.Radio_Of_GHamari.Text = "قمری"
        Me.Radio_Of_GHamari.UseVisualStyleBackColor = True
        '
        'Radio_Of_Shamsi
        '
        Me.Radio_Of_Shamsi.AutoSize = True
        Me.Radio_Of_Shamsi.Checked = True
        Me.Radio_Of_Shamsi.Location = New System.Drawing.Point(190, 7)
        Me.Radio_Of_Shamsi.Name = "Radio_Of_Shamsi"
        Me.Radio_Of_Shamsi.Size = New System.Drawing.Size(66, 17)
        Me.Radio_Of_Shamsi.TabIndex = 0
        Me.Radio_Of_Shamsi.TabStop = True
        Me.Radio_Of_Shamsi.Text = "شمسی"
        Me.Radio_Of_Shamsi.UseVisualStyleBackColor = True
        '
        'txtCon_Date_I
        '
        Me.txtCon_Date_I.Location = New System.Drawing.Point(145, 39)
        Me.txtCon_Date_I.Mask = "####/##/##"
        Me.txtCon_Date_I.Name = "txtCon_Date_I"
        Me.txtCon_Date_I.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCon_Date_I.Size = New System.Drawing.Size(111, 21)
        Me.txtCon_Date_I.TabIndex = 3
        '
        'LblConvert_1
        '
        Me.LblConvert_1.AutoSize = True
        Me.LblConvert_1.BackColor = System.Drawing.Color.Transparent
        Me.LblConvert_1.Location = New System.Drawing.Point(155, 13)
        Me.LblConvert_1.Name = "LblConvert_1"
        Me.LblConvert_1.Size = New System.Drawing.Size(86, 13)
        Me.LblConvert_1.TabIndex = 2
        Me.LblConvert_1.Text = "تاریخ را درج کنید :"
        '
        'SuperTabItem1
        '
        Me.SuperTabItem1.AttachedControl = Me.SuperTabControlPanel1
        Me.SuperTabItem1.GlobalItem = False
        Me.SuperTabItem1.Name = "SuperTabItem1"
        Me.SuperTabItem1.Text = "تاریخ "
        '
        'SuperTabControlPanel3
        '
        Me.SuperTabControlPanel3.Controls.Add(Me.BtnGotoClipBoard_Number)
        Me.SuperTabControlPanel3.Controls.Add(Me.txtCon_Num2Letter_I)
        Me.SuperTabControlPanel3.Controls.Add(Me.TxTCon_Num2Letter_O)
        Me.SuperTabControlPanel3.Controls.Add(Me.BtnConvert_Num)
        Me.SuperTabControlPanel3.Controls.Add(Me.Label3)
        Me.SuperTabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel3.Location = New System.Drawing.Point(86, 0)
        Me.SuperTabControlPanel3.Name = "SuperTabControlPanel3"
        Me.SuperTabControlPanel3.Size = New System.Drawing.Size(399, 313)
        Me.SuperTabControlPanel3.TabIndex = 0
        Me.SuperTabControlPanel3.TabItem = Me.SuperTabItem3
        '
        'BtnGotoClipBoard_Number
        '
        Me.BtnGotoClipBoard_Number.Location = New System.Drawing.Point(36, 243)
        Me.BtnGotoClipBoard_Number.Name = "BtnGotoClipBoard_Number"
        Me.BtnGotoClipBoard_Number.Size = New System.Drawing.Size(327, 46)
        Me.BtnGotoClipBoard_Number.TabIndex = 15
        Me.BtnGotoClipBoard_Number.Text = "رفتن به حافظه موقت کلیپ بورد (Clipboard)"
        Me.BtnGotoClipBoard_Number.UseVisualStyleBackColor = True
        '
        'txtCon_Num2Letter_I
        '
        Me.txtCon_Num2Letter_I.Location = New System.Drawing.Point(129, 64)
        Me.txtCon_Num2Letter_I.Name = "txtCon_Num2Letter_I"
        Me.txtCon_Num2Letter_I.Size = New System.Drawing.Size(123, 21)
        Me.txtCon_Num2Letter_I.TabIndex = 12
        '
        'TxTCon_Num2Letter_O
        '
        Me.TxTCon_Num2Letter_O.Location = New System.Drawing.Point(36, 158)
        Me.TxTCon_Num2Letter_O.Multiline = True
        Me.TxTCon_Num2Letter_O.Name = "TxTCon_Num2Letter_O"
        Me.TxTCon_Num2Letter_O.ReadOnly = True
        Me.TxTCon_Num2Letter_O.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxTCon_Num2Letter_O.Size = New System.Drawing.Size(332, 69)
        Me.TxTCon_Num2Letter_O.TabIndex = 14
        '
        'BtnConvert_Num
        '
        Me.BtnConvert_Num.Location = New System.Drawing.Point(129, 106)
        Me.BtnConvert_Num.Name = "BtnConvert_Num"
        Me.BtnConvert_Num.Size = New System.Drawing.Size(123, 32)
        Me.BtnConvert_Num.TabIndex = 13
        Me.BtnConvert_Num.Text = "تبدیل عدد به حروف"
        Me.BtnConvert_Num.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(154, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(83, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = ": عدد را درج کنید"
        '
        'SuperTabItem3
        '
        Me.SuperTabItem3.AttachedControl = Me.SuperTabControlPanel3
        Me.SuperTabItem3.GlobalItem = False
        Me.SuperTabItem3.Name = "SuperTabItem3"
        Me.SuperTabItem3.Text = " عدد به حروف "
        '
        'SuperTabControlPanel8
        '
        Me.SuperTabControlPanel8.Controls.Add(Me.optConvertToF)
        Me.SuperTabControlPanel8.Controls.Add(Me.optConvertToC)
        Me.SuperTabControlPanel8.Controls.Add(Me.Label1)
        Me.SuperTabControlPanel8.Controls.Add(Me.TxtTempAnswer)
        Me.SuperTabControlPanel8.Controls.Add(Me.BtnConvertTemp)
        Me.SuperTabControlPanel8.Controls.Add(Me.txtConvertTemp)
        Me.SuperTabControlPanel8.Controls.Add(Me.Label4)
        Me.SuperTabControlPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel8.Location = New System.Drawing.Point(86, 0)
        Me.SuperTabControlPanel8.Name = "SuperTabControlPanel8"
        Me.SuperTabControlPanel8.Size = New System.Drawing.Size(399, 313)
        Me.SuperTabControlPanel8.TabIndex = 0
        Me.SuperTabControlPanel8.TabItem = Me.SuperTabItem8
        '
        'optConvertToF
        '
        Me.optConvertToF.AutoSize = True
        Me.optConvertToF.Checked = True
        Me.optConvertToF.Location = New System.Drawing.Point(232, 136)
        Me.optConvertToF.Name = "optConvertToF"
        Me.optConvertToF.Size = New System.Drawing.Size(62, 17)
        Me.optConvertToF.TabIndex = 63
        Me.optConvertToF.TabStop = True
        Me.optConvertToF.Text = "فارنهایت"
        Me.optConvertToF.UseVisualStyleBackColor = True
        '
        'optConvertToC
        '
        Me.optConvertToC.AutoSize = True
        Me.optConvertToC.Location = New System.Drawing.Point(73, 135)
        Me.optConvertToC.Name = "optConvertToC"
        Me.optConvertToC.Size = New System.Drawing.Size(78, 17)
        Me.optConvertToC.TabIndex = 62
        Me.optConvertToC.Text = "سیلسیوس"
        Me.optConvertToC.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(294, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "مقدار :"
        '
        'TxtTempAnswer
        '
        Me.TxtTempAnswer.Location = New System.Drawing.Point(51, 239)
        Me.TxtTempAnswer.Name = "TxtTempAnswer"
        Me.TxtTempAnswer.ReadOnly = True
        Me.TxtTempAnswer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtTempAnswer.Size = New System.Drawing.Size(283, 21)
        Me.TxtTempAnswer.TabIndex = 60
        Me.TxtTempAnswer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnConvertTemp
        '
        Me.BtnConvertTemp.Location = New System.Drawing.Point(151, 184)
        Me.BtnConvertTemp.Name = "BtnConvertTemp"
        Me.BtnConvertTemp.Size = New System.Drawing.Size(81, 24)
        Me.BtnConvertTemp.TabIndex = 59
        Me.BtnConvertTemp.Text = "تبدیل"
        Me.BtnConvertTemp.UseVisualStyleBackColor = True
        '
        'txtConvertTemp
        '
        Me.txtConvertTemp.Location = New System.Drawing.Point(115, 49)
        Me.txtConvertTemp.Name = "txtConvertTemp"
        Me.txtConvertTemp.Size = New System.Drawing.Size(137, 21)
        Me.txtConvertTemp.TabIndex = 58
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(174, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 13)
        Me.Label4.TabIndex = 56
        Me.Label4.Text = "به :"
        '
        'SuperTabItem8
        '
        Me.SuperTabItem8.AttachedControl = Me.SuperTabControlPanel8
        Me.SuperTabItem8.GlobalItem = False
        Me.SuperTabItem8.Name = "SuperTabItem8"
        Me.SuperTabItem8.Text = "دما"
        '
        'SuperTabControlPanel7
        '
        Me.SuperTabControlPanel7.Controls.Add(Me.LblVolume_2)
        Me.SuperTabControlPanel7.Controls.Add(Me.TxtAnswerVolume)
        Me.SuperTabControlPanel7.Controls.Add(Me.BtnConvertVolume)
        Me.SuperTabControlPanel7.Controls.Add(Me.txtConvertVolume)
        Me.SuperTabControlPanel7.Controls.Add(Me.LblVolume_1)
        Me.SuperTabControlPanel7.Controls.Add(Me.LblVolume_3)
        Me.SuperTabControlPanel7.Controls.Add(Me.cboVolumeTo)
        Me.SuperTabControlPanel7.Controls.Add(Me.cboVolumeFrom)
        Me.SuperTabControlPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel7.Location = New System.Drawing.Point(86, 0)
        Me.SuperTabControlPanel7.Name = "SuperTabControlPanel7"
        Me.SuperTabControlPanel7.Size = New System.Drawing.Size(399, 313)
        Me.SuperTabControlPanel7.TabIndex = 0
        Me.SuperTabControlPanel7.TabItem = Me.SuperTabItem7
        '
        'LblVolume_2
        '
        Me.LblVolume_2.AutoSize = True
        Me.LblVolume_2.Location = New System.Drawing.Point(308, 98)
        Me.LblVolume_2.Name = "LblVolume_2"
        Me.LblVolume_2.Size = New System.Drawing.Size(39, 13)
        Me.LblVolume_2.TabIndex = 53
        Me.LblVolume_2.Text = "مقدار :"
        '
        'TxtAnswerVolume
        '
        Me.TxtAnswerVolume.Location = New System.Drawing.Point(51, 239)
        Me.TxtAnswerVolume.Name = "TxtAnswerVolume"
        Me.TxtAnswerVolume.ReadOnly = True
        Me.TxtAnswerVolume.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtAnswerVolume.Size = New System.Drawing.Size(283, 21)
        Me.TxtAnswerVolume.TabIndex = 52
        Me.TxtAnswerVolume.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnConvertVolume
        '
        Me.BtnConvertVolume.Location = New System.Drawing.Point(151, 184)
        Me.BtnConvertVolume.Name = "BtnConvertVolume"
        Me.BtnConvertVolume.Size = New System.Drawing.Size(81, 24)
        Me.BtnConvertVolume.TabIndex = 51
        Me.BtnConvertVolume.Text = "تبدیل"
        Me.BtnConvertVolume.UseVisualStyleBackColor = True
        '
        'txtConvertVolume
        '
        Me.txtConvertVolume.Location = New System.Drawing.Point(122, 90)
        Me.txtConvertVolume.Name = "txtConvertVolume"
        Me.txtConvertVolume.Size = New System.Drawing.Size(137, 21)
        Me.txtConvertVolume.TabIndex = 50
        '
        'LblVolume_1
        '
        Me.LblVolume_1.AutoSize = True
        Me.LblVolume_1.Location = New System.Drawing.Point(308, 56)
        Me.LblVolume_1.Name = "LblVolume_1"
        Me.LblVolume_1.Size = New System.Drawing.Size(21, 13)
        Me.LblVolume_1.TabIndex = 49
        Me.LblVolume_1.Text = "از :"
        '
        'LblVolume_3
        '
        Me.LblVolume_3.AutoSize = True
        Me.LblVolume_3.Location = New System.Drawing.Point(310, 133)
        Me.LblVolume_3.Name = "LblVolume_3"
        Me.LblVolume_3.Size = New System.Drawing.Size(23, 13)
        Me.LblVolume_3.TabIndex = 48
        Me.LblVolume_3.Text = "به :"
        '
        'cboVolumeTo
        '
        Me.cboVolumeTo.FormattingEnabled = True
        Me.cboVolumeTo.Items.AddRange(New Object() {"اینچ مکعب", "فوت مکعب", "یارد مکعب", "سانتیمتر مکعب", "متر مکعب"})
        Me.cboVolumeTo.Location = New System.Drawing.Point(123, 126)
        Me.cboVolumeTo.Name = "cboVolumeTo"
        Me.cboVolumeTo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cboVolumeTo.Size = New System.Drawing.Size(136, 21)
        Me.cboVolumeTo.TabIndex = 47
        '
        'cboVolumeFrom
        '
        Me.cboVolumeFrom.FormattingEnabled = True
        Me.cboVolumeFrom.Items.AddRange(New Object() {"اینچ مکعب", "فوت مکعب", "یارد مکعب", "سانتیمتر مکعب", "متر مکعب"})
        Me.cboVolumeFrom.Location = New System.Drawing.Point(123, 53)
        Me.cboVolumeFrom.Name = "cboVolumeFrom"
        Me.cboVolumeFrom.Size = New System.Drawing.Size(136, 21)
        Me.cboVolumeFrom.TabIndex = 46
        '
        'SuperTabItem7
        '
        Me.SuperTabItem7.AttachedControl = Me.SuperTabControlPanel7
        Me.SuperTabItem7.GlobalItem = False
        Me.SuperTabItem7.Name = "SuperTabItem7"
        Me.SuperTabItem7.Text = "حجم"
        '
        'SuperTabControlPanel6
        '
        Me.SuperTabControlPanel6.Controls.Add(Me.LblCapacity_2)
        Me.SuperTabControlPanel6.Controls.Add(Me.TxtAnswerCapacity)
        Me.SuperTabControlPanel6.Controls.Add(Me.BtnConvertCapacity)
        Me.SuperTabControlPanel6.Controls.Add(Me.txtConvertCapacity)
        Me.SuperTabControlPanel6.Controls.Add(Me.LblCapacity_1)
        Me.SuperTabControlPanel6.Controls.Add(Me.LblCapacity_3)
        Me.SuperTabControlPanel6.Controls.Add(Me.cboCapacityTo)
        Me.SuperTabControlPanel6.Controls.Add(Me.cboCapacityFrom)
        Me.SuperTabControlPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel6.Location = New System.Drawing.Point(86, 0)
        Me.SuperTabControlPanel6.Name = "SuperTabControlPanel6"
        Me.SuperTabControlPanel6.Size = New System.Drawing.Size(399, 313)
        Me.SuperTabControlPanel6.TabIndex = 0
        Me.SuperTabControlPanel6.TabItem = Me.SuperTabItem6
        '
        'LblCapacity_2
        '
        Me.LblCapacity_2.AutoSize = True
        Me.LblCapacity_2.Location = New System.Drawing.Point(308, 98)
        Me.LblCapacity_2.Name = "LblCapacity_2"
        Me.LblCapacity_2.Size = New System.Drawing.Size(39, 13)
        Me.LblCapacity_2.TabIndex = 45
        Me.LblCapacity_2.Text = "مقدار :"
        '
        'TxtAnswerCapacity
        '
        Me.TxtAnswerCapacity.Location = New System.Drawing.Point(51, 239)
        Me.TxtAnswerCapacity.Name = "TxtAnswerCapacity"
        Me.TxtAnswerCapacity.ReadOnly = True
        Me.TxtAnswerCapacity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtAnswerCapacity.Size = New System.Drawing.Size(283, 21)
        Me.TxtAnswerCapacity.TabIndex = 44
        Me.TxtAnswerCapacity.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnConvertCapacity
        '
        Me.BtnConvertCapacity.Location = New System.Drawing.Point(151, 184)
        Me.BtnConvertCapacity.Name = "BtnConvertCapacity"
        Me.BtnConvertCapacity.Size = New System.Drawing.Size(81, 24)
        Me.BtnConvertCapacity.TabIndex = 43
        Me.BtnConvertCapacity.Text = "تبدیل"
        Me.BtnConvertCapacity.UseVisualStyleBackColor = True
        '
        'txtConvertCapacity
        '
        Me.txtConvertCapacity.Location = New System.Drawing.Point(122, 90)
        Me.txtConvertCapacity.Name = "txtConvertCapacity"
        Me.txtConvertCapacity.Size = New System.Drawing.Size(137, 21)
        Me.txtConvertCapacity.TabIndex = 42
        '
        'LblCapacity_1
        '
        Me.LblCapacity_1.AutoSize = True
        Me.LblCapacity_1.Location = New System.Drawing.Point(308, 56)
        Me.LblCapacity_1.Name = "LblCapacity_1"
        Me.LblCapacity_1.Size = New System.Drawing.Size(21, 13)
        Me.LblCapacity_1.TabIndex = 41
        Me.LblCapacity_1.Text = "از :"
        '
        'LblCapacity_3
        '
        Me.LblCapacity_3.AutoSize = True
        Me.LblCapacity_3.Location = New System.Drawing.Point(310, 133)
        Me.LblCapacity_3.Name = "LblCapacity_3"
        Me.LblCapacity_3.Size = New System.Drawing.Size(23, 13)
        Me.LblCapacity_3.TabIndex = 40
        Me.LblCapacity_3.Text = "به :"
        '
        'cboCapacityTo
        '
        Me.cboCapacityTo.FormattingEnabled = True
        Me.cboCapacityTo.Items.AddRange(New Object() {"پاینت", "گالون", "میلی لیتر", "لیتر"})
        Me.cboCapacityTo.Location = New System.Drawing.Point(123, 126)
        Me.cboCapacityTo.Name = "cboCapacityTo"
        Me.cboCapacityTo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cboCapacityTo.Size = New System.Drawing.Size(136, 21)
        Me.cboCapacityTo.TabIndex = 39
        '
        'cboCapacityFrom
        '
        Me.cboCapacityFrom.FormattingEnabled = True
        Me.cboCapacityFrom.Items.AddRange(New Object() {"پاینت", "گالون", "میلی لیتر", "لیتر"})
        Me.cboCapacityFrom.Location = New System.Drawing.Point(123, 53)
        Me.cboCapacityFrom.Name = "cboCapacityFrom"
        Me.cboCapacityFrom.Size = New System.Drawing.Size(136, 21)
        Me.cboCapacityFrom.TabIndex = 38
        '
        'SuperTabItem6
        '
        Me.SuperTabItem6.AttachedControl = Me.SuperTabControlPanel6
        Me.SuperTabItem6.GlobalItem = False
        Me.SuperTabItem6.Name = "SuperTabItem6"
        Me.SuperTabItem6.Text = "گنجایش"
        '
        'SuperTabControlPanel5
        '
        Me.SuperTabControlPanel5.Controls.Add(Me.LblWeight_2)
        Me.SuperTabControlPanel5.Controls.Add(Me.TxtAnswerWeight)
        Me.SuperTabControlPanel5.Controls.Add(Me.BtnConvertWeight)
        Me.SuperTabControlPanel5.Controls.Add(Me.txtConvertWeight)
        Me.SuperTabControlPanel5.Controls.Add(Me.LblWeight_1)
        Me.SuperTabControlPanel5.Controls.Add(Me.LblWeight_3)
        Me.SuperTabControlPanel5.Controls.Add(Me.cboWeightTo)
        Me.SuperTabControlPanel5.Controls.Add(Me.cboWeightFrom)
        Me.SuperTabControlPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel5.Location = New System.Drawing.Point(86, 0)
        Me.SuperTabControlPanel5.Name = "SuperTabControlPanel5"
        Me.SuperTabControlPanel5.Size = New System.Drawing.Size(399, 313)
        Me.SuperTabControlPanel5.TabIndex = 0
        Me.SuperTabControlPanel5.TabItem = Me.SuperTabItem5
        '
        'LblWeight_2
        '
        Me.LblWeight_2.AutoSize = True
        Me.LblWeight_2.Location = New System.Drawing.Point(308, 98)
        Me.LblWeight_2.Name = "LblWeight_2"
        Me.LblWeight_2.Size = New System.Drawing.Size(39, 13)
        Me.LblWeight_2.TabIndex = 37
        Me.LblWeight_2.Text = "مقدار :"
        '
        'TxtAnswerWeight
        '
        Me.TxtAnswerWeight.Location = New System.Drawing.Point(51, 239)
        Me.TxtAnswerWeight.Name = "TxtAnswerWeight"
        Me.TxtAnswerWeight.ReadOnly = True
        Me.TxtAnswerWeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtAnswerWeight.Size = New System.Drawing.Size(283, 21)
        Me.TxtAnswerWeight.TabIndex = 36
        Me.TxtAnswerWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnConvertWeight
        '
        Me.BtnConvertWeight.Location = New System.Drawing.Point(151, 184)
        Me.BtnConvertWeight.Name = "BtnConvertWeight"
        Me.BtnConvertWeight.Size = New System.Drawing.Size(81, 24)
        Me.BtnConvertWeight.TabIndex = 35
        Me.BtnConvertWeight.Text = "تبدیل"
        Me.BtnConvertWeight.UseVisualStyleBackColor = True
        '
        'txtConvertWeight
        '
        Me.txtConvertWeight.Location = New System.Drawing.Point(122, 90)
        Me.txtConvertWeight.Name = "txtConvertWeight"
        Me.txtConvertWeight.Size = New System.Drawing.Size(137, 21)
        Me.txtConvertWeight.TabIndex = 34
        '
        'LblWeight_1
        '
        Me.LblWeight_1.AutoSize = True
        Me.LblWeight_1.Location = New System.Drawing.Point(308, 56)
        Me.LblWeight_1.Name = "LblWeight_1"
        Me.LblWeight_1.Size = New System.Drawing.Size(21, 13)
        Me.LblWeight_1.TabIndex = 33
        Me.LblWeight_1.Text = "از :"
        '
        'LblWeight_3
        '
        Me.LblWeight_3.AutoSize = True
        Me.LblWeight_3.Location = New System.Drawing.Point(310, 133)
        Me.LblWeight_3.Name = "LblWeight_3"
        Me.LblWeight_3.Size = New System.Drawing.Size(23, 13)
        Me.LblWeight_3.TabIndex = 32
        Me.LblWeight_3.Text = "به :"
        '
        'cboWeightTo
        '
        Me.cboWeightTo.FormattingEnabled = True
        Me.cboWeightTo.Items.AddRange(New Object() {"اونس", "پوند", "سنگ", "تن", "گرم", "کیلوگرم", "تن (متریک)"})
        Me.cboWeightTo.Location = New System.Drawing.Point(123, 126)
        Me.cboWeightTo.Name = "cboWeightTo"
        Me.cboWeightTo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cboWeightTo.Size = New System.Drawing.Size(136, 21)
        Me.cboWeightTo.TabIndex = 31
        '
        'cboWeightFrom
        '
        Me.cboWeightFrom.FormattingEnabled = True
        Me.cboWeightFrom.Items.AddRange(New Object() {"اونس", "پوند", "سنگ", "تن", "گرم", "کیلوگرم", "تن (متریک)"})
        Me.cboWeightFrom.Location = New System.Drawing.Point(123, 53)
        Me.cboWeightFrom.Name = "cboWeightFrom"
        Me.cboWeightFrom.Size = New System.Drawing.Size(136, 21)
        Me.cboWeightFrom.TabIndex = 30
        '
        'SuperTabItem5
        '
        Me.SuperTabItem5.AttachedControl = Me.SuperTabControlPanel5
        Me.SuperTabItem5.GlobalItem = False
        Me.SuperTabItem5.Name = "SuperTabItem5"
        Me.SuperTabItem5.Text = "وزن"
        '
        'SuperTabControlPanel4
        '
        Me.SuperTabControlPanel4.Controls.Add(Me.LblLength_2)
        Me.SuperTabControlPanel4.Controls.Add(Me.TxtAnswerLength)
        Me.SuperTabControlPanel4.Controls.Add(Me.BtnConvertLength)
        Me.SuperTabControlPanel4.Controls.Add(Me.txtConvertLength)
        Me.SuperTabControlPanel4.Controls.Add(Me.LblLength_1)
        Me.SuperTabControlPanel4.Controls.Add(Me.LblLength_3)
        Me.SuperTabControlPanel4.Controls.Add(Me.cboLengthTo)
        Me.SuperTabControlPanel4.Controls.Add(Me.cboLengthFrom)
        Me.SuperTabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel4.Location = New System.Drawing.Point(86, 0)
        Me.SuperTabControlPanel4.Name = "SuperTabControlPanel4"
        Me.SuperTabControlPanel4.Size = New System.Drawing.Size(399, 313)
        Me.SuperTabControlPanel4.TabIndex = 0
        Me.SuperTabControlPanel4.TabItem = Me.SuperTabItem4
        '
        'LblLength_2
        '
        Me.LblLength_2.AutoSize = True
        Me.LblLength_2.Location = New System.Drawing.Point(308, 98)
        Me.LblLength_2.Name = "LblLength_2"
        Me.LblLength_2.Size = New System.Drawing.Size(39, 13)
        Me.LblLength_2.TabIndex = 29
        Me.LblLength_2.Text = "مقدار :"
        '
        'TxtAnswerLength
        '
        Me.TxtAnswerLength.Location = New System.Drawing.Point(51, 239)
        Me.TxtAnswerLength.Name = "TxtAnswerLength"
        Me.TxtAnswerLength.ReadOnly = True
        Me.TxtAnswerLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtAnswerLength.Size = New System.Drawing.Size(283, 21)
        Me.TxtAnswerLength.TabIndex = 28
        Me.TxtAnswerLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnConvertLength
        '
        Me.BtnConvertLength.Location = New System.Drawing.Point(151, 184)
        Me.BtnConvertLength.Name = "BtnConvertLength"
        Me.BtnConvertLength.Size = New System.Drawing.Size(81, 24)
        Me.BtnConvertLength.TabIndex = 27
        Me.BtnConvertLength.Text = "تبدیل"
        Me.BtnConvertLength.UseVisualStyleBackColor = True
        '
        'txtConvertLength
        '
        Me.txtConvertLength.Location = New System.Drawing.Point(122, 90)
        Me.txtConvertLength.Name = "txtConvertLength"
        Me.txtConvertLength.Size = New System.Drawing.Size(137, 21)
        Me.txtConvertLength.TabIndex = 26
        '
        'LblLength_1
        '
        Me.LblLength_1.AutoSize = True
        Me.LblLength_1.Location = New System.Drawing.Point(308, 56)
        Me.LblLength_1.Name = "LblLength_1"
        Me.LblLength_1.Size = New System.Drawing.Size(21, 13)
        Me.LblLength_1.TabIndex = 25
        Me.LblLength_1.Text = "از :"
        '
        'LblLength_3
        '
        Me.LblLength_3.AutoSize = True
        Me.LblLength_3.Location = New System.Drawing.Point(310, 133)
        Me.LblLength_3.Name = "LblLength_3"
        Me.LblLength_3.Size = New System.Drawing.Size(23, 13)
        Me.LblLength_3.TabIndex = 24
        Me.LblLength_3.Text = "به :"
        '
        'cboLengthTo
        '
        Me.cboLengthTo.FormattingEnabled = True
        Me.cboLengthTo.Items.AddRange(New Object() {"اینچ", "فوت", "یارد", "مایل", "میلیمتر", "سانتیمتر", "متر", "کیلومتر"})
        Me.cboLengthTo.Location = New System.Drawing.Point(123, 126)
        Me.cboLengthTo.Name = "cboLengthTo"
        Me.cboLengthTo.Size = New System.Drawing.Size(136, 21)
        Me.cboLengthTo.TabIndex = 23
        '
        'cboLengthFrom
        '
        Me.cboLengthFrom.FormattingEnabled = True
        Me.cboLengthFrom.Items.AddRange(New Object() {"اینچ", "فوت", "یارد", "مایل", "میلیمتر", "سانتیمتر", "متر", "کیلومتر"})
        Me.cboLengthFrom.Location = New System.Drawing.Point(123, 53)
        Me.cboLengthFrom.Name = "cboLengthFrom"
        Me.cboLengthFrom.Size = New System.Drawing.Size(136, 21)
        Me.cboLengthFrom.TabIndex = 22
        '
        'SuperTabItem4
        '
        Me.SuperTabItem4.AttachedControl = Me.SuperTabControlPanel4
        Me.SuperTabItem4.GlobalItem = False
        Me.SuperTabItem4.Name = "SuperTabItem4"
        Me.SuperTabItem4.Text = "طول"
        '
        'SuperTabControlPanel2
        '
        Me.SuperTabControlPanel2.Controls.Add(Me.LBlArea_2)
        Me.SuperTabControlPanel2.Controls.Add(Me.TxtAnswerArea)
        Me.SuperTabControlPanel2.Controls.Add(Me.BtnConvertArea)
        Me.SuperTabControlPanel2.Controls.Add(Me.txtConvertArea)
        Me.SuperTabControlPanel2.Controls.Add(Me.LBlArea_1)
        Me.SuperTabControlPanel2.Controls.Add(Me.LBlArea_3)
        Me.SuperTabControlPanel2.Controls.Add(Me.cboAreaTo)
        Me.SuperTabControlPanel2.Controls.Add(Me.cboAreaFrom)
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Location = New System.Drawing.Point(86, 0)
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.Size = New System.Drawing.Size(399, 313)
        Me.SuperTabControlPanel2.TabIndex = 2
        Me.SuperTabControlPanel2.TabItem = Me.SuperTabItem2
        '
        'LBlArea_2
        '
        Me.LBlArea_2.AutoSize = True
        Me.LBlArea_2.Location = New System.Drawing.Point(313, 84)
        Me.LBlArea_2.Name = "LBlArea_2"
        Me.LBlArea_2.Size = New System.Drawing.Size(39, 13)
        Me.LBlArea_2.TabIndex = 21
        Me.LBlArea_2.Text = "مقدار :"
        '
        'TxtAnswerArea
        '
        Me.TxtAnswerArea.Location = New System.Drawing.Point(56, 225)
        Me.TxtAnswerArea.Name = "TxtAnswerArea"
        Me.TxtAnswerArea.ReadOnly = True
        Me.TxtAnswerArea.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtAnswerArea.Size = New System.Drawing.Size(283, 21)
        Me.TxtAnswerArea.TabIndex = 20
        Me.TxtAnswerArea.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnConvertArea
        '
        Me.BtnConvertArea.Location = New System.Drawing.Point(156, 170)
        Me.BtnConvertArea.Name = "BtnConvertArea"
        Me.BtnConvertArea.Size = New System.Drawing.Size(81, 24)
        Me.BtnConvertArea.TabIndex = 19
        Me.BtnConvertArea.Text = "تبدیل"
        Me.BtnConvertArea.UseVisualStyleBackColor = True
        '
        'txtConvertArea
        '
        Me.txtConvertArea.Location = New System.Drawing.Point(127, 76)
        Me.txtConvertArea.Name = "txtConvertArea"
        Me.txtConvertArea.Size = New System.Drawing.Size(137, 21)
        Me.txtConvertArea.TabIndex = 18
        '
        'LBlArea_1
        '
        Me.LBlArea_1.AutoSize = True
    End Sub
End Class
