Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeInformationAlertsOwghat()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        '
        'PanelInfo_Messenger
        '
        Me.PanelInfo_Messenger.AutoScroll = True
        Me.PanelInfo_Messenger.BackColor = System.Drawing.Color.Transparent
        Me.PanelInfo_Messenger.Controls.Add(Me.LblInfo_Messenger)
        Me.PanelInfo_Messenger.Location = New System.Drawing.Point(8, 6)
        Me.PanelInfo_Messenger.Name = "PanelInfo_Messenger"
        Me.PanelInfo_Messenger.Size = New System.Drawing.Size(337, 299)
        Me.PanelInfo_Messenger.TabIndex = 0
        '
        'LblInfo_Messenger
        '
        Me.LblInfo_Messenger.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblInfo_Messenger.Location = New System.Drawing.Point(9, 4)
        Me.LblInfo_Messenger.Name = "LblInfo_Messenger"
        Me.LblInfo_Messenger.Size = New System.Drawing.Size(301, 913)
        Me.LblInfo_Messenger.TabIndex = 0
        Me.LblInfo_Messenger.Text = resources.GetString("LblInfo_Messenger.Text")
        '
        'SuperTabItem9
        '
        Me.SuperTabItem9.AttachedControl = Me.SuperTabControlPanel9
        Me.SuperTabItem9.GlobalItem = False
        Me.SuperTabItem9.Name = "SuperTabItem9"
        Me.SuperTabItem9.Text = "(پیامبر اکرم (ص"
        '
        'SuperTabControlPanel17
        '
        Me.SuperTabControlPanel17.Controls.Add(Me.Panel1)
        Me.SuperTabControlPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel17.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel17.Name = "SuperTabControlPanel17"
        Me.SuperTabControlPanel17.Size = New System.Drawing.Size(343, 310)
        Me.SuperTabControlPanel17.TabIndex = 0
        Me.SuperTabControlPanel17.TabItem = Me.SuperTabItem17
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.LabelX1)
        Me.Panel1.Location = New System.Drawing.Point(3, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(337, 299)
        Me.Panel1.TabIndex = 1
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX1.Location = New System.Drawing.Point(2, 3)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(316, 7961)
        Me.LabelX1.TabIndex = 1
        Me.LabelX1.Text = resources.GetString("LabelX1.Text")
        '
        'SuperTabItem17
        '
        Me.SuperTabItem17.AttachedControl = Me.SuperTabControlPanel17
        Me.SuperTabItem17.GlobalItem = False
        Me.SuperTabItem17.Name = "SuperTabItem17"
        Me.SuperTabItem17.Text = "ارهاصات"
        '
        'SuperTabControlPanel15
        '
        Me.SuperTabControlPanel15.Controls.Add(Me.PanelInfo_DoaDays)
        Me.SuperTabControlPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel15.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel15.Name = "SuperTabControlPanel15"
        Me.SuperTabControlPanel15.Size = New System.Drawing.Size(343, 310)
        Me.SuperTabControlPanel15.TabIndex = 0
        Me.SuperTabControlPanel15.TabItem = Me.SuperTabItem15
        '
        'PanelInfo_DoaDays
        '
        Me.PanelInfo_DoaDays.AutoScroll = True
        Me.PanelInfo_DoaDays.BackColor = System.Drawing.Color.Transparent
        Me.PanelInfo_DoaDays.Controls.Add(Me.LblInfo_DoaDays)
        Me.PanelInfo_DoaDays.Location = New System.Drawing.Point(3, 7)
        Me.PanelInfo_DoaDays.Name = "PanelInfo_DoaDays"
        Me.PanelInfo_DoaDays.Size = New System.Drawing.Size(338, 296)
        Me.PanelInfo_DoaDays.TabIndex = 2
        '
        'LblInfo_DoaDays
        '
        '
        '
        '
        Me.LblInfo_DoaDays.BackgroundStyle.Class = ""
        Me.LblInfo_DoaDays.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LblInfo_DoaDays.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblInfo_DoaDays.Location = New System.Drawing.Point(3, 3)
        Me.LblInfo_DoaDays.Name = "LblInfo_DoaDays"
        Me.LblInfo_DoaDays.Size = New System.Drawing.Size(315, 1775)
        Me.LblInfo_DoaDays.TabIndex = 0
        Me.LblInfo_DoaDays.Text = resources.GetString("LblInfo_DoaDays.Text")
        '
        'SuperTabItem15
        '
        Me.SuperTabItem15.AttachedControl = Me.SuperTabControlPanel15
        Me.SuperTabItem15.GlobalItem = False
        Me.SuperTabItem15.Name = "SuperTabItem15"
        Me.SuperTabItem15.Text = "دعای ایام هفته"
        '
        'SuperTabControlPanel16
        '
        Me.SuperTabControlPanel16.Controls.Add(Me.PanelInfo_AhadisNoroz)
        Me.SuperTabControlPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel16.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel16.Name = "SuperTabControlPanel16"
        Me.SuperTabControlPanel16.Size = New System.Drawing.Size(325, 310)
        Me.SuperTabControlPanel16.TabIndex = 0
        Me.SuperTabControlPanel16.TabItem = Me.SuperTabItem16
        '
        'PanelInfo_AhadisNoroz
        '
        Me.PanelInfo_AhadisNoroz.AutoScroll = True
        Me.PanelInfo_AhadisNoroz.BackColor = System.Drawing.Color.Transparent
        Me.PanelInfo_AhadisNoroz.Controls.Add(Me.LblInfo_Ahadisnoroz)
        Me.PanelInfo_AhadisNoroz.Location = New System.Drawing.Point(4, 3)
        Me.PanelInfo_AhadisNoroz.Name = "PanelInfo_AhadisNoroz"
        Me.PanelInfo_AhadisNoroz.Size = New System.Drawing.Size(317, 304)
        Me.PanelInfo_AhadisNoroz.TabIndex = 3
        '
        'LblInfo_Ahadisnoroz
        '
        '
        '
        '
        Me.LblInfo_Ahadisnoroz.BackgroundStyle.Class = ""
        Me.LblInfo_Ahadisnoroz.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LblInfo_Ahadisnoroz.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblInfo_Ahadisnoroz.Location = New System.Drawing.Point(4, 3)
        Me.LblInfo_Ahadisnoroz.Name = "LblInfo_Ahadisnoroz"
        Me.LblInfo_Ahadisnoroz.Size = New System.Drawing.Size(293, 3663)
        Me.LblInfo_Ahadisnoroz.TabIndex = 0
        Me.LblInfo_Ahadisnoroz.Text = resources.GetString("LblInfo_Ahadisnoroz.Text")
        '
        'SuperTabItem16
        '
        Me.SuperTabItem16.AttachedControl = Me.SuperTabControlPanel16
        Me.SuperTabItem16.GlobalItem = False
        Me.SuperTabItem16.Name = "SuperTabItem16"
        Me.SuperTabItem16.Text = "احادیث و روایت پیرامون عید"
        '
        'SuperTabControlPanel12
        '
        Me.SuperTabControlPanel12.Controls.Add(Me.LblInfo_Ghamari)
        Me.SuperTabControlPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel12.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel12.Name = "SuperTabControlPanel12"
        Me.SuperTabControlPanel12.Size = New System.Drawing.Size(343, 310)
        Me.SuperTabControlPanel12.TabIndex = 0
        Me.SuperTabControlPanel12.TabItem = Me.SuperTabItem12
        '
        'LblInfo_Ghamari
        '
        Me.LblInfo_Ghamari.BackColor = System.Drawing.Color.Transparent
        Me.LblInfo_Ghamari.Location = New System.Drawing.Point(5, 3)
        Me.LblInfo_Ghamari.Name = "LblInfo_Ghamari"
        Me.LblInfo_Ghamari.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblInfo_Ghamari.Size = New System.Drawing.Size(337, 302)
        Me.LblInfo_Ghamari.TabIndex = 1
        Me.LblInfo_Ghamari.Text = resources.GetString("LblInfo_Ghamari.Text")
        Me.LblInfo_Ghamari.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SuperTabItem12
        '
        Me.SuperTabItem12.AttachedControl = Me.SuperTabControlPanel12
        Me.SuperTabItem12.GlobalItem = False
        Me.SuperTabItem12.Name = "SuperTabItem12"
        Me.SuperTabItem12.Text = "مبدا تاریخ هجری قمری"
        '
        'SuperTabControlPanel13
        '
        Me.SuperTabControlPanel13.Controls.Add(Me.LblInfo_Shamsi)
        Me.SuperTabControlPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel13.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel13.Name = "SuperTabControlPanel13"
        Me.SuperTabControlPanel13.Size = New System.Drawing.Size(333, 310)
        Me.SuperTabControlPanel13.TabIndex = 0
        Me.SuperTabControlPanel13.TabItem = Me.SuperTabItem13
        '
        'LblInfo_Shamsi
        '
        Me.LblInfo_Shamsi.BackColor = System.Drawing.Color.Transparent
        Me.LblInfo_Shamsi.Location = New System.Drawing.Point(6, 7)
        Me.LblInfo_Shamsi.Name = "LblInfo_Shamsi"
        Me.LblInfo_Shamsi.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblInfo_Shamsi.Size = New System.Drawing.Size(320, 298)
        Me.LblInfo_Shamsi.TabIndex = 1
        Me.LblInfo_Shamsi.Text = resources.GetString("LblInfo_Shamsi.Text")
        Me.LblInfo_Shamsi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SuperTabItem13
        '
        Me.SuperTabItem13.AttachedControl = Me.SuperTabControlPanel13
        Me.SuperTabItem13.GlobalItem = False
        Me.SuperTabItem13.Name = "SuperTabItem13"
        Me.SuperTabItem13.Text = "مبدا تاریخ هجری شمسی"
        '
        'SuperTabControlPanel10
        '
        Me.SuperTabControlPanel10.Controls.Add(Me.PanelInfo_Emam)
        Me.SuperTabControlPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel10.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel10.Name = "SuperTabControlPanel10"
        Me.SuperTabControlPanel10.Size = New System.Drawing.Size(343, 310)
        Me.SuperTabControlPanel10.TabIndex = 0
        Me.SuperTabControlPanel10.TabItem = Me.SuperTabItem10
        '
        'PanelInfo_Emam
        '
        Me.PanelInfo_Emam.AutoScroll = True
        Me.PanelInfo_Emam.BackColor = System.Drawing.Color.Transparent
        Me.PanelInfo_Emam.Controls.Add(Me.LblInfo_Emam)
        Me.PanelInfo_Emam.Location = New System.Drawing.Point(7, 6)
        Me.PanelInfo_Emam.Name = "PanelInfo_Emam"
        Me.PanelInfo_Emam.Size = New System.Drawing.Size(338, 296)
        Me.PanelInfo_Emam.TabIndex = 1
        '
        'LblInfo_Emam
        '
        Me.LblInfo_Emam.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblInfo_Emam.Location = New System.Drawing.Point(3, 4)
        Me.LblInfo_Emam.Name = "LblInfo_Emam"
        Me.LblInfo_Emam.Size = New System.Drawing.Size(309, 856)
        Me.LblInfo_Emam.TabIndex = 1
        Me.LblInfo_Emam.Text = resources.GetString("LblInfo_Emam.Text")
        '
        'SuperTabItem10
        '
        Me.SuperTabItem10.AttachedControl = Me.SuperTabControlPanel10
        Me.SuperTabItem10.GlobalItem = False
        Me.SuperTabItem10.Name = "SuperTabItem10"
        Me.SuperTabItem10.Text = "(امام زمان (عج"
        '
        'SuperTabControlPanel11
        '
        Me.SuperTabControlPanel11.Controls.Add(Me.LblInfo_Miladi)
        Me.SuperTabControlPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel11.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel11.Name = "SuperTabControlPanel11"
        Me.SuperTabControlPanel11.Size = New System.Drawing.Size(343, 310)
        Me.SuperTabControlPanel11.TabIndex = 0
        Me.SuperTabControlPanel11.TabItem = Me.SuperTabItem11
        '
        'LblInfo_Miladi
        '
        Me.LblInfo_Miladi.BackColor = System.Drawing.Color.Transparent
        Me.LblInfo_Miladi.Location = New System.Drawing.Point(6, 7)
        Me.LblInfo_Miladi.Name = "LblInfo_Miladi"
        Me.LblInfo_Miladi.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblInfo_Miladi.Size = New System.Drawing.Size(332, 298)
        Me.LblInfo_Miladi.TabIndex = 1
        Me.LblInfo_Miladi.Text = resources.GetString("LblInfo_Miladi.Text")
        Me.LblInfo_Miladi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SuperTabItem11
        '
        Me.SuperTabItem11.AttachedControl = Me.SuperTabControlPanel11
        Me.SuperTabItem11.GlobalItem = False
        Me.SuperTabItem11.Name = "SuperTabItem11"
        Me.SuperTabItem11.Text = "مبدا تاریخ میلادی"
        '
        'SuperTabControlPanel14
        '
        Me.SuperTabControlPanel14.Controls.Add(Me.LblInfo_ShamsiName)
        Me.SuperTabControlPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel14.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel14.Name = "SuperTabControlPanel14"
        Me.SuperTabControlPanel14.Size = New System.Drawing.Size(328, 310)
        Me.SuperTabControlPanel14.TabIndex = 0
        Me.SuperTabControlPanel14.TabItem = Me.SuperTabItem14
        '
        'LblInfo_ShamsiName
        '
        Me.LblInfo_ShamsiName.BackColor = System.Drawing.Color.Transparent
        Me.LblInfo_ShamsiName.Location = New System.Drawing.Point(5, 5)
        Me.LblInfo_ShamsiName.Name = "LblInfo_ShamsiName"
        Me.LblInfo_ShamsiName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblInfo_ShamsiName.Size = New System.Drawing.Size(309, 300)
        Me.LblInfo_ShamsiName.TabIndex = 1
        Me.LblInfo_ShamsiName.Text = resources.GetString("LblInfo_ShamsiName.Text")
        Me.LblInfo_ShamsiName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SuperTabItem14
        '
        Me.SuperTabItem14.AttachedControl = Me.SuperTabControlPanel14
        Me.SuperTabItem14.GlobalItem = False
        Me.SuperTabItem14.Name = "SuperTabItem14"
        Me.SuperTabItem14.Text = "(اساس نامگذاری(شمسی"
        '
        'LblBack_Information
        '
        Me.LblBack_Information.BackColor = System.Drawing.Color.Transparent
        Me.LblBack_Information.Location = New System.Drawing.Point(0, 0)
        Me.LblBack_Information.Name = "LblBack_Information"
        Me.LblBack_Information.Size = New System.Drawing.Size(491, 329)
        Me.LblBack_Information.TabIndex = 15
        '
        'GroupBox_Alert
        '
        Me.GroupBox_Alert.BackgroundImage = CType(resources.GetObject("GroupBox_Alert.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox_Alert.Controls.Add(Me.PanelEx_PassAlert)
        Me.GroupBox_Alert.Controls.Add(Me.PanelEx_Alert)
        Me.GroupBox_Alert.Controls.Add(Me.BtnAlert_ReStore)
        Me.GroupBox_Alert.Controls.Add(Me.BtnAlert_Backup)
        Me.GroupBox_Alert.Controls.Add(Me.BtnAlert_Remove)
        Me.GroupBox_Alert.Controls.Add(Me.BtnAlert_Edit)
        Me.GroupBox_Alert.Controls.Add(Me.BtnAlert_Add)
        Me.GroupBox_Alert.Controls.Add(Me.lsvTasks)
        Me.GroupBox_Alert.Controls.Add(Me.LblBack_Alert)
        Me.GroupBox_Alert.Location = New System.Drawing.Point(0, 72)
        Me.GroupBox_Alert.Name = "GroupBox_Alert"
        Me.GroupBox_Alert.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox_Alert.Size = New System.Drawing.Size(497, 330)
        Me.GroupBox_Alert.TabIndex = 88
        Me.GroupBox_Alert.TabStop = False
        Me.GroupBox_Alert.Text = " هشدار "
        Me.GroupBox_Alert.Visible = False
        '
        'PanelEx_PassAlert
        '
        Me.PanelEx_PassAlert.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx_PassAlert.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx_PassAlert.Controls.Add(Me.ReflImage_Alert)
        Me.PanelEx_PassAlert.Controls.Add(Me.lblPasswordCant)
        Me.PanelEx_PassAlert.Controls.Add(Me.txtPasswordSide)
        Me.PanelEx_PassAlert.Controls.Add(Me.btnVerification)
        Me.PanelEx_PassAlert.Controls.Add(Me.lblPasswordSide)
        Me.PanelEx_PassAlert.Controls.Add(Me.LblAlert_1)
        Me.PanelEx_PassAlert.Location = New System.Drawing.Point(2, 14)
        Me.PanelEx_PassAlert.Name = "PanelEx_PassAlert"
        Me.PanelEx_PassAlert.Size = New System.Drawing.Size(492, 311)
        Me.PanelEx_PassAlert.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx_PassAlert.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx_PassAlert.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx_PassAlert.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx_PassAlert.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx_PassAlert.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx_PassAlert.Style.GradientAngle = 90
        Me.PanelEx_PassAlert.TabIndex = 25
        Me.PanelEx_PassAlert.Visible = False
        '
        'ReflImage_Alert
        '
        '
        '
        '
        Me.ReflImage_Alert.BackgroundStyle.Class = ""
        Me.ReflImage_Alert.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflImage_Alert.Image = CType(resources.GetObject("ReflImage_Alert.Image"), System.Drawing.Image)
        Me.ReflImage_Alert.Location = New System.Drawing.Point(359, 31)
        Me.ReflImage_Alert.Name = "ReflImage_Alert"
        Me.ReflImage_Alert.Size = New System.Drawing.Size(52, 131)
        Me.ReflImage_Alert.TabIndex = 27
        '
        'lblPasswordCant
        '
        Me.lblPasswordCant.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPasswordCant.ForeColor = System.Drawing.Color.Black
        Me.lblPasswordCant.Location = New System.Drawing.Point(175, 207)
        Me.lblPasswordCant.Name = "lblPasswordCant"
        Me.lblPasswordCant.Size = New System.Drawing.Size(146, 80)
        Me.lblPasswordCant.TabIndex = 25
        '
        'txtPasswordSide
        '
        Me.txtPasswordSide.Location = New System.Drawing.Point(175, 151)
        Me.txtPasswordSide.MaxLength = 15
        Me.txtPasswordSide.Name = "txtPasswordSide"
        Me.txtPasswordSide.Size = New System.Drawing.Size(146, 21)
        Me.txtPasswordSide.TabIndex = 26
        Me.txtPasswordSide.UseSystemPasswordChar = True
        '
        'btnVerification
        '
        Me.btnVerification.Location = New System.Drawing.Point(174, 178)
        Me.btnVerification.Name = "btnVerification"
        Me.btnVerification.Size = New System.Drawing.Size(147, 23)
        Me.btnVerification.TabIndex = 24
        Me.btnVerification.Text = "تایید"
        Me.btnVerification.UseVisualStyleBackColor = True
        '
        'lblPasswordSide
        '
        Me.lblPasswordSide.AutoSize = True
        Me.lblPasswordSide.Location = New System.Drawing.Point(226, 136)
        Me.lblPasswordSide.Name = "lblPasswordSide"
        Me.lblPasswordSide.Size = New System.Drawing.Size(46, 13)
        Me.lblPasswordSide.TabIndex = 23
        Me.lblPasswordSide.Text = "گذرواژه :"
        '
        'LblAlert_1
        '
        '
        '
        '
        Me.LblAlert_1.BackgroundStyle.Class = ""
        Me.LblAlert_1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LblAlert_1.Location = New System.Drawing.Point(121, 60)
        Me.LblAlert_1.Name = "LblAlert_1"
        Me.LblAlert_1.Size = New System.Drawing.Size(225, 55)
        Me.LblAlert_1.TabIndex = 0
        Me.LblAlert_1.Text = "<font color=""#ED1C24""><b>                        اجازه ورود داده نمی شود</b></font>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<br></br><br></br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<font color=""#000000"">باید" & _
            " پسوورد را تایپ نمایید تا بتوانید وارد شوید</font>"
        '
        'PanelEx_Alert
        '
        Me.PanelEx_Alert.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx_Alert.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx_Alert.Controls.Add(Me.btnSetPassword)
        Me.PanelEx_Alert.Controls.Add(Me.lblPasswordAgain)
        Me.PanelEx_Alert.Controls.Add(Me.lblPasswordText)
        Me.PanelEx_Alert.Controls.Add(Me.txtPasswordAgain)
        Me.PanelEx_Alert.Controls.Add(Me.txtPassword)
        Me.PanelEx_Alert.Controls.Add(Me.rdbPasswordAnything)
        Me.PanelEx_Alert.Controls.Add(Me.rdbPasswordNo)
        Me.PanelEx_Alert.Controls.Add(Me.LblAler_1)
        Me.PanelEx_Alert.Location = New System.Drawing.Point(6, 14)
        Me.PanelEx_Alert.Name = "PanelEx_Alert"
        Me.PanelEx_Alert.Size = New System.Drawing.Size(235, 149)
        Me.PanelEx_Alert.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx_Alert.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx_Alert.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx_Alert.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx_Alert.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx_Alert.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx_Alert.Style.GradientAngle = 90
        Me.PanelEx_Alert.TabIndex = 24
        '
        'btnSetPassword
        '
        Me.btnSetPassword.Location = New System.Drawing.Point(23, 127)
        Me.btnSetPassword.Name = "btnSetPassword"
        Me.btnSetPassword.Size = New System.Drawing.Size(177, 23)
        Me.btnSetPassword.TabIndex = 39
        Me.btnSetPassword.Text = "تایید"
        Me.btnSetPassword.UseVisualStyleBackColor = True
        '
        'lblPasswordAgain
        '
        Me.lblPasswordAgain.AutoSize = True
        Me.lblPasswordAgain.BackColor = System.Drawing.Color.Transparent
        Me.lblPasswordAgain.Location = New System.Drawing.Point(127, 81)
        Me.lblPasswordAgain.Name = "lblPasswordAgain"
        Me.lblPasswordAgain.Size = New System.Drawing.Size(70, 13)
        Me.lblPasswordAgain.TabIndex = 38
        Me.lblPasswordAgain.Text = "تکرار گذرواژه :"
        '
        'lblPasswordText
        '
        Me.lblPasswordText.AutoSize = True
        Me.lblPasswordText.BackColor = System.Drawing.Color.Transparent
        Me.lblPasswordText.Location = New System.Drawing.Point(145, 40)
        Me.lblPasswordText.Name = "lblPasswordText"
        Me.lblPasswordText.Size = New System.Drawing.Size(49, 13)
        Me.lblPasswordText.TabIndex = 37
        Me.lblPasswordText.Text = "گذر واژه :"
        '
        'txtPasswordAgain
        '
        Me.txtPasswordAgain.Location = New System.Drawing.Point(23, 96)
        Me.txtPasswordAgain.MaxLength = 15
        Me.txtPasswordAgain.Name = "txtPasswordAgain"
        Me.txtPasswordAgain.Size = New System.Drawing.Size(177, 21)
        Me.txtPasswordAgain.TabIndex = 36
        Me.txtPasswordAgain.UseSystemPasswordChar = True
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(23, 56)
        Me.txtPassword.MaxLength = 15
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(177, 21)
        Me.txtPassword.TabIndex = 35
        Me.txtPassword.UseSystemPasswordChar = True
        '
        'rdbPasswordAnything
        '
        Me.rdbPasswordAnything.AutoSize = True
        Me.rdbPasswordAnything.BackColor = System.Drawing.Color.Transparent
        Me.rdbPasswordAnything.Location = New System.Drawing.Point(12, 16)
        Me.rdbPasswordAnything.Name = "rdbPasswordAnything"
        Me.rdbPasswordAnything.Size = New System.Drawing.Size(102, 17)
        Me.rdbPasswordAnything.TabIndex = 34
        Me.rdbPasswordAnything.Text = "قرار دادن پسوورد"
        Me.rdbPasswordAnything.UseVisualStyleBackColor = False
        '
        'rdbPasswordNo
        '
        Me.rdbPasswordNo.AutoSize = True
        Me.rdbPasswordNo.BackColor = System.Drawing.Color.Transparent
        Me.rdbPasswordNo.Checked = True
        Me.rdbPasswordNo.Location = New System.Drawing.Point(147, 17)
        Me.rdbPasswordNo.Name = "rdbPasswordNo"
        Me.rdbPasswordNo.Size = New System.Drawing.Size(83, 17)
        Me.rdbPasswordNo.TabIndex = 33
        Me.rdbPasswordNo.TabStop = True
        Me.rdbPasswordNo.Text = "بدون پسوورد"
        Me.rdbPasswordNo.UseVisualStyleBackColor = False
        '
        'LblAler_1
        '
        Me.LblAler_1.AutoSize = True
        Me.LblAler_1.BackColor = System.Drawing.Color.Transparent
        Me.LblAler_1.Location = New System.Drawing.Point(168, 2)
        Me.LblAler_1.Name = "LblAler_1"
        Me.LblAler_1.Size = New System.Drawing.Size(48, 13)
        Me.LblAler_1.TabIndex = 32
        Me.LblAler_1.Text = "پسوورد :"
        '
        'BtnAlert_ReStore
        '
        Me.BtnAlert_ReStore.Location = New System.Drawing.Point(278, 67)
        Me.BtnAlert_ReStore.Name = "BtnAlert_ReStore"
        Me.BtnAlert_ReStore.Size = New System.Drawing.Size(100, 28)
        Me.BtnAlert_ReStore.TabIndex = 23
        Me.BtnAlert_ReStore.Text = "باز گردانی پشتیبان"
        Me.BtnAlert_ReStore.UseVisualStyleBackColor = True
        '
        'BtnAlert_Backup
        '
        Me.BtnAlert_Backup.Location = New System.Drawing.Point(278, 30)
        Me.BtnAlert_Backup.Name = "BtnAlert_Backup"
        Me.BtnAlert_Backup.Size = New System.Drawing.Size(100, 28)
        Me.BtnAlert_Backup.TabIndex = 22
        Me.BtnAlert_Backup.Text = "ایجاد پشتیبان"
        Me.BtnAlert_Backup.UseVisualStyleBackColor = True
        '
        'BtnAlert_Remove
        '
        Me.BtnAlert_Remove.Location = New System.Drawing.Point(386, 103)
        Me.BtnAlert_Remove.Name = "BtnAlert_Remove"
        Me.BtnAlert_Remove.Size = New System.Drawing.Size(100, 28)
        Me.BtnAlert_Remove.TabIndex = 21
        Me.BtnAlert_Remove.Text = "حذف کردن"
        Me.BtnAlert_Remove.UseVisualStyleBackColor = True
        '
        'BtnAlert_Edit
        '
        Me.BtnAlert_Edit.Location = New System.Drawing.Point(386, 67)
        Me.BtnAlert_Edit.Name = "BtnAlert_Edit"
        Me.BtnAlert_Edit.Size = New System.Drawing.Size(100, 28)
        Me.BtnAlert_Edit.TabIndex = 20
        Me.BtnAlert_Edit.Text = "ویرایش"
        Me.BtnAlert_Edit.UseVisualStyleBackColor = True
        '
        'BtnAlert_Add
        '
        Me.BtnAlert_Add.Location = New System.Drawing.Point(386, 30)
        Me.BtnAlert_Add.Name = "BtnAlert_Add"
        Me.BtnAlert_Add.Size = New System.Drawing.Size(100, 28)
        Me.BtnAlert_Add.TabIndex = 18
        Me.BtnAlert_Add.Text = "اضافه کردن"
        Me.BtnAlert_Add.UseVisualStyleBackColor = True
        '
        'lsvTasks
        '
        Me.lsvTasks.CheckBoxes = True
        Me.lsvTasks.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.clhName, Me.clhWhen, Me.clhActionType, Me.clhActionStatus})
        Me.lsvTasks.FullRowSelect = True
        Me.lsvTasks.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lsvTasks.Location = New System.Drawing.Point(7, 165)
        Me.lsvTasks.MultiSelect = False
        Me.lsvTasks.Name = "lsvTasks"
        Me.lsvTasks.RightToLeftLayout = True
        Me.lsvTasks.Size = New System.Drawing.Size(482, 160)
        Me.lsvTasks.TabIndex = 17
        Me.lsvTasks.UseCompatibleStateImageBehavior = False
        Me.lsvTasks.View = System.Windows.Forms.View.Details
        '
        'clhName
        '
        Me.clhName.Text = "نام"
        Me.clhName.Width = 102
        '
        'clhWhen
        '
        Me.clhWhen.Text = "زمان"
        Me.clhWhen.Width = 165
        '
        'clhActionType
        '
        Me.clhActionType.Text = "حالت هشدار"
        Me.clhActionType.Width = 132
        '
        'clhActionStatus
        '
        Me.clhActionStatus.Text = "وضعیت"
        Me.clhActionStatus.Width = 79
        '
        'LblBack_Alert
        '
        Me.LblBack_Alert.BackColor = System.Drawing.Color.Transparent
        Me.LblBack_Alert.Location = New System.Drawing.Point(0, 0)
        Me.LblBack_Alert.Name = "LblBack_Alert"
        Me.LblBack_Alert.Size = New System.Drawing.Size(491, 329)
        Me.LblBack_Alert.TabIndex = 16
        '
        'sfdBackup
        '
        Me.sfdBackup.Filter = "Tasks Backup (*.tsb)|*.tsb|All Files (*.*)|*.*"
        Me.sfdBackup.Title = "Save Backup..."
        '
        'ofdBackup
        '
        Me.ofdBackup.Filter = "Tasks Backup (*.tsb)|*.tsb|All Files (*.*)|*.*"
        Me.ofdBackup.Title = "Open Backup..."
        '
        'lblPasswordNote
        '
        Me.lblPasswordNote.Location = New System.Drawing.Point(522, 548)
        Me.lblPasswordNote.Name = "lblPasswordNote"
        Me.lblPasswordNote.Size = New System.Drawing.Size(37, 13)
        Me.lblPasswordNote.TabIndex = 25
        Me.lblPasswordNote.Text = "(Note: You must set a password or its won't work!)"
        Me.lblPasswordNote.Visible = False
        '
        'erpPassword
        '
        Me.erpPassword.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.erpPassword.ContainerControl = Me
        '
        'GroupBox_OwghatSH
        '
        Me.GroupBox_OwghatSH.BackgroundImage = CType(resources.GetObject("GroupBox_OwghatSH.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox_OwghatSH.Controls.Add(Me.chkAlarmPlay)
        Me.GroupBox_OwghatSH.Controls.Add(Me.Button1)
        Me.GroupBox_OwghatSH.Controls.Add(Me.lblNSH)
        Me.GroupBox_OwghatSH.Controls.Add(Me.lbl_Owghta_NSH)
        Me.GroupBox_OwghatSH.Controls.Add(Me.Chk1Clock)
        Me.GroupBox_OwghatSH.Controls.Add(Me.chkAlarm)
        Me.GroupBox_OwghatSH.Controls.Add(Me.lbl_Owghta_Ex)
        Me.GroupBox_OwghatSH.Controls.Add(Me.lblAM)
        Me.GroupBox_OwghatSH.Controls.Add(Me.lblGhKh)
        Me.GroupBox_OwghatSH.Controls.Add(Me.lblAZ)
        Me.GroupBox_OwghatSH.Controls.Add(Me.lblTKh)
        Me.GroupBox_OwghatSH.Controls.Add(Me.lblAS)
        Me.GroupBox_OwghatSH.Controls.Add(Me.lbl_Owghta_AM)
        Me.GroupBox_OwghatSH.Controls.Add(Me.lbl_Owghta_GHKH)
        Me.GroupBox_OwghatSH.Controls.Add(Me.lbl_Owghta_AZ)
        Me.GroupBox_OwghatSH.Controls.Add(Me.lbl_Owghta_TKH)
        Me.GroupBox_OwghatSH.Controls.Add(Me.lbl_Owghta_AS)
        Me.GroupBox_OwghatSH.Controls.Add(Me.BtnSave)
        Me.GroupBox_OwghatSH.Controls.Add(Me.BtnMohaseb)
        Me.GroupBox_OwghatSH.Controls.Add(Me.Txtlongitude)
        Me.GroupBox_OwghatSH.Controls.Add(Me.Txtlatitude)
        Me.GroupBox_OwghatSH.Controls.Add(Me.lbl_Owghta_AJ)
        Me.GroupBox_OwghatSH.Controls.Add(Me.lbl_Owghta_TJ)
        Me.GroupBox_OwghatSH.Controls.Add(Me.Cmbcitys)
        Me.GroupBox_OwghatSH.Controls.Add(Me.lbl_Owghta_City)
        Me.GroupBox_OwghatSH.Controls.Add(Me.Cmbprovince)
        Me.GroupBox_OwghatSH.Controls.Add(Me.lbl_Owghta_province)
        Me.GroupBox_OwghatSH.Controls.Add(Me.cmbMonth)
        Me.GroupBox_OwghatSH.Controls.Add(Me.lbl_Owghta_Month)
        Me.GroupBox_OwghatSH.Controls.Add(Me.cmbDays)
        Me.GroupBox_OwghatSH.Controls.Add(Me.lbl_Owghta_Day)
        Me.GroupBox_OwghatSH.Controls.Add(Me.LblBack_OwghatSH)
        Me.GroupBox_OwghatSH.Location = New System.Drawing.Point(0, 72)
        Me.GroupBox_OwghatSH.Name = "GroupBox_OwghatSH"
        Me.GroupBox_OwghatSH.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox_OwghatSH.Size = New System.Drawing.Size(497, 330)
        Me.GroupBox_OwghatSH.TabIndex = 89
        Me.GroupBox_OwghatSH.TabStop = False
        Me.GroupBox_OwghatSH.Text = " اوقات شرعی "
        Me.GroupBox_OwghatSH.Visible = False
        '
        'chkAlarmPlay
        '
        Me.chkAlarmPlay.AutoSize = True
        Me.chkAlarmPlay.BackColor = System.Drawing.Color.Transparent
        Me.chkAlarmPlay.Checked = My.MySettings.Default.OW_AlarmAzan
        Me.chkAlarmPlay.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OW_AlarmAzan", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkAlarmPlay.Location = New System.Drawing.Point(410, 267)
        Me.chkAlarmPlay.Name = "chkAlarmPlay"
        Me.chkAlarmPlay.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkAlarmPlay.Size = New System.Drawing.Size(71, 17)
        Me.chkAlarmPlay.TabIndex = 66
        Me.chkAlarmPlay.Text = "پخش اذان"
        Me.chkAlarmPlay.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(54, 167)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(175, 27)
        Me.Button1.TabIndex = 65
        Me.Button1.Text = "اضافه نمودن و ویرایش شهرها"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lblNSH
        '
        Me.lblNSH.BackColor = System.Drawing.Color.Transparent
        Me.lblNSH.Location = New System.Drawing.Point(21, 127)
        Me.lblNSH.Name = "lblNSH"
        Me.lblNSH.Size = New System.Drawing.Size(149, 17)
        Me.lblNSH.TabIndex = 64
        Me.lblNSH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Owghta_NSH
        '
        Me.lbl_Owghta_NSH.AutoSize = True
        Me.lbl_Owghta_NSH.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Owghta_NSH.Location = New System.Drawing.Point(171, 127)
        Me.lbl_Owghta_NSH.Name = "lbl_Owghta_NSH"
        Me.lbl_Owghta_NSH.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl_Owghta_NSH.Size = New System.Drawing.Size(95, 13)
        Me.lbl_Owghta_NSH.TabIndex = 63
        Me.lbl_Owghta_NSH.Text = "نیمه شب شرعی :"
        Me.lbl_Owghta_NSH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Chk1Clock
        '
        Me.Chk1Clock.AutoSize = True
        Me.Chk1Clock.BackColor = System.Drawing.Color.Transparent
        Me.Chk1Clock.Checked = My.MySettings.Default.Ow_AddClock
        Me.Chk1Clock.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Ow_AddClock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Chk1Clock.Location = New System.Drawing.Point(266, 305)
        Me.Chk1Clock.Name = "Chk1Clock"
        Me.Chk1Clock.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Chk1Clock.Size = New System.Drawing.Size(215, 17)
        Me.Chk1Clock.TabIndex = 47
        Me.Chk1Clock.Text = "ساعت کشور ، 1 ساعت جلو کشیده شده"
        Me.Chk1Clock.UseVisualStyleBackColor = False
        '
        'chkAlarm
        '
        Me.chkAlarm.AutoSize = True
        Me.chkAlarm.BackColor = System.Drawing.Color.Transparent
        Me.chkAlarm.Checked = My.MySettings.Default.Ow_Alarm
        Me.chkAlarm.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Ow_Alarm", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkAlarm.Location = New System.Drawing.Point(337, 286)
        Me.chkAlarm.Name = "chkAlarm"
        Me.chkAlarm.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkAlarm.Size = New System.Drawing.Size(144, 17)
        Me.chkAlarm.TabIndex = 45
        Me.chkAlarm.Text = "نمایش هشدار هنگام اذان"
        Me.chkAlarm.UseVisualStyleBackColor = False
        '
        'lbl_Owghta_Ex
        '
        Me.lbl_Owghta_Ex.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Owghta_Ex.Location = New System.Drawing.Point(17, 198)
        Me.lbl_Owghta_Ex.Name = "lbl_Owghta_Ex"
        Me.lbl_Owghta_Ex.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl_Owghta_Ex.Size = New System.Drawing.Size(467, 68)
        Me.lbl_Owghta_Ex.TabIndex = 62
        Me.lbl_Owghta_Ex.Text = resources.GetString("lbl_Owghta_Ex.Text")
        '
        'lblAM
        '
        Me.lblAM.BackColor = System.Drawing.Color.Transparent
        Me.lblAM.Location = New System.Drawing.Point(21, 107)
        Me.lblAM.Name = "lblAM"
        Me.lblAM.Size = New System.Drawing.Size(149, 17)
        Me.lblAM.TabIndex = 61
        Me.lblAM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGhKh
        '
        Me.lblGhKh.BackColor = System.Drawing.Color.Transparent
        Me.lblGhKh.Location = New System.Drawing.Point(21, 87)
        Me.lblGhKh.Name = "lblGhKh"
        Me.lblGhKh.Size = New System.Drawing.Size(149, 17)
        Me.lblGhKh.TabIndex = 60
        Me.lblGhKh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAZ
        '
        Me.lblAZ.BackColor = System.Drawing.Color.Transparent
        Me.lblAZ.Location = New System.Drawing.Point(21, 66)
        Me.lblAZ.Name = "lblAZ"
        Me.lblAZ.Size = New System.Drawing.Size(149, 17)
        Me.lblAZ.TabIndex = 59
        Me.lblAZ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTKh
        '
        Me.lblTKh.BackColor = System.Drawing.Color.Transparent
        Me.lblTKh.Location = New System.Drawing.Point(21, 45)
        Me.lblTKh.Name = "lblTKh"
        Me.lblTKh.Size = New System.Drawing.Size(149, 17)
        Me.lblTKh.TabIndex = 58
        Me.lblTKh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAS
        '
        Me.lblAS.BackColor = System.Drawing.Color.Transparent
        Me.lblAS.Location = New System.Drawing.Point(21, 23)
        Me.lblAS.Name = "lblAS"
        Me.lblAS.Size = New System.Drawing.Size(149, 17)
        Me.lblAS.TabIndex = 57
        Me.lblAS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Owghta_AM
        '
        Me.lbl_Owghta_AM.AutoSize = True
        Me.lbl_Owghta_AM.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Owghta_AM.Location = New System.Drawing.Point(171, 107)
        Me.lbl_Owghta_AM.Name = "lbl_Owghta_AM"
        Me.lbl_Owghta_AM.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl_Owghta_AM.Size = New System.Drawing.Size(61, 13)
        Me.lbl_Owghta_AM.TabIndex = 56
        Me.lbl_Owghta_AM.Text = "اذان مغرب :"
        Me.lbl_Owghta_AM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Owghta_GHKH
        '
        Me.lbl_Owghta_GHKH.AutoSize = True
        Me.lbl_Owghta_GHKH.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Owghta_GHKH.Location = New System.Drawing.Point(171, 87)
        Me.lbl_Owghta_GHKH.Name = "lbl_Owghta_GHKH"
        Me.lbl_Owghta_GHKH.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl_Owghta_GHKH.Size = New System.Drawing.Size(80, 13)
        Me.lbl_Owghta_GHKH.TabIndex = 55
        Me.lbl_Owghta_GHKH.Text = "غروب خورشید :"
        Me.lbl_Owghta_GHKH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Owghta_AZ
        '
        Me.lbl_Owghta_AZ.AutoSize = True
        Me.lbl_Owghta_AZ.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Owghta_AZ.Location = New System.Drawing.Point(171, 66)
        Me.lbl_Owghta_AZ.Name = "lbl_Owghta_AZ"
        Me.lbl_Owghta_AZ.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl_Owghta_AZ.Size = New System.Drawing.Size(53, 13)
        Me.lbl_Owghta_AZ.TabIndex = 54
        Me.lbl_Owghta_AZ.Text = "اذان ظهر :"
        Me.lbl_Owghta_AZ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Owghta_TKH
        '
        Me.lbl_Owghta_TKH.AutoSize = True
        Me.lbl_Owghta_TKH.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Owghta_TKH.Location = New System.Drawing.Point(171, 45)
        Me.lbl_Owghta_TKH.Name = "lbl_Owghta_TKH"
        Me.lbl_Owghta_TKH.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl_Owghta_TKH.Size = New System.Drawing.Size(77, 13)
        Me.lbl_Owghta_TKH.TabIndex = 53
        Me.lbl_Owghta_TKH.Text = "طلوع خورشید :"
        Me.lbl_Owghta_TKH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Owghta_AS
        '
        Me.lbl_Owghta_AS.AutoSize = True
        Me.lbl_Owghta_AS.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Owghta_AS.Location = New System.Drawing.Point(171, 23)
        Me.lbl_Owghta_AS.Name = "lbl_Owghta_AS"
        Me.lbl_Owghta_AS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl_Owghta_AS.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Owghta_AS.TabIndex = 52
        Me.lbl_Owghta_AS.Text = "اذان صبح :"
        Me.lbl_Owghta_AS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSave
        '
        Me.BtnSave.Location = New System.Drawing.Point(278, 167)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(79, 26)
        Me.BtnSave.TabIndex = 43
        Me.BtnSave.Text = "ذخیره"
        Me.BtnSave.UseVisualStyleBackColor = True
        '
        'BtnMohaseb
        '
        Me.BtnMohaseb.Location = New System.Drawing.Point(381, 166)
        Me.BtnMohaseb.Name = "BtnMohaseb"
        Me.BtnMohaseb.Size = New System.Drawing.Size(79, 27)
        Me.BtnMohaseb.TabIndex = 42
        Me.BtnMohaseb.Text = "محاسبه"
        Me.BtnMohaseb.UseVisualStyleBackColor = True
        '
        'Txtlongitude
        '
        Me.Txtlongitude.Location = New System.Drawing.Point(299, 138)
        Me.Txtlongitude.Name = "Txtlongitude"
        Me.Txtlongitude.Size = New System.Drawing.Size(71, 21)
        Me.Txtlongitude.TabIndex = 41
        Me.Txtlongitude.Text = "0"
        Me.Txtlongitude.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txtlatitude
        '
        Me.Txtlatitude.Location = New System.Drawing.Point(299, 110)
        Me.Txtlatitude.Name = "Txtlatitude"
        Me.Txtlatitude.Size = New System.Drawing.Size(71, 21)
        Me.Txtlatitude.TabIndex = 40
        Me.Txtlatitude.Text = "0"
        Me.Txtlatitude.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Owghta_AJ
        '
        Me.lbl_Owghta_AJ.AutoSize = True
        Me.lbl_Owghta_AJ.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Owghta_AJ.Location = New System.Drawing.Point(376, 110)
        Me.lbl_Owghta_AJ.Name = "lbl_Owghta_AJ"
        Me.lbl_Owghta_AJ.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl_Owghta_AJ.Size = New System.Drawing.Size(89, 13)
        Me.lbl_Owghta_AJ.TabIndex = 51
        Me.lbl_Owghta_AJ.Text = "عرض جغرافیایی :"
        '
        'lbl_Owghta_TJ
        '
        Me.lbl_Owghta_TJ.AutoSize = True
        Me.lbl_Owghta_TJ.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Owghta_TJ.Location = New System.Drawing.Point(376, 138)
        Me.lbl_Owghta_TJ.Name = "lbl_Owghta_TJ"
        Me.lbl_Owghta_TJ.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl_Owghta_TJ.Size = New System.Drawing.Size(83, 13)
        Me.lbl_Owghta_TJ.TabIndex = 50
        Me.lbl_Owghta_TJ.Text = "طول جغرافیایی :"
        '
        'Cmbcitys
        '
        Me.Cmbcitys.FormattingEnabled = True
        Me.Cmbcitys.Location = New System.Drawing.Point(266, 78)
        Me.Cmbcitys.Name = "Cmbcitys"
        Me.Cmbcitys.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Cmbcitys.Size = New System.Drawing.Size(164, 21)
        Me.Cmbcitys.TabIndex = 39
        '
        'lbl_Owghta_City
        '
        Me.lbl_Owghta_City.AutoSize = True
        Me.lbl_Owghta_City.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Owghta_City.Location = New System.Drawing.Point(442, 81)
        Me.lbl_Owghta_City.Name = "lbl_Owghta_City"
        Me.lbl_Owghta_City.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl_Owghta_City.Size = New System.Drawing.Size(36, 13)
        Me.lbl_Owghta_City.TabIndex = 49
        Me.lbl_Owghta_City.Text = "شهر :"
        '
        'Cmbprovince
        '
        Me.Cmbprovince.FormattingEnabled = True
        Me.Cmbprovince.Items.AddRange(New Object() {"آذربایجان شرقی", "آذربایجان غربی", "اردبیل", "اصفهان", "البرز", "ایلام", "بوشهر", "تهران", "چهارمحال و بختیاری", "خراسان جنوبی", "خراسان رضوی", "خراسان شمالی", "خوزستان", "زنجان", "سمنان", "سیستان و بلوچستان", "فارس", "قزوین", "قم", "کردستان", "کرمان", "کرمانشاه", "کهگیلویه و بویر احمد", "گلستان", "گیلان", "لرستان", "مازندران", "مرکری", "هرمزگان", "همدان", "یزد", "----------------", "خارج از کشور"})
        Me.Cmbprovince.Location = New System.Drawing.Point(266, 51)
        Me.Cmbprovince.Name = "Cmbprovince"
        Me.Cmbprovince.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Cmbprovince.Size = New System.Drawing.Size(164, 21)
        Me.Cmbprovince.TabIndex = 38
        '
        'lbl_Owghta_province
        '
        Me.lbl_Owghta_province.AutoSize = True
        Me.lbl_Owghta_province.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Owghta_province.Location = New System.Drawing.Point(442, 54)
        Me.lbl_Owghta_province.Name = "lbl_Owghta_province"
        Me.lbl_Owghta_province.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl_Owghta_province.Size = New System.Drawing.Size(42, 13)
        Me.lbl_Owghta_province.TabIndex = 48
        Me.lbl_Owghta_province.Text = "استان :"
        '
        'cmbMonth
        '
        Me.cmbMonth.FormattingEnabled = True
    End Sub

End Class
