Partial Class FrmMonthCal
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMonthCal))
        Me.LblBack = New System.Windows.Forms.Label()
        Me.LblDay42 = New System.Windows.Forms.Label()
        Me.LblDay41 = New System.Windows.Forms.Label()
        Me.LblDay40 = New System.Windows.Forms.Label()
        Me.LblDay39 = New System.Windows.Forms.Label()
        Me.LblDay38 = New System.Windows.Forms.Label()
        Me.LblDay37 = New System.Windows.Forms.Label()
        Me.LblDay36 = New System.Windows.Forms.Label()
        Me.LblDay35 = New System.Windows.Forms.Label()
        Me.LblDay34 = New System.Windows.Forms.Label()
        Me.LblDay33 = New System.Windows.Forms.Label()
        Me.LblDay32 = New System.Windows.Forms.Label()
        Me.LblDay31 = New System.Windows.Forms.Label()
        Me.LblDay30 = New System.Windows.Forms.Label()
        Me.LblDay29 = New System.Windows.Forms.Label()
        Me.LblDay28 = New System.Windows.Forms.Label()
        Me.LblDay27 = New System.Windows.Forms.Label()
        Me.LblDay26 = New System.Windows.Forms.Label()
        Me.LblDay25 = New System.Windows.Forms.Label()
        Me.LblDay24 = New System.Windows.Forms.Label()
        Me.LblDay23 = New System.Windows.Forms.Label()
        Me.LblDay22 = New System.Windows.Forms.Label()
        Me.LblDay21 = New System.Windows.Forms.Label()
        Me.LblDay20 = New System.Windows.Forms.Label()
        Me.LblDay19 = New System.Windows.Forms.Label()
        Me.LblDay18 = New System.Windows.Forms.Label()
        Me.LblDay17 = New System.Windows.Forms.Label()
        Me.LblDay16 = New System.Windows.Forms.Label()
        Me.LblDay15 = New System.Windows.Forms.Label()
        Me.LblDay14 = New System.Windows.Forms.Label()
        Me.LblDay13 = New System.Windows.Forms.Label()
        Me.LblDay12 = New System.Windows.Forms.Label()
        Me.LblDay11 = New System.Windows.Forms.Label()
        Me.LblDay10 = New System.Windows.Forms.Label()
        Me.LblDay9 = New System.Windows.Forms.Label()
        Me.LblDay8 = New System.Windows.Forms.Label()
        Me.LblDay7 = New System.Windows.Forms.Label()
        Me.LblDay6 = New System.Windows.Forms.Label()
        Me.LblDay5 = New System.Windows.Forms.Label()
        Me.LblDay4 = New System.Windows.Forms.Label()
        Me.LblDay3 = New System.Windows.Forms.Label()
        Me.LblDay2 = New System.Windows.Forms.Label()
        Me.LblDay1 = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.LBlWeekDay1 = New System.Windows.Forms.Label()
        Me.LBlWeekDay2 = New System.Windows.Forms.Label()
        Me.LBlWeekDay3 = New System.Windows.Forms.Label()
        Me.LBlWeekDay4 = New System.Windows.Forms.Label()
        Me.LBlWeekDay5 = New System.Windows.Forms.Label()
        Me.LBlWeekDay6 = New System.Windows.Forms.Label()
        Me.LBlWeekDay7 = New System.Windows.Forms.Label()
        Me.LblDate = New System.Windows.Forms.Label()
        Me.LblTest = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnNextMonth = New System.Windows.Forms.Button()
        Me.btnPriorMonth = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Btn_Goto_Year = New DevComponents.DotNetBar.ButtonX()
        Me.Btn_Goto_Month = New DevComponents.DotNetBar.ButtonX()
        Me.BtnClose = New DevComponents.DotNetBar.ButtonX()
        Me.BtnToday = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnMonth1 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnMonth2 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnMonth3 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnMonth4 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnMonth5 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnMonth6 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnMonth7 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnMonth8 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnMonth9 = New DevComponents.DotNetBar.ButtonX()
        Me.RibbonMonth = New DevComponents.DotNetBar.RibbonBarMergeContainer()
        Me.BtnMonth12 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnMonth11 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnMonth10 = New DevComponents.DotNetBar.ButtonX()
        Me.RibbonYear = New DevComponents.DotNetBar.RibbonBarMergeContainer()
        Me.BtnYear7 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnYear8 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnYear9 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnYear4 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnYear5 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnYear6 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnYear1 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnYear2 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnBack = New DevComponents.DotNetBar.ButtonX()
        Me.BtnNext = New DevComponents.DotNetBar.ButtonX()
        Me.BtnYear3 = New DevComponents.DotNetBar.ButtonX()
        Me.SuperTooltip1 = New DevComponents.DotNetBar.SuperTooltip()
        Me.Online = New System.Windows.Forms.PictureBox()
        Me.Offline = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LblWeekdayy = New System.Windows.Forms.Label()
        Me.LblMonthh = New System.Windows.Forms.Label()
        Me.LblDayy = New System.Windows.Forms.Label()
        Me.RibbonMonth.SuspendLayout()
        Me.RibbonYear.SuspendLayout()
        CType(Me.Online, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Offline, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LblBack
        '
        Me.LblBack.BackColor = System.Drawing.Color.Transparent
        Me.LblBack.Location = New System.Drawing.Point(0, 0)
        Me.LblBack.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblBack.Name = "LblBack"
        Me.LblBack.Size = New System.Drawing.Size(271, 272)
        Me.LblBack.TabIndex = 693
        '
        'LblDay42
        '
        Me.LblDay42.AutoSize = True
        Me.LblDay42.BackColor = System.Drawing.Color.Transparent
        Me.LblDay42.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay42.Location = New System.Drawing.Point(295, 311)
        Me.LblDay42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay42.Name = "LblDay42"
        Me.LblDay42.Size = New System.Drawing.Size(10, 11)
        Me.LblDay42.TabIndex = 1142
        Me.LblDay42.Text = "1"
        '
        'LblDay41
        '
        Me.LblDay41.AutoSize = True
        Me.LblDay41.BackColor = System.Drawing.Color.Transparent
        Me.LblDay41.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay41.Location = New System.Drawing.Point(275, 311)
        Me.LblDay41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay41.Name = "LblDay41"
        Me.LblDay41.Size = New System.Drawing.Size(10, 11)
        Me.LblDay41.TabIndex = 1141
        Me.LblDay41.Text = "1"
        '
        'LblDay40
        '
        Me.LblDay40.AutoSize = True
        Me.LblDay40.BackColor = System.Drawing.Color.Transparent
        Me.LblDay40.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay40.Location = New System.Drawing.Point(445, 282)
        Me.LblDay40.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay40.Name = "LblDay40"
        Me.LblDay40.Size = New System.Drawing.Size(10, 11)
        Me.LblDay40.TabIndex = 1140
        Me.LblDay40.Text = "1"
        '
        'LblDay39
        '
        Me.LblDay39.AutoSize = True
        Me.LblDay39.BackColor = System.Drawing.Color.Transparent
        Me.LblDay39.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay39.Location = New System.Drawing.Point(428, 282)
        Me.LblDay39.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay39.Name = "LblDay39"
        Me.LblDay39.Size = New System.Drawing.Size(10, 11)
        Me.LblDay39.TabIndex = 1139
        Me.LblDay39.Text = "1"
        '
        'LblDay38
        '
        Me.LblDay38.AutoSize = True
        Me.LblDay38.BackColor = System.Drawing.Color.Transparent
        Me.LblDay38.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay38.Location = New System.Drawing.Point(409, 282)
        Me.LblDay38.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay38.Name = "LblDay38"
        Me.LblDay38.Size = New System.Drawing.Size(10, 11)
        Me.LblDay38.TabIndex = 1138
        Me.LblDay38.Text = "1"
        '
        'LblDay37
        '
        Me.LblDay37.AutoSize = True
        Me.LblDay37.BackColor = System.Drawing.Color.Transparent
        Me.LblDay37.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay37.Location = New System.Drawing.Point(389, 282)
        Me.LblDay37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay37.Name = "LblDay37"
        Me.LblDay37.Size = New System.Drawing.Size(10, 11)
        Me.LblDay37.TabIndex = 1137
        Me.LblDay37.Text = "1"
        '
        'LblDay36
        '
        Me.LblDay36.AutoSize = True
        Me.LblDay36.BackColor = System.Drawing.Color.Transparent
        Me.LblDay36.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay36.Location = New System.Drawing.Point(371, 282)
        Me.LblDay36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay36.Name = "LblDay36"
        Me.LblDay36.Size = New System.Drawing.Size(10, 11)
        Me.LblDay36.TabIndex = 1136
        Me.LblDay36.Text = "1"
        '
        'LblDay35
        '
        Me.LblDay35.AutoSize = True
        Me.LblDay35.BackColor = System.Drawing.Color.Transparent
        Me.LblDay35.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay35.Location = New System.Drawing.Point(352, 282)
        Me.LblDay35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay35.Name = "LblDay35"
        Me.LblDay35.Size = New System.Drawing.Size(10, 11)
        Me.LblDay35.TabIndex = 1135
        Me.LblDay35.Text = "1"
        '
        'LblDay34
        '
        Me.LblDay34.AutoSize = True
        Me.LblDay34.BackColor = System.Drawing.Color.Transparent
        Me.LblDay34.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay34.Location = New System.Drawing.Point(333, 282)
        Me.LblDay34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay34.Name = "LblDay34"
        Me.LblDay34.Size = New System.Drawing.Size(10, 11)
        Me.LblDay34.TabIndex = 1134
        Me.LblDay34.Text = "1"
        '
        'LblDay33
        '
        Me.LblDay33.AutoSize = True
        Me.LblDay33.BackColor = System.Drawing.Color.Transparent
        Me.LblDay33.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay33.Location = New System.Drawing.Point(314, 282)
        Me.LblDay33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay33.Name = "LblDay33"
        Me.LblDay33.Size = New System.Drawing.Size(10, 11)
        Me.LblDay33.TabIndex = 1133
        Me.LblDay33.Text = "1"
        '
        'LblDay32
        '
        Me.LblDay32.AutoSize = True
        Me.LblDay32.BackColor = System.Drawing.Color.Transparent
        Me.LblDay32.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay32.Location = New System.Drawing.Point(295, 282)
        Me.LblDay32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay32.Name = "LblDay32"
        Me.LblDay32.Size = New System.Drawing.Size(10, 11)
        Me.LblDay32.TabIndex = 1132
        Me.LblDay32.Text = "1"
        '
        'LblDay31
        '
        Me.LblDay31.AutoSize = True
        Me.LblDay31.BackColor = System.Drawing.Color.Transparent
        Me.LblDay31.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay31.Location = New System.Drawing.Point(275, 282)
        Me.LblDay31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay31.Name = "LblDay31"
        Me.LblDay31.Size = New System.Drawing.Size(10, 11)
        Me.LblDay31.TabIndex = 1131
        Me.LblDay31.Text = "1"
        '
        'LblDay30
        '
        Me.LblDay30.AutoSize = True
        Me.LblDay30.BackColor = System.Drawing.Color.Transparent
        Me.LblDay30.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay30.Location = New System.Drawing.Point(445, 259)
        Me.LblDay30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay30.Name = "LblDay30"
        Me.LblDay30.Size = New System.Drawing.Size(10, 11)
        Me.LblDay30.TabIndex = 1130
        Me.LblDay30.Text = "1"
        '
        'LblDay29
        '
        Me.LblDay29.AutoSize = True
        Me.LblDay29.BackColor = System.Drawing.Color.Transparent
        Me.LblDay29.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay29.Location = New System.Drawing.Point(428, 259)
        Me.LblDay29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay29.Name = "LblDay29"
        Me.LblDay29.Size = New System.Drawing.Size(10, 11)
        Me.LblDay29.TabIndex = 1129
        Me.LblDay29.Text = "1"
        '
        'LblDay28
        '
        Me.LblDay28.AutoSize = True
        Me.LblDay28.BackColor = System.Drawing.Color.Transparent
        Me.LblDay28.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay28.Location = New System.Drawing.Point(409, 259)
        Me.LblDay28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay28.Name = "LblDay28"
        Me.LblDay28.Size = New System.Drawing.Size(10, 11)
        Me.LblDay28.TabIndex = 1128
        Me.LblDay28.Text = "1"
        '
        'LblDay27
        '
        Me.LblDay27.AutoSize = True
        Me.LblDay27.BackColor = System.Drawing.Color.Transparent
        Me.LblDay27.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay27.Location = New System.Drawing.Point(389, 259)
        Me.LblDay27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay27.Name = "LblDay27"
        Me.LblDay27.Size = New System.Drawing.Size(10, 11)
        Me.LblDay27.TabIndex = 1127
        Me.LblDay27.Text = "1"
        '
        'LblDay26
        '
        Me.LblDay26.AutoSize = True
        Me.LblDay26.BackColor = System.Drawing.Color.Transparent
        Me.LblDay26.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay26.Location = New System.Drawing.Point(371, 259)
        Me.LblDay26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay26.Name = "LblDay26"
        Me.LblDay26.Size = New System.Drawing.Size(10, 11)
        Me.LblDay26.TabIndex = 1126
        Me.LblDay26.Text = "1"
        '
        'LblDay25
        '
        Me.LblDay25.AutoSize = True
        Me.LblDay25.BackColor = System.Drawing.Color.Transparent
        Me.LblDay25.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay25.Location = New System.Drawing.Point(352, 259)
        Me.LblDay25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay25.Name = "LblDay25"
        Me.LblDay25.Size = New System.Drawing.Size(10, 11)
        Me.LblDay25.TabIndex = 1125
        Me.LblDay25.Text = "1"
        '
        'LblDay24
        '
        Me.LblDay24.AutoSize = True
        Me.LblDay24.BackColor = System.Drawing.Color.Transparent
        Me.LblDay24.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay24.Location = New System.Drawing.Point(333, 259)
        Me.LblDay24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay24.Name = "LblDay24"
        Me.LblDay24.Size = New System.Drawing.Size(10, 11)
        Me.LblDay24.TabIndex = 1124
        Me.LblDay24.Text = "1"
        '
        'LblDay23
        '
        Me.LblDay23.AutoSize = True
        Me.LblDay23.BackColor = System.Drawing.Color.Transparent
        Me.LblDay23.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay23.Location = New System.Drawing.Point(314, 259)
        Me.LblDay23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay23.Name = "LblDay23"
        Me.LblDay23.Size = New System.Drawing.Size(10, 11)
        Me.LblDay23.TabIndex = 1123
        Me.LblDay23.Text = "1"
        '
        'LblDay22
        '
        Me.LblDay22.AutoSize = True
        Me.LblDay22.BackColor = System.Drawing.Color.Transparent
        Me.LblDay22.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay22.Location = New System.Drawing.Point(295, 259)
        Me.LblDay22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay22.Name = "LblDay22"
        Me.LblDay22.Size = New System.Drawing.Size(10, 11)
        Me.LblDay22.TabIndex = 1122
        Me.LblDay22.Text = "1"
        '
        'LblDay21
        '
        Me.LblDay21.AutoSize = True
        Me.LblDay21.BackColor = System.Drawing.Color.Transparent
        Me.LblDay21.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay21.Location = New System.Drawing.Point(275, 259)
        Me.LblDay21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay21.Name = "LblDay21"
        Me.LblDay21.Size = New System.Drawing.Size(10, 11)
        Me.LblDay21.TabIndex = 1121
        Me.LblDay21.Text = "1"
        '
        'LblDay20
        '
        Me.LblDay20.AutoSize = True
        Me.LblDay20.BackColor = System.Drawing.Color.Transparent
        Me.LblDay20.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay20.Location = New System.Drawing.Point(445, 228)
        Me.LblDay20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay20.Name = "LblDay20"
        Me.LblDay20.Size = New System.Drawing.Size(10, 11)
        Me.LblDay20.TabIndex = 1120
        Me.LblDay20.Text = "1"
        '
        'LblDay19
        '
        Me.LblDay19.AutoSize = True
        Me.LblDay19.BackColor = System.Drawing.Color.Transparent
        Me.LblDay19.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay19.Location = New System.Drawing.Point(428, 228)
        Me.LblDay19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay19.Name = "LblDay19"
        Me.LblDay19.Size = New System.Drawing.Size(10, 11)
        Me.LblDay19.TabIndex = 1119
        Me.LblDay19.Text = "1"
        '
        'LblDay18
        '
        Me.LblDay18.AutoSize = True
        Me.LblDay18.BackColor = System.Drawing.Color.Transparent
        Me.LblDay18.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay18.Location = New System.Drawing.Point(409, 228)
        Me.LblDay18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay18.Name = "LblDay18"
        Me.LblDay18.Size = New System.Drawing.Size(10, 11)
        Me.LblDay18.TabIndex = 1118
        Me.LblDay18.Text = "1"
        '
        'LblDay17
        '
        Me.LblDay17.AutoSize = True
        Me.LblDay17.BackColor = System.Drawing.Color.Transparent
        Me.LblDay17.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay17.Location = New System.Drawing.Point(389, 228)
        Me.LblDay17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay17.Name = "LblDay17"
        Me.LblDay17.Size = New System.Drawing.Size(10, 11)
        Me.LblDay17.TabIndex = 1117
        Me.LblDay17.Text = "1"
        '
        'LblDay16
        '
        Me.LblDay16.AutoSize = True
        Me.LblDay16.BackColor = System.Drawing.Color.Transparent
        Me.LblDay16.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay16.Location = New System.Drawing.Point(371, 228)
        Me.LblDay16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay16.Name = "LblDay16"
        Me.LblDay16.Size = New System.Drawing.Size(10, 11)
        Me.LblDay16.TabIndex = 1116
        Me.LblDay16.Text = "1"
        '
        'LblDay15
        '
        Me.LblDay15.AutoSize = True
        Me.LblDay15.BackColor = System.Drawing.Color.Transparent
        Me.LblDay15.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay15.Location = New System.Drawing.Point(352, 228)
        Me.LblDay15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay15.Name = "LblDay15"
        Me.LblDay15.Size = New System.Drawing.Size(10, 11)
        Me.LblDay15.TabIndex = 1115
        Me.LblDay15.Text = "1"
        '
        'LblDay14
        '
        Me.LblDay14.AutoSize = True
        Me.LblDay14.BackColor = System.Drawing.Color.Transparent
        Me.LblDay14.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay14.Location = New System.Drawing.Point(333, 228)
        Me.LblDay14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay14.Name = "LblDay14"
        Me.LblDay14.Size = New System.Drawing.Size(10, 11)
        Me.LblDay14.TabIndex = 1114
        Me.LblDay14.Text = "1"
        '
        'LblDay13
        '
        Me.LblDay13.AutoSize = True
        Me.LblDay13.BackColor = System.Drawing.Color.Transparent
        Me.LblDay13.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay13.Location = New System.Drawing.Point(314, 228)
        Me.LblDay13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay13.Name = "LblDay13"
        Me.LblDay13.Size = New System.Drawing.Size(10, 11)
        Me.LblDay13.TabIndex = 1113
        Me.LblDay13.Text = "1"
        '
        'LblDay12
        '
        Me.LblDay12.AutoSize = True
        Me.LblDay12.BackColor = System.Drawing.Color.Transparent
        Me.LblDay12.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay12.Location = New System.Drawing.Point(295, 228)
        Me.LblDay12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay12.Name = "LblDay12"
        Me.LblDay12.Size = New System.Drawing.Size(10, 11)
        Me.LblDay12.TabIndex = 1112
        Me.LblDay12.Text = "1"
        '
        'LblDay11
        '
        Me.LblDay11.AutoSize = True
        Me.LblDay11.BackColor = System.Drawing.Color.Transparent
        Me.LblDay11.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay11.Location = New System.Drawing.Point(275, 228)
        Me.LblDay11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay11.Name = "LblDay11"
        Me.LblDay11.Size = New System.Drawing.Size(10, 11)
        Me.LblDay11.TabIndex = 1111
        Me.LblDay11.Text = "1"
        '
        'LblDay10
        '
        Me.LblDay10.AutoSize = True
        Me.LblDay10.BackColor = System.Drawing.Color.Transparent
        Me.LblDay10.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay10.Location = New System.Drawing.Point(445, 204)
        Me.LblDay10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay10.Name = "LblDay10"
        Me.LblDay10.Size = New System.Drawing.Size(10, 11)
        Me.LblDay10.TabIndex = 1110
        Me.LblDay10.Text = "1"
        '
        'LblDay9
        '
        Me.LblDay9.AutoSize = True
        Me.LblDay9.BackColor = System.Drawing.Color.Transparent
        Me.LblDay9.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay9.Location = New System.Drawing.Point(428, 204)
        Me.LblDay9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay9.Name = "LblDay9"
        Me.LblDay9.Size = New System.Drawing.Size(10, 11)
        Me.LblDay9.TabIndex = 1109
        Me.LblDay9.Text = "1"
        '
        'LblDay8
        '
        Me.LblDay8.AutoSize = True
        Me.LblDay8.BackColor = System.Drawing.Color.Transparent
        Me.LblDay8.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay8.Location = New System.Drawing.Point(409, 204)
        Me.LblDay8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay8.Name = "LblDay8"
        Me.LblDay8.Size = New System.Drawing.Size(10, 11)
        Me.LblDay8.TabIndex = 1108
        Me.LblDay8.Text = "1"
        '
        'LblDay7
        '
        Me.LblDay7.AutoSize = True
        Me.LblDay7.BackColor = System.Drawing.Color.Transparent
        Me.LblDay7.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay7.Location = New System.Drawing.Point(389, 204)
        Me.LblDay7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay7.Name = "LblDay7"
        Me.LblDay7.Size = New System.Drawing.Size(10, 11)
        Me.LblDay7.TabIndex = 1107
        Me.LblDay7.Text = "1"
        '
        'LblDay6
        '
        Me.LblDay6.AutoSize = True
        Me.LblDay6.BackColor = System.Drawing.Color.Transparent
        Me.LblDay6.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay6.Location = New System.Drawing.Point(371, 204)
        Me.LblDay6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay6.Name = "LblDay6"
        Me.LblDay6.Size = New System.Drawing.Size(10, 11)
        Me.LblDay6.TabIndex = 1106
        Me.LblDay6.Text = "1"
        '
        'LblDay5
        '
        Me.LblDay5.AutoSize = True
        Me.LblDay5.BackColor = System.Drawing.Color.Transparent
        Me.LblDay5.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay5.Location = New System.Drawing.Point(352, 204)
        Me.LblDay5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay5.Name = "LblDay5"
        Me.LblDay5.Size = New System.Drawing.Size(10, 11)
        Me.LblDay5.TabIndex = 1105
        Me.LblDay5.Text = "1"
        '
        'LblDay4
        '
        Me.LblDay4.AutoSize = True
        Me.LblDay4.BackColor = System.Drawing.Color.Transparent
        Me.LblDay4.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay4.Location = New System.Drawing.Point(333, 204)
        Me.LblDay4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay4.Name = "LblDay4"
        Me.LblDay4.Size = New System.Drawing.Size(10, 11)
        Me.LblDay4.TabIndex = 1104
        Me.LblDay4.Text = "1"
        '
        'LblDay3
        '
        Me.LblDay3.AutoSize = True
        Me.LblDay3.BackColor = System.Drawing.Color.Transparent
        Me.LblDay3.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay3.Location = New System.Drawing.Point(314, 204)
        Me.LblDay3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay3.Name = "LblDay3"
        Me.LblDay3.Size = New System.Drawing.Size(10, 11)
        Me.LblDay3.TabIndex = 1103
        Me.LblDay3.Text = "1"
        '
        'LblDay2
        '
        Me.LblDay2.AutoSize = True
        Me.LblDay2.BackColor = System.Drawing.Color.Transparent
        Me.LblDay2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay2.Location = New System.Drawing.Point(295, 204)
        Me.LblDay2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay2.Name = "LblDay2"
        Me.LblDay2.Size = New System.Drawing.Size(10, 11)
        Me.LblDay2.TabIndex = 1102
        Me.LblDay2.Text = "1"
        '
        'LblDay1
        '
        Me.LblDay1.AutoSize = True
        Me.LblDay1.BackColor = System.Drawing.Color.Transparent
        Me.LblDay1.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDay1.Location = New System.Drawing.Point(275, 204)
        Me.LblDay1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDay1.Name = "LblDay1"
        Me.LblDay1.Size = New System.Drawing.Size(10, 11)
        Me.LblDay1.TabIndex = 1101
        Me.LblDay1.Text = "1"
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(31, 0)
        Me.lblTitle.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(60, 24)
        Me.lblTitle.TabIndex = 1150
        Me.lblTitle.Text = "Label1"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBlWeekDay1
        '
        Me.LBlWeekDay1.AutoSize = True
        Me.LBlWeekDay1.BackColor = System.Drawing.Color.Transparent
        Me.LBlWeekDay1.Location = New System.Drawing.Point(103, 24)
        Me.LBlWeekDay1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LBlWeekDay1.Name = "LBlWeekDay1"
        Me.LBlWeekDay1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LBlWeekDay1.Size = New System.Drawing.Size(20, 13)
        Me.LBlWeekDay1.TabIndex = 1149
        Me.LBlWeekDay1.Text = "ش"
        '
        'LBlWeekDay2
        '
        Me.LBlWeekDay2.AutoSize = True
        Me.LBlWeekDay2.BackColor = System.Drawing.Color.Transparent
        Me.LBlWeekDay2.Location = New System.Drawing.Point(88, 24)
        Me.LBlWeekDay2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LBlWeekDay2.Name = "LBlWeekDay2"
        Me.LBlWeekDay2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LBlWeekDay2.Size = New System.Drawing.Size(17, 13)
        Me.LBlWeekDay2.TabIndex = 1148
        Me.LBlWeekDay2.Text = "ی"
        '
        'LBlWeekDay3
        '
        Me.LBlWeekDay3.AutoSize = True
        Me.LBlWeekDay3.BackColor = System.Drawing.Color.Transparent
        Me.LBlWeekDay3.Location = New System.Drawing.Point(73, 24)
        Me.LBlWeekDay3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LBlWeekDay3.Name = "LBlWeekDay3"
        Me.LBlWeekDay3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LBlWeekDay3.Size = New System.Drawing.Size(12, 13)
        Me.LBlWeekDay3.TabIndex = 1147
        Me.LBlWeekDay3.Text = "د"
        '
        'LBlWeekDay4
        '
        Me.LBlWeekDay4.AutoSize = True
        Me.LBlWeekDay4.BackColor = System.Drawing.Color.Transparent
        Me.LBlWeekDay4.Location = New System.Drawing.Point(52, 24)
        Me.LBlWeekDay4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LBlWeekDay4.Name = "LBlWeekDay4"
        Me.LBlWeekDay4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LBlWeekDay4.Size = New System.Drawing.Size(20, 13)
        Me.LBlWeekDay4.TabIndex = 1146
        Me.LBlWeekDay4.Text = "س"
        '
        'LBlWeekDay5
        '
        Me.LBlWeekDay5.AutoSize = True
        Me.LBlWeekDay5.BackColor = System.Drawing.Color.Transparent
        Me.LBlWeekDay5.Location = New System.Drawing.Point(39, 24)
        Me.LBlWeekDay5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LBlWeekDay5.Name = "LBlWeekDay5"
        Me.LBlWeekDay5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LBlWeekDay5.Size = New System.Drawing.Size(14, 13)
        Me.LBlWeekDay5.TabIndex = 1145
        Me.LBlWeekDay5.Text = "چ"
        '
        'LBlWeekDay6
        '
        Me.LBlWeekDay6.AutoSize = True
        Me.LBlWeekDay6.BackColor = System.Drawing.Color.Transparent
        Me.LBlWeekDay6.Location = New System.Drawing.Point(20, 24)
        Me.LBlWeekDay6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LBlWeekDay6.Name = "LBlWeekDay6"
        Me.LBlWeekDay6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LBlWeekDay6.Size = New System.Drawing.Size(16, 13)
        Me.LBlWeekDay6.TabIndex = 1144
        Me.LBlWeekDay6.Text = "پ"
        '
        'LBlWeekDay7
        '
        Me.LBlWeekDay7.AutoSize = True
        Me.LBlWeekDay7.BackColor = System.Drawing.Color.Transparent
        Me.LBlWeekDay7.ForeColor = System.Drawing.Color.Red
        Me.LBlWeekDay7.Location = New System.Drawing.Point(6, 24)
        Me.LBlWeekDay7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LBlWeekDay7.Name = "LBlWeekDay7"
        Me.LBlWeekDay7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LBlWeekDay7.Size = New System.Drawing.Size(14, 13)
        Me.LBlWeekDay7.TabIndex = 1143
        Me.LBlWeekDay7.Text = "ج"
        '
        'LblDate
        '
        Me.LblDate.AutoSize = True
        Me.LblDate.Location = New System.Drawing.Point(383, 50)
        Me.LblDate.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblDate.Name = "LblDate"
        Me.LblDate.Size = New System.Drawing.Size(38, 13)
        Me.LblDate.TabIndex = 1162
        Me.LblDate.Text = "Label1"
        '
        'LblTest
        '
        Me.LblTest.AutoSize = True
        Me.LblTest.Location = New System.Drawing.Point(381, 63)
        Me.LblTest.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblTest.Name = "LblTest"
        Me.LblTest.Size = New System.Drawing.Size(38, 13)
        Me.LblTest.TabIndex = 1161
        Me.LblTest.Text = "Label1"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(390, 124)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(58, 26)
        Me.Button1.TabIndex = 1159
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnNextMonth
        '
        Me.btnNextMonth.Location = New System.Drawing.Point(421, 79)
        Me.btnNextMonth.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btnNextMonth.Name = "btnNextMonth"
        Me.btnNextMonth.Size = New System.Drawing.Size(31, 33)
        Me.btnNextMonth.TabIndex = 1160
        Me.btnNextMonth.Text = ">"
        Me.btnNextMonth.UseVisualStyleBackColor = True
        '
        'btnPriorMonth
        '
        Me.btnPriorMonth.Location = New System.Drawing.Point(387, 79)
        Me.btnPriorMonth.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btnPriorMonth.Name = "btnPriorMonth"
        Me.btnPriorMonth.Size = New System.Drawing.Size(32, 33)
        Me.btnPriorMonth.TabIndex = 1158
        Me.btnPriorMonth.Text = "<"
        Me.btnPriorMonth.UseVisualStyleBackColor = True
        '
        'Btn_Goto_Year
        '
        Me.Btn_Goto_Year.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Btn_Goto_Year.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Goto_Year.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.Btn_Goto_Year.Image = CType(resources.GetObject("Btn_Goto_Year.Image"), System.Drawing.Image)
        Me.Btn_Goto_Year.ImageFixedSize = New System.Drawing.Size(10, 10)
        Me.Btn_Goto_Year.Location = New System.Drawing.Point(89, 5)
        Me.Btn_Goto_Year.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Btn_Goto_Year.Name = "Btn_Goto_Year"
        Me.Btn_Goto_Year.Size = New System.Drawing.Size(15, 15)
        Me.Btn_Goto_Year.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Btn_Goto_Year.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Btn_Goto_Year, "... رفتن به سال")
        '
        'Btn_Goto_Month
        '
        Me.Btn_Goto_Month.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Btn_Goto_Month.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Goto_Month.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.Btn_Goto_Month.Image = CType(resources.GetObject("Btn_Goto_Month.Image"), System.Drawing.Image)
        Me.Btn_Goto_Month.ImageFixedSize = New System.Drawing.Size(10, 10)
        Me.Btn_Goto_Month.Location = New System.Drawing.Point(20, 5)
        Me.Btn_Goto_Month.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Btn_Goto_Month.Name = "Btn_Goto_Month"
        Me.Btn_Goto_Month.Size = New System.Drawing.Size(15, 15)
        Me.Btn_Goto_Month.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Btn_Goto_Month.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Btn_Goto_Month, "رفتن به امروز")
        '
        'BtnClose
        '
        Me.BtnClose.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnClose.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.BtnClose.Image = CType(resources.GetObject("BtnClose.Image"), System.Drawing.Image)
        Me.BtnClose.Location = New System.Drawing.Point(5, 113)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(15, 15)
        Me.BtnClose.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnClose.TabIndex = 1172
        Me.ToolTip1.SetToolTip(Me.BtnClose, "بستن")
        '
        'BtnToday
        '
        Me.BtnToday.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnToday.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.BtnToday.Image = CType(resources.GetObject("BtnToday.Image"), System.Drawing.Image)
        Me.BtnToday.Location = New System.Drawing.Point(1, 112)
        Me.BtnToday.Name = "BtnToday"
        Me.BtnToday.Size = New System.Drawing.Size(15, 15)
        Me.BtnToday.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnToday.TabIndex = 1173
        Me.ToolTip1.SetToolTip(Me.BtnToday, "رفتن به امروز")
        Me.BtnToday.Visible = False
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.BackColor = System.Drawing.Color.Transparent
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX1.Image = CType(resources.GetObject("ButtonX1.Image"), System.Drawing.Image)
        Me.ButtonX1.Location = New System.Drawing.Point(105, 0)
        Me.ButtonX1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(20, 22)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 3
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.BackColor = System.Drawing.Color.Transparent
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX2.Image = CType(resources.GetObject("ButtonX2.Image"), System.Drawing.Image)
        Me.ButtonX2.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(20, 22)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX2.TabIndex = 4
        '
        'BtnMonth1
        '
        Me.BtnMonth1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnMonth1.BackColor = System.Drawing.Color.Transparent
        Me.BtnMonth1.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.BtnMonth1.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnMonth1.Location = New System.Drawing.Point(87, 13)
        Me.BtnMonth1.Name = "BtnMonth1"
        Me.BtnMonth1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnMonth1.Size = New System.Drawing.Size(35, 22)
        Me.BtnMonth1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.BtnMonth1.TabIndex = 1101
        Me.BtnMonth1.Tag = "1"
        Me.BtnMonth1.Text = "فروردین"
        '
        'BtnMonth2
        '
        Me.BtnMonth2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnMonth2.BackColor = System.Drawing.Color.Transparent
        Me.BtnMonth2.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.BtnMonth2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnMonth2.Location = New System.Drawing.Point(42, 13)
        Me.BtnMonth2.Name = "BtnMonth2"
        Me.BtnMonth2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnMonth2.Size = New System.Drawing.Size(41, 22)
        Me.BtnMonth2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.BtnMonth2.TabIndex = 1102
        Me.BtnMonth2.Tag = "2"
        Me.BtnMonth2.Text = "اردیبهشت"
        '
        'BtnMonth3
        '
        Me.BtnMonth3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnMonth3.BackColor = System.Drawing.Color.Transparent
        Me.BtnMonth3.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.BtnMonth3.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnMonth3.Location = New System.Drawing.Point(3, 13)
        Me.BtnMonth3.Name = "BtnMonth3"
        Me.BtnMonth3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnMonth3.Size = New System.Drawing.Size(35, 22)
        Me.BtnMonth3.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.BtnMonth3.TabIndex = 1103
        Me.BtnMonth3.Tag = "3"
        Me.BtnMonth3.Text = "خرداد"
        '
        'BtnMonth4
        '
        Me.BtnMonth4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnMonth4.BackColor = System.Drawing.Color.Transparent
        Me.BtnMonth4.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.BtnMonth4.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnMonth4.Location = New System.Drawing.Point(87, 43)
        Me.BtnMonth4.Name = "BtnMonth4"
        Me.BtnMonth4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnMonth4.Size = New System.Drawing.Size(35, 22)
        Me.BtnMonth4.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.BtnMonth4.TabIndex = 1104
        Me.BtnMonth4.Tag = "4"
        Me.BtnMonth4.Text = "تیر"
        '
        'BtnMonth5
        '
        Me.BtnMonth5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnMonth5.BackColor = System.Drawing.Color.Transparent
        Me.BtnMonth5.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.BtnMonth5.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnMonth5.Location = New System.Drawing.Point(42, 43)
        Me.BtnMonth5.Name = "BtnMonth5"
        Me.BtnMonth5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnMonth5.Size = New System.Drawing.Size(41, 22)
        Me.BtnMonth5.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.BtnMonth5.TabIndex = 1105
        Me.BtnMonth5.Tag = "5"
        Me.BtnMonth5.Text = "مرداد"
        '
        'BtnMonth6
        '
        Me.BtnMonth6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnMonth6.BackColor = System.Drawing.Color.Transparent
        Me.BtnMonth6.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.BtnMonth6.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnMonth6.Location = New System.Drawing.Point(3, 43)
        Me.BtnMonth6.Name = "BtnMonth6"
        Me.BtnMonth6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnMonth6.Size = New System.Drawing.Size(35, 22)
        Me.BtnMonth6.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.BtnMonth6.TabIndex = 1106
        Me.BtnMonth6.Tag = "6"
        Me.BtnMonth6.Text = "شهریور"
        '
        'BtnMonth7
        '
        Me.BtnMonth7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnMonth7.BackColor = System.Drawing.Color.Transparent
        Me.BtnMonth7.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.BtnMonth7.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnMonth7.Location = New System.Drawing.Point(87, 73)
        Me.BtnMonth7.Name = "BtnMonth7"
        Me.BtnMonth7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnMonth7.Size = New System.Drawing.Size(35, 22)
        Me.BtnMonth7.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.BtnMonth7.TabIndex = 1107
        Me.BtnMonth7.Tag = "7"
        Me.BtnMonth7.Text = "مهر"
        '
        'BtnMonth8
        '
        Me.BtnMonth8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnMonth8.BackColor = System.Drawing.Color.Transparent
        Me.BtnMonth8.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.BtnMonth8.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnMonth8.Location = New System.Drawing.Point(42, 73)
        Me.BtnMonth8.Name = "BtnMonth8"
        Me.BtnMonth8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnMonth8.Size = New System.Drawing.Size(41, 22)
        Me.BtnMonth8.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.BtnMonth8.TabIndex = 1108
        Me.BtnMonth8.Tag = "8"
        Me.BtnMonth8.Text = "آبان"
        '
        'BtnMonth9
        '
        Me.BtnMonth9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnMonth9.BackColor = System.Drawing.Color.Transparent
        Me.BtnMonth9.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.BtnMonth9.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnMonth9.Location = New System.Drawing.Point(3, 73)
        Me.BtnMonth9.Name = "BtnMonth9"
        Me.BtnMonth9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnMonth9.Size = New System.Drawing.Size(35, 22)
        Me.BtnMonth9.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.BtnMonth9.TabIndex = 1109
        Me.BtnMonth9.Tag = "9"
        Me.BtnMonth9.Text = "آذر"
        '
        'RibbonMonth
        '
        Me.RibbonMonth.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.RibbonMonth.Controls.Add(Me.BtnMonth12)
        Me.RibbonMonth.Controls.Add(Me.BtnMonth11)
        Me.RibbonMonth.Controls.Add(Me.BtnMonth10)
        Me.RibbonMonth.Controls.Add(Me.BtnMonth9)
        Me.RibbonMonth.Controls.Add(Me.BtnMonth8)
        Me.RibbonMonth.Controls.Add(Me.BtnMonth7)
        Me.RibbonMonth.Controls.Add(Me.BtnMonth6)
        Me.RibbonMonth.Controls.Add(Me.BtnMonth5)
        Me.RibbonMonth.Controls.Add(Me.BtnMonth4)
        Me.RibbonMonth.Controls.Add(Me.BtnMonth3)
        Me.RibbonMonth.Controls.Add(Me.BtnMonth2)
        Me.RibbonMonth.Controls.Add(Me.BtnMonth1)
        Me.RibbonMonth.Location = New System.Drawing.Point(0, 300)
        Me.RibbonMonth.Name = "RibbonMonth"
        Me.RibbonMonth.Size = New System.Drawing.Size(127, 131)
        '
        '
        '
        Me.RibbonMonth.Style.Class = ""
        Me.RibbonMonth.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonMonth.StyleMouseDown.Class = ""
        Me.RibbonMonth.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonMonth.StyleMouseOver.Class = ""
        Me.RibbonMonth.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonMonth.TabIndex = 1168
        Me.RibbonMonth.Visible = False
        '
        'BtnMonth12
        '
        Me.BtnMonth12.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnMonth12.BackColor = System.Drawing.Color.Transparent
        Me.BtnMonth12.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.BtnMonth12.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnMonth12.Location = New System.Drawing.Point(3, 103)
        Me.BtnMonth12.Name = "BtnMonth12"
        Me.BtnMonth12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnMonth12.Size = New System.Drawing.Size(35, 22)
        Me.BtnMonth12.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.BtnMonth12.TabIndex = 11112
        Me.BtnMonth12.Tag = "12"
        Me.BtnMonth12.Text = "اسفند"
        '
        'BtnMonth11
        '
        Me.BtnMonth11.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnMonth11.BackColor = System.Drawing.Color.Transparent
        Me.BtnMonth11.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.BtnMonth11.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnMonth11.Location = New System.Drawing.Point(42, 103)
        Me.BtnMonth11.Name = "BtnMonth11"
        Me.BtnMonth11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnMonth11.Size = New System.Drawing.Size(41, 22)
        Me.BtnMonth11.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.BtnMonth11.TabIndex = 1111
        Me.BtnMonth11.Tag = "11"
        Me.BtnMonth11.Text = "بهمن"
        '
        'BtnMonth10
        '
        Me.BtnMonth10.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnMonth10.BackColor = System.Drawing.Color.Transparent
        Me.BtnMonth10.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.BtnMonth10.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnMonth10.Location = New System.Drawing.Point(87, 103)
        Me.BtnMonth10.Name = "BtnMonth10"
        Me.BtnMonth10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnMonth10.Size = New System.Drawing.Size(35, 22)
        Me.BtnMonth10.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.BtnMonth10.TabIndex = 1110
        Me.BtnMonth10.Tag = "10"
        Me.BtnMonth10.Text = "دی"
        '
        'RibbonYear
        '
        Me.RibbonYear.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.RibbonYear.Controls.Add(Me.BtnYear7)
        Me.RibbonYear.Controls.Add(Me.BtnYear8)
        Me.RibbonYear.Controls.Add(Me.BtnYear9)
        Me.RibbonYear.Controls.Add(Me.BtnYear4)
        Me.RibbonYear.Controls.Add(Me.BtnYear5)
        Me.RibbonYear.Controls.Add(Me.BtnYear6)
        Me.RibbonYear.Controls.Add(Me.BtnYear1)
        Me.RibbonYear.Controls.Add(Me.BtnYear2)
        Me.RibbonYear.Controls.Add(Me.BtnBack)
        Me.RibbonYear.Controls.Add(Me.BtnNext)
        Me.RibbonYear.Controls.Add(Me.BtnYear3)
        Me.RibbonYear.Location = New System.Drawing.Point(0, 437)
        Me.RibbonYear.Name = "RibbonYear"
        Me.RibbonYear.Size = New System.Drawing.Size(127, 131)
        '
        '
        '
        Me.RibbonYear.Style.Class = ""
        Me.RibbonYear.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonYear.StyleMouseDown.Class = ""
        Me.RibbonYear.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonYear.StyleMouseOver.Class = ""
        Me.RibbonYear.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonYear.TabIndex = 1169
        Me.RibbonYear.Visible = False
        '
        'BtnYear7
        '
        Me.BtnYear7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnYear7.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BtnYear7.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnYear7.Location = New System.Drawing.Point(6, 96)
        Me.BtnYear7.Name = "BtnYear7"
        Me.BtnYear7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnYear7.Size = New System.Drawing.Size(32, 28)
        Me.BtnYear7.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.BtnYear7.TabIndex = 1208
        '
        'BtnYear8
        '
        Me.BtnYear8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnYear8.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BtnYear8.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnYear8.Location = New System.Drawing.Point(47, 96)
        Me.BtnYear8.Name = "BtnYear8"
        Me.BtnYear8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnYear8.Size = New System.Drawing.Size(32, 28)
        Me.BtnYear8.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.BtnYear8.TabIndex = 1209
        '
        'BtnYear9
        '
        Me.BtnYear9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnYear9.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BtnYear9.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnYear9.Location = New System.Drawing.Point(87, 96)
        Me.BtnYear9.Name = "BtnYear9"
        Me.BtnYear9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnYear9.Size = New System.Drawing.Size(32, 28)
        Me.BtnYear9.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.BtnYear9.TabIndex = 1210
        '
        'BtnYear4
        '
        Me.BtnYear4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnYear4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BtnYear4.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnYear4.Location = New System.Drawing.Point(6, 60)
        Me.BtnYear4.Name = "BtnYear4"
        Me.BtnYear4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnYear4.Size = New System.Drawing.Size(32, 28)
        Me.BtnYear4.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.BtnYear4.TabIndex = 1205
        '
        'BtnYear5
        '
        Me.BtnYear5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnYear5.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BtnYear5.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnYear5.Location = New System.Drawing.Point(47, 60)
        Me.BtnYear5.Name = "BtnYear5"
        Me.BtnYear5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnYear5.Size = New System.Drawing.Size(32, 28)
        Me.BtnYear5.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.BtnYear5.TabIndex = 1206
        '
        'BtnYear6
        '
        Me.BtnYear6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnYear6.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BtnYear6.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnYear6.Location = New System.Drawing.Point(88, 60)
        Me.BtnYear6.Name = "BtnYear6"
        Me.BtnYear6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnYear6.Size = New System.Drawing.Size(32, 28)
        Me.BtnYear6.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.BtnYear6.TabIndex = 1207
        '
        'BtnYear1
        '
        Me.BtnYear1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnYear1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BtnYear1.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnYear1.Location = New System.Drawing.Point(6, 24)
        Me.BtnYear1.Name = "BtnYear1"
        Me.BtnYear1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnYear1.Size = New System.Drawing.Size(32, 28)
        Me.BtnYear1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.BtnYear1.TabIndex = 1202
        '
        'BtnYear2
        '
        Me.BtnYear2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnYear2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BtnYear2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnYear2.Location = New System.Drawing.Point(47, 24)
        Me.BtnYear2.Name = "BtnYear2"
        Me.BtnYear2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnYear2.Size = New System.Drawing.Size(32, 28)
        Me.BtnYear2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.BtnYear2.TabIndex = 1203
        '
        'BtnBack
        '
        Me.BtnBack.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnBack.BackColor = System.Drawing.Color.Transparent
        Me.BtnBack.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnBack.Image = CType(resources.GetObject("BtnBack.Image"), System.Drawing.Image)
        Me.BtnBack.Location = New System.Drawing.Point(2, 0)
        Me.BtnBack.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.BtnBack.Name = "BtnBack"
        Me.BtnBack.Size = New System.Drawing.Size(14, 22)
        Me.BtnBack.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnBack.TabIndex = 1201
        '
        'BtnNext
        '
        Me.BtnNext.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnNext.BackColor = System.Drawing.Color.Transparent
        Me.BtnNext.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnNext.Image = CType(resources.GetObject("BtnNext.Image"), System.Drawing.Image)
        Me.BtnNext.Location = New System.Drawing.Point(111, -1)
        Me.BtnNext.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.BtnNext.Name = "BtnNext"
        Me.BtnNext.Size = New System.Drawing.Size(14, 22)
        Me.BtnNext.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnNext.TabIndex = 1200
        '
        'BtnYear3
        '
        Me.BtnYear3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnYear3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BtnYear3.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnYear3.Location = New System.Drawing.Point(88, 24)
        Me.BtnYear3.Name = "BtnYear3"
        Me.BtnYear3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnYear3.Size = New System.Drawing.Size(32, 28)
        Me.BtnYear3.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.BtnYear3.TabIndex = 1204
        '
        'SuperTooltip1
        '
        Me.SuperTooltip1.DefaultFont = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        '
        'Online
        '
        Me.Online.Image = CType(resources.GetObject("Online.Image"), System.Drawing.Image)
        Me.Online.Location = New System.Drawing.Point(437, 451)
        Me.Online.Name = "Online"
        Me.Online.Size = New System.Drawing.Size(32, 26)
        Me.Online.TabIndex = 1170
        Me.Online.TabStop = False
        '
        'Offline
        '
        Me.Offline.Image = CType(resources.GetObject("Offline.Image"), System.Drawing.Image)
        Me.Offline.Location = New System.Drawing.Point(437, 483)
        Me.Offline.Name = "Offline"
        Me.Offline.Size = New System.Drawing.Size(32, 26)
        Me.Offline.TabIndex = 1171
        Me.Offline.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.LblWeekdayy)
        Me.Panel1.Controls.Add(Me.BtnToday)
        Me.Panel1.Controls.Add(Me.LblMonthh)
        Me.Panel1.Controls.Add(Me.LblDayy)
        Me.Panel1.Location = New System.Drawing.Point(2, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(127, 150)
        Me.Panel1.TabIndex = 1173
        '
        'LblWeekdayy
        '
        Me.LblWeekdayy.BackColor = System.Drawing.Color.Transparent
        Me.LblWeekdayy.ForeColor = System.Drawing.Color.White
        Me.LblWeekdayy.Location = New System.Drawing.Point(1, 1)
        Me.LblWeekdayy.Name = "LblWeekdayy"
        Me.LblWeekdayy.Size = New System.Drawing.Size(124, 21)
        Me.LblWeekdayy.TabIndex = 1174
        Me.LblWeekdayy.Text = "--------"
        Me.LblWeekdayy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMonthh
        '
        Me.LblMonthh.BackColor = System.Drawing.Color.Transparent
        Me.LblMonthh.ForeColor = System.Drawing.Color.White
        Me.LblMonthh.Location = New System.Drawing.Point(3, 99)
        Me.LblMonthh.Name = "LblMonthh"
        Me.LblMonthh.Size = New System.Drawing.Size(119, 27)
        Me.LblMonthh.TabIndex = 2
        Me.LblMonthh.Text = "------------"
        Me.LblMonthh.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LblDayy
        '
        Me.LblDayy.BackColor = System.Drawing.Color.Transparent
        Me.LblDayy.Font = New System.Drawing.Font("B Homa", 39.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblDayy.ForeColor = System.Drawing.Color.White
        Me.LblDayy.Location = New System.Drawing.Point(3, 5)
        Me.LblDayy.Name = "LblDayy"
        Me.LblDayy.Size = New System.Drawing.Size(119, 78)
        Me.LblDayy.TabIndex = 1
        Me.LblDayy.Text = "28"
        Me.LblDayy.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FrmMonthCal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Magenta
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(522, 583)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.Offline)
        Me.Controls.Add(Me.Online)
        Me.Controls.Add(Me.RibbonYear)
        Me.Controls.Add(Me.RibbonMonth)
        Me.Controls.Add(Me.ButtonX2)
        Me.Controls.Add(Me.ButtonX1)
        Me.Controls.Add(Me.Btn_Goto_Month)
        Me.Controls.Add(Me.Btn_Goto_Year)
        Me.Controls.Add(Me.LblDate)
        Me.Controls.Add(Me.LblTest)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnNextMonth)
        Me.Controls.Add(Me.btnPriorMonth)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.LBlWeekDay1)
        Me.Controls.Add(Me.LBlWeekDay2)
        Me.Controls.Add(Me.LBlWeekDay3)
        Me.Controls.Add(Me.LBlWeekDay4)
        Me.Controls.Add(Me.LBlWeekDay5)
        Me.Controls.Add(Me.LBlWeekDay6)
        Me.Controls.Add(Me.LBlWeekDay7)
        Me.Controls.Add(Me.LblDay42)
        Me.Controls.Add(Me.LblDay41)
        Me.Controls.Add(Me.LblDay40)
        Me.Controls.Add(Me.LblDay39)
        Me.Controls.Add(Me.LblDay38)
        Me.Controls.Add(Me.LblDay37)
        Me.Controls.Add(Me.LblDay36)
        Me.Controls.Add(Me.LblDay35)
        Me.Controls.Add(Me.LblDay34)
        Me.Controls.Add(Me.LblDay33)
        Me.Controls.Add(Me.LblDay32)
        Me.Controls.Add(Me.LblDay31)
        Me.Controls.Add(Me.LblDay30)
        Me.Controls.Add(Me.LblDay29)
        Me.Controls.Add(Me.LblDay28)
        Me.Controls.Add(Me.LblDay27)
        Me.Controls.Add(Me.LblDay26)
        Me.Controls.Add(Me.LblDay25)
        Me.Controls.Add(Me.LblDay24)
        Me.Controls.Add(Me.LblDay23)
        Me.Controls.Add(Me.LblDay22)
        Me.Controls.Add(Me.LblDay21)
        Me.Controls.Add(Me.LblDay20)
        Me.Controls.Add(Me.LblDay19)
        Me.Controls.Add(Me.LblDay18)
        Me.Controls.Add(Me.LblDay17)
        Me.Controls.Add(Me.LblDay16)
        Me.Controls.Add(Me.LblDay15)
        Me.Controls.Add(Me.LblDay14)
        Me.Controls.Add(Me.LblDay13)
        Me.Controls.Add(Me.LblDay12)
        Me.Controls.Add(Me.LblDay11)
        Me.Controls.Add(Me.LblDay10)
        Me.Controls.Add(Me.LblDay9)
        Me.Controls.Add(Me.LblDay8)
        Me.Controls.Add(Me.LblDay7)
        Me.Controls.Add(Me.LblDay6)
        Me.Controls.Add(Me.LblDay5)
        Me.Controls.Add(Me.LblDay4)
        Me.Controls.Add(Me.LblDay3)
        Me.Controls.Add(Me.LblDay2)
        Me.Controls.Add(Me.LblDay1)
        Me.Controls.Add(Me.LblBack)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "MonthCAl_Locations", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = My.MySettings.Default.MonthCAl_Locations
        Me.Name = "FrmMonthCal"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.TransparencyKey = System.Drawing.Color.Magenta
        Me.RibbonMonth.ResumeLayout(False)
        Me.RibbonYear.ResumeLayout(False)
        CType(Me.Online, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Offline, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
