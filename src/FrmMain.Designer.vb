Partial Class FrmMain
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.PanelTop = New System.Windows.Forms.Panel
        Me.ReflectLBLOClock = New DevComponents.DotNetBar.Controls.ReflectionLabel
        Me.LblAzan_Up = New System.Windows.Forms.Label
        Me.LblFasl_Tol = New System.Windows.Forms.Label
        Me.LblToNewYear_Up = New System.Windows.Forms.Label
        Me.LblAnimal_Up = New System.Windows.Forms.Label
        Me.PictureSeason = New System.Windows.Forms.PictureBox
        Me.PicAnimal = New System.Windows.Forms.PictureBox
        Me.LblBack_TopPanel = New System.Windows.Forms.Label
        Me.PanelTool = New System.Windows.Forms.Panel
        Me.LblToday_Tol = New System.Windows.Forms.Label
        Me.GroupBox_Calendar = New System.Windows.Forms.GroupBox
        Me.PanelTommorow = New System.Windows.Forms.Panel
        Me.LblZekr_Tom = New System.Windows.Forms.Label
        Me.PicEvent_Tomorrow = New DevComponents.DotNetBar.Controls.ReflectionImage
        Me.Pic_Holiday_Tom = New System.Windows.Forms.PictureBox
        Me.LblTitle_Tomorrow = New System.Windows.Forms.Label
        Me.Lbl_N_Tom = New System.Windows.Forms.Label
        Me.LblEvent_Tom = New System.Windows.Forms.Label
        Me.LblMiladi_Tom = New System.Windows.Forms.Label
        Me.LblGH_Tom = New System.Windows.Forms.Label
        Me.LblSH_Tom = New System.Windows.Forms.Label
        Me.LblFullSH_Tom = New System.Windows.Forms.Label
        Me.LblBack_TommorowPane = New System.Windows.Forms.Label
        Me.PanelToday = New System.Windows.Forms.Panel
        Me.BtnHadis = New System.Windows.Forms.Button
        Me.LblHadis = New System.Windows.Forms.Label
        Me.PicEvent = New DevComponents.DotNetBar.Controls.ReflectionImage
        Me.Pic_Holiday = New System.Windows.Forms.PictureBox
        Me.LblTitle_today = New System.Windows.Forms.Label
        Me.Lbl_N = New System.Windows.Forms.Label
        Me.LblGHDate = New System.Windows.Forms.Label
        Me.LblEvent = New System.Windows.Forms.Label
        Me.LblMiladiDate = New System.Windows.Forms.Label
        Me.LblZekr = New System.Windows.Forms.Label
        Me.LblSHDate = New System.Windows.Forms.Label
        Me.LblKabise = New System.Windows.Forms.Label
        Me.LblFullDate = New System.Windows.Forms.Label
        Me.LblBack_TodayPane = New System.Windows.Forms.Label
        Me.LblBack_Calendar = New System.Windows.Forms.Label
        Me.BubbleBarDown = New DevComponents.DotNetBar.BubbleBar
        Me.BarTabMain = New DevComponents.DotNetBar.BubbleBarTab(Me.components)
        Me.BubbleBtn_Calendar = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleBtn_Search = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleBtn_Owghat = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleBtn_GHSetting = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleBtn_Gadget = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleBtn_About = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleBtn_Help = New DevComponents.DotNetBar.BubbleButton
        Me.BarTabApplication = New DevComponents.DotNetBar.BubbleBarTab(Me.components)
        Me.BubbleBtn_Convert = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleBtn_PicM = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleBtn_MonthCAl = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleBtn_Phone = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleBtn_Information = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleBtn_EditEvent = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleBtn_Alert = New DevComponents.DotNetBar.BubbleButton
        Me.Pic_H = New System.Windows.Forms.PictureBox
        Me.Pic_NH = New System.Windows.Forms.PictureBox
        Me.PicAnimal12 = New System.Windows.Forms.PictureBox
        Me.PicAnimal11 = New System.Windows.Forms.PictureBox
        Me.PicAnimal10 = New System.Windows.Forms.PictureBox
        Me.PicAnimal9 = New System.Windows.Forms.PictureBox
        Me.PicAnimal8 = New System.Windows.Forms.PictureBox
        Me.PicAnimal7 = New System.Windows.Forms.PictureBox
        Me.PicAnimal6 = New System.Windows.Forms.PictureBox
        Me.PicAnimal5 = New System.Windows.Forms.PictureBox
        Me.PicAnimal4 = New System.Windows.Forms.PictureBox
        Me.PicAnimal3 = New System.Windows.Forms.PictureBox
        Me.PicAnimal2 = New System.Windows.Forms.PictureBox
        Me.PicAnimal1 = New System.Windows.Forms.PictureBox
        Me.PicSeason4 = New System.Windows.Forms.PictureBox
        Me.PicSeason3 = New System.Windows.Forms.PictureBox
        Me.PicSeason2 = New System.Windows.Forms.PictureBox
        Me.PicSeason1 = New System.Windows.Forms.PictureBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicDesk = New System.Windows.Forms.PictureBox
        Me.Pic_About_1 = New System.Windows.Forms.PictureBox
        Me.Lbl_M_Tom = New System.Windows.Forms.Label
        Me.Lbl_Gh_Tom = New System.Windows.Forms.Label
        Me.Lbl_SH_Tom = New System.Windows.Forms.Label
        Me.Lbl_M = New System.Windows.Forms.Label
        Me.Lbl_GH = New System.Windows.Forms.Label
        Me.Lbl_SH = New System.Windows.Forms.Label
        Me.Lbl_Notify = New System.Windows.Forms.Label
        Me.LblC_AZ = New System.Windows.Forms.Label
        Me.Lbl_Counter_Tom = New System.Windows.Forms.Label
        Me.Lbl_Counter = New System.Windows.Forms.Label
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox_Search = New System.Windows.Forms.GroupBox
        Me.dgvShamsi = New DevComponents.DotNetBar.Controls.DataGridViewX
        Me.Lbl_search_3 = New System.Windows.Forms.Label
        Me.Txt_search_Event = New System.Windows.Forms.TextBox
        Me.Lbl_search_2 = New System.Windows.Forms.Label
        Me.Txt_Search_Month = New System.Windows.Forms.TextBox
        Me.Lbl_Search_1 = New System.Windows.Forms.Label
        Me.Txt_Search_day = New System.Windows.Forms.TextBox
        Me.CmbLoad = New System.Windows.Forms.ComboBox
        Me.Lbl_search_4 = New System.Windows.Forms.Label
        Me.LblBack_Search = New System.Windows.Forms.Label
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.نمایشپنجرهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.نمایشرخدادوتاریخToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.فرستادنتاریخبهحافظهموقتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.مدیریتکاغذدیواریToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.حدیثیازحضرتمحمدصToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.نمایشرخدادوتاریخToolStripMenuItem = _
            New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ذکرروزToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.فرستادنتاریخبهحافظهموقتToolStripMenuItem = _
            New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.امکاناتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.مبدلToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.مدیریتکاغذدیواریToolStripMenuItem = _
            New System.Windows.Forms.ToolStripMenuItem
        Me.اطلاعاتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.دفترچهتلفنToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.تقویمماهانهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.اوقاتشرعیToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.هشدارروزانهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.تنظیماتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.تقویمماهانهToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.تنظیمماهقمریToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.شهرهااوقاتشرعیToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ویرایشگررخدادToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.آیکونکنارساعتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.جستجوToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.دربارهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.خروجToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox_Convert = New System.Windows.Forms.GroupBox
        Me.SuperTabConverter = New DevComponents.DotNetBar.SuperTabControl
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.txtCon_Date_O = New System.Windows.Forms.TextBox
        Me.BtnConvert = New System.Windows.Forms.Button
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx
        Me.Radio_To_Ghamari = New System.Windows.Forms.RadioButton
        Me.Radio_To_Miladi = New System.Windows.Forms.RadioButton
        Me.Radio_To_Shamsi = New System.Windows.Forms.RadioButton
        Me.LblConvert_2 = New System.Windows.Forms.Label
        Me.LblConvert_3 = New System.Windows.Forms.Label
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx
        Me.Radio_Of_Miladi = New System.Windows.Forms.RadioButton
        Me.Radio_Of_GHamari = New System.Windows.Forms.RadioButton
        Me.Radio_Of_Shamsi = New System.Windows.Forms.RadioButton
        Me.txtCon_Date_I = New System.Windows.Forms.MaskedTextBox
        Me.LblConvert_1 = New System.Windows.Forms.Label
        Me.SuperTabItem1 = New DevComponents.DotNetBar.SuperTabItem
        Me.SuperTabControlPanel3 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.BtnGotoClipBoard_Number = New System.Windows.Forms.Button
        Me.txtCon_Num2Letter_I = New System.Windows.Forms.TextBox
        Me.TxTCon_Num2Letter_O = New System.Windows.Forms.TextBox
        Me.BtnConvert_Num = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.SuperTabItem3 = New DevComponents.DotNetBar.SuperTabItem
        Me.SuperTabControlPanel8 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.optConvertToF = New System.Windows.Forms.RadioButton
        Me.optConvertToC = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxtTempAnswer = New System.Windows.Forms.TextBox
        Me.BtnConvertTemp = New System.Windows.Forms.Button
        Me.txtConvertTemp = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.SuperTabItem8 = New DevComponents.DotNetBar.SuperTabItem
        Me.SuperTabControlPanel7 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.LblVolume_2 = New System.Windows.Forms.Label
        Me.TxtAnswerVolume = New System.Windows.Forms.TextBox
        Me.BtnConvertVolume = New System.Windows.Forms.Button
        Me.txtConvertVolume = New System.Windows.Forms.TextBox
        Me.LblVolume_1 = New System.Windows.Forms.Label
        Me.LblVolume_3 = New System.Windows.Forms.Label
        Me.cboVolumeTo = New System.Windows.Forms.ComboBox
        Me.cboVolumeFrom = New System.Windows.Forms.ComboBox
        Me.SuperTabItem7 = New DevComponents.DotNetBar.SuperTabItem
        Me.SuperTabControlPanel6 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.LblCapacity_2 = New System.Windows.Forms.Label
        Me.TxtAnswerCapacity = New System.Windows.Forms.TextBox
        Me.BtnConvertCapacity = New System.Windows.Forms.Button
        Me.txtConvertCapacity = New System.Windows.Forms.TextBox
        Me.LblCapacity_1 = New System.Windows.Forms.Label
        Me.LblCapacity_3 = New System.Windows.Forms.Label
        Me.cboCapacityTo = New System.Windows.Forms.ComboBox
        Me.cboCapacityFrom = New System.Windows.Forms.ComboBox
        Me.SuperTabItem6 = New DevComponents.DotNetBar.SuperTabItem
        Me.SuperTabControlPanel5 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.LblWeight_2 = New System.Windows.Forms.Label
        Me.TxtAnswerWeight = New System.Windows.Forms.TextBox
        Me.BtnConvertWeight = New System.Windows.Forms.Button
        Me.txtConvertWeight = New System.Windows.Forms.TextBox
        Me.LblWeight_1 = New System.Windows.Forms.Label
        Me.LblWeight_3 = New System.Windows.Forms.Label
        Me.cboWeightTo = New System.Windows.Forms.ComboBox
        Me.cboWeightFrom = New System.Windows.Forms.ComboBox
        Me.SuperTabItem5 = New DevComponents.DotNetBar.SuperTabItem
        Me.SuperTabControlPanel4 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.LblLength_2 = New System.Windows.Forms.Label
        Me.TxtAnswerLength = New System.Windows.Forms.TextBox
        Me.BtnConvertLength = New System.Windows.Forms.Button
        Me.txtConvertLength = New System.Windows.Forms.TextBox
        Me.LblLength_1 = New System.Windows.Forms.Label
        Me.LblLength_3 = New System.Windows.Forms.Label
        Me.cboLengthTo = New System.Windows.Forms.ComboBox
        Me.cboLengthFrom = New System.Windows.Forms.ComboBox
        Me.SuperTabItem4 = New DevComponents.DotNetBar.SuperTabItem
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.LBlArea_2 = New System.Windows.Forms.Label
        Me.TxtAnswerArea = New System.Windows.Forms.TextBox
        Me.BtnConvertArea = New System.Windows.Forms.Button
        Me.txtConvertArea = New System.Windows.Forms.TextBox
        Me.LBlArea_1 = New System.Windows.Forms.Label
        Me.LBlArea_3 = New System.Windows.Forms.Label
        Me.cboAreaTo = New System.Windows.Forms.ComboBox
        Me.cboAreaFrom = New System.Windows.Forms.ComboBox
        Me.SuperTabItem2 = New DevComponents.DotNetBar.SuperTabItem
        Me.LblBack_Convert = New System.Windows.Forms.Label
        Me.GroupBox_GHamariSetting = New System.Windows.Forms.GroupBox
        Me.TxtDayGh = New System.Windows.Forms.TextBox
        Me.TxtMonthGh = New System.Windows.Forms.TextBox
        Me.TxtYearGH = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.RadioBtn_ReduceDay = New System.Windows.Forms.RadioButton
        Me.RadioBtn_AddDay = New System.Windows.Forms.RadioButton
        Me.TxtSetting_GH = New System.Windows.Forms.TextBox
        Me.LblComment_Ghamari = New System.Windows.Forms.Label
        Me.LblBack_GHamariSetting = New System.Windows.Forms.Label
        Me.GroupBox_WallManage = New System.Windows.Forms.GroupBox
        Me.ExpandablePanel1 = New DevComponents.DotNetBar.ExpandablePanel
        Me.ListView_thumb = New System.Windows.Forms.ListView
        Me.RibbonControlPicM = New DevComponents.DotNetBar.RibbonControl
        Me.RibbonPanel1 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonBarImage = New DevComponents.DotNetBar.RibbonBar
        Me.BtnSet = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBarDelete = New DevComponents.DotNetBar.RibbonBar
        Me.BtnDeleteAll = New DevComponents.DotNetBar.ButtonItem
        Me.LabelItem1 = New DevComponents.DotNetBar.LabelItem
        Me.BtnDelete = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBarAdd = New DevComponents.DotNetBar.RibbonBar
        Me.BtnAdd = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonPanel7 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonBarMode = New DevComponents.DotNetBar.RibbonBar
        Me.BtnCentered = New DevComponents.DotNetBar.ButtonItem
        Me.LabelItem6 = New DevComponents.DotNetBar.LabelItem
        Me.BtnTiled = New DevComponents.DotNetBar.ButtonItem
        Me.LabelItem8 = New DevComponents.DotNetBar.LabelItem
        Me.BtnStretched = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonPanel3 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonBarHelp = New DevComponents.DotNetBar.RibbonBar
        Me.LabelItem7 = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBarTimes = New DevComponents.DotNetBar.RibbonBar
        Me.LabelItemTime = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBarNote = New DevComponents.DotNetBar.RibbonBar
        Me.LabelItem5 = New DevComponents.DotNetBar.LabelItem
        Me.RibbonPanel2 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonBarSetTime = New DevComponents.DotNetBar.RibbonBar
        Me.Txt_H = New DevComponents.DotNetBar.TextBoxItem
        Me.LabelItem3 = New DevComponents.DotNetBar.LabelItem
        Me.Txt_M = New DevComponents.DotNetBar.TextBoxItem
        Me.LabelItem4 = New DevComponents.DotNetBar.LabelItem
        Me.Txt_S = New DevComponents.DotNetBar.TextBoxItem
        Me.RibbonBarEnabled = New DevComponents.DotNetBar.RibbonBar
        Me.ChkPicMEnable = New DevComponents.DotNetBar.CheckBoxItem
        Me.LabelItem2 = New DevComponents.DotNetBar.LabelItem
        Me.ChkPicMRandom = New DevComponents.DotNetBar.CheckBoxItem
        Me.RibbonTabApplication = New DevComponents.DotNetBar.RibbonTabItem
        Me.RibbonTabSetting = New DevComponents.DotNetBar.RibbonTabItem
        Me.RibbonTabHelp = New DevComponents.DotNetBar.RibbonTabItem
        Me.RibbonTabList = New DevComponents.DotNetBar.RibbonTabItem
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem
        Me.QatCustomizeItem1 = New DevComponents.DotNetBar.QatCustomizeItem
        Me.PnlBackPic = New System.Windows.Forms.Panel
        Me.LblS = New System.Windows.Forms.Label
        Me.LblM = New System.Windows.Forms.Label
        Me.LblH = New System.Windows.Forms.Label
        Me.LblFullTime = New System.Windows.Forms.Label
        Me.cbListViewCombo = New System.Windows.Forms.ComboBox
        Me.lvWallPapers = New System.Windows.Forms.ListView
        Me.LblBack_WallManage = New System.Windows.Forms.Label
        Me.dialogWallPapers = New System.Windows.Forms.OpenFileDialog
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox_Information = New System.Windows.Forms.GroupBox
        Me.SuperTabControl1 = New DevComponents.DotNetBar.SuperTabControl
        Me.SuperTabControlPanel9 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.PanelInfo_Messenger = New System.Windows.Forms.Panel
        Me.LblInfo_Messenger = New System.Windows.Forms.Label
        Me.SuperTabItem9 = New DevComponents.DotNetBar.SuperTabItem
        Me.SuperTabControlPanel17 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX
        Me.SuperTabItem17 = New DevComponents.DotNetBar.SuperTabItem
        Me.SuperTabControlPanel15 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.PanelInfo_DoaDays = New System.Windows.Forms.Panel
        Me.LblInfo_DoaDays = New DevComponents.DotNetBar.LabelX
        Me.SuperTabItem15 = New DevComponents.DotNetBar.SuperTabItem
        Me.SuperTabControlPanel16 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.PanelInfo_AhadisNoroz = New System.Windows.Forms.Panel
        Me.LblInfo_Ahadisnoroz = New DevComponents.DotNetBar.LabelX
        Me.SuperTabItem16 = New DevComponents.DotNetBar.SuperTabItem
        Me.SuperTabControlPanel12 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.LblInfo_Ghamari = New System.Windows.Forms.Label
        Me.SuperTabItem12 = New DevComponents.DotNetBar.SuperTabItem
        Me.SuperTabControlPanel13 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.LblInfo_Shamsi = New System.Windows.Forms.Label
        Me.SuperTabItem13 = New DevComponents.DotNetBar.SuperTabItem
        Me.SuperTabControlPanel10 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.PanelInfo_Emam = New System.Windows.Forms.Panel
        Me.LblInfo_Emam = New System.Windows.Forms.Label
        Me.SuperTabItem10 = New DevComponents.DotNetBar.SuperTabItem
        Me.SuperTabControlPanel11 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.LblInfo_Miladi = New System.Windows.Forms.Label
        Me.SuperTabItem11 = New DevComponents.DotNetBar.SuperTabItem
        Me.SuperTabControlPanel14 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.LblInfo_ShamsiName = New System.Windows.Forms.Label
        Me.SuperTabItem14 = New DevComponents.DotNetBar.SuperTabItem
        Me.LblBack_Information = New System.Windows.Forms.Label
        Me.GroupBox_Alert = New System.Windows.Forms.GroupBox
        Me.PanelEx_PassAlert = New DevComponents.DotNetBar.PanelEx
        Me.ReflImage_Alert = New DevComponents.DotNetBar.Controls.ReflectionImage
        Me.lblPasswordCant = New System.Windows.Forms.Label
        Me.txtPasswordSide = New System.Windows.Forms.TextBox
        Me.btnVerification = New System.Windows.Forms.Button
        Me.lblPasswordSide = New System.Windows.Forms.Label
        Me.LblAlert_1 = New DevComponents.DotNetBar.LabelX
        Me.PanelEx_Alert = New DevComponents.DotNetBar.PanelEx
        Me.btnSetPassword = New System.Windows.Forms.Button
        Me.lblPasswordAgain = New System.Windows.Forms.Label
        Me.lblPasswordText = New System.Windows.Forms.Label
        Me.txtPasswordAgain = New System.Windows.Forms.TextBox
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.rdbPasswordAnything = New System.Windows.Forms.RadioButton
        Me.rdbPasswordNo = New System.Windows.Forms.RadioButton
        Me.LblAler_1 = New System.Windows.Forms.Label
        Me.BtnAlert_ReStore = New System.Windows.Forms.Button
        Me.BtnAlert_Backup = New System.Windows.Forms.Button
        Me.BtnAlert_Remove = New System.Windows.Forms.Button
        Me.BtnAlert_Edit = New System.Windows.Forms.Button
        Me.BtnAlert_Add = New System.Windows.Forms.Button
        Me.lsvTasks = New System.Windows.Forms.ListView
        Me.clhName = New System.Windows.Forms.ColumnHeader
        Me.clhWhen = New System.Windows.Forms.ColumnHeader
        Me.clhActionType = New System.Windows.Forms.ColumnHeader
        Me.clhActionStatus = New System.Windows.Forms.ColumnHeader
        Me.LblBack_Alert = New System.Windows.Forms.Label
        Me.sfdBackup = New System.Windows.Forms.SaveFileDialog
        Me.ofdBackup = New System.Windows.Forms.OpenFileDialog
        Me.lblPasswordNote = New System.Windows.Forms.Label
        Me.erpPassword = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.GroupBox_OwghatSH = New System.Windows.Forms.GroupBox
        Me.chkAlarmPlay = New System.Windows.Forms.CheckBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.lblNSH = New System.Windows.Forms.Label
        Me.lbl_Owghta_NSH = New System.Windows.Forms.Label
        Me.Chk1Clock = New System.Windows.Forms.CheckBox
        Me.chkAlarm = New System.Windows.Forms.CheckBox
        Me.lbl_Owghta_Ex = New System.Windows.Forms.Label
        Me.lblAM = New System.Windows.Forms.Label
        Me.lblGhKh = New System.Windows.Forms.Label
        Me.lblAZ = New System.Windows.Forms.Label
        Me.lblTKh = New System.Windows.Forms.Label
        Me.lblAS = New System.Windows.Forms.Label
        Me.lbl_Owghta_AM = New System.Windows.Forms.Label
        Me.lbl_Owghta_GHKH = New System.Windows.Forms.Label
        Me.lbl_Owghta_AZ = New System.Windows.Forms.Label
        Me.lbl_Owghta_TKH = New System.Windows.Forms.Label
        Me.lbl_Owghta_AS = New System.Windows.Forms.Label
        Me.BtnSave = New System.Windows.Forms.Button
        Me.BtnMohaseb = New System.Windows.Forms.Button
        Me.Txtlongitude = New System.Windows.Forms.TextBox
        Me.Txtlatitude = New System.Windows.Forms.TextBox
        Me.lbl_Owghta_AJ = New System.Windows.Forms.Label
        Me.lbl_Owghta_TJ = New System.Windows.Forms.Label
        Me.Cmbcitys = New System.Windows.Forms.ComboBox
        Me.lbl_Owghta_City = New System.Windows.Forms.Label
        Me.Cmbprovince = New System.Windows.Forms.ComboBox
        Me.lbl_Owghta_province = New System.Windows.Forms.Label
        Me.cmbMonth = New System.Windows.Forms.ComboBox
        Me.lbl_Owghta_Month = New System.Windows.Forms.Label
        Me.cmbDays = New System.Windows.Forms.ComboBox
        Me.lbl_Owghta_Day = New System.Windows.Forms.Label
        Me.LblBack_OwghatSH = New System.Windows.Forms.Label
        Me.GroupBox_Diffrent = New System.Windows.Forms.GroupBox
        Me.Panel_Settings = New System.Windows.Forms.Panel
        Me.GroupP_Startup = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.chkStartup = New System.Windows.Forms.CheckBox
        Me.GroupP_NotifyIcon = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.Label6 = New System.Windows.Forms.Label
        Me.PanelEx5 = New DevComponents.DotNetBar.PanelEx
        Me.Label2 = New System.Windows.Forms.Label
        Me.RadioIcon_Hybrid = New System.Windows.Forms.RadioButton
        Me.RadioIcon_WDay = New System.Windows.Forms.RadioButton
        Me.PanelEx4 = New DevComponents.DotNetBar.PanelEx
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.RadioBtn_Notify4 = New System.Windows.Forms.RadioButton
        Me.RadioBtn_Notify5 = New System.Windows.Forms.RadioButton
        Me.RadioBtn_Notify6 = New System.Windows.Forms.RadioButton
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.RadioIcon_Day = New System.Windows.Forms.RadioButton
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.RadioBtn_Notify1 = New System.Windows.Forms.RadioButton
        Me.RadioBtn_Notify2 = New System.Windows.Forms.RadioButton
        Me.RadioBtn_Notify3 = New System.Windows.Forms.RadioButton
        Me.Pic_Notify1 = New System.Windows.Forms.PictureBox
        Me.Pic_Notify2 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupP_MonthCall = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.ChkB_OnTop = New System.Windows.Forms.CheckBox
        Me.Lbl_month2 = New System.Windows.Forms.Label
        Me.ChkBox_ShowBallon = New System.Windows.Forms.CheckBox
        Me.Lbl_month1 = New System.Windows.Forms.Label
        Me.GroupP_ShowBallon = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.Lbl_ShowBallon3 = New System.Windows.Forms.Label
        Me.Txt_TimeBallon = New System.Windows.Forms.TextBox
        Me.Lbl_ShowBallon2 = New System.Windows.Forms.Label
        Me.RadioBtn_ShowBallon2 = New System.Windows.Forms.RadioButton
        Me.RadioBtn_ShowBallon1 = New System.Windows.Forms.RadioButton
        Me.Lbl_ShowBallon1 = New System.Windows.Forms.Label
        Me.Panel_Information = New System.Windows.Forms.Panel
        Me.GroupP_InstallWindows = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.TXt_TimeInstall2 = New System.Windows.Forms.TextBox
        Me.TXt_TimeInstall = New System.Windows.Forms.TextBox
        Me.Btn_Install = New System.Windows.Forms.Button
        Me.LBL_Diffrent_Info_1 = New System.Windows.Forms.Label
        Me.GroupP_Connections = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.Btn_Last_Connect = New System.Windows.Forms.Button
        Me.txt_Last_COnnect = New System.Windows.Forms.TextBox
        Me.Panel_Application = New System.Windows.Forms.Panel
        Me.GroupP_CodeProvince = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.Lbl_ProvinceCitySearch = New System.Windows.Forms.Label
        Me.Txt_CityProvince = New System.Windows.Forms.TextBox
        Me.Lbl_CodeCitySearch = New System.Windows.Forms.Label
        Me.Lbl_CityName = New System.Windows.Forms.Label
        Me.Txt_CityCodes = New System.Windows.Forms.TextBox
        Me.Txt_CityName = New System.Windows.Forms.TextBox
        Me.DgvCode = New DevComponents.DotNetBar.Controls.DataGridViewX
        Me.GroupP_WeekdayN = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.Txt_WD_Date = New System.Windows.Forms.MaskedTextBox
        Me.Btnt_WD_Calculate = New System.Windows.Forms.Button
        Me.Lbl_WD_Resault = New System.Windows.Forms.Label
        Me.Lbl_WD_2 = New System.Windows.Forms.Label
        Me.Lbl_WD_1 = New System.Windows.Forms.Label
        Me.GroupP_YearName = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.ImageAnimal = New DevComponents.DotNetBar.Controls.ReflectionImage
        Me.TxtAnimal = New System.Windows.Forms.TextBox
        Me.Pic_YearName_1 = New System.Windows.Forms.PictureBox
        Me.TxtBirdDay = New System.Windows.Forms.TextBox
        Me.Lbl_YearName_1 = New System.Windows.Forms.Label
        Me.Btncalculation = New System.Windows.Forms.Button
        Me.GroupP_ShowNumDay = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.TxtCalculate_Result = New System.Windows.Forms.TextBox
        Me.Btn_Diffrent_Calculate = New System.Windows.Forms.Button
        Me.CmbMCalculate = New System.Windows.Forms.ComboBox
        Me.Lbl_DayNum_3 = New System.Windows.Forms.Label
        Me.Lbl_DayNum_2 = New System.Windows.Forms.Label
        Me.MaskedTxtMaghsad = New System.Windows.Forms.MaskedTextBox
        Me.Lbl_DayNum_1 = New System.Windows.Forms.Label
        Me.MaskedTxtMabda = New System.Windows.Forms.MaskedTextBox
        Me.RibbonDiffrent = New DevComponents.DotNetBar.RibbonControl
        Me.RibbonPanel4 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonBarCityCode = New DevComponents.DotNetBar.RibbonBar
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBarWeekDay = New DevComponents.DotNetBar.RibbonBar
        Me.BtnItemWeekDay = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBarYearName = New DevComponents.DotNetBar.RibbonBar
        Me.BtnItemYearName = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBarNumDay = New DevComponents.DotNetBar.RibbonBar
        Me.BtnItemShowNumDay = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonPanel5 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonBarWindows = New DevComponents.DotNetBar.RibbonBar
        Me.BtnItem_Connections = New DevComponents.DotNetBar.ButtonItem
        Me.LblPait_Info = New DevComponents.DotNetBar.LabelItem
        Me.BtnItem_TimeInstall = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonPanel6 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonBar4 = New DevComponents.DotNetBar.RibbonBar
        Me.BtnItem_Startup = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar3 = New DevComponents.DotNetBar.RibbonBar
        Me.BtnItem_NothfyIcon = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar2 = New DevComponents.DotNetBar.RibbonBar
        Me.BtnItem_MonthBallon = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar1 = New DevComponents.DotNetBar.RibbonBar
        Me.BtnItem_SHowBallon = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonTabItem1 = New DevComponents.DotNetBar.RibbonTabItem
        Me.RibbonTabItem2 = New DevComponents.DotNetBar.RibbonTabItem
        Me.RibbonTabItem3 = New DevComponents.DotNetBar.RibbonTabItem
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem
        Me.QatCustomizeItem2 = New DevComponents.DotNetBar.QatCustomizeItem
        Me.LblBack_Diffrent = New System.Windows.Forms.Label
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer1 = New DevComponents.DotNetBar.ItemContainer
        Me.GroupBox_About = New System.Windows.Forms.GroupBox
        Me.linkLbL_About = New System.Windows.Forms.LinkLabel
        Me.LbL_About_6 = New System.Windows.Forms.Label
        Me.Pic_About_2 = New System.Windows.Forms.PictureBox
        Me.LbL_About_5 = New System.Windows.Forms.Label
        Me.Txt_About_Email = New System.Windows.Forms.TextBox
        Me.LbL_About_4 = New System.Windows.Forms.Label
        Me.LbL_About_3 = New System.Windows.Forms.Label
        Me.LbL_About_2 = New System.Windows.Forms.Label
        Me.LbL_About_1 = New System.Windows.Forms.Label
        Me.LblBack_About = New System.Windows.Forms.Label
        Me.GroupBox_Help = New System.Windows.Forms.GroupBox
        Me.PanelHelp_1 = New System.Windows.Forms.Panel
        Me.LblHelp_1 = New System.Windows.Forms.Label
        Me.LblBack_Help = New System.Windows.Forms.Label
        Me.LblNotify = New System.Windows.Forms.Label
        Me.PanelTop.SuspendLayout()
        CType(Me.PictureSeason, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAnimal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTool.SuspendLayout()
        Me.GroupBox_Calendar.SuspendLayout()
        Me.PanelTommorow.SuspendLayout()
        CType(Me.Pic_Holiday_Tom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelToday.SuspendLayout()
        CType(Me.Pic_Holiday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BubbleBarDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_H, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_NH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAnimal12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAnimal11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAnimal10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAnimal9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAnimal8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAnimal7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAnimal6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAnimal5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAnimal4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAnimal3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAnimal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAnimal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSeason4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSeason3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSeason2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSeason1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDesk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_About_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Search.SuspendLayout()
        CType(Me.dgvShamsi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupBox_Convert.SuspendLayout()
        CType(Me.SuperTabConverter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabConverter.SuspendLayout()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        Me.SuperTabControlPanel3.SuspendLayout()
        Me.SuperTabControlPanel8.SuspendLayout()
        Me.SuperTabControlPanel7.SuspendLayout()
        Me.SuperTabControlPanel6.SuspendLayout()
        Me.SuperTabControlPanel5.SuspendLayout()
        Me.SuperTabControlPanel4.SuspendLayout()
        Me.SuperTabControlPanel2.SuspendLayout()
        Me.GroupBox_GHamariSetting.SuspendLayout()
        Me.GroupBox_WallManage.SuspendLayout()
        Me.ExpandablePanel1.SuspendLayout()
        Me.RibbonControlPicM.SuspendLayout()
        Me.RibbonPanel1.SuspendLayout()
        Me.RibbonPanel7.SuspendLayout()
        Me.RibbonPanel3.SuspendLayout()
        Me.RibbonPanel2.SuspendLayout()
        Me.PnlBackPic.SuspendLayout()
        Me.GroupBox_Information.SuspendLayout()
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControl1.SuspendLayout()
        Me.SuperTabControlPanel9.SuspendLayout()
        Me.PanelInfo_Messenger.SuspendLayout()
        Me.SuperTabControlPanel17.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuperTabControlPanel15.SuspendLayout()
        Me.PanelInfo_DoaDays.SuspendLayout()
        Me.SuperTabControlPanel16.SuspendLayout()
        Me.PanelInfo_AhadisNoroz.SuspendLayout()
        Me.SuperTabControlPanel12.SuspendLayout()
        Me.SuperTabControlPanel13.SuspendLayout()
        Me.SuperTabControlPanel10.SuspendLayout()
        Me.PanelInfo_Emam.SuspendLayout()
        Me.SuperTabControlPanel11.SuspendLayout()
        Me.SuperTabControlPanel14.SuspendLayout()
        Me.GroupBox_Alert.SuspendLayout()
        Me.PanelEx_PassAlert.SuspendLayout()
        Me.PanelEx_Alert.SuspendLayout()
        CType(Me.erpPassword, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_OwghatSH.SuspendLayout()
        Me.GroupBox_Diffrent.SuspendLayout()
        Me.Panel_Settings.SuspendLayout()
        Me.GroupP_Startup.SuspendLayout()
        Me.GroupP_NotifyIcon.SuspendLayout()
        Me.PanelEx5.SuspendLayout()
        Me.PanelEx4.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Notify1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Notify2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupP_MonthCall.SuspendLayout()
        Me.GroupP_ShowBallon.SuspendLayout()
        Me.Panel_Information.SuspendLayout()
        Me.GroupP_InstallWindows.SuspendLayout()
        Me.GroupP_Connections.SuspendLayout()
        Me.Panel_Application.SuspendLayout()
        Me.GroupP_CodeProvince.SuspendLayout()
        CType(Me.DgvCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupP_WeekdayN.SuspendLayout()
        Me.GroupP_YearName.SuspendLayout()
        CType(Me.Pic_YearName_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupP_ShowNumDay.SuspendLayout()
        Me.RibbonDiffrent.SuspendLayout()
        Me.RibbonPanel4.SuspendLayout()
        Me.RibbonPanel5.SuspendLayout()
        Me.RibbonPanel6.SuspendLayout()
        Me.GroupBox_About.SuspendLayout()
        CType(Me.Pic_About_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Help.SuspendLayout()
        Me.PanelHelp_1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelTop
        '
        Me.PanelTop.BackgroundImage = CType(resources.GetObject("PanelTop.BackgroundImage"), System.Drawing.Image)
        Me.PanelTop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelTop.Controls.Add(Me.ReflectLBLOClock)
        Me.PanelTop.Controls.Add(Me.LblAzan_Up)
        Me.PanelTop.Controls.Add(Me.LblFasl_Tol)
        Me.PanelTop.Controls.Add(Me.LblToNewYear_Up)
        Me.PanelTop.Controls.Add(Me.LblAnimal_Up)
        Me.PanelTop.Controls.Add(Me.PictureSeason)
        Me.PanelTop.Controls.Add(Me.PicAnimal)
        Me.PanelTop.Controls.Add(Me.LblBack_TopPanel)
        Me.PanelTop.Location = New System.Drawing.Point(0, 0)
        Me.PanelTop.Name = "PanelTop"
        Me.PanelTop.Size = New System.Drawing.Size(500, 69)
        Me.PanelTop.TabIndex = 3
        '
        'ReflectLBLOClock
        '
        Me.ReflectLBLOClock.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.ReflectLBLOClock.BackgroundStyle.Class = ""
        Me.ReflectLBLOClock.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectLBLOClock.Location = New System.Drawing.Point(83, 43)
        Me.ReflectLBLOClock.Name = "ReflectLBLOClock"
        Me.ReflectLBLOClock.Size = New System.Drawing.Size(94, 25)
        Me.ReflectLBLOClock.TabIndex = 32
        Me.ReflectLBLOClock.Text = "00:00:00"
        '
        'LblAzan_Up
        '
        Me.LblAzan_Up.BackColor = System.Drawing.Color.Transparent
        Me.LblAzan_Up.Location = New System.Drawing.Point(150, 9)
        Me.LblAzan_Up.Name = "LblAzan_Up"
        Me.LblAzan_Up.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblAzan_Up.Size = New System.Drawing.Size(229, 15)
        Me.LblAzan_Up.TabIndex = 31
        Me.LblAzan_Up.Text = "--------"
        Me.LblAzan_Up.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblFasl_Tol
        '
        Me.LblFasl_Tol.BackColor = System.Drawing.Color.Transparent
        Me.LblFasl_Tol.Location = New System.Drawing.Point(80, 9)
        Me.LblFasl_Tol.Name = "LblFasl_Tol"
        Me.LblFasl_Tol.Size = New System.Drawing.Size(74, 15)
        Me.LblFasl_Tol.TabIndex = 30
        Me.LblFasl_Tol.Text = "--------"
        Me.LblFasl_Tol.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblToNewYear_Up
        '
        Me.LblToNewYear_Up.BackColor = System.Drawing.Color.Transparent
        Me.LblToNewYear_Up.Location = New System.Drawing.Point(178, 44)
        Me.LblToNewYear_Up.Name = "LblToNewYear_Up"
        Me.LblToNewYear_Up.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblToNewYear_Up.Size = New System.Drawing.Size(201, 15)
        Me.LblToNewYear_Up.TabIndex = 28
        Me.LblToNewYear_Up.Text = "--------"
        Me.LblToNewYear_Up.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblAnimal_Up
        '
        Me.LblAnimal_Up.BackColor = System.Drawing.Color.Transparent
        Me.LblAnimal_Up.Location = New System.Drawing.Point(386, 9)
        Me.LblAnimal_Up.Name = "LblAnimal_Up"
        Me.LblAnimal_Up.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblAnimal_Up.Size = New System.Drawing.Size(44, 50)
        Me.LblAnimal_Up.TabIndex = 27
        Me.LblAnimal_Up.Text = "--------"
        Me.LblAnimal_Up.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureSeason
        '
        Me.PictureSeason.BackColor = System.Drawing.Color.Transparent
        Me.PictureSeason.Image = CType(resources.GetObject("PictureSeason.Image"), System.Drawing.Image)
        Me.PictureSeason.Location = New System.Drawing.Point(3, 3)
        Me.PictureSeason.Name = "PictureSeason"
        Me.PictureSeason.Size = New System.Drawing.Size(74, 59)
        Me.PictureSeason.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureSeason.TabIndex = 26
        Me.PictureSeason.TabStop = False
        '
        'PicAnimal
        '
        Me.PicAnimal.BackColor = System.Drawing.Color.Transparent
        Me.PicAnimal.Image = CType(resources.GetObject("PicAnimal.Image"), System.Drawing.Image)
        Me.PicAnimal.Location = New System.Drawing.Point(436, 2)
        Me.PicAnimal.Name = "PicAnimal"
        Me.PicAnimal.Size = New System.Drawing.Size(64, 64)
        Me.PicAnimal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicAnimal.TabIndex = 25
        Me.PicAnimal.TabStop = False
        '
        'LblBack_TopPanel
        '
        Me.LblBack_TopPanel.BackColor = System.Drawing.Color.Transparent
        Me.LblBack_TopPanel.Location = New System.Drawing.Point(0, 0)
        Me.LblBack_TopPanel.Name = "LblBack_TopPanel"
        Me.LblBack_TopPanel.Size = New System.Drawing.Size(497, 65)
        Me.LblBack_TopPanel.TabIndex = 9
        '
        'PanelTool
        '
        Me.PanelTool.BackgroundImage = CType(resources.GetObject("PanelTool.BackgroundImage"), System.Drawing.Image)
        Me.PanelTool.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelTool.Controls.Add(Me.LblToday_Tol)
        Me.PanelTool.Location = New System.Drawing.Point(0, 484)
        Me.PanelTool.Name = "PanelTool"
        Me.PanelTool.Size = New System.Drawing.Size(497, 22)
        Me.PanelTool.TabIndex = 12
        '
        'LblToday_Tol
        '
        Me.LblToday_Tol.BackColor = System.Drawing.Color.Transparent
        Me.LblToday_Tol.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblToday_Tol.Location = New System.Drawing.Point(9, 4)
        Me.LblToday_Tol.Name = "LblToday_Tol"
        Me.LblToday_Tol.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblToday_Tol.Size = New System.Drawing.Size(488, 15)
        Me.LblToday_Tol.TabIndex = 11
        Me.LblToday_Tol.Text = "--------"
        '
        'GroupBox_Calendar
        '
        Me.GroupBox_Calendar.BackgroundImage = CType(resources.GetObject("GroupBox_Calendar.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox_Calendar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox_Calendar.Controls.Add(Me.PanelTommorow)
        Me.GroupBox_Calendar.Controls.Add(Me.PanelToday)
        Me.GroupBox_Calendar.Controls.Add(Me.LblBack_Calendar)
        Me.GroupBox_Calendar.Location = New System.Drawing.Point(0, 72)
        Me.GroupBox_Calendar.Name = "GroupBox_Calendar"
        Me.GroupBox_Calendar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox_Calendar.Size = New System.Drawing.Size(497, 330)
        Me.GroupBox_Calendar.TabIndex = 4
        Me.GroupBox_Calendar.TabStop = False
        Me.GroupBox_Calendar.Text = " تقویم "
        '
        'PanelTommorow
        '
        Me.PanelTommorow.BackColor = System.Drawing.Color.Transparent
        Me.PanelTommorow.BackgroundImage = CType(resources.GetObject("PanelTommorow.BackgroundImage"), System.Drawing.Image)
        Me.PanelTommorow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelTommorow.Controls.Add(Me.LblZekr_Tom)
        Me.PanelTommorow.Controls.Add(Me.PicEvent_Tomorrow)
        Me.PanelTommorow.Controls.Add(Me.Pic_Holiday_Tom)
        Me.PanelTommorow.Controls.Add(Me.LblTitle_Tomorrow)
        Me.PanelTommorow.Controls.Add(Me.Lbl_N_Tom)
        Me.PanelTommorow.Controls.Add(Me.LblEvent_Tom)
        Me.PanelTommorow.Controls.Add(Me.LblMiladi_Tom)
        Me.PanelTommorow.Controls.Add(Me.LblGH_Tom)
        Me.PanelTommorow.Controls.Add(Me.LblSH_Tom)
        Me.PanelTommorow.Controls.Add(Me.LblFullSH_Tom)
        Me.PanelTommorow.Controls.Add(Me.LblBack_TommorowPane)
        Me.PanelTommorow.Location = New System.Drawing.Point(275, 9)
        Me.PanelTommorow.Name = "PanelTommorow"
        Me.PanelTommorow.Size = New System.Drawing.Size(221, 319)
        Me.PanelTommorow.TabIndex = 12
        '
        'LblZekr_Tom
        '
        Me.LblZekr_Tom.BackColor = System.Drawing.Color.Transparent
        Me.LblZekr_Tom.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblZekr_Tom.Location = New System.Drawing.Point(16, 249)
        Me.LblZekr_Tom.Name = "LblZekr_Tom"
        Me.LblZekr_Tom.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblZekr_Tom.Size = New System.Drawing.Size(190, 45)
        Me.LblZekr_Tom.TabIndex = 65
        Me.LblZekr_Tom.Text = "----------"
        Me.LblZekr_Tom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PicEvent_Tomorrow
        '
        '
        '
        '
        Me.PicEvent_Tomorrow.BackgroundStyle.Class = ""
        Me.PicEvent_Tomorrow.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PicEvent_Tomorrow.Image = CType(resources.GetObject("PicEvent_Tomorrow.Image"), System.Drawing.Image)
        Me.PicEvent_Tomorrow.Location = New System.Drawing.Point(158, 110)
        Me.PicEvent_Tomorrow.Name = "PicEvent_Tomorrow"
        Me.PicEvent_Tomorrow.Size = New System.Drawing.Size(48, 77)
        Me.PicEvent_Tomorrow.TabIndex = 64
        '
        'Pic_Holiday_Tom
        '
        Me.Pic_Holiday_Tom.Image = CType(resources.GetObject("Pic_Holiday_Tom.Image"), System.Drawing.Image)
        Me.Pic_Holiday_Tom.Location = New System.Drawing.Point(15, 15)
        Me.Pic_Holiday_Tom.Name = "Pic_Holiday_Tom"
        Me.Pic_Holiday_Tom.Size = New System.Drawing.Size(23, 22)
        Me.Pic_Holiday_Tom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Holiday_Tom.TabIndex = 62
        Me.Pic_Holiday_Tom.TabStop = False
        '
        'LblTitle_Tomorrow
        '
        Me.LblTitle_Tomorrow.BackColor = System.Drawing.Color.Transparent
        Me.LblTitle_Tomorrow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblTitle_Tomorrow.ForeColor = System.Drawing.Color.White
        Me.LblTitle_Tomorrow.Location = New System.Drawing.Point(16, 12)
        Me.LblTitle_Tomorrow.Name = "LblTitle_Tomorrow"
        Me.LblTitle_Tomorrow.Size = New System.Drawing.Size(188, 27)
        Me.LblTitle_Tomorrow.TabIndex = 61
        Me.LblTitle_Tomorrow.Text = "فردا"
        Me.LblTitle_Tomorrow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_N_Tom
        '
        Me.Lbl_N_Tom.AutoSize = True
        Me.Lbl_N_Tom.Location = New System.Drawing.Point(16, 167)
        Me.Lbl_N_Tom.Name = "Lbl_N_Tom"
        Me.Lbl_N_Tom.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Lbl_N_Tom.Size = New System.Drawing.Size(13, 13)
        Me.Lbl_N_Tom.TabIndex = 60
        Me.Lbl_N_Tom.Text = "0"
        '
        'LblEvent_Tom
        '
        Me.LblEvent_Tom.BackColor = System.Drawing.Color.Transparent
        Me.LblEvent_Tom.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblEvent_Tom.ForeColor = System.Drawing.Color.Black
        Me.LblEvent_Tom.Location = New System.Drawing.Point(20, 175)
        Me.LblEvent_Tom.Name = "LblEvent_Tom"
        Me.LblEvent_Tom.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblEvent_Tom.Size = New System.Drawing.Size(185, 74)
        Me.LblEvent_Tom.TabIndex = 59
        Me.LblEvent_Tom.Text = "هیچ رخدادی در این روز ثبت نشده است"
        Me.LblEvent_Tom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMiladi_Tom
        '
        Me.LblMiladi_Tom.BackColor = System.Drawing.Color.Transparent
        Me.LblMiladi_Tom.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblMiladi_Tom.Location = New System.Drawing.Point(20, 112)
        Me.LblMiladi_Tom.Name = "LblMiladi_Tom"
        Me.LblMiladi_Tom.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblMiladi_Tom.Size = New System.Drawing.Size(185, 28)
        Me.LblMiladi_Tom.TabIndex = 58
        Me.LblMiladi_Tom.Text = "----------"
        Me.LblMiladi_Tom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblGH_Tom
        '
        Me.LblGH_Tom.BackColor = System.Drawing.Color.Transparent
        Me.LblGH_Tom.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblGH_Tom.Location = New System.Drawing.Point(20, 84)
        Me.LblGH_Tom.Name = "LblGH_Tom"
        Me.LblGH_Tom.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblGH_Tom.Size = New System.Drawing.Size(185, 28)
        Me.LblGH_Tom.TabIndex = 57
        Me.LblGH_Tom.Text = "------------"
        Me.LblGH_Tom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblSH_Tom
        '
        Me.LblSH_Tom.BackColor = System.Drawing.Color.Transparent
        Me.InitializeTodaySearchTray()
        Me.InitializeConverter()
        Me.InitializeGhamariWallpaper()
        Me.InitializeInformationAlertsOwghat()
        Me.InitializeToolsSettings()
        Me.InitializeToolsCalculations()
        Me.InitializeAboutHelp()
    End Sub
End Class
