' Declares the main window as a partial Form whose fields hold the controls it shows. The fields
' include matching sets of input boxes, from and to combo boxes, convert buttons, labels and
' answer boxes named for area, length, weight, capacity and volume, plus a temperature set, two
' group boxes with their own text boxes and radio buttons, a DevComponents DotNetBar ribbon, a
' picture panel and a city search set with a grid. Every control field is Friend WithEvents, so
' event handlers in other parts of this partial class can attach through Handles clauses. Visual
' Basic reattaches those handlers whenever one of these fields is assigned a new control. The
' DesignerGenerated attribute marks the layout as owned by the Windows Forms designer.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The area set has a convert button, an input box, three labels and from and to combo boxes,
    ''' and the four sets after it repeat that pattern.
    ''' </summary>
    Friend WithEvents BtnConvertArea As System.Windows.Forms.Button
    Friend WithEvents txtConvertArea As System.Windows.Forms.TextBox
    Friend WithEvents LBlArea_1 As System.Windows.Forms.Label
    Friend WithEvents LBlArea_3 As System.Windows.Forms.Label
    Friend WithEvents cboAreaTo As System.Windows.Forms.ComboBox
    Friend WithEvents cboAreaFrom As System.Windows.Forms.ComboBox
    Friend WithEvents LBlArea_2 As System.Windows.Forms.Label
    Friend WithEvents LblLength_2 As System.Windows.Forms.Label
    Friend WithEvents TxtAnswerLength As System.Windows.Forms.TextBox
    Friend WithEvents BtnConvertLength As System.Windows.Forms.Button
    Friend WithEvents txtConvertLength As System.Windows.Forms.TextBox
    Friend WithEvents LblLength_1 As System.Windows.Forms.Label
    Friend WithEvents LblLength_3 As System.Windows.Forms.Label
    Friend WithEvents cboLengthTo As System.Windows.Forms.ComboBox
    Friend WithEvents cboLengthFrom As System.Windows.Forms.ComboBox
    Friend WithEvents LblWeight_2 As System.Windows.Forms.Label
    Friend WithEvents TxtAnswerWeight As System.Windows.Forms.TextBox
    Friend WithEvents BtnConvertWeight As System.Windows.Forms.Button
    Friend WithEvents txtConvertWeight As System.Windows.Forms.TextBox
    Friend WithEvents LblWeight_1 As System.Windows.Forms.Label
    Friend WithEvents LblWeight_3 As System.Windows.Forms.Label
    Friend WithEvents cboWeightTo As System.Windows.Forms.ComboBox
    Friend WithEvents cboWeightFrom As System.Windows.Forms.ComboBox
    Friend WithEvents LblCapacity_2 As System.Windows.Forms.Label
    Friend WithEvents TxtAnswerCapacity As System.Windows.Forms.TextBox
    Friend WithEvents BtnConvertCapacity As System.Windows.Forms.Button
    Friend WithEvents txtConvertCapacity As System.Windows.Forms.TextBox
    Friend WithEvents LblCapacity_1 As System.Windows.Forms.Label
    Friend WithEvents LblCapacity_3 As System.Windows.Forms.Label
    Friend WithEvents cboCapacityTo As System.Windows.Forms.ComboBox
    Friend WithEvents cboCapacityFrom As System.Windows.Forms.ComboBox
    Friend WithEvents LblVolume_2 As System.Windows.Forms.Label
    Friend WithEvents TxtAnswerVolume As System.Windows.Forms.TextBox
    Friend WithEvents BtnConvertVolume As System.Windows.Forms.Button
    Friend WithEvents txtConvertVolume As System.Windows.Forms.TextBox
    Friend WithEvents LblVolume_1 As System.Windows.Forms.Label
    Friend WithEvents LblVolume_3 As System.Windows.Forms.Label
    Friend WithEvents cboVolumeTo As System.Windows.Forms.ComboBox
    Friend WithEvents cboVolumeFrom As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The temperature set uses these two radio buttons where the other sets use a pair of from and
    ''' to combo boxes.
    ''' </summary>
    Friend WithEvents optConvertToF As System.Windows.Forms.RadioButton
    Friend WithEvents optConvertToC As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtTempAnswer As System.Windows.Forms.TextBox
    Friend WithEvents BtnConvertTemp As System.Windows.Forms.Button
    Friend WithEvents txtConvertTemp As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' These controls share the GHamari name, and RadioBtn_ReduceDay and RadioBtn_AddDay are a pair
    ''' of choices declared alongside day, month and year boxes.
    ''' </summary>
    Friend WithEvents GroupBox_GHamariSetting As System.Windows.Forms.GroupBox
    Friend WithEvents LblBack_GHamariSetting As System.Windows.Forms.Label
    Friend WithEvents LblComment_Ghamari As System.Windows.Forms.Label
    Friend WithEvents TxtDayGh As System.Windows.Forms.TextBox
    Friend WithEvents TxtMonthGh As System.Windows.Forms.TextBox
    Friend WithEvents TxtYearGH As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RadioBtn_ReduceDay As System.Windows.Forms.RadioButton
    Friend WithEvents RadioBtn_AddDay As System.Windows.Forms.RadioButton
    Friend WithEvents TxtSetting_GH As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox_WallManage As System.Windows.Forms.GroupBox
    Friend WithEvents LblBack_WallManage As System.Windows.Forms.Label
    ''' <summary>
    ''' The ribbon, ribbon bar, tab and button item types come from the DevComponents DotNetBar
    ''' library, so the project must reference that assembly for this form to build.
    ''' </summary>
    Friend WithEvents RibbonControlPicM As DevComponents.DotNetBar.RibbonControl
    Friend WithEvents RibbonPanel1 As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents RibbonBarAdd As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents RibbonPanel2 As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents RibbonTabApplication As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents RibbonTabSetting As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents QatCustomizeItem1 As DevComponents.DotNetBar.QatCustomizeItem
    Friend WithEvents PnlBackPic As System.Windows.Forms.Panel
    Friend WithEvents LblS As System.Windows.Forms.Label
    Friend WithEvents PicDesk As System.Windows.Forms.PictureBox
    Friend WithEvents LblM As System.Windows.Forms.Label
    Friend WithEvents LblH As System.Windows.Forms.Label
    Friend WithEvents LblFullTime As System.Windows.Forms.Label
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SuperTabItem17 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents GroupP_CodeProvince As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents RibbonBarCityCode As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Lbl_CodeCitySearch As System.Windows.Forms.Label
    Friend WithEvents Lbl_CityName As System.Windows.Forms.Label
    Friend WithEvents Txt_CityCodes As System.Windows.Forms.TextBox
    Friend WithEvents Txt_CityName As System.Windows.Forms.TextBox
    ''' <summary>
    ''' DgvCode is a DotNetBar DataGridViewX rather than a plain DataGridView, and it sits with the
    ''' city name, code and province text boxes and their labels.
    ''' </summary>
    Friend WithEvents DgvCode As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents Lbl_ProvinceCitySearch As System.Windows.Forms.Label
    Friend WithEvents Txt_CityProvince As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Allowed is Public and starts as False until some code sets it, and any code holding a
    ''' reference to this form can read or change it.
    ''' </summary>
    Public Allowed As Boolean

    ''' <summary>
    ''' lvItem starts as Nothing and stays that way until some code assigns a ListViewItem to it.
    ''' </summary>
    Private lvItem As ListViewItem

    ''' <summary>
    ''' Because frmprogress is typed as Object, any member call on it is late-bound and resolved at
    ''' run time, which Visual Basic permits only with Option Strict Off, and it starts as Nothing.
    ''' </summary>
    Private frmprogress As Object
End Class
