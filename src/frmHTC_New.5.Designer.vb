Partial Class frmHTC_New
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.TextBox106.ReadOnly = True
        Me.TextBox106.Size = New System.Drawing.Size(59, 22)
        Me.TextBox106.TabIndex = 2230
        Me.TextBox106.TabStop = False
        Me.TextBox106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox105
        '
        Me.TextBox105.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox105.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox105.Location = New System.Drawing.Point(746, 421)
        Me.TextBox105.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.ReadOnly = True
        Me.TextBox105.Size = New System.Drawing.Size(59, 22)
        Me.TextBox105.TabIndex = 2229
        Me.TextBox105.TabStop = False
        Me.TextBox105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox104
        '
        Me.TextBox104.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox104.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox104.Location = New System.Drawing.Point(677, 421)
        Me.TextBox104.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.ReadOnly = True
        Me.TextBox104.Size = New System.Drawing.Size(59, 22)
        Me.TextBox104.TabIndex = 2228
        Me.TextBox104.TabStop = False
        Me.TextBox104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox103
        '
        Me.TextBox103.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox103.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox103.Location = New System.Drawing.Point(608, 421)
        Me.TextBox103.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.ReadOnly = True
        Me.TextBox103.Size = New System.Drawing.Size(59, 22)
        Me.TextBox103.TabIndex = 2227
        Me.TextBox103.TabStop = False
        Me.TextBox103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox101
        '
        Me.TextBox101.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox101.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox101.Location = New System.Drawing.Point(1574, 377)
        Me.TextBox101.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.ReadOnly = True
        Me.TextBox101.Size = New System.Drawing.Size(59, 22)
        Me.TextBox101.TabIndex = 2225
        Me.TextBox101.TabStop = False
        Me.TextBox101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox100
        '
        Me.TextBox100.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox100.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox100.Location = New System.Drawing.Point(1505, 377)
        Me.TextBox100.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.ReadOnly = True
        Me.TextBox100.Size = New System.Drawing.Size(59, 22)
        Me.TextBox100.TabIndex = 2224
        Me.TextBox100.TabStop = False
        Me.TextBox100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox99
        '
        Me.TextBox99.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox99.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox99.Location = New System.Drawing.Point(1436, 377)
        Me.TextBox99.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.ReadOnly = True
        Me.TextBox99.Size = New System.Drawing.Size(59, 22)
        Me.TextBox99.TabIndex = 2223
        Me.TextBox99.TabStop = False
        Me.TextBox99.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox98
        '
        Me.TextBox98.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox98.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox98.Location = New System.Drawing.Point(1367, 377)
        Me.TextBox98.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.ReadOnly = True
        Me.TextBox98.Size = New System.Drawing.Size(59, 22)
        Me.TextBox98.TabIndex = 2222
        Me.TextBox98.TabStop = False
        Me.TextBox98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox97
        '
        Me.TextBox97.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox97.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox97.Location = New System.Drawing.Point(1298, 377)
        Me.TextBox97.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.ReadOnly = True
        Me.TextBox97.Size = New System.Drawing.Size(59, 22)
        Me.TextBox97.TabIndex = 2221
        Me.TextBox97.TabStop = False
        Me.TextBox97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox96
        '
        Me.TextBox96.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox96.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox96.Location = New System.Drawing.Point(1229, 377)
        Me.TextBox96.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.ReadOnly = True
        Me.TextBox96.Size = New System.Drawing.Size(59, 22)
        Me.TextBox96.TabIndex = 2220
        Me.TextBox96.TabStop = False
        Me.TextBox96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox95
        '
        Me.TextBox95.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox95.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox95.Location = New System.Drawing.Point(953, 377)
        Me.TextBox95.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.ReadOnly = True
        Me.TextBox95.Size = New System.Drawing.Size(59, 22)
        Me.TextBox95.TabIndex = 2219
        Me.TextBox95.TabStop = False
        Me.TextBox95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox94
        '
        Me.TextBox94.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox94.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox94.Location = New System.Drawing.Point(884, 377)
        Me.TextBox94.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.ReadOnly = True
        Me.TextBox94.Size = New System.Drawing.Size(59, 22)
        Me.TextBox94.TabIndex = 2218
        Me.TextBox94.TabStop = False
        Me.TextBox94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox93
        '
        Me.TextBox93.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox93.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox93.Location = New System.Drawing.Point(815, 377)
        Me.TextBox93.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.ReadOnly = True
        Me.TextBox93.Size = New System.Drawing.Size(59, 22)
        Me.TextBox93.TabIndex = 2217
        Me.TextBox93.TabStop = False
        Me.TextBox93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox92
        '
        Me.TextBox92.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox92.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox92.Location = New System.Drawing.Point(746, 377)
        Me.TextBox92.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.ReadOnly = True
        Me.TextBox92.Size = New System.Drawing.Size(59, 22)
        Me.TextBox92.TabIndex = 2216
        Me.TextBox92.TabStop = False
        Me.TextBox92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox91
        '
        Me.TextBox91.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox91.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox91.Location = New System.Drawing.Point(677, 377)
        Me.TextBox91.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.ReadOnly = True
        Me.TextBox91.Size = New System.Drawing.Size(59, 22)
        Me.TextBox91.TabIndex = 2215
        Me.TextBox91.TabStop = False
        Me.TextBox91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox90
        '
        Me.TextBox90.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox90.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox90.Location = New System.Drawing.Point(608, 377)
        Me.TextBox90.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.ReadOnly = True
        Me.TextBox90.Size = New System.Drawing.Size(59, 22)
        Me.TextBox90.TabIndex = 2214
        Me.TextBox90.TabStop = False
        Me.TextBox90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT094
        '
        Me.HT094.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT094.Location = New System.Drawing.Point(1574, 333)
        Me.HT094.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT094.Name = "HT094"
        Me.HT094.Size = New System.Drawing.Size(59, 22)
        Me.HT094.TabIndex = 2294
        Me.HT094.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT093
        '
        Me.HT093.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT093.Location = New System.Drawing.Point(1505, 333)
        Me.HT093.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT093.Name = "HT093"
        Me.HT093.Size = New System.Drawing.Size(59, 22)
        Me.HT093.TabIndex = 2293
        Me.HT093.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT092
        '
        Me.HT092.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT092.Location = New System.Drawing.Point(1436, 333)
        Me.HT092.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT092.Name = "HT092"
        Me.HT092.Size = New System.Drawing.Size(59, 22)
        Me.HT092.TabIndex = 2292
        Me.HT092.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT091
        '
        Me.HT091.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT091.Location = New System.Drawing.Point(1367, 333)
        Me.HT091.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT091.Name = "HT091"
        Me.HT091.Size = New System.Drawing.Size(59, 22)
        Me.HT091.TabIndex = 2291
        Me.HT091.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT090
        '
        Me.HT090.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT090.Location = New System.Drawing.Point(1298, 333)
        Me.HT090.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT090.Name = "HT090"
        Me.HT090.Size = New System.Drawing.Size(59, 22)
        Me.HT090.TabIndex = 2290
        Me.HT090.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT089
        '
        Me.HT089.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT089.Location = New System.Drawing.Point(1229, 333)
        Me.HT089.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT089.Name = "HT089"
        Me.HT089.Size = New System.Drawing.Size(59, 22)
        Me.HT089.TabIndex = 2289
        Me.HT089.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT086
        '
        Me.HT086.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT086.Location = New System.Drawing.Point(953, 333)
        Me.HT086.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT086.Name = "HT086"
        Me.HT086.Size = New System.Drawing.Size(59, 22)
        Me.HT086.TabIndex = 2286
        Me.HT086.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT085
        '
        Me.HT085.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT085.Location = New System.Drawing.Point(884, 333)
        Me.HT085.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT085.Name = "HT085"
        Me.HT085.Size = New System.Drawing.Size(59, 22)
        Me.HT085.TabIndex = 2285
        Me.HT085.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT084
        '
        Me.HT084.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT084.Location = New System.Drawing.Point(815, 333)
        Me.HT084.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT084.Name = "HT084"
        Me.HT084.Size = New System.Drawing.Size(59, 22)
        Me.HT084.TabIndex = 2284
        Me.HT084.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT083
        '
        Me.HT083.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT083.Location = New System.Drawing.Point(746, 333)
        Me.HT083.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT083.Name = "HT083"
        Me.HT083.Size = New System.Drawing.Size(59, 22)
        Me.HT083.TabIndex = 2283
        Me.HT083.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT082
        '
        Me.HT082.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT082.Location = New System.Drawing.Point(677, 333)
        Me.HT082.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT082.Name = "HT082"
        Me.HT082.Size = New System.Drawing.Size(59, 22)
        Me.HT082.TabIndex = 2282
        Me.HT082.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT081
        '
        Me.HT081.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT081.Location = New System.Drawing.Point(608, 333)
        Me.HT081.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT081.Name = "HT081"
        Me.HT081.Size = New System.Drawing.Size(59, 22)
        Me.HT081.TabIndex = 2281
        Me.HT081.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT078
        '
        Me.HT078.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT078.Location = New System.Drawing.Point(1574, 289)
        Me.HT078.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT078.Name = "HT078"
        Me.HT078.Size = New System.Drawing.Size(59, 22)
        Me.HT078.TabIndex = 2278
        Me.HT078.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT077
        '
        Me.HT077.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT077.Location = New System.Drawing.Point(1505, 289)
        Me.HT077.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT077.Name = "HT077"
        Me.HT077.Size = New System.Drawing.Size(59, 22)
        Me.HT077.TabIndex = 2277
        Me.HT077.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT076
        '
        Me.HT076.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT076.Location = New System.Drawing.Point(1436, 289)
        Me.HT076.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT076.Name = "HT076"
        Me.HT076.Size = New System.Drawing.Size(59, 22)
        Me.HT076.TabIndex = 2276
        Me.HT076.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT075
        '
        Me.HT075.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT075.Location = New System.Drawing.Point(1367, 289)
        Me.HT075.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT075.Name = "HT075"
        Me.HT075.Size = New System.Drawing.Size(59, 22)
        Me.HT075.TabIndex = 2275
        Me.HT075.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT074
        '
        Me.HT074.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT074.Location = New System.Drawing.Point(1298, 289)
        Me.HT074.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT074.Name = "HT074"
        Me.HT074.Size = New System.Drawing.Size(59, 22)
        Me.HT074.TabIndex = 2274
        Me.HT074.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT073
        '
        Me.HT073.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT073.Location = New System.Drawing.Point(1229, 289)
        Me.HT073.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT073.Name = "HT073"
        Me.HT073.Size = New System.Drawing.Size(59, 22)
        Me.HT073.TabIndex = 2273
        Me.HT073.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT070
        '
        Me.HT070.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT070.Location = New System.Drawing.Point(953, 289)
        Me.HT070.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT070.Name = "HT070"
        Me.HT070.Size = New System.Drawing.Size(59, 22)
        Me.HT070.TabIndex = 2270
        Me.HT070.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT069
        '
        Me.HT069.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT069.Location = New System.Drawing.Point(884, 289)
        Me.HT069.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT069.Name = "HT069"
        Me.HT069.Size = New System.Drawing.Size(59, 22)
        Me.HT069.TabIndex = 2269
        Me.HT069.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT068
        '
        Me.HT068.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT068.Location = New System.Drawing.Point(815, 289)
        Me.HT068.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT068.Name = "HT068"
        Me.HT068.Size = New System.Drawing.Size(59, 22)
        Me.HT068.TabIndex = 2268
        Me.HT068.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT067
        '
        Me.HT067.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT067.Location = New System.Drawing.Point(746, 289)
        Me.HT067.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT067.Name = "HT067"
        Me.HT067.Size = New System.Drawing.Size(59, 22)
        Me.HT067.TabIndex = 2267
        Me.HT067.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT066
        '
        Me.HT066.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT066.Location = New System.Drawing.Point(677, 289)
        Me.HT066.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT066.Name = "HT066"
        Me.HT066.Size = New System.Drawing.Size(59, 22)
        Me.HT066.TabIndex = 2266
        Me.HT066.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT065
        '
        Me.HT065.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT065.Location = New System.Drawing.Point(608, 289)
        Me.HT065.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT065.Name = "HT065"
        Me.HT065.Size = New System.Drawing.Size(59, 22)
        Me.HT065.TabIndex = 2265
        Me.HT065.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT062
        '
        Me.HT062.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT062.Location = New System.Drawing.Point(1574, 245)
        Me.HT062.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT062.Name = "HT062"
        Me.HT062.Size = New System.Drawing.Size(59, 22)
        Me.HT062.TabIndex = 2262
        Me.HT062.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT061
        '
        Me.HT061.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT061.Location = New System.Drawing.Point(1505, 245)
        Me.HT061.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT061.Name = "HT061"
        Me.HT061.Size = New System.Drawing.Size(59, 22)
        Me.HT061.TabIndex = 2261
        Me.HT061.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT060
        '
        Me.HT060.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT060.Location = New System.Drawing.Point(1436, 245)
        Me.HT060.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT060.Name = "HT060"
        Me.HT060.Size = New System.Drawing.Size(59, 22)
        Me.HT060.TabIndex = 2260
        Me.HT060.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT059
        '
        Me.HT059.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT059.Location = New System.Drawing.Point(1367, 245)
        Me.HT059.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT059.Name = "HT059"
        Me.HT059.Size = New System.Drawing.Size(59, 22)
        Me.HT059.TabIndex = 2259
        Me.HT059.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT058
        '
        Me.HT058.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT058.Location = New System.Drawing.Point(1298, 245)
        Me.HT058.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT058.Name = "HT058"
        Me.HT058.Size = New System.Drawing.Size(59, 22)
        Me.HT058.TabIndex = 2258
        Me.HT058.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT057
        '
        Me.HT057.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT057.Location = New System.Drawing.Point(1229, 245)
        Me.HT057.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT057.Name = "HT057"
        Me.HT057.Size = New System.Drawing.Size(59, 22)
        Me.HT057.TabIndex = 2257
        Me.HT057.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT054
        '
        Me.HT054.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT054.Location = New System.Drawing.Point(953, 245)
        Me.HT054.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT054.Name = "HT054"
        Me.HT054.Size = New System.Drawing.Size(59, 22)
        Me.HT054.TabIndex = 2254
        Me.HT054.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT053
        '
        Me.HT053.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT053.Location = New System.Drawing.Point(884, 245)
        Me.HT053.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT053.Name = "HT053"
        Me.HT053.Size = New System.Drawing.Size(59, 22)
        Me.HT053.TabIndex = 2253
        Me.HT053.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT052
        '
        Me.HT052.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT052.Location = New System.Drawing.Point(815, 245)
        Me.HT052.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT052.Name = "HT052"
        Me.HT052.Size = New System.Drawing.Size(59, 22)
        Me.HT052.TabIndex = 2252
        Me.HT052.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT051
        '
        Me.HT051.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT051.Location = New System.Drawing.Point(746, 245)
        Me.HT051.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT051.Name = "HT051"
        Me.HT051.Size = New System.Drawing.Size(59, 22)
        Me.HT051.TabIndex = 2251
        Me.HT051.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT050
        '
        Me.HT050.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT050.Location = New System.Drawing.Point(677, 245)
        Me.HT050.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT050.Name = "HT050"
        Me.HT050.Size = New System.Drawing.Size(59, 22)
        Me.HT050.TabIndex = 2250
        Me.HT050.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT049
        '
        Me.HT049.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT049.Location = New System.Drawing.Point(608, 245)
        Me.HT049.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT049.Name = "HT049"
        Me.HT049.Size = New System.Drawing.Size(59, 22)
        Me.HT049.TabIndex = 2249
        Me.HT049.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT046
        '
        Me.HT046.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT046.Location = New System.Drawing.Point(1574, 201)
        Me.HT046.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT046.Name = "HT046"
        Me.HT046.Size = New System.Drawing.Size(59, 22)
        Me.HT046.TabIndex = 2246
        Me.HT046.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT045
        '
        Me.HT045.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT045.Location = New System.Drawing.Point(1505, 201)
        Me.HT045.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT045.Name = "HT045"
        Me.HT045.Size = New System.Drawing.Size(59, 22)
        Me.HT045.TabIndex = 2245
        Me.HT045.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT044
        '
        Me.HT044.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT044.Location = New System.Drawing.Point(1436, 201)
        Me.HT044.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT044.Name = "HT044"
        Me.HT044.Size = New System.Drawing.Size(59, 22)
        Me.HT044.TabIndex = 2244
        Me.HT044.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT043
        '
        Me.HT043.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT043.Location = New System.Drawing.Point(1367, 201)
        Me.HT043.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT043.Name = "HT043"
        Me.HT043.Size = New System.Drawing.Size(59, 22)
        Me.HT043.TabIndex = 2243
        Me.HT043.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT042
        '
        Me.HT042.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT042.Location = New System.Drawing.Point(1298, 201)
        Me.HT042.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT042.Name = "HT042"
        Me.HT042.Size = New System.Drawing.Size(59, 22)
        Me.HT042.TabIndex = 2242
        Me.HT042.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT041
        '
        Me.HT041.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT041.Location = New System.Drawing.Point(1229, 201)
        Me.HT041.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT041.Name = "HT041"
        Me.HT041.Size = New System.Drawing.Size(59, 22)
        Me.HT041.TabIndex = 2241
        Me.HT041.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT038
        '
        Me.HT038.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT038.Location = New System.Drawing.Point(953, 201)
        Me.HT038.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT038.Name = "HT038"
        Me.HT038.Size = New System.Drawing.Size(59, 22)
        Me.HT038.TabIndex = 2238
        Me.HT038.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT037
        '
        Me.HT037.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT037.Location = New System.Drawing.Point(884, 201)
        Me.HT037.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT037.Name = "HT037"
        Me.HT037.Size = New System.Drawing.Size(59, 22)
        Me.HT037.TabIndex = 2237
        Me.HT037.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT036
        '
        Me.HT036.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT036.Location = New System.Drawing.Point(815, 201)
        Me.HT036.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT036.Name = "HT036"
        Me.HT036.Size = New System.Drawing.Size(59, 22)
        Me.HT036.TabIndex = 2236
        Me.HT036.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT035
        '
        Me.HT035.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT035.Location = New System.Drawing.Point(746, 201)
        Me.HT035.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT035.Name = "HT035"
        Me.HT035.Size = New System.Drawing.Size(59, 22)
        Me.HT035.TabIndex = 2235
        Me.HT035.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT034
        '
        Me.HT034.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT034.Location = New System.Drawing.Point(677, 201)
        Me.HT034.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT034.Name = "HT034"
        Me.HT034.Size = New System.Drawing.Size(59, 22)
        Me.HT034.TabIndex = 2234
        Me.HT034.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT033
        '
        Me.HT033.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT033.Location = New System.Drawing.Point(608, 201)
        Me.HT033.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT033.Name = "HT033"
        Me.HT033.Size = New System.Drawing.Size(59, 22)
        Me.HT033.TabIndex = 2233
        Me.HT033.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT030
        '
        Me.HT030.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT030.Location = New System.Drawing.Point(1574, 157)
        Me.HT030.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT030.Name = "HT030"
        Me.HT030.Size = New System.Drawing.Size(59, 22)
        Me.HT030.TabIndex = 2230
        Me.HT030.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT029
        '
        Me.HT029.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT029.Location = New System.Drawing.Point(1505, 157)
        Me.HT029.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT029.Name = "HT029"
        Me.HT029.Size = New System.Drawing.Size(59, 22)
        Me.HT029.TabIndex = 2229
        Me.HT029.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT028
        '
        Me.HT028.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT028.Location = New System.Drawing.Point(1436, 157)
        Me.HT028.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT028.Name = "HT028"
        Me.HT028.Size = New System.Drawing.Size(59, 22)
        Me.HT028.TabIndex = 2228
        Me.HT028.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT027
        '
        Me.HT027.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT027.Location = New System.Drawing.Point(1367, 157)
        Me.HT027.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT027.Name = "HT027"
        Me.HT027.Size = New System.Drawing.Size(59, 22)
        Me.HT027.TabIndex = 2227
        Me.HT027.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT026
        '
        Me.HT026.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT026.Location = New System.Drawing.Point(1298, 157)
        Me.HT026.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT026.Name = "HT026"
        Me.HT026.Size = New System.Drawing.Size(59, 22)
        Me.HT026.TabIndex = 2226
        Me.HT026.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT025
        '
        Me.HT025.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT025.Location = New System.Drawing.Point(1229, 157)
        Me.HT025.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT025.Name = "HT025"
        Me.HT025.Size = New System.Drawing.Size(59, 22)
        Me.HT025.TabIndex = 2225
        Me.HT025.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT022
        '
        Me.HT022.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT022.Location = New System.Drawing.Point(953, 157)
        Me.HT022.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT022.Name = "HT022"
        Me.HT022.Size = New System.Drawing.Size(59, 22)
        Me.HT022.TabIndex = 2222
        Me.HT022.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT021
        '
        Me.HT021.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT021.Location = New System.Drawing.Point(884, 157)
        Me.HT021.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT021.Name = "HT021"
        Me.HT021.Size = New System.Drawing.Size(59, 22)
        Me.HT021.TabIndex = 2221
        Me.HT021.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT020
        '
        Me.HT020.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT020.Location = New System.Drawing.Point(815, 157)
        Me.HT020.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT020.Name = "HT020"
        Me.HT020.Size = New System.Drawing.Size(59, 22)
        Me.HT020.TabIndex = 2220
        Me.HT020.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT019
        '
        Me.HT019.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT019.Location = New System.Drawing.Point(746, 157)
        Me.HT019.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT019.Name = "HT019"
        Me.HT019.Size = New System.Drawing.Size(59, 22)
        Me.HT019.TabIndex = 2219
        Me.HT019.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT018
        '
        Me.HT018.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT018.Location = New System.Drawing.Point(677, 157)
        Me.HT018.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT018.Name = "HT018"
        Me.HT018.Size = New System.Drawing.Size(59, 22)
        Me.HT018.TabIndex = 2218
        Me.HT018.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT017
        '
        Me.HT017.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT017.Location = New System.Drawing.Point(608, 157)
        Me.HT017.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT017.Name = "HT017"
        Me.HT017.Size = New System.Drawing.Size(59, 22)
        Me.HT017.TabIndex = 2217
        Me.HT017.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT014
        '
        Me.HT014.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT014.Location = New System.Drawing.Point(1574, 113)
        Me.HT014.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT014.Name = "HT014"
        Me.HT014.Size = New System.Drawing.Size(59, 22)
        Me.HT014.TabIndex = 2214
        Me.HT014.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT013
        '
        Me.HT013.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT013.Location = New System.Drawing.Point(1505, 113)
        Me.HT013.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT013.Name = "HT013"
        Me.HT013.Size = New System.Drawing.Size(59, 22)
        Me.HT013.TabIndex = 2213
        Me.HT013.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT012
        '
        Me.HT012.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT012.Location = New System.Drawing.Point(1436, 113)
        Me.HT012.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT012.Name = "HT012"
        Me.HT012.Size = New System.Drawing.Size(59, 22)
        Me.HT012.TabIndex = 2212
        Me.HT012.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT011
        '
        Me.HT011.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT011.Location = New System.Drawing.Point(1367, 113)
        Me.HT011.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT011.Name = "HT011"
        Me.HT011.Size = New System.Drawing.Size(59, 22)
        Me.HT011.TabIndex = 2211
        Me.HT011.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT010
        '
        Me.HT010.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT010.Location = New System.Drawing.Point(1298, 113)
        Me.HT010.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT010.Name = "HT010"
        Me.HT010.Size = New System.Drawing.Size(59, 22)
        Me.HT010.TabIndex = 2210
        Me.HT010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT009
        '
        Me.HT009.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT009.Location = New System.Drawing.Point(1229, 113)
        Me.HT009.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT009.Name = "HT009"
        Me.HT009.Size = New System.Drawing.Size(59, 22)
        Me.HT009.TabIndex = 2209
        Me.HT009.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT006
        '
        Me.HT006.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT006.Location = New System.Drawing.Point(953, 113)
        Me.HT006.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT006.Name = "HT006"
        Me.HT006.Size = New System.Drawing.Size(59, 22)
        Me.HT006.TabIndex = 2206
        Me.HT006.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT005
        '
        Me.HT005.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT005.Location = New System.Drawing.Point(884, 113)
        Me.HT005.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT005.Name = "HT005"
        Me.HT005.Size = New System.Drawing.Size(59, 22)
        Me.HT005.TabIndex = 2205
        Me.HT005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT004
        '
        Me.HT004.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT004.Location = New System.Drawing.Point(815, 113)
        Me.HT004.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT004.Name = "HT004"
        Me.HT004.Size = New System.Drawing.Size(59, 22)
        Me.HT004.TabIndex = 2204
        Me.HT004.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT003
        '
        Me.HT003.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT003.Location = New System.Drawing.Point(746, 113)
        Me.HT003.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT003.Name = "HT003"
        Me.HT003.Size = New System.Drawing.Size(59, 22)
        Me.HT003.TabIndex = 2203
        Me.HT003.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT002
        '
        Me.HT002.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT002.Location = New System.Drawing.Point(677, 113)
        Me.HT002.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT002.Name = "HT002"
        Me.HT002.Size = New System.Drawing.Size(59, 22)
        Me.HT002.TabIndex = 2202
        Me.HT002.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT001
        '
        Me.HT001.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT001.Location = New System.Drawing.Point(608, 113)
        Me.HT001.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT001.Name = "HT001"
        Me.HT001.Size = New System.Drawing.Size(59, 22)
        Me.HT001.TabIndex = 2201
        Me.HT001.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT063
        '
        Me.HT063.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT063.Location = New System.Drawing.Point(1644, 245)
        Me.HT063.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT063.Name = "HT063"
        Me.HT063.Size = New System.Drawing.Size(57, 22)
        Me.HT063.TabIndex = 2263
        Me.HT063.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT047
        '
        Me.HT047.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT047.Location = New System.Drawing.Point(1644, 201)
        Me.HT047.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT047.Name = "HT047"
        Me.HT047.Size = New System.Drawing.Size(57, 22)
        Me.HT047.TabIndex = 2247
        Me.HT047.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT016
        '
        Me.HT016.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT016.Location = New System.Drawing.Point(1713, 113)
        Me.HT016.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT016.Name = "HT016"
        Me.HT016.Size = New System.Drawing.Size(57, 22)
        Me.HT016.TabIndex = 2216
        Me.HT016.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT079
        '
        Me.HT079.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT079.Location = New System.Drawing.Point(1644, 289)
        Me.HT079.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT079.Name = "HT079"
        Me.HT079.Size = New System.Drawing.Size(57, 22)
        Me.HT079.TabIndex = 2279
        Me.HT079.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC059
        '
        Me.TC059.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC059.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC059.Location = New System.Drawing.Point(1161, 289)
        Me.TC059.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC059.Name = "TC059"
        Me.TC059.ReadOnly = True
        Me.TC059.Size = New System.Drawing.Size(57, 22)
        Me.TC059.TabIndex = 2050
        Me.TC059.TabStop = False
        Me.TC059.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT072
        '
        Me.HT072.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT072.Location = New System.Drawing.Point(1092, 289)
        Me.HT072.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT072.Name = "HT072"
        Me.HT072.Size = New System.Drawing.Size(57, 22)
        Me.HT072.TabIndex = 2272
        Me.HT072.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT071
        '
        Me.HT071.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT071.Location = New System.Drawing.Point(1023, 289)
        Me.HT071.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT071.Name = "HT071"
        Me.HT071.Size = New System.Drawing.Size(57, 22)
        Me.HT071.TabIndex = 2271
        Me.HT071.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC053
        '
        Me.TC053.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC053.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC053.Location = New System.Drawing.Point(540, 289)
        Me.TC053.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC053.Name = "TC053"
        Me.TC053.ReadOnly = True
        Me.TC053.Size = New System.Drawing.Size(57, 22)
        Me.TC053.TabIndex = 2045
        Me.TC053.TabStop = False
        Me.TC053.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC052
        '
        Me.TC052.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC052.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC052.Location = New System.Drawing.Point(1787, 245)
        Me.TC052.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC052.Name = "TC052"
        Me.TC052.ReadOnly = True
        Me.TC052.Size = New System.Drawing.Size(57, 22)
        Me.TC052.TabIndex = 2044
        Me.TC052.TabStop = False
        Me.TC052.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT064
        '
        Me.HT064.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT064.Location = New System.Drawing.Point(1713, 245)
        Me.HT064.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT064.Name = "HT064"
        Me.HT064.Size = New System.Drawing.Size(57, 22)
        Me.HT064.TabIndex = 2264
        Me.HT064.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT056
        '
        Me.HT056.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT056.Location = New System.Drawing.Point(1092, 245)
        Me.HT056.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT056.Name = "HT056"
        Me.HT056.Size = New System.Drawing.Size(57, 22)
        Me.HT056.TabIndex = 2256
        Me.HT056.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC040
        '
        Me.TC040.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC040.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC040.Location = New System.Drawing.Point(540, 245)
        Me.TC040.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC040.Name = "TC040"
        Me.TC040.ReadOnly = True
        Me.TC040.Size = New System.Drawing.Size(57, 22)
        Me.TC040.TabIndex = 2034
        Me.TC040.TabStop = False
        Me.TC040.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC039
        '
        Me.TC039.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC039.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC039.Location = New System.Drawing.Point(1787, 201)
        Me.TC039.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC039.Name = "TC039"
        Me.TC039.ReadOnly = True
        Me.TC039.Size = New System.Drawing.Size(57, 22)
        Me.TC039.TabIndex = 2033
        Me.TC039.TabStop = False
        Me.TC039.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT048
        '
        Me.HT048.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT048.Location = New System.Drawing.Point(1713, 201)
        Me.HT048.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT048.Name = "HT048"
        Me.HT048.Size = New System.Drawing.Size(57, 22)
        Me.HT048.TabIndex = 2248
        Me.HT048.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT040
        '
        Me.HT040.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT040.Location = New System.Drawing.Point(1092, 201)
        Me.HT040.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT040.Name = "HT040"
        Me.HT040.Size = New System.Drawing.Size(57, 22)
        Me.HT040.TabIndex = 2240
        Me.HT040.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TOTAL_3
        '
        Me.TOTAL_3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TOTAL_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TOTAL_3.Location = New System.Drawing.Point(540, 201)
        Me.TOTAL_3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TOTAL_3.Name = "TOTAL_3"
        Me.TOTAL_3.ReadOnly = True
        Me.TOTAL_3.Size = New System.Drawing.Size(57, 22)
        Me.TOTAL_3.TabIndex = 2023
        Me.TOTAL_3.TabStop = False
        Me.TOTAL_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC026
        '
        Me.TC026.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC026.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC026.Location = New System.Drawing.Point(1787, 157)
        Me.TC026.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC026.Name = "TC026"
        Me.TC026.ReadOnly = True
        Me.TC026.Size = New System.Drawing.Size(57, 22)
        Me.TC026.TabIndex = 2022
        Me.TC026.TabStop = False
        Me.TC026.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TOTAL_2
        '
        Me.TOTAL_2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TOTAL_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TOTAL_2.Location = New System.Drawing.Point(540, 157)
        Me.TOTAL_2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TOTAL_2.Name = "TOTAL_2"
        Me.TOTAL_2.ReadOnly = True
        Me.TOTAL_2.Size = New System.Drawing.Size(57, 22)
        Me.TOTAL_2.TabIndex = 2012
        Me.TOTAL_2.TabStop = False
        Me.TOTAL_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC013
        '
        Me.TC013.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC013.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC013.Location = New System.Drawing.Point(1787, 113)
        Me.TC013.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC013.Name = "TC013"
        Me.TC013.ReadOnly = True
        Me.TC013.Size = New System.Drawing.Size(57, 22)
        Me.TC013.TabIndex = 2011
        Me.TC013.TabStop = False
        Me.TC013.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT015
        '
        Me.HT015.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT015.Location = New System.Drawing.Point(1644, 113)
        Me.HT015.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT015.Name = "HT015"
        Me.HT015.Size = New System.Drawing.Size(57, 22)
        Me.HT015.TabIndex = 2215
        Me.HT015.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT023
        '
        Me.HT023.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT023.Location = New System.Drawing.Point(1022, 157)
        Me.HT023.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT023.Name = "HT023"
        Me.HT023.Size = New System.Drawing.Size(59, 22)
        Me.HT023.TabIndex = 2223
        Me.HT023.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC020
        '
        Me.TC020.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC020.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC020.Location = New System.Drawing.Point(1160, 157)
        Me.TC020.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC020.Name = "TC020"
        Me.TC020.ReadOnly = True
        Me.TC020.Size = New System.Drawing.Size(59, 22)
        Me.TC020.TabIndex = 2017
        Me.TC020.TabStop = False
        Me.TC020.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC033
        '
        Me.TC033.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC033.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC033.Location = New System.Drawing.Point(1160, 201)
        Me.TC033.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC033.Name = "TC033"
        Me.TC033.ReadOnly = True
        Me.TC033.Size = New System.Drawing.Size(59, 22)
        Me.TC033.TabIndex = 2028
        Me.TC033.TabStop = False
        Me.TC033.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC046
        '
        Me.TC046.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC046.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC046.Location = New System.Drawing.Point(1160, 245)
        Me.TC046.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC046.Name = "TC046"
        Me.TC046.ReadOnly = True
        Me.TC046.Size = New System.Drawing.Size(59, 22)
        Me.TC046.TabIndex = 2039
        Me.TC046.TabStop = False
        Me.TC046.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT055
        '
        Me.HT055.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT055.Location = New System.Drawing.Point(1022, 245)
        Me.HT055.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT055.Name = "HT055"
        Me.HT055.Size = New System.Drawing.Size(59, 22)
        Me.HT055.TabIndex = 2255
        Me.HT055.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label195
        '
        Me.Label195.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label195.AutoSize = True
        Me.Label195.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label195.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label195.Location = New System.Drawing.Point(5, 103)
        Me.Label195.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(525, 43)
        Me.Label195.TabIndex = 2
        Me.Label195.Text = "1. Idadi ya wateja wapya (MP)"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label196
        '
        Me.Label196.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label196.AutoSize = True
        Me.Label196.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label196.Location = New System.Drawing.Point(5, 147)
        Me.Label196.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(525, 43)
        Me.Label196.TabIndex = 4
        Me.Label196.Text = "2. Idadi ya wateja wapya waliopata ushauri nasaha baada ya kupima na kupewa majib" &
    "u ya VVU"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label197
        '
        Me.Label197.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label197.AutoSize = True
        Me.Label197.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label197.Location = New System.Drawing.Point(5, 191)
        Me.Label197.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(525, 43)
        Me.Label197.TabIndex = 5
        Me.Label197.Text = "3. Idadi ya wateja wapya waliopimwa na wakapatikanan na VVU"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TOTAL_1
        '
        Me.TOTAL_1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TOTAL_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TOTAL_1.Location = New System.Drawing.Point(539, 113)
        Me.TOTAL_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TOTAL_1.Name = "TOTAL_1"
        Me.TOTAL_1.ReadOnly = True
        Me.TOTAL_1.Size = New System.Drawing.Size(59, 22)
        Me.TOTAL_1.TabIndex = 2001
        Me.TOTAL_1.TabStop = False
        Me.TOTAL_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC007
        '
        Me.TC007.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC007.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC007.Location = New System.Drawing.Point(1160, 113)
        Me.TC007.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC007.Name = "TC007"
        Me.TC007.ReadOnly = True
        Me.TC007.Size = New System.Drawing.Size(59, 22)
        Me.TC007.TabIndex = 2006
        Me.TC007.TabStop = False
        Me.TC007.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT007
        '
        Me.HT007.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT007.Location = New System.Drawing.Point(1022, 113)
        Me.HT007.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT007.Name = "HT007"
        Me.HT007.Size = New System.Drawing.Size(59, 22)
        Me.HT007.TabIndex = 2207
        Me.HT007.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT008
        '
        Me.HT008.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT008.Location = New System.Drawing.Point(1091, 113)
        Me.HT008.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT008.Name = "HT008"
        Me.HT008.Size = New System.Drawing.Size(59, 22)
        Me.HT008.TabIndex = 2208
        Me.HT008.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(535, 27)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label25.Name = "Label25"
        Me.TableLayoutPanel3.SetRowSpan(Me.Label25, 2)
        Me.Label25.Size = New System.Drawing.Size(68, 75)
        Me.Label25.TabIndex = 25
        Me.Label25.Text = "Jumla Z+Q"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Blue
        Me.Label20.Location = New System.Drawing.Point(1022, 59)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(60, 43)
        Me.Label20.TabIndex = 22
        Me.Label20.Text = "25-49"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(1091, 59)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 43)
        Me.Label7.TabIndex = 126
        Me.Label7.Text = "50+"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(1643, 59)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 43)
        Me.Label11.TabIndex = 130
        Me.Label11.Text = "25-49"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Blue
        Me.Label12.Location = New System.Drawing.Point(1712, 59)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 43)
        Me.Label12.TabIndex = 131
        Me.Label12.Text = "50+"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HT032
        '
        Me.HT032.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT032.Location = New System.Drawing.Point(1713, 157)
        Me.HT032.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT032.Name = "HT032"
        Me.HT032.Size = New System.Drawing.Size(57, 22)
        Me.HT032.TabIndex = 2232
        Me.HT032.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label198.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label198.Location = New System.Drawing.Point(5, 235)
        Me.Label198.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(525, 43)
        Me.Label198.TabIndex = 109
        Me.Label198.Text = "4. Idadi ya wateja waliorudi (HM)"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label16.Location = New System.Drawing.Point(5, 279)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(525, 43)
        Me.Label16.TabIndex = 134
        Me.Label16.Text = "5. Idadi ya wateja waliorudi na kupata ushauri nasaha baada ya kipimo na kupewa ma" &
    "jibu ya VVU"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label17.Location = New System.Drawing.Point(5, 323)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(525, 43)
        Me.Label17.TabIndex = 135
        Me.Label17.Text = "6. Idadi ya wateja waliorudi na kupimwa na wakapatikana na VVU"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label24.Location = New System.Drawing.Point(5, 367)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(525, 43)
        Me.Label24.TabIndex = 138
        Me.Label24.Text = "Jumla ya wateja(1+4)"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
    End Sub

End Class
