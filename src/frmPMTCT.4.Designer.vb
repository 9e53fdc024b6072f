Partial Class frmPMTCT
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 248)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(79, 37)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "2c"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(95, 209)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(290, 18)
        Me.Label60.TabIndex = 26
        Me.Label60.Text = "Jumla ya hudhurio la Kwanza (2a+2b)"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(95, 170)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(825, 37)
        Me.Label27.TabIndex = 21
        Me.Label27.Text = "Umri wa mimba wiki 12 au zaidi (12+ weeks)"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(6, 170)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(27, 20)
        Me.Label26.TabIndex = 20
        Me.Label26.Text = "2b"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(95, 131)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(825, 37)
        Me.Label22.TabIndex = 16
        Me.Label22.Text = "Umri wa mimba chini ya wiki 12  (< 12weeks)"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(6, 131)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(27, 20)
        Me.Label21.TabIndex = 15
        Me.Label21.Text = "2a"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.DarkGray
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label17, 4)
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(91, 92)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(1178, 37)
        Me.Label17.TabIndex = 11
        Me.Label17.Text = "Hudhurio la  kwanza"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.DarkGray
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(2, 92)
        Me.Label16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(87, 37)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "2"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(95, 53)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(825, 37)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Idadi ya Wajawazito Waliotegemewa"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 53)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(79, 37)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "1"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.DarkGray
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(91, 2)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(833, 49)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Maelezo"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.DarkGray
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(2, 2)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 49)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Number"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ANC1_U20
        '
        Me.ANC1_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC1_U20.Location = New System.Drawing.Point(930, 58)
        Me.ANC1_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC1_U20.Name = "ANC1_U20"
        Me.ANC1_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC1_U20.TabIndex = 1001
        Me.ANC1_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(95, 1379)
        Me.Label139.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(708, 20)
        Me.Label139.TabIndex = 120
        Me.Label139.Text = "Wajawazito Waliokutwa na VVU (positive) kipimo cha kwanza walio chini ya umri wa " &
    "miaka 25"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(95, 1418)
        Me.Label141.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(367, 20)
        Me.Label141.TabIndex = 122
        Me.Label141.Text = "Wajawazito Waliopata Ushauri baada ya kupima"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(95, 1457)
        Me.Label143.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(706, 20)
        Me.Label143.TabIndex = 124
        Me.Label143.Text = "Wajawazito walipiomwa VVU na wenza wao (Couple) kwa pamoja  katika kliniki ya waj" &
    "awazito"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(95, 1496)
        Me.Label145.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(324, 20)
        Me.Label145.TabIndex = 126
        Me.Label145.Text = "Wajawazito waliopima VVU kipimo cha pili"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(95, 1535)
        Me.Label147.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(475, 20)
        Me.Label147.TabIndex = 128
        Me.Label147.Text = "Wajawazito waliokutwa na maambukizi ya  VVU kipimo cha pili"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(95, 1574)
        Me.Label149.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(483, 20)
        Me.Label149.TabIndex = 130
        Me.Label149.Text = "Wenza waliopima VVU kipimo cha kwanza Kliniki ya wajawazito"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(95, 1613)
        Me.Label151.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(744, 20)
        Me.Label151.TabIndex = 132
        Me.Label151.Text = "Wenza waliogundulika kuwa na maambukizi ya VVU kipimo cha kwanza katika kliniki y" &
    "a wajawazito"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(95, 1730)
        Me.Label153.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(775, 20)
        Me.Label153.TabIndex = 134
        Me.Label153.Text = "Wajawazito na wenza waliopata majibu tofauti ( discordant) baada ya kupima VVU kl" &
    "iniki ya wajawazito"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(95, 1652)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(448, 20)
        Me.Label14.TabIndex = 436
        Me.Label14.Text = "Wenza waliopima VVU kipimo cha pili Kliniki ya wajawazito"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(95, 1691)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(709, 20)
        Me.Label40.TabIndex = 437
        Me.Label40.Text = "Wenza waliogundulika kuwa na maambukizi ya VVU kipimo cha pili katika kliniki ya " &
    "wajawazito"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(95, 1769)
        Me.Label161.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(322, 20)
        Me.Label161.TabIndex = 142
        Me.Label161.Text = "Waliopata ushauri juu ya ulishaji wa mtoto"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(6, 1769)
        Me.Label160.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(27, 20)
        Me.Label160.TabIndex = 141
        Me.Label160.Text = "5o"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(6, 1730)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(27, 20)
        Me.Label50.TabIndex = 438
        Me.Label50.Text = "5n"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ANC5o_U20
        '
        Me.ANC5o_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5o_U20.Location = New System.Drawing.Point(930, 1774)
        Me.ANC5o_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5o_U20.Name = "ANC5o_U20"
        Me.ANC5o_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5o_U20.TabIndex = 1121
        Me.ANC5o_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5o_G20
        '
        Me.ANC5o_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5o_G20.Location = New System.Drawing.Point(1045, 1774)
        Me.ANC5o_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5o_G20.Name = "ANC5o_G20"
        Me.ANC5o_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5o_G20.TabIndex = 1122
        Me.ANC5o_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5o_Total
        '
        Me.ANC5o_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5o_Total.Location = New System.Drawing.Point(1160, 1774)
        Me.ANC5o_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5o_Total.Name = "ANC5o_Total"
        Me.ANC5o_Total.ReadOnly = True
        Me.ANC5o_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC5o_Total.TabIndex = 1123
        Me.ANC5o_Total.TabStop = False
        Me.ANC5o_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.BackColor = System.Drawing.Color.DarkGray
        Me.Label162.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(2, 1808)
        Me.Label162.Margin = New System.Windows.Forms.Padding(0)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(87, 37)
        Me.Label162.TabIndex = 143
        Me.Label162.Text = "6"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.BackColor = System.Drawing.Color.DarkGray
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label163, 4)
        Me.Label163.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(91, 1808)
        Me.Label163.Margin = New System.Windows.Forms.Padding(0)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(1178, 37)
        Me.Label163.TabIndex = 144
        Me.Label163.Text = "Malaria"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label164.Location = New System.Drawing.Point(6, 1847)
        Me.Label164.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(79, 37)
        Me.Label164.TabIndex = 145
        Me.Label164.Text = "6a"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label165.Location = New System.Drawing.Point(95, 1847)
        Me.Label165.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(825, 37)
        Me.Label165.TabIndex = 146
        Me.Label165.Text = "Waliopewa vocha ya hati punguzo"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label166.Location = New System.Drawing.Point(6, 1886)
        Me.Label166.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(79, 37)
        Me.Label166.TabIndex = 147
        Me.Label166.Text = "6b"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label167.Location = New System.Drawing.Point(95, 1886)
        Me.Label167.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(825, 37)
        Me.Label167.TabIndex = 148
        Me.Label167.Text = "Waliopima Malaria kutumia MRDT "
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label169.Location = New System.Drawing.Point(95, 1925)
        Me.Label169.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(825, 37)
        Me.Label169.TabIndex = 150
        Me.Label169.Text = "Waliopima Malaria positive"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label168.Location = New System.Drawing.Point(6, 1925)
        Me.Label168.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(79, 37)
        Me.Label168.TabIndex = 149
        Me.Label168.Text = "6c"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ANC6a_U20
        '
        Me.ANC6a_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC6a_U20.Location = New System.Drawing.Point(930, 1852)
        Me.ANC6a_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC6a_U20.Name = "ANC6a_U20"
        Me.ANC6a_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC6a_U20.TabIndex = 1124
        Me.ANC6a_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC6b_U20
        '
        Me.ANC6b_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC6b_U20.Location = New System.Drawing.Point(930, 1891)
        Me.ANC6b_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC6b_U20.Name = "ANC6b_U20"
        Me.ANC6b_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC6b_U20.TabIndex = 1127
        Me.ANC6b_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC6c_U20
        '
        Me.ANC6c_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC6c_U20.Location = New System.Drawing.Point(930, 1930)
        Me.ANC6c_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC6c_U20.Name = "ANC6c_U20"
        Me.ANC6c_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC6c_U20.TabIndex = 1130
        Me.ANC6c_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC6a_G20
        '
        Me.ANC6a_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC6a_G20.Location = New System.Drawing.Point(1045, 1852)
        Me.ANC6a_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC6a_G20.Name = "ANC6a_G20"
        Me.ANC6a_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC6a_G20.TabIndex = 1125
        Me.ANC6a_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC6b_G20
        '
        Me.ANC6b_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC6b_G20.Location = New System.Drawing.Point(1045, 1891)
        Me.ANC6b_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC6b_G20.Name = "ANC6b_G20"
        Me.ANC6b_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC6b_G20.TabIndex = 1128
        Me.ANC6b_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC6c_G20
        '
        Me.ANC6c_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC6c_G20.Location = New System.Drawing.Point(1045, 1930)
        Me.ANC6c_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC6c_G20.Name = "ANC6c_G20"
        Me.ANC6c_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC6c_G20.TabIndex = 1131
        Me.ANC6c_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC6a_Total
        '
        Me.ANC6a_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC6a_Total.Location = New System.Drawing.Point(1160, 1852)
        Me.ANC6a_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC6a_Total.Name = "ANC6a_Total"
        Me.ANC6a_Total.ReadOnly = True
        Me.ANC6a_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC6a_Total.TabIndex = 1126
        Me.ANC6a_Total.TabStop = False
        Me.ANC6a_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC6b_Total
        '
        Me.ANC6b_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC6b_Total.Location = New System.Drawing.Point(1160, 1891)
        Me.ANC6b_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC6b_Total.Name = "ANC6b_Total"
        Me.ANC6b_Total.ReadOnly = True
        Me.ANC6b_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC6b_Total.TabIndex = 1129
        Me.ANC6b_Total.TabStop = False
        Me.ANC6b_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC6c_Total
        '
        Me.ANC6c_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC6c_Total.Location = New System.Drawing.Point(1160, 1930)
        Me.ANC6c_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC6c_Total.Name = "ANC6c_Total"
        Me.ANC6c_Total.ReadOnly = True
        Me.ANC6c_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC6c_Total.TabIndex = 1132
        Me.ANC6c_Total.TabStop = False
        Me.ANC6c_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label170.Location = New System.Drawing.Point(6, 1964)
        Me.Label170.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(79, 37)
        Me.Label170.TabIndex = 151
        Me.Label170.Text = "6d"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label171.Location = New System.Drawing.Point(95, 1964)
        Me.Label171.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(825, 37)
        Me.Label171.TabIndex = 152
        Me.Label171.Text = "Waliopewa IPT2"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label173.Location = New System.Drawing.Point(95, 2003)
        Me.Label173.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(825, 37)
        Me.Label173.TabIndex = 154
        Me.Label173.Text = "Waliopewa IPT4"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label172.Location = New System.Drawing.Point(6, 2003)
        Me.Label172.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(79, 37)
        Me.Label172.TabIndex = 153
        Me.Label172.Text = "6e"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ANC6d_U20
        '
        Me.ANC6d_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC6d_U20.Location = New System.Drawing.Point(930, 1969)
        Me.ANC6d_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC6d_U20.Name = "ANC6d_U20"
        Me.ANC6d_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC6d_U20.TabIndex = 1133
        Me.ANC6d_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC6d_G20
        '
        Me.ANC6d_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC6d_G20.Location = New System.Drawing.Point(1045, 1969)
        Me.ANC6d_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC6d_G20.Name = "ANC6d_G20"
        Me.ANC6d_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC6d_G20.TabIndex = 1134
        Me.ANC6d_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC6d_Total
        '
        Me.ANC6d_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC6d_Total.Location = New System.Drawing.Point(1160, 1969)
        Me.ANC6d_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC6d_Total.Name = "ANC6d_Total"
        Me.ANC6d_Total.ReadOnly = True
        Me.ANC6d_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC6d_Total.TabIndex = 1135
        Me.ANC6d_Total.TabStop = False
        Me.ANC6d_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC6e_U20
        '
        Me.ANC6e_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC6e_U20.Location = New System.Drawing.Point(930, 2008)
        Me.ANC6e_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC6e_U20.Name = "ANC6e_U20"
        Me.ANC6e_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC6e_U20.TabIndex = 1136
        Me.ANC6e_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC6e_G20
        '
        Me.ANC6e_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC6e_G20.Location = New System.Drawing.Point(1045, 2008)
        Me.ANC6e_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC6e_G20.Name = "ANC6e_G20"
        Me.ANC6e_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC6e_G20.TabIndex = 1137
        Me.ANC6e_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC6e_Total
        '
        Me.ANC6e_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC6e_Total.Location = New System.Drawing.Point(1160, 2008)
        Me.ANC6e_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC6e_Total.Name = "ANC6e_Total"
        Me.ANC6e_Total.ReadOnly = True
        Me.ANC6e_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC6e_Total.TabIndex = 1138
        Me.ANC6e_Total.TabStop = False
        Me.ANC6e_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.BackColor = System.Drawing.Color.DarkGray
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label177, 4)
        Me.Label177.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(91, 2042)
        Me.Label177.Margin = New System.Windows.Forms.Padding(0)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(1178, 37)
        Me.Label177.TabIndex = 158
        Me.Label177.Text = "Huduma Nyingine"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label178.Location = New System.Drawing.Point(6, 2081)
        Me.Label178.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(79, 37)
        Me.Label178.TabIndex = 159
        Me.Label178.Text = "7"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label179.Location = New System.Drawing.Point(95, 2081)
        Me.Label179.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(825, 37)
        Me.Label179.TabIndex = 160
        Me.Label179.Text = "Waliopewa Iron/Folic Acid (I,F,IFA) vidonge vya kutosha "
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ANC7_U20
        '
        Me.ANC7_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC7_U20.Location = New System.Drawing.Point(930, 2086)
        Me.ANC7_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC7_U20.Name = "ANC7_U20"
        Me.ANC7_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC7_U20.TabIndex = 1139
        Me.ANC7_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC7_G20
        '
        Me.ANC7_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC7_G20.Location = New System.Drawing.Point(1045, 2086)
        Me.ANC7_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC7_G20.Name = "ANC7_G20"
        Me.ANC7_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC7_G20.TabIndex = 1140
        Me.ANC7_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC7_Total
        '
        Me.ANC7_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC7_Total.Location = New System.Drawing.Point(1160, 2086)
        Me.ANC7_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC7_Total.Name = "ANC7_Total"
        Me.ANC7_Total.ReadOnly = True
        Me.ANC7_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC7_Total.TabIndex = 1141
        Me.ANC7_Total.TabStop = False
        Me.ANC7_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label180.Location = New System.Drawing.Point(6, 2120)
        Me.Label180.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(79, 37)
        Me.Label180.TabIndex = 161
        Me.Label180.Text = "8"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label181.Location = New System.Drawing.Point(95, 2120)
        Me.Label181.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(825, 37)
        Me.Label181.TabIndex = 162
        Me.Label181.Text = "Waliopewa Dawa za minyoo (Albendazole/Mebendazole )"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ANC8_U20
        '
        Me.ANC8_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC8_U20.Location = New System.Drawing.Point(930, 2125)
        Me.ANC8_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC8_U20.Name = "ANC8_U20"
        Me.ANC8_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC8_U20.TabIndex = 1142
        Me.ANC8_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC8_G20
        '
        Me.ANC8_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC8_G20.Location = New System.Drawing.Point(1045, 2125)
        Me.ANC8_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC8_G20.Name = "ANC8_G20"
        Me.ANC8_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC8_G20.TabIndex = 1143
        Me.ANC8_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC8_Total
        '
        Me.ANC8_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC8_Total.Location = New System.Drawing.Point(1160, 2125)
        Me.ANC8_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC8_Total.Name = "ANC8_Total"
        Me.ANC8_Total.ReadOnly = True
        Me.ANC8_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC8_Total.TabIndex = 1144
        Me.ANC8_Total.TabStop = False
        Me.ANC8_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label183.Location = New System.Drawing.Point(95, 2159)
        Me.Label183.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(825, 37)
        Me.Label183.TabIndex = 164
        Me.Label183.Text = "Waliopewa Rufaa  wakati wa ujauzito     "
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label182.Location = New System.Drawing.Point(6, 2159)
        Me.Label182.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(79, 37)
        Me.Label182.TabIndex = 163
        Me.Label182.Text = "9"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ANC9_U20
        '
        Me.ANC9_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC9_U20.Location = New System.Drawing.Point(930, 2164)
        Me.ANC9_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC9_U20.Name = "ANC9_U20"
        Me.ANC9_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC9_U20.TabIndex = 1145
        Me.ANC9_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC9_G20
        '
        Me.ANC9_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC9_G20.Location = New System.Drawing.Point(1045, 2164)
        Me.ANC9_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC9_G20.Name = "ANC9_G20"
        Me.ANC9_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC9_G20.TabIndex = 1146
        Me.ANC9_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC9_Total
        '
        Me.ANC9_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC9_Total.Location = New System.Drawing.Point(1160, 2164)
        Me.ANC9_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC9_Total.Name = "ANC9_Total"
        Me.ANC9_Total.ReadOnly = True
        Me.ANC9_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC9_Total.TabIndex = 1147
        Me.ANC9_Total.TabStop = False
        Me.ANC9_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label184.Location = New System.Drawing.Point(6, 2198)
        Me.Label184.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(79, 61)
        Me.Label184.TabIndex = 165
        Me.Label184.Text = "10"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label185.Location = New System.Drawing.Point(95, 2198)
        Me.Label185.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(825, 61)
        Me.Label185.TabIndex = 166
        Me.Label185.Text = "Waliopewa Rufaa kwenda CTC"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ANC10_U20
        '
        Me.ANC10_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC10_U20.Location = New System.Drawing.Point(930, 2215)
        Me.ANC10_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC10_U20.Name = "ANC10_U20"
        Me.ANC10_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC10_U20.TabIndex = 1148
        Me.ANC10_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC10_G20
        '
        Me.ANC10_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC10_G20.Location = New System.Drawing.Point(1045, 2215)
        Me.ANC10_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC10_G20.Name = "ANC10_G20"
        Me.ANC10_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC10_G20.TabIndex = 1149
        Me.ANC10_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC10_Total
        '
        Me.ANC10_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC10_Total.Location = New System.Drawing.Point(1160, 2215)
        Me.ANC10_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC10_Total.Name = "ANC10_Total"
        Me.ANC10_Total.ReadOnly = True
        Me.ANC10_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC10_Total.TabIndex = 1150
        Me.ANC10_Total.TabStop = False
        Me.ANC10_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5n_U20
        '
        Me.ANC5n_U20.Location = New System.Drawing.Point(930, 1734)
        Me.ANC5n_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5n_U20.Name = "ANC5n_U20"
        Me.ANC5n_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5n_U20.TabIndex = 1118
        Me.ANC5n_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5n_G20
        '
        Me.ANC5n_G20.Location = New System.Drawing.Point(1045, 1734)
        Me.ANC5n_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5n_G20.Name = "ANC5n_G20"
        Me.ANC5n_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5n_G20.TabIndex = 1119
        Me.ANC5n_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5n_Total
        '
        Me.ANC5n_Total.BackColor = System.Drawing.SystemColors.Control
        Me.ANC5n_Total.Enabled = False
        Me.ANC5n_Total.Location = New System.Drawing.Point(1160, 1734)
        Me.ANC5n_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5n_Total.Name = "ANC5n_Total"
        Me.ANC5n_Total.ReadOnly = True
        Me.ANC5n_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC5n_Total.TabIndex = 1120
        Me.ANC5n_Total.TabStop = False
        Me.ANC5n_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD
        '
        Me.LD.BackColor = System.Drawing.SystemColors.Control
        Me.LD.Controls.Add(Me.TableLayoutPanel1)
        Me.LD.Location = New System.Drawing.Point(4, 28)
        Me.LD.Margin = New System.Windows.Forms.Padding(4)
        Me.LD.Name = "LD"
        Me.LD.Padding = New System.Windows.Forms.Padding(4)
        Me.LD.Size = New System.Drawing.Size(1279, 3420)
        Me.LD.TabIndex = 5
        Me.LD.Text = "L&D (MTUHA 12)"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Inset]
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 87.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 833.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 113.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 113.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 113.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.LD8b_Total, 4, 50)
        Me.TableLayoutPanel1.Controls.Add(Me.LD8b_G20, 3, 50)
        Me.TableLayoutPanel1.Controls.Add(Me.LD8b_U20, 2, 50)
        Me.TableLayoutPanel1.Controls.Add(Me.LD8a_Total, 4, 49)
        Me.TableLayoutPanel1.Controls.Add(Me.LD8a_G20, 3, 49)
        Me.TableLayoutPanel1.Controls.Add(Me.LD8a_U20, 2, 49)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5c_Total, 4, 25)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5c_G20, 3, 25)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5c_U20, 2, 25)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5b_Total, 4, 24)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5b_G20, 3, 24)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5b_U20, 2, 24)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5a_Total, 4, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5a_G20, 3, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5a_U20, 2, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.LD4Total1_Total, 4, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.LD4d_Total, 4, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.LD4d_G20, 3, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.LD4d_U20, 2, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.LD4c_Total, 4, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.LD4c_G20, 3, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.LD4c_U20, 2, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.LD4b_Total, 4, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.LD4b_G20, 3, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.LD4b_U20, 2, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.LD4a_Total, 4, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.LD4a_G20, 3, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.LD4a_U20, 2, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.LD2Total2_Total, 4, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.LD2Total2_G20, 3, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.LD2Total2_U20, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.LD2e_Total, 4, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.LD2e_G20, 3, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.LD2e_U20, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.LD2Total1_Total, 4, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.LD2Total1_G20, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.LD2Total1_U20, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.LD2d_Total, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.LD2d_G20, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.LD2d_U20, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.LD2c_Total, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.LD2c_G20, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.LD2c_U20, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.LD2b_Total, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.LD2b_G20, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.LD2b_U20, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.LD2a_Total, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.LD2a_G20, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.LD2a_U20, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.LD1_Total, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LD1_G20, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label30, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label31, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label32, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label267, 0, 52)
        Me.TableLayoutPanel1.Controls.Add(Me.Label269, 0, 51)
        Me.TableLayoutPanel1.Controls.Add(Me.Label270, 1, 50)
        Me.TableLayoutPanel1.Controls.Add(Me.Label271, 0, 50)
        Me.TableLayoutPanel1.Controls.Add(Me.Label272, 1, 49)
        Me.TableLayoutPanel1.Controls.Add(Me.Label273, 0, 49)
        Me.TableLayoutPanel1.Controls.Add(Me.Label274, 1, 48)
        Me.TableLayoutPanel1.Controls.Add(Me.Label275, 0, 48)
        Me.TableLayoutPanel1.Controls.Add(Me.Label317, 0, 29)
        Me.TableLayoutPanel1.Controls.Add(Me.Label319, 0, 28)
        Me.TableLayoutPanel1.Controls.Add(Me.Label321, 0, 27)
        Me.TableLayoutPanel1.Controls.Add(Me.Label323, 0, 26)
        Me.TableLayoutPanel1.Controls.Add(Me.Label324, 1, 25)
        Me.TableLayoutPanel1.Controls.Add(Me.Label325, 0, 25)
        Me.TableLayoutPanel1.Controls.Add(Me.Label326, 1, 24)
        Me.TableLayoutPanel1.Controls.Add(Me.Label327, 0, 24)
        Me.TableLayoutPanel1.Controls.Add(Me.Label328, 1, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.Label329, 0, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.Label330, 1, 22)
        Me.TableLayoutPanel1.Controls.Add(Me.Label331, 0, 22)
        Me.TableLayoutPanel1.Controls.Add(Me.Label338, 1, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Label339, 0, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Label340, 1, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Label341, 0, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Label342, 1, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Label343, 0, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Label344, 1, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label345, 0, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label346, 1, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label347, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label348, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label350, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label351, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label352, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label354, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label355, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label356, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label357, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label358, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label359, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label360, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label361, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label362, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label363, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label364, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label365, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label366, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label367, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LD1_U20, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label116, 0, 30)
        Me.TableLayoutPanel1.Controls.Add(Me.Label123, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label124, 1, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label125, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label174, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label334, 1, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.LD4Total1_U20, 2, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.LD4Total1_G20, 3, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.Label175, 0, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.Label186, 0, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.Label187, 0, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.Label188, 1, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.Label189, 1, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.Label190, 1, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.Label316, 1, 30)
        Me.TableLayoutPanel1.Controls.Add(Me.Label318, 1, 29)
        Me.TableLayoutPanel1.Controls.Add(Me.Label320, 1, 28)
        Me.TableLayoutPanel1.Controls.Add(Me.Label322, 1, 27)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5h_U20, 2, 30)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5h_G20, 3, 30)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5g_U20, 2, 29)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5g_G20, 3, 29)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5f_U20, 2, 28)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5f_G20, 3, 28)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5e_U20, 2, 27)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5e_G20, 3, 27)
        Me.TableLayoutPanel1.Controls.Add(Me.Label118, 1, 26)
        Me.TableLayoutPanel1.Controls.Add(Me.Label312, 1, 31)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5Total_U20, 2, 31)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5h_Total, 4, 30)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5g_Total, 4, 29)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5f_Total, 4, 28)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5e_Total, 4, 27)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5Total_G20, 3, 31)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5Total_Total, 4, 31)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5i_U20, 2, 32)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5i_G20, 3, 32)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5i_Total, 4, 32)
        Me.TableLayoutPanel1.Controls.Add(Me.Label310, 1, 32)
        Me.TableLayoutPanel1.Controls.Add(Me.Label311, 0, 32)
        Me.TableLayoutPanel1.Controls.Add(Me.Label309, 0, 33)
        Me.TableLayoutPanel1.Controls.Add(Me.Label308, 1, 33)
        Me.TableLayoutPanel1.Controls.Add(Me.Label307, 0, 34)
        Me.TableLayoutPanel1.Controls.Add(Me.Label306, 1, 34)
        Me.TableLayoutPanel1.Controls.Add(Me.LD6a_U20, 2, 34)
        Me.TableLayoutPanel1.Controls.Add(Me.LD6a_G20, 3, 34)
        Me.TableLayoutPanel1.Controls.Add(Me.Label305, 0, 35)
        Me.TableLayoutPanel1.Controls.Add(Me.Label303, 0, 36)
        Me.TableLayoutPanel1.Controls.Add(Me.Label301, 0, 37)
        Me.TableLayoutPanel1.Controls.Add(Me.Label299, 0, 38)
        Me.TableLayoutPanel1.Controls.Add(Me.Label304, 1, 36)
        Me.TableLayoutPanel1.Controls.Add(Me.Label302, 1, 37)
        Me.TableLayoutPanel1.Controls.Add(Me.Label300, 1, 38)
        Me.TableLayoutPanel1.Controls.Add(Me.Label298, 1, 39)
        Me.TableLayoutPanel1.Controls.Add(Me.Label297, 0, 39)
        Me.TableLayoutPanel1.Controls.Add(Me.Label296, 1, 40)
        Me.TableLayoutPanel1.Controls.Add(Me.Label295, 0, 40)
        Me.TableLayoutPanel1.Controls.Add(Me.LD6a_Total, 4, 34)
        Me.TableLayoutPanel1.Controls.Add(Me.Label294, 1, 41)
        Me.TableLayoutPanel1.Controls.Add(Me.Label290, 1, 42)
        Me.TableLayoutPanel1.Controls.Add(Me.Label291, 0, 41)
        Me.TableLayoutPanel1.Controls.Add(Me.LD6Total_U20, 2, 42)
        Me.TableLayoutPanel1.Controls.Add(Me.LD6Total_G20, 3, 42)
        Me.TableLayoutPanel1.Controls.Add(Me.LD6Total_Total, 4, 42)
        Me.TableLayoutPanel1.Controls.Add(Me.Label117, 1, 35)
        Me.TableLayoutPanel1.Controls.Add(Me.Label289, 0, 43)
        Me.TableLayoutPanel1.Controls.Add(Me.Label288, 1, 43)
        Me.TableLayoutPanel1.Controls.Add(Me.Label287, 0, 44)
        Me.TableLayoutPanel1.Controls.Add(Me.Label286, 1, 44)
        Me.TableLayoutPanel1.Controls.Add(Me.LD7a_U20, 2, 44)
        Me.TableLayoutPanel1.Controls.Add(Me.LD7a_G20, 3, 44)
        Me.TableLayoutPanel1.Controls.Add(Me.LD7a_Total, 4, 44)
        Me.TableLayoutPanel1.Controls.Add(Me.Label285, 0, 45)
        Me.TableLayoutPanel1.Controls.Add(Me.Label284, 1, 45)
        Me.TableLayoutPanel1.Controls.Add(Me.LD7b_U20, 2, 45)
        Me.TableLayoutPanel1.Controls.Add(Me.LD7b_G20, 3, 45)
        Me.TableLayoutPanel1.Controls.Add(Me.LD7b_Total, 4, 45)
        Me.TableLayoutPanel1.Controls.Add(Me.Label283, 0, 46)
        Me.TableLayoutPanel1.Controls.Add(Me.Label282, 1, 46)
        Me.TableLayoutPanel1.Controls.Add(Me.LD7c_U20, 2, 46)
        Me.TableLayoutPanel1.Controls.Add(Me.LD7c_G20, 3, 46)
        Me.TableLayoutPanel1.Controls.Add(Me.LD7c_Total, 4, 46)
        Me.TableLayoutPanel1.Controls.Add(Me.Label281, 0, 47)
        Me.TableLayoutPanel1.Controls.Add(Me.Label280, 1, 47)
        Me.TableLayoutPanel1.Controls.Add(Me.LD7d_U20, 2, 47)
        Me.TableLayoutPanel1.Controls.Add(Me.LD7d_G20, 3, 47)
        Me.TableLayoutPanel1.Controls.Add(Me.LD7d_Total, 4, 47)
        Me.TableLayoutPanel1.Controls.Add(Me.Label264, 1, 51)
        Me.TableLayoutPanel1.Controls.Add(Me.Label262, 1, 52)
        Me.TableLayoutPanel1.Controls.Add(Me.LD8d_U20, 2, 52)
        Me.TableLayoutPanel1.Controls.Add(Me.LD8d_G20, 3, 52)
        Me.TableLayoutPanel1.Controls.Add(Me.LD8d_Total, 4, 52)
        Me.TableLayoutPanel1.Controls.Add(Me.LD8Total_U20, 2, 53)
        Me.TableLayoutPanel1.Controls.Add(Me.LD8Total_G20, 3, 53)
    End Sub

End Class
