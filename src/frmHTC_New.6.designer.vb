Partial Class frmHTC_New
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()

        Me.Label19.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label19.Location = New System.Drawing.Point(5, 411)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(525, 43)
        Me.Label19.TabIndex = 137
        Me.Label19.Text = "Jumla ya wateja waliopimwa na kupatikana na VVU (3+6)"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label18.Location = New System.Drawing.Point(5, 455)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(525, 43)
        Me.Label18.TabIndex = 136
        Me.Label18.Text = "7. Idadi ya wateja na wenza waliopata ushauri nasaha, kupima na kupewa majibu ya " &
    "VVU (couple counselled)"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label15.Location = New System.Drawing.Point(5, 499)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(525, 43)
        Me.Label15.TabIndex = 139
        Me.Label15.Text = "8. Idadi ya wenzi wenye majibu yaliyotofauti (Discordant couples)"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label27, 20)
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(1, 1)
        Me.Label27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(1854, 25)
        Me.Label27.TabIndex = 242
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HT024
        '
        Me.HT024.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT024.Location = New System.Drawing.Point(1091, 157)
        Me.HT024.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT024.Name = "HT024"
        Me.HT024.Size = New System.Drawing.Size(59, 22)
        Me.HT024.TabIndex = 2224
        Me.HT024.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT039
        '
        Me.HT039.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT039.Location = New System.Drawing.Point(1023, 201)
        Me.HT039.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT039.Name = "HT039"
        Me.HT039.Size = New System.Drawing.Size(57, 22)
        Me.HT039.TabIndex = 2239
        Me.HT039.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC066
        '
        Me.TC066.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC066.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC066.Location = New System.Drawing.Point(539, 333)
        Me.TC066.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC066.Name = "TC066"
        Me.TC066.ReadOnly = True
        Me.TC066.Size = New System.Drawing.Size(59, 22)
        Me.TC066.TabIndex = 2056
        Me.TC066.TabStop = False
        Me.TC066.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC079
        '
        Me.TC079.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC079.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC079.Location = New System.Drawing.Point(540, 377)
        Me.TC079.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC079.Name = "TC079"
        Me.TC079.ReadOnly = True
        Me.TC079.Size = New System.Drawing.Size(57, 22)
        Me.TC079.TabIndex = 2067
        Me.TC079.TabStop = False
        Me.TC079.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT098
        '
        Me.HT098.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT098.Location = New System.Drawing.Point(540, 509)
        Me.HT098.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT098.Name = "HT098"
        Me.HT098.Size = New System.Drawing.Size(57, 22)
        Me.HT098.TabIndex = 2298
        Me.HT098.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT031
        '
        Me.HT031.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT031.Location = New System.Drawing.Point(1643, 157)
        Me.HT031.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT031.Name = "HT031"
        Me.HT031.Size = New System.Drawing.Size(59, 22)
        Me.HT031.TabIndex = 2231
        Me.HT031.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Location = New System.Drawing.Point(1, 27)
        Me.Label29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label29.Name = "Label29"
        Me.TableLayoutPanel3.SetRowSpan(Me.Label29, 2)
        Me.Label29.Size = New System.Drawing.Size(533, 75)
        Me.Label29.TabIndex = 245
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(1781, 59)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 43)
        Me.Label9.TabIndex = 128
        Me.Label9.Text = "Jumla Q"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(1160, 59)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 43)
        Me.Label6.TabIndex = 125
        Me.Label6.Text = "Jumla Z"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HT099
        '
        Me.HT099.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT099.Location = New System.Drawing.Point(539, 553)
        Me.HT099.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT099.Name = "HT099"
        Me.HT099.Size = New System.Drawing.Size(59, 22)
        Me.HT099.TabIndex = 2299
        Me.HT099.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT100
        '
        Me.HT100.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT100.Location = New System.Drawing.Point(539, 597)
        Me.HT100.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT100.Name = "HT100"
        Me.HT100.Size = New System.Drawing.Size(59, 22)
        Me.HT100.TabIndex = 2300
        Me.HT100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT101
        '
        Me.HT101.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT101.Location = New System.Drawing.Point(539, 641)
        Me.HT101.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT101.Name = "HT101"
        Me.HT101.Size = New System.Drawing.Size(59, 22)
        Me.HT101.TabIndex = 2301
        Me.HT101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT102
        '
        Me.HT102.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT102.Location = New System.Drawing.Point(539, 685)
        Me.HT102.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT102.Name = "HT102"
        Me.HT102.Size = New System.Drawing.Size(59, 22)
        Me.HT102.TabIndex = 2302
        Me.HT102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC112
        '
        Me.TC112.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC112.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC112.Location = New System.Drawing.Point(539, 773)
        Me.TC112.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC112.Name = "TC112"
        Me.TC112.ReadOnly = True
        Me.TC112.Size = New System.Drawing.Size(59, 22)
        Me.TC112.TabIndex = 2095
        Me.TC112.TabStop = False
        Me.TC112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC113
        '
        Me.TC113.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC113.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC113.Location = New System.Drawing.Point(539, 817)
        Me.TC113.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC113.Name = "TC113"
        Me.TC113.ReadOnly = True
        Me.TC113.Size = New System.Drawing.Size(59, 22)
        Me.TC113.TabIndex = 2096
        Me.TC113.TabStop = False
        Me.TC113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC114
        '
        Me.TC114.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC114.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC114.Location = New System.Drawing.Point(539, 861)
        Me.TC114.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC114.Name = "TC114"
        Me.TC114.ReadOnly = True
        Me.TC114.Size = New System.Drawing.Size(59, 22)
        Me.TC114.TabIndex = 2097
        Me.TC114.TabStop = False
        Me.TC114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC115
        '
        Me.TC115.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC115.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC115.Location = New System.Drawing.Point(539, 905)
        Me.TC115.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC115.Name = "TC115"
        Me.TC115.ReadOnly = True
        Me.TC115.Size = New System.Drawing.Size(59, 22)
        Me.TC115.TabIndex = 2098
        Me.TC115.TabStop = False
        Me.TC115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC116
        '
        Me.TC116.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC116.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC116.Location = New System.Drawing.Point(539, 949)
        Me.TC116.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC116.Name = "TC116"
        Me.TC116.ReadOnly = True
        Me.TC116.Size = New System.Drawing.Size(59, 22)
        Me.TC116.TabIndex = 2099
        Me.TC116.TabStop = False
        Me.TC116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC117
        '
        Me.TC117.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC117.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC117.Location = New System.Drawing.Point(539, 993)
        Me.TC117.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC117.Name = "TC117"
        Me.TC117.ReadOnly = True
        Me.TC117.Size = New System.Drawing.Size(59, 22)
        Me.TC117.TabIndex = 2100
        Me.TC117.TabStop = False
        Me.TC117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC118
        '
        Me.TC118.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC118.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC118.Location = New System.Drawing.Point(539, 1037)
        Me.TC118.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC118.Name = "TC118"
        Me.TC118.ReadOnly = True
        Me.TC118.Size = New System.Drawing.Size(59, 22)
        Me.TC118.TabIndex = 2101
        Me.TC118.TabStop = False
        Me.TC118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC119
        '
        Me.TC119.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC119.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC119.Location = New System.Drawing.Point(539, 1081)
        Me.TC119.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC119.Name = "TC119"
        Me.TC119.ReadOnly = True
        Me.TC119.Size = New System.Drawing.Size(59, 22)
        Me.TC119.TabIndex = 2102
        Me.TC119.TabStop = False
        Me.TC119.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC120
        '
        Me.TC120.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC120.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC120.Location = New System.Drawing.Point(539, 1125)
        Me.TC120.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC120.Name = "TC120"
        Me.TC120.ReadOnly = True
        Me.TC120.Size = New System.Drawing.Size(59, 22)
        Me.TC120.TabIndex = 2103
        Me.TC120.TabStop = False
        Me.TC120.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT279
        '
        Me.HT279.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT279.Location = New System.Drawing.Point(539, 1301)
        Me.HT279.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT279.Name = "HT279"
        Me.HT279.Size = New System.Drawing.Size(59, 22)
        Me.HT279.TabIndex = 2479
        Me.HT279.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT280
        '
        Me.HT280.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT280.Location = New System.Drawing.Point(539, 1345)
        Me.HT280.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT280.Name = "HT280"
        Me.HT280.Size = New System.Drawing.Size(59, 22)
        Me.HT280.TabIndex = 2480
        Me.HT280.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT281
        '
        Me.HT281.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT281.Location = New System.Drawing.Point(539, 1389)
        Me.HT281.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT281.Name = "HT281"
        Me.HT281.Size = New System.Drawing.Size(59, 22)
        Me.HT281.TabIndex = 2481
        Me.HT281.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT282
        '
        Me.HT282.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT282.Location = New System.Drawing.Point(539, 1433)
        Me.HT282.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT282.Name = "HT282"
        Me.HT282.Size = New System.Drawing.Size(59, 22)
        Me.HT282.TabIndex = 2482
        Me.HT282.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT283
        '
        Me.HT283.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT283.Location = New System.Drawing.Point(539, 1477)
        Me.HT283.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT283.Name = "HT283"
        Me.HT283.Size = New System.Drawing.Size(59, 22)
        Me.HT283.TabIndex = 2483
        Me.HT283.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT284
        '
        Me.HT284.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT284.Location = New System.Drawing.Point(539, 1521)
        Me.HT284.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT284.Name = "HT284"
        Me.HT284.Size = New System.Drawing.Size(59, 22)
        Me.HT284.TabIndex = 2484
        Me.HT284.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT285
        '
        Me.HT285.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT285.Location = New System.Drawing.Point(539, 1572)
        Me.HT285.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT285.Name = "HT285"
        Me.HT285.Size = New System.Drawing.Size(59, 22)
        Me.HT285.TabIndex = 2485
        Me.HT285.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Location = New System.Drawing.Point(5, 543)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(525, 43)
        Me.Label14.TabIndex = 270
        Me.Label14.Text = "9. Idadi ya wenzi  waliopimwa pamoja na kupatikana na VVU (Concordant couples)"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Location = New System.Drawing.Point(5, 587)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(525, 43)
        Me.Label26.TabIndex = 271
        Me.Label26.Text = "10. Idadi ya wateja waliopatiwa condomu"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label28.Location = New System.Drawing.Point(5, 631)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(525, 42)
        Me.Label28.TabIndex = 272
        Me.Label28.Text = "11. Idadi ya wateja wenye VVU na kuainishwa Kifua Kikuu (TB screening)"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.Location = New System.Drawing.Point(5, 674)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(525, 44)
        Me.Label30.TabIndex = 273
        Me.Label30.Text = "12. Idadi ya wateja waliohisiwa kuwa wana kifua kikuu na kupewa rufaa kupima makoh" &
    "ozi"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(5, 719)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(525, 43)
        Me.Label31.TabIndex = 274
        Me.Label31.Text = "13. Alikotoka Mteja:- "
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Location = New System.Drawing.Point(5, 763)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(525, 43)
        Me.Label32.TabIndex = 275
        Me.Label32.Text = "Kliniki ya Kifua Kikuu (Wagonjwa wa Nje)"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label33.Location = New System.Drawing.Point(5, 851)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(525, 43)
        Me.Label33.TabIndex = 276
        Me.Label33.Text = "Idara ya Magonjwa ya Nje "
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label34.Location = New System.Drawing.Point(5, 807)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(525, 43)
        Me.Label34.TabIndex = 277
        Me.Label34.Text = "Kliniki ya Magojwa ya Ngono "
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label35.Location = New System.Drawing.Point(5, 895)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(525, 43)
        Me.Label35.TabIndex = 278
        Me.Label35.Text = "Wagonjwa waliolazwa "
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label36.Location = New System.Drawing.Point(5, 939)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(525, 43)
        Me.Label36.TabIndex = 279
        Me.Label36.Text = "Huduma ya damu salama"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label37.Location = New System.Drawing.Point(5, 983)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(525, 43)
        Me.Label37.TabIndex = 280
        Me.Label37.Text = "Huduma za Wagonjwa Nyumbani"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label38.Location = New System.Drawing.Point(5, 1027)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(525, 43)
        Me.Label38.TabIndex = 281
        Me.Label38.Text = "Wateja wanaokwenda kwa hiari yao"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label39.Location = New System.Drawing.Point(5, 1071)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(525, 43)
        Me.Label39.TabIndex = 282
        Me.Label39.Text = "Kliniki ya Uzazi wa Mpango"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label40.Location = New System.Drawing.Point(5, 1115)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(525, 43)
        Me.Label40.TabIndex = 283
        Me.Label40.Text = "Kituo cha Huduma na Tiba ya UKIMWI"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(5, 1247)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(525, 43)
        Me.Label41.TabIndex = 284
        Me.Label41.Text = "14.  Rufaa:"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label42.Location = New System.Drawing.Point(5, 1335)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(525, 43)
        Me.Label42.TabIndex = 285
        Me.Label42.Text = "Kliniki ya Kifua kikuu"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label43.Location = New System.Drawing.Point(5, 1291)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(525, 43)
        Me.Label43.TabIndex = 286
        Me.Label43.Text = "Kliniki ya Huduma na Tiba ya UKIMWI"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label44.Location = New System.Drawing.Point(5, 1379)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(525, 43)
        Me.Label44.TabIndex = 287
        Me.Label44.Text = "Maabara ya kupima makohozi"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label45.Location = New System.Drawing.Point(5, 1423)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(525, 43)
        Me.Label45.TabIndex = 288
        Me.Label45.Text = "Kliniki ya Huduma za Kuzuia Maambukizi toka kwa Mama kwenda kwa Mtoto"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label46.Location = New System.Drawing.Point(5, 1511)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(525, 43)
        Me.Label46.TabIndex = 289
        Me.Label46.Text = "Kliniki ya magojwa ya ngono "
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label47.Location = New System.Drawing.Point(5, 1467)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(525, 43)
        Me.Label47.TabIndex = 290
        Me.Label47.Text = "Kliniki ya Uzazi wa Mpango "
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label48.Location = New System.Drawing.Point(5, 1555)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(525, 56)
        Me.Label48.TabIndex = 291
        Me.Label48.Text = "Huduma nyinginezo"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HT097
        '
        Me.HT097.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT097.Location = New System.Drawing.Point(540, 465)
        Me.HT097.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT097.Name = "HT097"
        Me.HT097.Size = New System.Drawing.Size(57, 22)
        Me.HT097.TabIndex = 2297
        Me.HT097.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAlikotoka
        '
        Me.txtAlikotoka.AutoSize = True
        Me.txtAlikotoka.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAlikotoka.Location = New System.Drawing.Point(539, 719)
        Me.txtAlikotoka.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.txtAlikotoka.Name = "txtAlikotoka"
        Me.txtAlikotoka.Size = New System.Drawing.Size(60, 43)
        Me.txtAlikotoka.TabIndex = 2111
        Me.txtAlikotoka.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtRufaa
        '
        Me.txtRufaa.AutoSize = True
        Me.txtRufaa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtRufaa.Location = New System.Drawing.Point(539, 1247)
        Me.txtRufaa.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.txtRufaa.Name = "txtRufaa"
        Me.txtRufaa.Size = New System.Drawing.Size(60, 43)
        Me.txtRufaa.TabIndex = 2112
        Me.txtRufaa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Blue
        Me.Label51.Location = New System.Drawing.Point(608, 59)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(60, 43)
        Me.Label51.TabIndex = 2113
        Me.Label51.Text = "<1"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Blue
        Me.Label52.Location = New System.Drawing.Point(677, 59)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(60, 43)
        Me.Label52.TabIndex = 2114
        Me.Label52.Text = "1-4"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Blue
        Me.Label53.Location = New System.Drawing.Point(746, 59)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(60, 43)
        Me.Label53.TabIndex = 2115
        Me.Label53.Text = "5-9"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Blue
        Me.Label54.Location = New System.Drawing.Point(815, 59)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(60, 43)
        Me.Label54.TabIndex = 2116
        Me.Label54.Text = "10-14"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Blue
        Me.Label55.Location = New System.Drawing.Point(884, 59)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(60, 43)
        Me.Label55.TabIndex = 2117
        Me.Label55.Text = "15-19"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Blue
        Me.Label56.Location = New System.Drawing.Point(953, 59)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(60, 43)
        Me.Label56.TabIndex = 2118
        Me.Label56.Text = "20-24"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label23, 9)
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(608, 27)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(612, 31)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "WANAUME"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Blue
        Me.Label57.Location = New System.Drawing.Point(1229, 59)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(60, 43)
        Me.Label57.TabIndex = 2119
        Me.Label57.Text = "<1"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Blue
        Me.Label58.Location = New System.Drawing.Point(1298, 59)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(60, 43)
        Me.Label58.TabIndex = 2120
        Me.Label58.Text = "1-4"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Blue
        Me.Label59.Location = New System.Drawing.Point(1367, 59)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(60, 43)
        Me.Label59.TabIndex = 2121
        Me.Label59.Text = "5-9"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Blue
        Me.Label60.Location = New System.Drawing.Point(1436, 59)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(60, 43)
        Me.Label60.TabIndex = 2122
        Me.Label60.Text = "10-14"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Blue
        Me.Label61.Location = New System.Drawing.Point(1505, 59)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(60, 43)
        Me.Label61.TabIndex = 2123
        Me.Label61.Text = "15-19"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Blue
        Me.Label62.Location = New System.Drawing.Point(1574, 59)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(60, 43)
        Me.Label62.TabIndex = 2124
        Me.Label62.Text = "20-24"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(5, 1159)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(525, 43)
        Me.Label63.TabIndex = 2241
        Me.Label63.Text = "Huduma za Mkoba (Outreach)"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(5, 1203)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(525, 43)
        Me.Label64.TabIndex = 2242
        Me.Label64.Text = "Tohara kwa wanaume"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HT103
        '
        Me.HT103.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT103.Location = New System.Drawing.Point(608, 773)
        Me.HT103.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT103.Name = "HT103"
        Me.HT103.Size = New System.Drawing.Size(59, 22)
        Me.HT103.TabIndex = 2303
        Me.HT103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label8, 18)
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Location = New System.Drawing.Point(604, 455)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.TableLayoutPanel3.SetRowSpan(Me.Label8, 7)
        Me.Label8.Size = New System.Drawing.Size(1251, 307)
        Me.Label8.TabIndex = 2243
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label10, 18)
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Location = New System.Drawing.Point(604, 1247)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.TableLayoutPanel3.SetRowSpan(Me.Label10, 8)
        Me.Label10.Size = New System.Drawing.Size(1251, 364)
        Me.Label10.TabIndex = 2448
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label13, 9)
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(1225, 27)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(630, 31)
        Me.Label13.TabIndex = 2449
        Me.Label13.Text = "WANAWAKE"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmHTC_New
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1401, 502)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "frmHTC_New"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmHTC_New"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
