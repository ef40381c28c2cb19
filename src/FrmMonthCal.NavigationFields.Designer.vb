Partial Class FrmMonthCal
    Inherits System.Windows.Forms.Form

    Friend WithEvents LblDay5 As System.Windows.Forms.Label
    Friend WithEvents LblDay4 As System.Windows.Forms.Label
    Friend WithEvents LblDay3 As System.Windows.Forms.Label
    Friend WithEvents LblDay2 As System.Windows.Forms.Label
    Friend WithEvents LblDay1 As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents LBlWeekDay1 As System.Windows.Forms.Label
    Friend WithEvents LBlWeekDay2 As System.Windows.Forms.Label
    Friend WithEvents LBlWeekDay3 As System.Windows.Forms.Label
    Friend WithEvents LBlWeekDay4 As System.Windows.Forms.Label
    Friend WithEvents LBlWeekDay5 As System.Windows.Forms.Label
    Friend WithEvents LBlWeekDay6 As System.Windows.Forms.Label
    Friend WithEvents LBlWeekDay7 As System.Windows.Forms.Label
    Friend WithEvents LblDate As System.Windows.Forms.Label
    Friend WithEvents LblTest As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnNextMonth As System.Windows.Forms.Button
    Friend WithEvents btnPriorMonth As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Btn_Goto_Year As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Btn_Goto_Month As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnMonth1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnMonth2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnMonth3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnMonth4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnMonth5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnMonth6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnMonth7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnMonth8 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnMonth9 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RibbonMonth As DevComponents.DotNetBar.RibbonBarMergeContainer
    Friend WithEvents BtnMonth12 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnMonth11 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnMonth10 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RibbonYear As DevComponents.DotNetBar.RibbonBarMergeContainer
    Friend WithEvents BtnBack As DevComponents.DotNetBar.ButtonX
End Class
