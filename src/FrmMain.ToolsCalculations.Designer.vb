Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeToolsCalculations()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'GroupP_CodeProvince
        '
        Me.GroupP_CodeProvince.Name = "GroupP_CodeProvince"
        Me.GroupP_CodeProvince.Size = New System.Drawing.Size(481, 194)
        '
        '
        '
        Me.GroupP_CodeProvince.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupP_CodeProvince.Style.BackColorGradientAngle = 90
        Me.GroupP_CodeProvince.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupP_CodeProvince.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_CodeProvince.Style.BorderBottomWidth = 1
        Me.GroupP_CodeProvince.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupP_CodeProvince.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_CodeProvince.Style.BorderLeftWidth = 1
        Me.GroupP_CodeProvince.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_CodeProvince.Style.BorderRightWidth = 1
        Me.GroupP_CodeProvince.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_CodeProvince.Style.BorderTopWidth = 1
        Me.GroupP_CodeProvince.Style.Class = ""
        Me.GroupP_CodeProvince.Style.CornerDiameter = 4
        Me.GroupP_CodeProvince.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupP_CodeProvince.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupP_CodeProvince.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupP_CodeProvince.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupP_CodeProvince.StyleMouseDown.Class = ""
        Me.GroupP_CodeProvince.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupP_CodeProvince.StyleMouseOver.Class = ""
        Me.GroupP_CodeProvince.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupP_CodeProvince.TabIndex = 3
        Me.GroupP_CodeProvince.Text = "کد (پیش شماره) شهر های ایران"
        Me.GroupP_CodeProvince.Visible = False
        '
        'Lbl_ProvinceCitySearch
        '
        Me.Lbl_ProvinceCitySearch.AutoSize = True
        Me.Lbl_ProvinceCitySearch.Location = New System.Drawing.Point(62, 11)
        Me.Lbl_ProvinceCitySearch.Name = "Lbl_ProvinceCitySearch"
        Me.Lbl_ProvinceCitySearch.Size = New System.Drawing.Size(55, 13)
        Me.Lbl_ProvinceCitySearch.TabIndex = 98
        Me.Lbl_ProvinceCitySearch.Text = "نام استان:"
        '
        'Txt_CityProvince
        '
        Me.Txt_CityProvince.Location = New System.Drawing.Point(36, 27)
        Me.Txt_CityProvince.Name = "Txt_CityProvince"
        Me.Txt_CityProvince.Size = New System.Drawing.Size(111, 21)
        Me.Txt_CityProvince.TabIndex = 97
        '
        'Lbl_CodeCitySearch
        '
        Me.Lbl_CodeCitySearch.AutoSize = True
        Me.Lbl_CodeCitySearch.Location = New System.Drawing.Point(216, 11)
        Me.Lbl_CodeCitySearch.Name = "Lbl_CodeCitySearch"
        Me.Lbl_CodeCitySearch.Size = New System.Drawing.Size(68, 13)
        Me.Lbl_CodeCitySearch.TabIndex = 96
        Me.Lbl_CodeCitySearch.Text = "پیش شماره :"
        '
        'Lbl_CityName
        '
        Me.Lbl_CityName.AutoSize = True
        Me.Lbl_CityName.Location = New System.Drawing.Point(368, 12)
        Me.Lbl_CityName.Name = "Lbl_CityName"
        Me.Lbl_CityName.Size = New System.Drawing.Size(52, 13)
        Me.Lbl_CityName.TabIndex = 95
        Me.Lbl_CityName.Text = "نام شهر :"
        '
        'Txt_CityCodes
        '
        Me.Txt_CityCodes.Location = New System.Drawing.Point(195, 27)
        Me.Txt_CityCodes.Name = "Txt_CityCodes"
        Me.Txt_CityCodes.Size = New System.Drawing.Size(111, 21)
        Me.Txt_CityCodes.TabIndex = 94
        '
        'Txt_CityName
        '
        Me.Txt_CityName.Location = New System.Drawing.Point(340, 27)
        Me.Txt_CityName.Name = "Txt_CityName"
        Me.Txt_CityName.Size = New System.Drawing.Size(116, 21)
        Me.Txt_CityName.TabIndex = 93
        '
        'DgvCode
        '
        Me.DgvCode.AllowUserToAddRows = False
        Me.DgvCode.BackgroundColor = System.Drawing.Color.White
        Me.DgvCode.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgvCode.DefaultCellStyle = DataGridViewCellStyle2
        Me.DgvCode.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DgvCode.HighlightSelectedColumnHeaders = False
        Me.DgvCode.Location = New System.Drawing.Point(3, 52)
        Me.DgvCode.Name = "DgvCode"
        Me.DgvCode.ReadOnly = True
        Me.DgvCode.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DgvCode.RowHeadersVisible = False
        Me.DgvCode.Size = New System.Drawing.Size(469, 119)
        Me.DgvCode.TabIndex = 92
        '
        'GroupP_WeekdayN
        '
        Me.GroupP_WeekdayN.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupP_WeekdayN.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupP_WeekdayN.Controls.Add(Me.Txt_WD_Date)
        Me.GroupP_WeekdayN.Controls.Add(Me.Btnt_WD_Calculate)
        Me.GroupP_WeekdayN.Controls.Add(Me.Lbl_WD_Resault)
        Me.GroupP_WeekdayN.Controls.Add(Me.Lbl_WD_2)
        Me.GroupP_WeekdayN.Controls.Add(Me.Lbl_WD_1)
        Me.GroupP_WeekdayN.Location = New System.Drawing.Point(4, 2)
        Me.GroupP_WeekdayN.Name = "GroupP_WeekdayN"
        Me.GroupP_WeekdayN.Size = New System.Drawing.Size(481, 194)
        '
        '
        '
        Me.GroupP_WeekdayN.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupP_WeekdayN.Style.BackColorGradientAngle = 90
        Me.GroupP_WeekdayN.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupP_WeekdayN.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_WeekdayN.Style.BorderBottomWidth = 1
        Me.GroupP_WeekdayN.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupP_WeekdayN.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_WeekdayN.Style.BorderLeftWidth = 1
        Me.GroupP_WeekdayN.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_WeekdayN.Style.BorderRightWidth = 1
        Me.GroupP_WeekdayN.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_WeekdayN.Style.BorderTopWidth = 1
        Me.GroupP_WeekdayN.Style.Class = ""
        Me.GroupP_WeekdayN.Style.CornerDiameter = 4
        Me.GroupP_WeekdayN.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupP_WeekdayN.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupP_WeekdayN.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupP_WeekdayN.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupP_WeekdayN.StyleMouseDown.Class = ""
        Me.GroupP_WeekdayN.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupP_WeekdayN.StyleMouseOver.Class = ""
        Me.GroupP_WeekdayN.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupP_WeekdayN.TabIndex = 2
        Me.GroupP_WeekdayN.Text = "چند شنبه"
        '
        'Txt_WD_Date
        '
        Me.Txt_WD_Date.Location = New System.Drawing.Point(195, 100)
        Me.Txt_WD_Date.Mask = "####/##/##"
        Me.Txt_WD_Date.Name = "Txt_WD_Date"
        Me.Txt_WD_Date.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt_WD_Date.Size = New System.Drawing.Size(89, 21)
        Me.Txt_WD_Date.TabIndex = 10
        '
        'Btnt_WD_Calculate
        '
        Me.Btnt_WD_Calculate.Location = New System.Drawing.Point(79, 98)
        Me.Btnt_WD_Calculate.Name = "Btnt_WD_Calculate"
        Me.Btnt_WD_Calculate.Size = New System.Drawing.Size(97, 23)
        Me.Btnt_WD_Calculate.TabIndex = 9
        Me.Btnt_WD_Calculate.Text = "محاسبه"
        Me.Btnt_WD_Calculate.UseVisualStyleBackColor = True
        '
        'Lbl_WD_Resault
        '
        Me.Lbl_WD_Resault.AutoSize = True
        Me.Lbl_WD_Resault.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_WD_Resault.Location = New System.Drawing.Point(218, 137)
        Me.Lbl_WD_Resault.Name = "Lbl_WD_Resault"
        Me.Lbl_WD_Resault.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Lbl_WD_Resault.Size = New System.Drawing.Size(47, 13)
        Me.Lbl_WD_Resault.TabIndex = 8
        Me.Lbl_WD_Resault.Text = "----------"
        '
        'Lbl_WD_2
        '
        Me.Lbl_WD_2.AutoSize = True
        Me.Lbl_WD_2.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_WD_2.Location = New System.Drawing.Point(295, 101)
        Me.Lbl_WD_2.Name = "Lbl_WD_2"
        Me.Lbl_WD_2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Lbl_WD_2.Size = New System.Drawing.Size(94, 13)
        Me.Lbl_WD_2.TabIndex = 6
        Me.Lbl_WD_2.Text = "تاریخ را وارد نمایید :"
        '
        'Lbl_WD_1
        '
        Me.Lbl_WD_1.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_WD_1.Location = New System.Drawing.Point(1, 23)
        Me.Lbl_WD_1.Name = "Lbl_WD_1"
        Me.Lbl_WD_1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Lbl_WD_1.Size = New System.Drawing.Size(473, 54)
        Me.Lbl_WD_1.TabIndex = 5
        Me.Lbl_WD_1.Text = "با استفاده از این بخش میتوانید متوجه شوید که تاریخی را که وارد می کنید چند شنبه ا" & _
            "ست و یا اینکه شما در چه روزی از هفته به دنیا آمده اید ، کافی است تاریخ تولد خو" & _
            "د را وارد کنید و پاسخ را ببینید ."
        '
        'GroupP_YearName
        '
        Me.GroupP_YearName.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupP_YearName.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupP_YearName.Controls.Add(Me.ImageAnimal)
        Me.GroupP_YearName.Controls.Add(Me.TxtAnimal)
        Me.GroupP_YearName.Controls.Add(Me.Pic_YearName_1)
        Me.GroupP_YearName.Controls.Add(Me.TxtBirdDay)
        Me.GroupP_YearName.Controls.Add(Me.Lbl_YearName_1)
        Me.GroupP_YearName.Controls.Add(Me.Btncalculation)
        Me.GroupP_YearName.Location = New System.Drawing.Point(4, 2)
        Me.GroupP_YearName.Name = "GroupP_YearName"
        Me.GroupP_YearName.Size = New System.Drawing.Size(481, 194)
        '
        '
        '
        Me.GroupP_YearName.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupP_YearName.Style.BackColorGradientAngle = 90
        Me.GroupP_YearName.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupP_YearName.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_YearName.Style.BorderBottomWidth = 1
        Me.GroupP_YearName.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupP_YearName.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_YearName.Style.BorderLeftWidth = 1
        Me.GroupP_YearName.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_YearName.Style.BorderRightWidth = 1
        Me.GroupP_YearName.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_YearName.Style.BorderTopWidth = 1
        Me.GroupP_YearName.Style.Class = ""
        Me.GroupP_YearName.Style.CornerDiameter = 4
        Me.GroupP_YearName.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupP_YearName.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupP_YearName.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupP_YearName.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupP_YearName.StyleMouseDown.Class = ""
        Me.GroupP_YearName.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupP_YearName.StyleMouseOver.Class = ""
        Me.GroupP_YearName.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupP_YearName.TabIndex = 1
        Me.GroupP_YearName.Text = "در چه سالی به دنیا آمده اید"
        '
        'ImageAnimal
        '
        Me.ImageAnimal.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.ImageAnimal.BackgroundStyle.Class = ""
        Me.ImageAnimal.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ImageAnimal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ImageAnimal.Location = New System.Drawing.Point(204, 27)
        Me.ImageAnimal.Name = "ImageAnimal"
        Me.ImageAnimal.Size = New System.Drawing.Size(71, 122)
        Me.ImageAnimal.TabIndex = 19
        '
        'TxtAnimal
        '
        Me.TxtAnimal.Location = New System.Drawing.Point(313, 109)
        Me.TxtAnimal.Name = "TxtAnimal"
        Me.TxtAnimal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TxtAnimal.Size = New System.Drawing.Size(100, 21)
        Me.TxtAnimal.TabIndex = 20
        Me.TxtAnimal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pic_YearName_1
        '
        Me.Pic_YearName_1.Image = CType(resources.GetObject("Pic_YearName_1.Image"), System.Drawing.Image)
        Me.Pic_YearName_1.Location = New System.Drawing.Point(7, 8)
        Me.Pic_YearName_1.Name = "Pic_YearName_1"
        Me.Pic_YearName_1.Size = New System.Drawing.Size(179, 156)
        Me.Pic_YearName_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_YearName_1.TabIndex = 15
        Me.Pic_YearName_1.TabStop = False
        '
        'TxtBirdDay
        '
        Me.TxtBirdDay.Location = New System.Drawing.Point(313, 52)
        Me.TxtBirdDay.Name = "TxtBirdDay"
        Me.TxtBirdDay.Size = New System.Drawing.Size(100, 21)
        Me.TxtBirdDay.TabIndex = 17
        Me.TxtBirdDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_YearName_1
        '
        Me.Lbl_YearName_1.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_YearName_1.Location = New System.Drawing.Point(249, 20)
        Me.Lbl_YearName_1.Name = "Lbl_YearName_1"
        Me.Lbl_YearName_1.Size = New System.Drawing.Size(218, 24)
        Me.Lbl_YearName_1.TabIndex = 16
        Me.Lbl_YearName_1.Text = "سال تولد خود را درج کنید"
        Me.Lbl_YearName_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btncalculation
        '
        Me.Btncalculation.Location = New System.Drawing.Point(313, 79)
        Me.Btncalculation.Name = "Btncalculation"
        Me.Btncalculation.Size = New System.Drawing.Size(100, 23)
        Me.Btncalculation.TabIndex = 18
        Me.Btncalculation.Text = "محاسبه"
        Me.Btncalculation.UseVisualStyleBackColor = True
        '
        'GroupP_ShowNumDay
        '
        Me.GroupP_ShowNumDay.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupP_ShowNumDay.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupP_ShowNumDay.Controls.Add(Me.TxtCalculate_Result)
        Me.GroupP_ShowNumDay.Controls.Add(Me.Btn_Diffrent_Calculate)
        Me.GroupP_ShowNumDay.Controls.Add(Me.CmbMCalculate)
        Me.GroupP_ShowNumDay.Controls.Add(Me.Lbl_DayNum_3)
        Me.GroupP_ShowNumDay.Controls.Add(Me.Lbl_DayNum_2)
        Me.GroupP_ShowNumDay.Controls.Add(Me.MaskedTxtMaghsad)
        Me.GroupP_ShowNumDay.Controls.Add(Me.Lbl_DayNum_1)
        Me.GroupP_ShowNumDay.Controls.Add(Me.MaskedTxtMabda)
        Me.GroupP_ShowNumDay.Location = New System.Drawing.Point(4, 1)
        Me.GroupP_ShowNumDay.Name = "GroupP_ShowNumDay"
        Me.GroupP_ShowNumDay.Size = New System.Drawing.Size(481, 194)
        '
        '
        '
        Me.GroupP_ShowNumDay.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupP_ShowNumDay.Style.BackColorGradientAngle = 90
        Me.GroupP_ShowNumDay.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupP_ShowNumDay.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_ShowNumDay.Style.BorderBottomWidth = 1
        Me.GroupP_ShowNumDay.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupP_ShowNumDay.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_ShowNumDay.Style.BorderLeftWidth = 1
        Me.GroupP_ShowNumDay.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_ShowNumDay.Style.BorderRightWidth = 1
        Me.GroupP_ShowNumDay.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupP_ShowNumDay.Style.BorderTopWidth = 1
        Me.GroupP_ShowNumDay.Style.Class = ""
        Me.GroupP_ShowNumDay.Style.CornerDiameter = 4
        Me.GroupP_ShowNumDay.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupP_ShowNumDay.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupP_ShowNumDay.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupP_ShowNumDay.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupP_ShowNumDay.StyleMouseDown.Class = ""
        Me.GroupP_ShowNumDay.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupP_ShowNumDay.StyleMouseOver.Class = ""
        Me.GroupP_ShowNumDay.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupP_ShowNumDay.TabIndex = 0
        Me.GroupP_ShowNumDay.Text = "روز شمار"
        Me.GroupP_ShowNumDay.Visible = False
        '
        'TxtCalculate_Result
        '
        Me.TxtCalculate_Result.Location = New System.Drawing.Point(37, 50)
        Me.TxtCalculate_Result.Name = "TxtCalculate_Result"
        Me.TxtCalculate_Result.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TxtCalculate_Result.Size = New System.Drawing.Size(123, 21)
        Me.TxtCalculate_Result.TabIndex = 13
        '
        'Btn_Diffrent_Calculate
        '
        Me.Btn_Diffrent_Calculate.Location = New System.Drawing.Point(238, 134)
        Me.Btn_Diffrent_Calculate.Name = "Btn_Diffrent_Calculate"
        Me.Btn_Diffrent_Calculate.Size = New System.Drawing.Size(95, 24)
        Me.Btn_Diffrent_Calculate.TabIndex = 12
        Me.Btn_Diffrent_Calculate.Text = "محاسبه"
        Me.Btn_Diffrent_Calculate.UseVisualStyleBackColor = True
        '
        'CmbMCalculate
        '
        Me.CmbMCalculate.FormattingEnabled = True
        Me.CmbMCalculate.Items.AddRange(New Object() {"ثانیه", "دقیقه", "ساعت", "روز", "هفته", "ماه", "سال"})
        Me.CmbMCalculate.Location = New System.Drawing.Point(233, 50)
        Me.CmbMCalculate.Name = "CmbMCalculate"
        Me.CmbMCalculate.Size = New System.Drawing.Size(109, 21)
        Me.CmbMCalculate.TabIndex = 10
        '
        'Lbl_DayNum_3
        '
        Me.Lbl_DayNum_3.AutoSize = True
        Me.Lbl_DayNum_3.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_DayNum_3.Location = New System.Drawing.Point(357, 55)
        Me.Lbl_DayNum_3.Name = "Lbl_DayNum_3"
        Me.Lbl_DayNum_3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Lbl_DayNum_3.Size = New System.Drawing.Size(81, 13)
        Me.Lbl_DayNum_3.TabIndex = 8
        Me.Lbl_DayNum_3.Text = "مبنای محاسبه :"
        '
        'Lbl_DayNum_2
        '
        Me.Lbl_DayNum_2.AutoSize = True
        Me.Lbl_DayNum_2.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_DayNum_2.Location = New System.Drawing.Point(371, 93)
        Me.Lbl_DayNum_2.Name = "Lbl_DayNum_2"
        Me.Lbl_DayNum_2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Lbl_DayNum_2.Size = New System.Drawing.Size(65, 13)
        Me.Lbl_DayNum_2.TabIndex = 6
        Me.Lbl_DayNum_2.Text = "تاریخ مقصد :"
        '
        'MaskedTxtMaghsad
        '
        Me.MaskedTxtMaghsad.Location = New System.Drawing.Point(233, 89)
        Me.MaskedTxtMaghsad.Mask = "####/##/##"
        Me.MaskedTxtMaghsad.Name = "MaskedTxtMaghsad"
        Me.MaskedTxtMaghsad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaskedTxtMaghsad.Size = New System.Drawing.Size(111, 21)
        Me.MaskedTxtMaghsad.TabIndex = 11
        '
        'Lbl_DayNum_1
        '
        Me.Lbl_DayNum_1.AutoSize = True
        Me.Lbl_DayNum_1.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_DayNum_1.Location = New System.Drawing.Point(371, 18)
        Me.Lbl_DayNum_1.Name = "Lbl_DayNum_1"
        Me.Lbl_DayNum_1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Lbl_DayNum_1.Size = New System.Drawing.Size(57, 13)
        Me.Lbl_DayNum_1.TabIndex = 7
        Me.Lbl_DayNum_1.Text = "تاریخ مبدا :"
        '
        'MaskedTxtMabda
        '
        Me.MaskedTxtMabda.Location = New System.Drawing.Point(233, 15)
        Me.MaskedTxtMabda.Mask = "####/##/##"
        Me.MaskedTxtMabda.Name = "MaskedTxtMabda"
        Me.MaskedTxtMabda.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaskedTxtMabda.Size = New System.Drawing.Size(111, 21)
        Me.MaskedTxtMabda.TabIndex = 9
        '
        'RibbonDiffrent
        '
        '
        '
        '
        Me.RibbonDiffrent.BackgroundStyle.Class = ""
        Me.RibbonDiffrent.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonDiffrent.Controls.Add(Me.RibbonPanel4)
        Me.RibbonDiffrent.Controls.Add(Me.RibbonPanel5)
        Me.RibbonDiffrent.Controls.Add(Me.RibbonPanel6)
        Me.RibbonDiffrent.Dock = System.Windows.Forms.DockStyle.Top
        Me.RibbonDiffrent.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.RibbonTabItem1, Me.RibbonTabItem2, Me.RibbonTabItem3})
        Me.RibbonDiffrent.KeyTipsFont = New System.Drawing.Font("Tahoma", 7.0!)
        Me.RibbonDiffrent.Location = New System.Drawing.Point(3, 17)
        Me.RibbonDiffrent.Name = "RibbonDiffrent"
        Me.RibbonDiffrent.Padding = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.RibbonDiffrent.QuickToolbarItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem2, Me.QatCustomizeItem2})
        Me.RibbonDiffrent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RibbonDiffrent.Size = New System.Drawing.Size(491, 116)
        Me.RibbonDiffrent.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonDiffrent.SystemText.MaximizeRibbonText = "&Maximize the Ribbon"
        Me.RibbonDiffrent.SystemText.MinimizeRibbonText = "Mi&nimize the Ribbon"
        Me.RibbonDiffrent.SystemText.QatAddItemText = "&Add to Quick Access Toolbar"
        Me.RibbonDiffrent.SystemText.QatCustomizeMenuLabel = "<b>Customize Quick Access Toolbar</b>"
        Me.RibbonDiffrent.SystemText.QatCustomizeText = "&Customize Quick Access Toolbar..."
        Me.RibbonDiffrent.SystemText.QatDialogAddButton = "&Add >>"
        Me.RibbonDiffrent.SystemText.QatDialogCancelButton = "Cancel"
        Me.RibbonDiffrent.SystemText.QatDialogCaption = "Customize Quick Access Toolbar"
        Me.RibbonDiffrent.SystemText.QatDialogCategoriesLabel = "&Choose commands from:"
        Me.RibbonDiffrent.SystemText.QatDialogOkButton = "OK"
        Me.RibbonDiffrent.SystemText.QatDialogPlacementCheckbox = "&Place Quick Access Toolbar below the Ribbon"
        Me.RibbonDiffrent.SystemText.QatDialogRemoveButton = "&Remove"
        Me.RibbonDiffrent.SystemText.QatPlaceAboveRibbonText = "&Place Quick Access Toolbar above the Ribbon"
        Me.RibbonDiffrent.SystemText.QatPlaceBelowRibbonText = "&Place Quick Access Toolbar below the Ribbon"
        Me.RibbonDiffrent.SystemText.QatRemoveItemText = "&Remove from Quick Access Toolbar"
        Me.RibbonDiffrent.TabGroupHeight = 14
        Me.RibbonDiffrent.TabIndex = 19
        '
        'RibbonPanel4
        '
        Me.RibbonPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonPanel4.Controls.Add(Me.RibbonBarCityCode)
        Me.RibbonPanel4.Controls.Add(Me.RibbonBarWeekDay)
        Me.RibbonPanel4.Controls.Add(Me.RibbonBarYearName)
        Me.RibbonPanel4.Controls.Add(Me.RibbonBarNumDay)
        Me.RibbonPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel4.Location = New System.Drawing.Point(0, 26)
        Me.RibbonPanel4.Name = "RibbonPanel4"
        Me.RibbonPanel4.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel4.Size = New System.Drawing.Size(491, 88)
        '
        '
        '
        Me.RibbonPanel4.Style.Class = ""
        Me.RibbonPanel4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonPanel4.StyleMouseDown.Class = ""
        Me.RibbonPanel4.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonPanel4.StyleMouseOver.Class = ""
        Me.RibbonPanel4.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel4.TabIndex = 1
        '
        'RibbonBarCityCode
        '
        Me.RibbonBarCityCode.AutoOverflowEnabled = True
        '
        '
        '
        Me.RibbonBarCityCode.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBarCityCode.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonBarCityCode.BackgroundStyle.Class = ""
        Me.RibbonBarCityCode.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarCityCode.ContainerControlProcessDialogKey = True
        Me.RibbonBarCityCode.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBarCityCode.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem5})
        Me.RibbonBarCityCode.Location = New System.Drawing.Point(341, 0)
        Me.RibbonBarCityCode.Name = "RibbonBarCityCode"
        Me.RibbonBarCityCode.Size = New System.Drawing.Size(119, 85)
        Me.RibbonBarCityCode.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonBarCityCode.TabIndex = 3
        Me.RibbonBarCityCode.Text = "(کد شهر ها (پیش شماره"
        '
        '
        '
        Me.RibbonBarCityCode.TitleStyle.Class = ""
        Me.RibbonBarCityCode.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonBarCityCode.TitleStyleMouseOver.Class = ""
        Me.RibbonBarCityCode.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ButtonItem5
        '
        Me.ButtonItem5.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem5.Image = CType(resources.GetObject("ButtonItem5.Image"), System.Drawing.Image)
        Me.ButtonItem5.ImagePosition = DevComponents.DotNetBar.eImagePosition.Bottom
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.SubItemsExpandWidth = 14
        Me.ButtonItem5.Text = "پیش شماره"
        '
        'RibbonBarWeekDay
        '
        Me.RibbonBarWeekDay.AutoOverflowEnabled = True
        '
        '
        '
        Me.RibbonBarWeekDay.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBarWeekDay.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonBarWeekDay.BackgroundStyle.Class = ""
        Me.RibbonBarWeekDay.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarWeekDay.ContainerControlProcessDialogKey = True
        Me.RibbonBarWeekDay.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBarWeekDay.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BtnItemWeekDay})
        Me.RibbonBarWeekDay.Location = New System.Drawing.Point(220, 0)
        Me.RibbonBarWeekDay.Name = "RibbonBarWeekDay"
        Me.RibbonBarWeekDay.Size = New System.Drawing.Size(121, 85)
        Me.RibbonBarWeekDay.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonBarWeekDay.TabIndex = 2
        Me.RibbonBarWeekDay.Text = "روز هفته ؟"
        '
        '
        '
        Me.RibbonBarWeekDay.TitleStyle.Class = ""
        Me.RibbonBarWeekDay.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonBarWeekDay.TitleStyleMouseOver.Class = ""
        Me.RibbonBarWeekDay.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'BtnItemWeekDay
        '
        Me.BtnItemWeekDay.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.BtnItemWeekDay.Image = CType(resources.GetObject("BtnItemWeekDay.Image"), System.Drawing.Image)
        Me.BtnItemWeekDay.ImagePosition = DevComponents.DotNetBar.eImagePosition.Bottom
        Me.BtnItemWeekDay.Name = "BtnItemWeekDay"
        Me.BtnItemWeekDay.SubItemsExpandWidth = 14
        Me.BtnItemWeekDay.Text = "چند شنبه ؟"
        '
        'RibbonBarYearName
        '
        Me.RibbonBarYearName.AutoOverflowEnabled = True
        '
        '
        '
        Me.RibbonBarYearName.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBarYearName.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonBarYearName.BackgroundStyle.Class = ""
        Me.RibbonBarYearName.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarYearName.ContainerControlProcessDialogKey = True
        Me.RibbonBarYearName.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBarYearName.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BtnItemYearName})
        Me.RibbonBarYearName.Location = New System.Drawing.Point(74, 0)
        Me.RibbonBarYearName.Name = "RibbonBarYearName"
        Me.RibbonBarYearName.Size = New System.Drawing.Size(146, 85)
        Me.RibbonBarYearName.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonBarYearName.TabIndex = 1
        Me.RibbonBarYearName.Text = "نام سال"
        '
        '
        '
        Me.RibbonBarYearName.TitleStyle.Class = ""
        Me.RibbonBarYearName.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonBarYearName.TitleStyleMouseOver.Class = ""
        Me.RibbonBarYearName.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'BtnItemYearName
        '
        Me.BtnItemYearName.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.BtnItemYearName.Image = CType(resources.GetObject("BtnItemYearName.Image"), System.Drawing.Image)
        Me.BtnItemYearName.ImagePosition = DevComponents.DotNetBar.eImagePosition.Bottom
        Me.BtnItemYearName.Name = "BtnItemYearName"
        Me.BtnItemYearName.SubItemsExpandWidth = 14
        Me.BtnItemYearName.Text = "در چه سالی به دنیا آمده اید"
        '
        'RibbonBarNumDay
        '
        Me.RibbonBarNumDay.AutoOverflowEnabled = True
        '
        '
        '
        Me.RibbonBarNumDay.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBarNumDay.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonBarNumDay.BackgroundStyle.Class = ""
        Me.RibbonBarNumDay.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarNumDay.ContainerControlProcessDialogKey = True
        Me.RibbonBarNumDay.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBarNumDay.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BtnItemShowNumDay})
        Me.RibbonBarNumDay.Location = New System.Drawing.Point(3, 0)
        Me.RibbonBarNumDay.Name = "RibbonBarNumDay"
        Me.RibbonBarNumDay.Size = New System.Drawing.Size(71, 85)
        Me.RibbonBarNumDay.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonBarNumDay.TabIndex = 0
        Me.RibbonBarNumDay.Text = "روز شمار"
        '
        '
        '
        Me.RibbonBarNumDay.TitleStyle.Class = ""
        Me.RibbonBarNumDay.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonBarNumDay.TitleStyleMouseOver.Class = ""
        Me.RibbonBarNumDay.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'BtnItemShowNumDay
        '
        Me.BtnItemShowNumDay.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.BtnItemShowNumDay.Image = CType(resources.GetObject("BtnItemShowNumDay.Image"), System.Drawing.Image)
        Me.BtnItemShowNumDay.ImagePosition = DevComponents.DotNetBar.eImagePosition.Bottom
        Me.BtnItemShowNumDay.Name = "BtnItemShowNumDay"
        Me.BtnItemShowNumDay.SubItemsExpandWidth = 14
        Me.BtnItemShowNumDay.Text = "شمارنده"
        '
        'RibbonPanel5
        '
        Me.RibbonPanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonPanel5.Controls.Add(Me.RibbonBarWindows)
        Me.RibbonPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel5.Location = New System.Drawing.Point(0, 0)
        Me.RibbonPanel5.Name = "RibbonPanel5"
        Me.RibbonPanel5.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel5.Size = New System.Drawing.Size(491, 114)
        '
        '
        '
        Me.RibbonPanel5.Style.Class = ""
        Me.RibbonPanel5.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonPanel5.StyleMouseDown.Class = ""
        Me.RibbonPanel5.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonPanel5.StyleMouseOver.Class = ""
        Me.RibbonPanel5.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel5.TabIndex = 2
        Me.RibbonPanel5.Visible = False
        '
        'RibbonBarWindows
        '
        Me.RibbonBarWindows.AutoOverflowEnabled = True
        '
        '
        '
        Me.RibbonBarWindows.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBarWindows.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonBarWindows.BackgroundStyle.Class = ""
        Me.RibbonBarWindows.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarWindows.ContainerControlProcessDialogKey = True
        Me.RibbonBarWindows.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBarWindows.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BtnItem_Connections, Me.LblPait_Info, Me.BtnItem_TimeInstall})
        Me.RibbonBarWindows.Location = New System.Drawing.Point(3, 0)
        Me.RibbonBarWindows.Name = "RibbonBarWindows"
        Me.RibbonBarWindows.Size = New System.Drawing.Size(206, 111)
        Me.RibbonBarWindows.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonBarWindows.TabIndex = 0
        Me.RibbonBarWindows.Text = "ویندوز"
        '
        '
        '
        Me.RibbonBarWindows.TitleStyle.Class = ""
        Me.RibbonBarWindows.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonBarWindows.TitleStyleMouseOver.Class = ""
        Me.RibbonBarWindows.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'BtnItem_Connections
        '
        Me.BtnItem_Connections.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.BtnItem_Connections.Image = CType(resources.GetObject("BtnItem_Connections.Image"), System.Drawing.Image)
        Me.BtnItem_Connections.ImagePosition = DevComponents.DotNetBar.eImagePosition.Bottom
        Me.BtnItem_Connections.Name = "BtnItem_Connections"
        Me.BtnItem_Connections.SubItemsExpandWidth = 14
        Me.BtnItem_Connections.Text = "Connection"
        '
        'LblPait_Info
        '
        Me.LblPait_Info.Name = "LblPait_Info"
        Me.LblPait_Info.Text = "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|"
        '
        'BtnItem_TimeInstall
        '
        Me.BtnItem_TimeInstall.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.BtnItem_TimeInstall.Image = CType(resources.GetObject("BtnItem_TimeInstall.Image"), System.Drawing.Image)
        Me.BtnItem_TimeInstall.ImagePosition = DevComponents.DotNetBar.eImagePosition.Bottom
        Me.BtnItem_TimeInstall.Name = "BtnItem_TimeInstall"
        Me.BtnItem_TimeInstall.SubItemsExpandWidth = 14
        Me.BtnItem_TimeInstall.Text = "تعیین زمان نصب ویندوز"
        '
        'RibbonPanel6
        '
        Me.RibbonPanel6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonPanel6.Controls.Add(Me.RibbonBar4)
        Me.RibbonPanel6.Controls.Add(Me.RibbonBar3)
        Me.RibbonPanel6.Controls.Add(Me.RibbonBar2)
        Me.RibbonPanel6.Controls.Add(Me.RibbonBar1)
        Me.RibbonPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel6.Location = New System.Drawing.Point(0, 26)
        Me.RibbonPanel6.Name = "RibbonPanel6"
        Me.RibbonPanel6.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel6.Size = New System.Drawing.Size(491, 88)
        '
        '
        '
        Me.RibbonPanel6.Style.Class = ""
        Me.RibbonPanel6.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonPanel6.StyleMouseDown.Class = ""
        Me.RibbonPanel6.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonPanel6.StyleMouseOver.Class = ""
        Me.RibbonPanel6.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel6.TabIndex = 3
        Me.RibbonPanel6.Visible = False
        '
        'RibbonBar4
        '
        Me.RibbonBar4.AutoOverflowEnabled = True
        '
        '
        '
        Me.RibbonBar4.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBar4.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonBar4.BackgroundStyle.Class = ""
        Me.RibbonBar4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar4.ContainerControlProcessDialogKey = True
        Me.RibbonBar4.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar4.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BtnItem_Startup})
        Me.RibbonBar4.Location = New System.Drawing.Point(320, 0)
        Me.RibbonBar4.Name = "RibbonBar4"
        Me.RibbonBar4.Size = New System.Drawing.Size(165, 85)
        Me.RibbonBar4.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonBar4.TabIndex = 3
        Me.RibbonBar4.Text = "اجرای برنامه"
        '
        '
        '
        Me.RibbonBar4.TitleStyle.Class = ""
        Me.RibbonBar4.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonBar4.TitleStyleMouseOver.Class = ""
        Me.RibbonBar4.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'BtnItem_Startup
        '
        Me.BtnItem_Startup.Image = CType(resources.GetObject("BtnItem_Startup.Image"), System.Drawing.Image)
        Me.BtnItem_Startup.ImagePosition = DevComponents.DotNetBar.eImagePosition.Bottom
        Me.BtnItem_Startup.Name = "BtnItem_Startup"
        Me.BtnItem_Startup.SubItemsExpandWidth = 14
        Me.BtnItem_Startup.Text = "اجرای برنامه هنگام " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "روشن شدن سیستم"
        '
        'RibbonBar3
        '
        Me.RibbonBar3.AutoOverflowEnabled = True
        '
        '
        '
        Me.RibbonBar3.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBar3.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonBar3.BackgroundStyle.Class = ""
        Me.RibbonBar3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar3.ContainerControlProcessDialogKey = True
        Me.RibbonBar3.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar3.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BtnItem_NothfyIcon})
        Me.RibbonBar3.Location = New System.Drawing.Point(198, 0)
        Me.RibbonBar3.Name = "RibbonBar3"
        Me.RibbonBar3.Size = New System.Drawing.Size(122, 85)
        Me.RibbonBar3.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonBar3.TabIndex = 2
        Me.RibbonBar3.Text = "آیکون کنار ساعت"
        '
        '
        '
        Me.RibbonBar3.TitleStyle.Class = ""
        Me.RibbonBar3.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonBar3.TitleStyleMouseOver.Class = ""
        Me.RibbonBar3.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'BtnItem_NothfyIcon
        '
        Me.BtnItem_NothfyIcon.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.BtnItem_NothfyIcon.Image = CType(resources.GetObject("BtnItem_NothfyIcon.Image"), System.Drawing.Image)
        Me.BtnItem_NothfyIcon.ImagePosition = DevComponents.DotNetBar.eImagePosition.Bottom
        Me.BtnItem_NothfyIcon.Name = "BtnItem_NothfyIcon"
        Me.BtnItem_NothfyIcon.SubItemsExpandWidth = 14
        Me.BtnItem_NothfyIcon.Text = "تغییر شکل آیکون"
        '
        'RibbonBar2
        '
        Me.RibbonBar2.AutoOverflowEnabled = True
        '
        '
        '
        Me.RibbonBar2.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBar2.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonBar2.BackgroundStyle.Class = ""
        Me.RibbonBar2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar2.ContainerControlProcessDialogKey = True
        Me.RibbonBar2.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BtnItem_MonthBallon})
        Me.RibbonBar2.Location = New System.Drawing.Point(119, 0)
        Me.RibbonBar2.Name = "RibbonBar2"
        Me.RibbonBar2.Size = New System.Drawing.Size(79, 85)
        Me.RibbonBar2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonBar2.TabIndex = 1
        Me.RibbonBar2.Text = "تقویم ماهانه"
        '
        '
        '
        Me.RibbonBar2.TitleStyle.Class = ""
        Me.RibbonBar2.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonBar2.TitleStyleMouseOver.Class = ""
        Me.RibbonBar2.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'BtnItem_MonthBallon
        '
        Me.BtnItem_MonthBallon.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.BtnItem_MonthBallon.Image = CType(resources.GetObject("BtnItem_MonthBallon.Image"), System.Drawing.Image)
        Me.BtnItem_MonthBallon.ImagePosition = DevComponents.DotNetBar.eImagePosition.Bottom
        Me.BtnItem_MonthBallon.Name = "BtnItem_MonthBallon"

    End Sub
End Class
