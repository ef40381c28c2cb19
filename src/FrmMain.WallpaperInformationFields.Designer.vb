Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls

Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents cbListViewCombo As System.Windows.Forms.ComboBox
    Friend WithEvents lvWallPapers As System.Windows.Forms.ListView
    Friend WithEvents RibbonBarImage As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents RibbonBarDelete As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents BtnDeleteAll As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BtnAdd As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonPanel3 As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents RibbonTabHelp As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents BtnSet As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents BtnDelete As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonBarEnabled As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ChkPicMEnable As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ChkPicMRandom As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents RibbonBarSetTime As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents Txt_H As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents LabelItem3 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents Txt_M As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents LabelItem4 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents Txt_S As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents RibbonBarHelp As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents LabelItem7 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents RibbonBarTimes As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents LabelItemTime As DevComponents.DotNetBar.LabelItem
    Friend WithEvents RibbonBarNote As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents LabelItem5 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ExpandablePanel1 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents dialogWallPapers As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ListView_thumb As System.Windows.Forms.ListView
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox_Information As System.Windows.Forms.GroupBox
    Friend WithEvents LblBack_Information As System.Windows.Forms.Label
    Friend WithEvents SuperTabControl1 As DevComponents.DotNetBar.SuperTabControl
    Friend WithEvents SuperTabControlPanel9 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents PanelInfo_Messenger As System.Windows.Forms.Panel
    Friend WithEvents SuperTabItem9 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents LblInfo_Messenger As System.Windows.Forms.Label
    Friend WithEvents SuperTabControlPanel10 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents PanelInfo_Emam As System.Windows.Forms.Panel
    Friend WithEvents SuperTabItem10 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel13 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents LblInfo_Shamsi As System.Windows.Forms.Label
    Friend WithEvents SuperTabItem13 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel11 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents LblInfo_Miladi As System.Windows.Forms.Label
    Friend WithEvents SuperTabItem11 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents LblInfo_Emam As System.Windows.Forms.Label
    Friend WithEvents SuperTabControlPanel12 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents LblInfo_Ghamari As System.Windows.Forms.Label
    Friend WithEvents SuperTabItem12 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel14 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem14 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents LblInfo_ShamsiName As System.Windows.Forms.Label
    Friend WithEvents SuperTabControlPanel15 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents PanelInfo_DoaDays As System.Windows.Forms.Panel
    Friend WithEvents SuperTabItem15 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents LblInfo_DoaDays As DevComponents.DotNetBar.LabelX
    Friend WithEvents SuperTabControlPanel16 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents PanelInfo_AhadisNoroz As System.Windows.Forms.Panel
    Friend WithEvents LblInfo_Ahadisnoroz As DevComponents.DotNetBar.LabelX
End Class
