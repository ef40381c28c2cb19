' Partial form class that declares the controls of a calendar window (nine year buttons, next,
' today and close buttons, two picture boxes, a panel, three labels and a tooltip) together with
' the date, selection and position fields kept between calls. The constructor builds the controls
' through InitializeComponent, and Dispose releases the designer's component container before the
' base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmMonthCal
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BtnNext As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnYear3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnYear7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnYear8 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnYear9 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnYear4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnYear5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnYear6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnYear1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnYear2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SuperTooltip1 As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents Online As System.Windows.Forms.PictureBox
    Friend WithEvents Offline As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LblMonthh As System.Windows.Forms.Label
    Friend WithEvents LblDayy As System.Windows.Forms.Label
    Friend WithEvents BtnToday As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnClose As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LblWeekdayy As System.Windows.Forms.Label

#Region " Fields "
    Private gripX As Integer
    Private gripY As Integer
    Private newPoint As New Point
    Private _SelectedDay As Integer
    ''' <summary>
    ''' Both date fields are set when the form is constructed, from two separate Date.Now reads, so
    ''' across midnight they can refer to different days.
    ''' </summary>
    Private _ThisDate As Date = Date.Now
    Private _FarsiDate As String = M2S(Date.Now)


    ''' <summary>
    ''' Starts as Nothing, so any reader must check for Nothing before use.
    ''' </summary>
    Private lblToday As Label = Nothing


#End Region

#Region " Declarations "

    Dim Farsi_Month As String
    Dim Farsi_Day As String
    Dim Farsi_Year As String
    Dim Month1 As String
    Dim Year1 As String
    Dim P_Day_Today As String
    Dim P_Day_select As String
    Public SHamsi_Event As String
    Public GHamari_Event As String
    Public Miladi_Event As String


#End Region

    ''' <summary>
    ''' Field initializers run before this body, so the date fields are already set when
    ''' InitializeComponent creates the controls.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the components
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
