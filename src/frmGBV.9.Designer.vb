Partial Class frmGBV
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F10to14.Location = New System.Drawing.Point(1293, 665)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F10to14.Name = "GBV_SV_RAPE_PEP_INELIGIBLE_F10to14"
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F10to14.TabIndex = 332
        '
        'GBV_SV_RAPE_PEP_INELIGIBLE_F15to19
        '
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F15to19.Location = New System.Drawing.Point(1364, 665)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F15to19.Name = "GBV_SV_RAPE_PEP_INELIGIBLE_F15to19"
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F15to19.TabIndex = 333
        '
        'GBV_SV_RAPE_PEP_INELIGIBLE_F20to24
        '
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F20to24.Location = New System.Drawing.Point(1435, 665)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F20to24.Name = "GBV_SV_RAPE_PEP_INELIGIBLE_F20to24"
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F20to24.TabIndex = 334
        '
        'GBV_SV_RAPE_PEP_INELIGIBLE_F25to29
        '
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F25to29.Location = New System.Drawing.Point(1506, 665)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F25to29.Name = "GBV_SV_RAPE_PEP_INELIGIBLE_F25to29"
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F25to29.TabIndex = 335
        '
        'GBV_SV_RAPE_PEP_INELIGIBLE_F30to34
        '
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F30to34.Location = New System.Drawing.Point(1577, 665)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F30to34.Name = "GBV_SV_RAPE_PEP_INELIGIBLE_F30to34"
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F30to34.TabIndex = 336
        '
        'GBV_SV_RAPE_PEP_INELIGIBLE_F35to39
        '
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F35to39.Location = New System.Drawing.Point(1648, 665)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F35to39.Name = "GBV_SV_RAPE_PEP_INELIGIBLE_F35to39"
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F35to39.TabIndex = 337
        '
        'GBV_SV_RAPE_PEP_INELIGIBLE_F40to44
        '
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F40to44.Location = New System.Drawing.Point(1719, 665)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F40to44.Name = "GBV_SV_RAPE_PEP_INELIGIBLE_F40to44"
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F40to44.TabIndex = 338
        '
        'GBV_SV_RAPE_PEP_INELIGIBLE_F45to49
        '
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F45to49.Location = New System.Drawing.Point(1790, 665)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F45to49.Name = "GBV_SV_RAPE_PEP_INELIGIBLE_F45to49"
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F45to49.TabIndex = 339
        '
        'GBV_SV_RAPE_PEP_INELIGIBLE_FGT50
        '
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_FGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_FGT50.Location = New System.Drawing.Point(1862, 665)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_FGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_FGT50.Name = "GBV_SV_RAPE_PEP_INELIGIBLE_FGT50"
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_FGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_FGT50.TabIndex = 340
        '
        'GBV_SV_RAPE_RECEIVED_EC_MLT10
        '
        Me.GBV_SV_RAPE_RECEIVED_EC_MLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_EC_MLT10.Location = New System.Drawing.Point(512, 698)
        Me.GBV_SV_RAPE_RECEIVED_EC_MLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_EC_MLT10.Name = "GBV_SV_RAPE_RECEIVED_EC_MLT10"
        Me.GBV_SV_RAPE_RECEIVED_EC_MLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_EC_MLT10.TabIndex = 341
        '
        'GBV_SV_RAPE_RECEIVED_EC_M10to14
        '
        Me.GBV_SV_RAPE_RECEIVED_EC_M10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_EC_M10to14.Location = New System.Drawing.Point(583, 698)
        Me.GBV_SV_RAPE_RECEIVED_EC_M10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_EC_M10to14.Name = "GBV_SV_RAPE_RECEIVED_EC_M10to14"
        Me.GBV_SV_RAPE_RECEIVED_EC_M10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_EC_M10to14.TabIndex = 342
        '
        'GBV_SV_RAPE_RECEIVED_EC_M15to19
        '
        Me.GBV_SV_RAPE_RECEIVED_EC_M15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_EC_M15to19.Location = New System.Drawing.Point(654, 698)
        Me.GBV_SV_RAPE_RECEIVED_EC_M15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_EC_M15to19.Name = "GBV_SV_RAPE_RECEIVED_EC_M15to19"
        Me.GBV_SV_RAPE_RECEIVED_EC_M15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_EC_M15to19.TabIndex = 343
        '
        'GBV_SV_RAPE_RECEIVED_EC_M20to24
        '
        Me.GBV_SV_RAPE_RECEIVED_EC_M20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_EC_M20to24.Location = New System.Drawing.Point(725, 698)
        Me.GBV_SV_RAPE_RECEIVED_EC_M20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_EC_M20to24.Name = "GBV_SV_RAPE_RECEIVED_EC_M20to24"
        Me.GBV_SV_RAPE_RECEIVED_EC_M20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_EC_M20to24.TabIndex = 344
        '
        'GBV_SV_RAPE_RECEIVED_EC_M25to29
        '
        Me.GBV_SV_RAPE_RECEIVED_EC_M25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_EC_M25to29.Location = New System.Drawing.Point(796, 698)
        Me.GBV_SV_RAPE_RECEIVED_EC_M25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_EC_M25to29.Name = "GBV_SV_RAPE_RECEIVED_EC_M25to29"
        Me.GBV_SV_RAPE_RECEIVED_EC_M25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_EC_M25to29.TabIndex = 345
        '
        'GBV_SV_RAPE_RECEIVED_EC_M30to34
        '
        Me.GBV_SV_RAPE_RECEIVED_EC_M30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_EC_M30to34.Location = New System.Drawing.Point(867, 698)
        Me.GBV_SV_RAPE_RECEIVED_EC_M30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_EC_M30to34.Name = "GBV_SV_RAPE_RECEIVED_EC_M30to34"
        Me.GBV_SV_RAPE_RECEIVED_EC_M30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_EC_M30to34.TabIndex = 346
        '
        'GBV_SV_RAPE_RECEIVED_EC_M35to39
        '
        Me.GBV_SV_RAPE_RECEIVED_EC_M35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_EC_M35to39.Location = New System.Drawing.Point(938, 698)
        Me.GBV_SV_RAPE_RECEIVED_EC_M35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_EC_M35to39.Name = "GBV_SV_RAPE_RECEIVED_EC_M35to39"
        Me.GBV_SV_RAPE_RECEIVED_EC_M35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_EC_M35to39.TabIndex = 347
        '
        'GBV_SV_RAPE_RECEIVED_EC_M40to44
        '
        Me.GBV_SV_RAPE_RECEIVED_EC_M40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_EC_M40to44.Location = New System.Drawing.Point(1009, 698)
        Me.GBV_SV_RAPE_RECEIVED_EC_M40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_EC_M40to44.Name = "GBV_SV_RAPE_RECEIVED_EC_M40to44"
        Me.GBV_SV_RAPE_RECEIVED_EC_M40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_EC_M40to44.TabIndex = 348
        '
        'GBV_SV_RAPE_RECEIVED_EC_M45to49
        '
        Me.GBV_SV_RAPE_RECEIVED_EC_M45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_EC_M45to49.Location = New System.Drawing.Point(1080, 698)
        Me.GBV_SV_RAPE_RECEIVED_EC_M45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_EC_M45to49.Name = "GBV_SV_RAPE_RECEIVED_EC_M45to49"
        Me.GBV_SV_RAPE_RECEIVED_EC_M45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_EC_M45to49.TabIndex = 349
        '
        'GBV_SV_RAPE_RECEIVED_EC_MGT50
        '
        Me.GBV_SV_RAPE_RECEIVED_EC_MGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_EC_MGT50.Location = New System.Drawing.Point(1151, 698)
        Me.GBV_SV_RAPE_RECEIVED_EC_MGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_EC_MGT50.Name = "GBV_SV_RAPE_RECEIVED_EC_MGT50"
        Me.GBV_SV_RAPE_RECEIVED_EC_MGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_EC_MGT50.TabIndex = 350
        '
        'GBV_SV_RAPE_RECEIVED_EC_FLT10
        '
        Me.GBV_SV_RAPE_RECEIVED_EC_FLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_EC_FLT10.Location = New System.Drawing.Point(1222, 698)
        Me.GBV_SV_RAPE_RECEIVED_EC_FLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_EC_FLT10.Name = "GBV_SV_RAPE_RECEIVED_EC_FLT10"
        Me.GBV_SV_RAPE_RECEIVED_EC_FLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_EC_FLT10.TabIndex = 351
        '
        'GBV_SV_RAPE_RECEIVED_EC_F10to14
        '
        Me.GBV_SV_RAPE_RECEIVED_EC_F10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_EC_F10to14.Location = New System.Drawing.Point(1293, 698)
        Me.GBV_SV_RAPE_RECEIVED_EC_F10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_EC_F10to14.Name = "GBV_SV_RAPE_RECEIVED_EC_F10to14"
        Me.GBV_SV_RAPE_RECEIVED_EC_F10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_EC_F10to14.TabIndex = 352
        '
        'GBV_SV_RAPE_RECEIVED_EC_F15to19
        '
        Me.GBV_SV_RAPE_RECEIVED_EC_F15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_EC_F15to19.Location = New System.Drawing.Point(1364, 698)
        Me.GBV_SV_RAPE_RECEIVED_EC_F15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_EC_F15to19.Name = "GBV_SV_RAPE_RECEIVED_EC_F15to19"
        Me.GBV_SV_RAPE_RECEIVED_EC_F15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_EC_F15to19.TabIndex = 353
        '
        'GBV_SV_RAPE_RECEIVED_EC_F20to24
        '
        Me.GBV_SV_RAPE_RECEIVED_EC_F20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_EC_F20to24.Location = New System.Drawing.Point(1435, 698)
        Me.GBV_SV_RAPE_RECEIVED_EC_F20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_EC_F20to24.Name = "GBV_SV_RAPE_RECEIVED_EC_F20to24"
        Me.GBV_SV_RAPE_RECEIVED_EC_F20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_EC_F20to24.TabIndex = 354
        '
        'GBV_SV_RAPE_RECEIVED_EC_F25to29
        '
        Me.GBV_SV_RAPE_RECEIVED_EC_F25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_EC_F25to29.Location = New System.Drawing.Point(1506, 698)
        Me.GBV_SV_RAPE_RECEIVED_EC_F25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_EC_F25to29.Name = "GBV_SV_RAPE_RECEIVED_EC_F25to29"
        Me.GBV_SV_RAPE_RECEIVED_EC_F25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_EC_F25to29.TabIndex = 355
        '
        'GBV_SV_RAPE_RECEIVED_EC_F30to34
        '
        Me.GBV_SV_RAPE_RECEIVED_EC_F30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_EC_F30to34.Location = New System.Drawing.Point(1577, 698)
        Me.GBV_SV_RAPE_RECEIVED_EC_F30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_EC_F30to34.Name = "GBV_SV_RAPE_RECEIVED_EC_F30to34"
        Me.GBV_SV_RAPE_RECEIVED_EC_F30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_EC_F30to34.TabIndex = 356
        '
        'GBV_SV_RAPE_RECEIVED_EC_F35to39
        '
        Me.GBV_SV_RAPE_RECEIVED_EC_F35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_EC_F35to39.Location = New System.Drawing.Point(1648, 698)
        Me.GBV_SV_RAPE_RECEIVED_EC_F35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_EC_F35to39.Name = "GBV_SV_RAPE_RECEIVED_EC_F35to39"
        Me.GBV_SV_RAPE_RECEIVED_EC_F35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_EC_F35to39.TabIndex = 357
        '
        'GBV_SV_RAPE_RECEIVED_EC_F40to44
        '
        Me.GBV_SV_RAPE_RECEIVED_EC_F40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_EC_F40to44.Location = New System.Drawing.Point(1719, 698)
        Me.GBV_SV_RAPE_RECEIVED_EC_F40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_EC_F40to44.Name = "GBV_SV_RAPE_RECEIVED_EC_F40to44"
        Me.GBV_SV_RAPE_RECEIVED_EC_F40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_EC_F40to44.TabIndex = 358
        '
        'GBV_SV_RAPE_RECEIVED_EC_F45to49
        '
        Me.GBV_SV_RAPE_RECEIVED_EC_F45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_EC_F45to49.Location = New System.Drawing.Point(1790, 698)
        Me.GBV_SV_RAPE_RECEIVED_EC_F45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_EC_F45to49.Name = "GBV_SV_RAPE_RECEIVED_EC_F45to49"
        Me.GBV_SV_RAPE_RECEIVED_EC_F45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_EC_F45to49.TabIndex = 359
        '
        'GBV_SV_RAPE_RECEIVED_EC_FGT50
        '
        Me.GBV_SV_RAPE_RECEIVED_EC_FGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_EC_FGT50.Location = New System.Drawing.Point(1862, 698)
        Me.GBV_SV_RAPE_RECEIVED_EC_FGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_EC_FGT50.Name = "GBV_SV_RAPE_RECEIVED_EC_FGT50"
        Me.GBV_SV_RAPE_RECEIVED_EC_FGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_EC_FGT50.TabIndex = 360
        '
        'GBV_PE_CASES_IDENTIFIED_MLT10
        '
        Me.GBV_PE_CASES_IDENTIFIED_MLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_IDENTIFIED_MLT10.Location = New System.Drawing.Point(512, 731)
        Me.GBV_PE_CASES_IDENTIFIED_MLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_IDENTIFIED_MLT10.Name = "GBV_PE_CASES_IDENTIFIED_MLT10"
        Me.GBV_PE_CASES_IDENTIFIED_MLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_IDENTIFIED_MLT10.TabIndex = 361
        '
        'GBV_PE_CASES_IDENTIFIED_M10to14
        '
        Me.GBV_PE_CASES_IDENTIFIED_M10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_IDENTIFIED_M10to14.Location = New System.Drawing.Point(583, 731)
        Me.GBV_PE_CASES_IDENTIFIED_M10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_IDENTIFIED_M10to14.Name = "GBV_PE_CASES_IDENTIFIED_M10to14"
        Me.GBV_PE_CASES_IDENTIFIED_M10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_IDENTIFIED_M10to14.TabIndex = 362
        '
        'GBV_PE_CASES_IDENTIFIED_M15to19
        '
        Me.GBV_PE_CASES_IDENTIFIED_M15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_IDENTIFIED_M15to19.Location = New System.Drawing.Point(654, 731)
        Me.GBV_PE_CASES_IDENTIFIED_M15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_IDENTIFIED_M15to19.Name = "GBV_PE_CASES_IDENTIFIED_M15to19"
        Me.GBV_PE_CASES_IDENTIFIED_M15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_IDENTIFIED_M15to19.TabIndex = 363
        '
        'GBV_PE_CASES_IDENTIFIED_M20to24
        '
        Me.GBV_PE_CASES_IDENTIFIED_M20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_IDENTIFIED_M20to24.Location = New System.Drawing.Point(725, 731)
        Me.GBV_PE_CASES_IDENTIFIED_M20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_IDENTIFIED_M20to24.Name = "GBV_PE_CASES_IDENTIFIED_M20to24"
        Me.GBV_PE_CASES_IDENTIFIED_M20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_IDENTIFIED_M20to24.TabIndex = 364
        '
        'GBV_PE_CASES_IDENTIFIED_M25to29
        '
        Me.GBV_PE_CASES_IDENTIFIED_M25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_IDENTIFIED_M25to29.Location = New System.Drawing.Point(796, 731)
        Me.GBV_PE_CASES_IDENTIFIED_M25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_IDENTIFIED_M25to29.Name = "GBV_PE_CASES_IDENTIFIED_M25to29"
        Me.GBV_PE_CASES_IDENTIFIED_M25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_IDENTIFIED_M25to29.TabIndex = 365
        '
        'GBV_PE_CASES_IDENTIFIED_M30to34
        '
        Me.GBV_PE_CASES_IDENTIFIED_M30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_IDENTIFIED_M30to34.Location = New System.Drawing.Point(867, 731)
        Me.GBV_PE_CASES_IDENTIFIED_M30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_IDENTIFIED_M30to34.Name = "GBV_PE_CASES_IDENTIFIED_M30to34"
        Me.GBV_PE_CASES_IDENTIFIED_M30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_IDENTIFIED_M30to34.TabIndex = 366
        '
        'GBV_PE_CASES_IDENTIFIED_M35to39
        '
        Me.GBV_PE_CASES_IDENTIFIED_M35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_IDENTIFIED_M35to39.Location = New System.Drawing.Point(938, 731)
        Me.GBV_PE_CASES_IDENTIFIED_M35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_IDENTIFIED_M35to39.Name = "GBV_PE_CASES_IDENTIFIED_M35to39"
        Me.GBV_PE_CASES_IDENTIFIED_M35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_IDENTIFIED_M35to39.TabIndex = 367
        '
        'GBV_PE_CASES_IDENTIFIED_M40to44
        '
        Me.GBV_PE_CASES_IDENTIFIED_M40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_IDENTIFIED_M40to44.Location = New System.Drawing.Point(1009, 731)
        Me.GBV_PE_CASES_IDENTIFIED_M40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_IDENTIFIED_M40to44.Name = "GBV_PE_CASES_IDENTIFIED_M40to44"
        Me.GBV_PE_CASES_IDENTIFIED_M40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_IDENTIFIED_M40to44.TabIndex = 368
        '
        'GBV_PE_CASES_IDENTIFIED_M45to49
        '
        Me.GBV_PE_CASES_IDENTIFIED_M45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_IDENTIFIED_M45to49.Location = New System.Drawing.Point(1080, 731)
        Me.GBV_PE_CASES_IDENTIFIED_M45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_IDENTIFIED_M45to49.Name = "GBV_PE_CASES_IDENTIFIED_M45to49"
        Me.GBV_PE_CASES_IDENTIFIED_M45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_IDENTIFIED_M45to49.TabIndex = 369
        '
        'GBV_PE_CASES_IDENTIFIED_MGT50
        '
        Me.GBV_PE_CASES_IDENTIFIED_MGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_IDENTIFIED_MGT50.Location = New System.Drawing.Point(1151, 731)
        Me.GBV_PE_CASES_IDENTIFIED_MGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_IDENTIFIED_MGT50.Name = "GBV_PE_CASES_IDENTIFIED_MGT50"
        Me.GBV_PE_CASES_IDENTIFIED_MGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_IDENTIFIED_MGT50.TabIndex = 370
        '
        'GBV_PE_CASES_IDENTIFIED_FLT10
        '
        Me.GBV_PE_CASES_IDENTIFIED_FLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_IDENTIFIED_FLT10.Location = New System.Drawing.Point(1222, 731)
        Me.GBV_PE_CASES_IDENTIFIED_FLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_IDENTIFIED_FLT10.Name = "GBV_PE_CASES_IDENTIFIED_FLT10"
        Me.GBV_PE_CASES_IDENTIFIED_FLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_IDENTIFIED_FLT10.TabIndex = 371
        '
        'GBV_PE_CASES_IDENTIFIED_F10to14
        '
        Me.GBV_PE_CASES_IDENTIFIED_F10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_IDENTIFIED_F10to14.Location = New System.Drawing.Point(1293, 731)
        Me.GBV_PE_CASES_IDENTIFIED_F10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_IDENTIFIED_F10to14.Name = "GBV_PE_CASES_IDENTIFIED_F10to14"
        Me.GBV_PE_CASES_IDENTIFIED_F10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_IDENTIFIED_F10to14.TabIndex = 372
        '
        'GBV_PE_CASES_IDENTIFIED_F15to19
        '
        Me.GBV_PE_CASES_IDENTIFIED_F15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_IDENTIFIED_F15to19.Location = New System.Drawing.Point(1364, 731)
        Me.GBV_PE_CASES_IDENTIFIED_F15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_IDENTIFIED_F15to19.Name = "GBV_PE_CASES_IDENTIFIED_F15to19"
        Me.GBV_PE_CASES_IDENTIFIED_F15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_IDENTIFIED_F15to19.TabIndex = 373
        '
        'GBV_PE_CASES_IDENTIFIED_F20to24
        '
        Me.GBV_PE_CASES_IDENTIFIED_F20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_IDENTIFIED_F20to24.Location = New System.Drawing.Point(1435, 731)
        Me.GBV_PE_CASES_IDENTIFIED_F20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_IDENTIFIED_F20to24.Name = "GBV_PE_CASES_IDENTIFIED_F20to24"
        Me.GBV_PE_CASES_IDENTIFIED_F20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_IDENTIFIED_F20to24.TabIndex = 374
        '
        'GBV_PE_CASES_IDENTIFIED_F25to29
        '
        Me.GBV_PE_CASES_IDENTIFIED_F25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_IDENTIFIED_F25to29.Location = New System.Drawing.Point(1506, 731)
        Me.GBV_PE_CASES_IDENTIFIED_F25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_IDENTIFIED_F25to29.Name = "GBV_PE_CASES_IDENTIFIED_F25to29"
        Me.GBV_PE_CASES_IDENTIFIED_F25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_IDENTIFIED_F25to29.TabIndex = 375
        '
        'GBV_PE_CASES_IDENTIFIED_F30to34
        '
        Me.GBV_PE_CASES_IDENTIFIED_F30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_IDENTIFIED_F30to34.Location = New System.Drawing.Point(1577, 731)
        Me.GBV_PE_CASES_IDENTIFIED_F30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_IDENTIFIED_F30to34.Name = "GBV_PE_CASES_IDENTIFIED_F30to34"
        Me.GBV_PE_CASES_IDENTIFIED_F30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_IDENTIFIED_F30to34.TabIndex = 376
        '
        'GBV_PE_CASES_IDENTIFIED_F35to39
        '
        Me.GBV_PE_CASES_IDENTIFIED_F35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_IDENTIFIED_F35to39.Location = New System.Drawing.Point(1648, 731)
        Me.GBV_PE_CASES_IDENTIFIED_F35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_IDENTIFIED_F35to39.Name = "GBV_PE_CASES_IDENTIFIED_F35to39"
        Me.GBV_PE_CASES_IDENTIFIED_F35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_IDENTIFIED_F35to39.TabIndex = 377
        '
        'GBV_PE_CASES_IDENTIFIED_F40to44
        '
        Me.GBV_PE_CASES_IDENTIFIED_F40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_IDENTIFIED_F40to44.Location = New System.Drawing.Point(1719, 731)
        Me.GBV_PE_CASES_IDENTIFIED_F40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_IDENTIFIED_F40to44.Name = "GBV_PE_CASES_IDENTIFIED_F40to44"
        Me.GBV_PE_CASES_IDENTIFIED_F40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_IDENTIFIED_F40to44.TabIndex = 378
        '
        'GBV_PE_CASES_IDENTIFIED_F45to49
        '
        Me.GBV_PE_CASES_IDENTIFIED_F45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_IDENTIFIED_F45to49.Location = New System.Drawing.Point(1790, 731)
        Me.GBV_PE_CASES_IDENTIFIED_F45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_IDENTIFIED_F45to49.Name = "GBV_PE_CASES_IDENTIFIED_F45to49"
        Me.GBV_PE_CASES_IDENTIFIED_F45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_IDENTIFIED_F45to49.TabIndex = 379
        '
        'GBV_PE_CASES_IDENTIFIED_FGT50
        '
        Me.GBV_PE_CASES_IDENTIFIED_FGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_IDENTIFIED_FGT50.Location = New System.Drawing.Point(1862, 731)
        Me.GBV_PE_CASES_IDENTIFIED_FGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_IDENTIFIED_FGT50.Name = "GBV_PE_CASES_IDENTIFIED_FGT50"
        Me.GBV_PE_CASES_IDENTIFIED_FGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_IDENTIFIED_FGT50.TabIndex = 380
        '
        'GBV_PE_CASES_RECEIVED_PVC_ML10
        '
        Me.GBV_PE_CASES_RECEIVED_PVC_ML10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_RECEIVED_PVC_ML10.Location = New System.Drawing.Point(512, 764)
        Me.GBV_PE_CASES_RECEIVED_PVC_ML10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_RECEIVED_PVC_ML10.Name = "GBV_PE_CASES_RECEIVED_PVC_ML10"
        Me.GBV_PE_CASES_RECEIVED_PVC_ML10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_RECEIVED_PVC_ML10.TabIndex = 381
        '
        'GBV_PE_CASES_RECEIVED_PVC_M10to14
        '
        Me.GBV_PE_CASES_RECEIVED_PVC_M10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_RECEIVED_PVC_M10to14.Location = New System.Drawing.Point(583, 764)
        Me.GBV_PE_CASES_RECEIVED_PVC_M10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_RECEIVED_PVC_M10to14.Name = "GBV_PE_CASES_RECEIVED_PVC_M10to14"
        Me.GBV_PE_CASES_RECEIVED_PVC_M10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_RECEIVED_PVC_M10to14.TabIndex = 382
        '
        'GBV_PE_CASES_RECEIVED_PVC_M15to19
        '
        Me.GBV_PE_CASES_RECEIVED_PVC_M15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_RECEIVED_PVC_M15to19.Location = New System.Drawing.Point(654, 764)
        Me.GBV_PE_CASES_RECEIVED_PVC_M15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_RECEIVED_PVC_M15to19.Name = "GBV_PE_CASES_RECEIVED_PVC_M15to19"
        Me.GBV_PE_CASES_RECEIVED_PVC_M15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_RECEIVED_PVC_M15to19.TabIndex = 383
        '
        'GBV_PE_CASES_RECEIVED_PVC_M20to24
        '
        Me.GBV_PE_CASES_RECEIVED_PVC_M20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_RECEIVED_PVC_M20to24.Location = New System.Drawing.Point(725, 764)
        Me.GBV_PE_CASES_RECEIVED_PVC_M20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_RECEIVED_PVC_M20to24.Name = "GBV_PE_CASES_RECEIVED_PVC_M20to24"
        Me.GBV_PE_CASES_RECEIVED_PVC_M20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_RECEIVED_PVC_M20to24.TabIndex = 384
        '
        'GBV_PE_CASES_RECEIVED_PVC_M25to29
        '
        Me.GBV_PE_CASES_RECEIVED_PVC_M25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_RECEIVED_PVC_M25to29.Location = New System.Drawing.Point(796, 764)
        Me.GBV_PE_CASES_RECEIVED_PVC_M25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_RECEIVED_PVC_M25to29.Name = "GBV_PE_CASES_RECEIVED_PVC_M25to29"
        Me.GBV_PE_CASES_RECEIVED_PVC_M25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_RECEIVED_PVC_M25to29.TabIndex = 385
        '
        'GBV_PE_CASES_RECEIVED_PVC_M30to34
        '
        Me.GBV_PE_CASES_RECEIVED_PVC_M30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_RECEIVED_PVC_M30to34.Location = New System.Drawing.Point(867, 764)
        Me.GBV_PE_CASES_RECEIVED_PVC_M30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_RECEIVED_PVC_M30to34.Name = "GBV_PE_CASES_RECEIVED_PVC_M30to34"
        Me.GBV_PE_CASES_RECEIVED_PVC_M30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_RECEIVED_PVC_M30to34.TabIndex = 386
        '
        'GBV_PE_CASES_RECEIVED_PVC_M35to39
        '
        Me.GBV_PE_CASES_RECEIVED_PVC_M35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_RECEIVED_PVC_M35to39.Location = New System.Drawing.Point(938, 764)
        Me.GBV_PE_CASES_RECEIVED_PVC_M35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_RECEIVED_PVC_M35to39.Name = "GBV_PE_CASES_RECEIVED_PVC_M35to39"
        Me.GBV_PE_CASES_RECEIVED_PVC_M35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_RECEIVED_PVC_M35to39.TabIndex = 387
        '
        'GBV_PE_CASES_RECEIVED_PVC_M40to44
        '
        Me.GBV_PE_CASES_RECEIVED_PVC_M40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_RECEIVED_PVC_M40to44.Location = New System.Drawing.Point(1009, 764)
        Me.GBV_PE_CASES_RECEIVED_PVC_M40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_RECEIVED_PVC_M40to44.Name = "GBV_PE_CASES_RECEIVED_PVC_M40to44"
        Me.GBV_PE_CASES_RECEIVED_PVC_M40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_RECEIVED_PVC_M40to44.TabIndex = 388
        '
        'GBV_PE_CASES_RECEIVED_PVC_M45to49
        '
        Me.GBV_PE_CASES_RECEIVED_PVC_M45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_RECEIVED_PVC_M45to49.Location = New System.Drawing.Point(1080, 764)
        Me.GBV_PE_CASES_RECEIVED_PVC_M45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_RECEIVED_PVC_M45to49.Name = "GBV_PE_CASES_RECEIVED_PVC_M45to49"
        Me.GBV_PE_CASES_RECEIVED_PVC_M45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_RECEIVED_PVC_M45to49.TabIndex = 389
        '
        'GBV_PE_CASES_RECEIVED_PVC_MGT50
        '
        Me.GBV_PE_CASES_RECEIVED_PVC_MGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_RECEIVED_PVC_MGT50.Location = New System.Drawing.Point(1151, 764)
        Me.GBV_PE_CASES_RECEIVED_PVC_MGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_RECEIVED_PVC_MGT50.Name = "GBV_PE_CASES_RECEIVED_PVC_MGT50"
        Me.GBV_PE_CASES_RECEIVED_PVC_MGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_RECEIVED_PVC_MGT50.TabIndex = 390
        '
        'GBV_PE_CASES_RECEIVED_PVC_FLT10
        '
        Me.GBV_PE_CASES_RECEIVED_PVC_FLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_RECEIVED_PVC_FLT10.Location = New System.Drawing.Point(1222, 764)
        Me.GBV_PE_CASES_RECEIVED_PVC_FLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_RECEIVED_PVC_FLT10.Name = "GBV_PE_CASES_RECEIVED_PVC_FLT10"
        Me.GBV_PE_CASES_RECEIVED_PVC_FLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_RECEIVED_PVC_FLT10.TabIndex = 391
        '
        'GBV_PE_CASES_RECEIVED_PVC_F10to14
        '
        Me.GBV_PE_CASES_RECEIVED_PVC_F10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_RECEIVED_PVC_F10to14.Location = New System.Drawing.Point(1293, 764)
        Me.GBV_PE_CASES_RECEIVED_PVC_F10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_RECEIVED_PVC_F10to14.Name = "GBV_PE_CASES_RECEIVED_PVC_F10to14"
        Me.GBV_PE_CASES_RECEIVED_PVC_F10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_RECEIVED_PVC_F10to14.TabIndex = 392
        '
        'GBV_PE_CASES_RECEIVED_PVC_F15to19
        '
        Me.GBV_PE_CASES_RECEIVED_PVC_F15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_RECEIVED_PVC_F15to19.Location = New System.Drawing.Point(1364, 764)
        Me.GBV_PE_CASES_RECEIVED_PVC_F15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_RECEIVED_PVC_F15to19.Name = "GBV_PE_CASES_RECEIVED_PVC_F15to19"
        Me.GBV_PE_CASES_RECEIVED_PVC_F15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_RECEIVED_PVC_F15to19.TabIndex = 393
        '
        'GBV_PE_CASES_RECEIVED_PVC_F20to24
        '
        Me.GBV_PE_CASES_RECEIVED_PVC_F20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_RECEIVED_PVC_F20to24.Location = New System.Drawing.Point(1435, 764)
        Me.GBV_PE_CASES_RECEIVED_PVC_F20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_RECEIVED_PVC_F20to24.Name = "GBV_PE_CASES_RECEIVED_PVC_F20to24"
        Me.GBV_PE_CASES_RECEIVED_PVC_F20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_RECEIVED_PVC_F20to24.TabIndex = 394
        '
        'GBV_PE_CASES_RECEIVED_PVC_F25to29
        '
        Me.GBV_PE_CASES_RECEIVED_PVC_F25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_RECEIVED_PVC_F25to29.Location = New System.Drawing.Point(1506, 764)
        Me.GBV_PE_CASES_RECEIVED_PVC_F25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_RECEIVED_PVC_F25to29.Name = "GBV_PE_CASES_RECEIVED_PVC_F25to29"
        Me.GBV_PE_CASES_RECEIVED_PVC_F25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_RECEIVED_PVC_F25to29.TabIndex = 395
        '
        'GBV_PE_CASES_RECEIVED_PVC_F30to34
        '
        Me.GBV_PE_CASES_RECEIVED_PVC_F30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_RECEIVED_PVC_F30to34.Location = New System.Drawing.Point(1577, 764)
        Me.GBV_PE_CASES_RECEIVED_PVC_F30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_RECEIVED_PVC_F30to34.Name = "GBV_PE_CASES_RECEIVED_PVC_F30to34"
        Me.GBV_PE_CASES_RECEIVED_PVC_F30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_RECEIVED_PVC_F30to34.TabIndex = 396
        '
        'GBV_PE_CASES_RECEIVED_PVC_F35to39
        '
        Me.GBV_PE_CASES_RECEIVED_PVC_F35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_RECEIVED_PVC_F35to39.Location = New System.Drawing.Point(1648, 764)
        Me.GBV_PE_CASES_RECEIVED_PVC_F35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_RECEIVED_PVC_F35to39.Name = "GBV_PE_CASES_RECEIVED_PVC_F35to39"
        Me.GBV_PE_CASES_RECEIVED_PVC_F35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_RECEIVED_PVC_F35to39.TabIndex = 397
        '
        'GBV_PE_CASES_RECEIVED_PVC_F40to44
        '
        Me.GBV_PE_CASES_RECEIVED_PVC_F40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_RECEIVED_PVC_F40to44.Location = New System.Drawing.Point(1719, 764)
        Me.GBV_PE_CASES_RECEIVED_PVC_F40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_RECEIVED_PVC_F40to44.Name = "GBV_PE_CASES_RECEIVED_PVC_F40to44"
        Me.GBV_PE_CASES_RECEIVED_PVC_F40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_RECEIVED_PVC_F40to44.TabIndex = 398
        '
        'GBV_PE_CASES_RECEIVED_PVC_F45to49
        '
        Me.GBV_PE_CASES_RECEIVED_PVC_F45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_RECEIVED_PVC_F45to49.Location = New System.Drawing.Point(1790, 764)
        Me.GBV_PE_CASES_RECEIVED_PVC_F45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_RECEIVED_PVC_F45to49.Name = "GBV_PE_CASES_RECEIVED_PVC_F45to49"
        Me.GBV_PE_CASES_RECEIVED_PVC_F45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_RECEIVED_PVC_F45to49.TabIndex = 399
        '
        'GBV_PE_CASES_RECEIVED_PVC_FGT50
        '
        Me.GBV_PE_CASES_RECEIVED_PVC_FGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CASES_RECEIVED_PVC_FGT50.Location = New System.Drawing.Point(1862, 764)
        Me.GBV_PE_CASES_RECEIVED_PVC_FGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CASES_RECEIVED_PVC_FGT50.Name = "GBV_PE_CASES_RECEIVED_PVC_FGT50"
        Me.GBV_PE_CASES_RECEIVED_PVC_FGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CASES_RECEIVED_PVC_FGT50.TabIndex = 400
        '
        'GBV_PE_CLINICAL_EXAM_MLT10
        '
        Me.GBV_PE_CLINICAL_EXAM_MLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CLINICAL_EXAM_MLT10.Location = New System.Drawing.Point(512, 797)
        Me.GBV_PE_CLINICAL_EXAM_MLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CLINICAL_EXAM_MLT10.Name = "GBV_PE_CLINICAL_EXAM_MLT10"
        Me.GBV_PE_CLINICAL_EXAM_MLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CLINICAL_EXAM_MLT10.TabIndex = 401
        '
        'GBV_PE_CLINICAL_EXAM_M10to14
        '
        Me.GBV_PE_CLINICAL_EXAM_M10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CLINICAL_EXAM_M10to14.Location = New System.Drawing.Point(583, 797)
        Me.GBV_PE_CLINICAL_EXAM_M10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CLINICAL_EXAM_M10to14.Name = "GBV_PE_CLINICAL_EXAM_M10to14"
        Me.GBV_PE_CLINICAL_EXAM_M10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CLINICAL_EXAM_M10to14.TabIndex = 402
        '
        'GBV_PE_CLINICAL_EXAM_M15to19
        '
        Me.GBV_PE_CLINICAL_EXAM_M15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CLINICAL_EXAM_M15to19.Location = New System.Drawing.Point(654, 797)
        Me.GBV_PE_CLINICAL_EXAM_M15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CLINICAL_EXAM_M15to19.Name = "GBV_PE_CLINICAL_EXAM_M15to19"
        Me.GBV_PE_CLINICAL_EXAM_M15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CLINICAL_EXAM_M15to19.TabIndex = 403
        '
        'GBV_PE_CLINICAL_EXAM_M20to24
        '
        Me.GBV_PE_CLINICAL_EXAM_M20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CLINICAL_EXAM_M20to24.Location = New System.Drawing.Point(725, 797)
        Me.GBV_PE_CLINICAL_EXAM_M20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CLINICAL_EXAM_M20to24.Name = "GBV_PE_CLINICAL_EXAM_M20to24"
        Me.GBV_PE_CLINICAL_EXAM_M20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CLINICAL_EXAM_M20to24.TabIndex = 404
        '
        'GBV_PE_CLINICAL_EXAM_M25to29
        '
        Me.GBV_PE_CLINICAL_EXAM_M25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CLINICAL_EXAM_M25to29.Location = New System.Drawing.Point(796, 797)
        Me.GBV_PE_CLINICAL_EXAM_M25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CLINICAL_EXAM_M25to29.Name = "GBV_PE_CLINICAL_EXAM_M25to29"
        Me.GBV_PE_CLINICAL_EXAM_M25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CLINICAL_EXAM_M25to29.TabIndex = 405
        '
        'GBV_PE_CLINICAL_EXAM_M30to34
        '
        Me.GBV_PE_CLINICAL_EXAM_M30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CLINICAL_EXAM_M30to34.Location = New System.Drawing.Point(867, 797)
        Me.GBV_PE_CLINICAL_EXAM_M30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CLINICAL_EXAM_M30to34.Name = "GBV_PE_CLINICAL_EXAM_M30to34"
        Me.GBV_PE_CLINICAL_EXAM_M30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CLINICAL_EXAM_M30to34.TabIndex = 406
        '
        'GBV_PE_CLINICAL_EXAM_M35to39
        '
        Me.GBV_PE_CLINICAL_EXAM_M35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CLINICAL_EXAM_M35to39.Location = New System.Drawing.Point(938, 797)
        Me.GBV_PE_CLINICAL_EXAM_M35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CLINICAL_EXAM_M35to39.Name = "GBV_PE_CLINICAL_EXAM_M35to39"
        Me.GBV_PE_CLINICAL_EXAM_M35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CLINICAL_EXAM_M35to39.TabIndex = 407
        '
        'GBV_PE_CLINICAL_EXAM_M40to44
        '
        Me.GBV_PE_CLINICAL_EXAM_M40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CLINICAL_EXAM_M40to44.Location = New System.Drawing.Point(1009, 797)
        Me.GBV_PE_CLINICAL_EXAM_M40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CLINICAL_EXAM_M40to44.Name = "GBV_PE_CLINICAL_EXAM_M40to44"
        Me.GBV_PE_CLINICAL_EXAM_M40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CLINICAL_EXAM_M40to44.TabIndex = 408
        '
        'GBV_PE_CLINICAL_EXAM_M45to49
        '
        Me.GBV_PE_CLINICAL_EXAM_M45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CLINICAL_EXAM_M45to49.Location = New System.Drawing.Point(1080, 797)
        Me.GBV_PE_CLINICAL_EXAM_M45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CLINICAL_EXAM_M45to49.Name = "GBV_PE_CLINICAL_EXAM_M45to49"
        Me.GBV_PE_CLINICAL_EXAM_M45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CLINICAL_EXAM_M45to49.TabIndex = 409
        '
        'GBV_PE_CLINICAL_EXAM_MGT50
        '
        Me.GBV_PE_CLINICAL_EXAM_MGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CLINICAL_EXAM_MGT50.Location = New System.Drawing.Point(1151, 797)
        Me.GBV_PE_CLINICAL_EXAM_MGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CLINICAL_EXAM_MGT50.Name = "GBV_PE_CLINICAL_EXAM_MGT50"
        Me.GBV_PE_CLINICAL_EXAM_MGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CLINICAL_EXAM_MGT50.TabIndex = 410
        '
        'GBV_PE_CLINICAL_EXAM_FLT10
        '
        Me.GBV_PE_CLINICAL_EXAM_FLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CLINICAL_EXAM_FLT10.Location = New System.Drawing.Point(1222, 797)
        Me.GBV_PE_CLINICAL_EXAM_FLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CLINICAL_EXAM_FLT10.Name = "GBV_PE_CLINICAL_EXAM_FLT10"
        Me.GBV_PE_CLINICAL_EXAM_FLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CLINICAL_EXAM_FLT10.TabIndex = 411
        '
        'GBV_PE_CLINICAL_EXAM_F10to14
        '
        Me.GBV_PE_CLINICAL_EXAM_F10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CLINICAL_EXAM_F10to14.Location = New System.Drawing.Point(1293, 797)
        Me.GBV_PE_CLINICAL_EXAM_F10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CLINICAL_EXAM_F10to14.Name = "GBV_PE_CLINICAL_EXAM_F10to14"
        Me.GBV_PE_CLINICAL_EXAM_F10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CLINICAL_EXAM_F10to14.TabIndex = 412
        '
        'GBV_PE_CLINICAL_EXAM_F15to19
        '
        Me.GBV_PE_CLINICAL_EXAM_F15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CLINICAL_EXAM_F15to19.Location = New System.Drawing.Point(1364, 797)
        Me.GBV_PE_CLINICAL_EXAM_F15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CLINICAL_EXAM_F15to19.Name = "GBV_PE_CLINICAL_EXAM_F15to19"
        Me.GBV_PE_CLINICAL_EXAM_F15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CLINICAL_EXAM_F15to19.TabIndex = 413
        '
        'GBV_PE_CLINICAL_EXAM_F20to24
        '
        Me.GBV_PE_CLINICAL_EXAM_F20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CLINICAL_EXAM_F20to24.Location = New System.Drawing.Point(1435, 797)
        Me.GBV_PE_CLINICAL_EXAM_F20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CLINICAL_EXAM_F20to24.Name = "GBV_PE_CLINICAL_EXAM_F20to24"
        Me.GBV_PE_CLINICAL_EXAM_F20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CLINICAL_EXAM_F20to24.TabIndex = 414
        '
        'GBV_PE_CLINICAL_EXAM_F25to29
        '
        Me.GBV_PE_CLINICAL_EXAM_F25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CLINICAL_EXAM_F25to29.Location = New System.Drawing.Point(1506, 797)
        Me.GBV_PE_CLINICAL_EXAM_F25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CLINICAL_EXAM_F25to29.Name = "GBV_PE_CLINICAL_EXAM_F25to29"
        Me.GBV_PE_CLINICAL_EXAM_F25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CLINICAL_EXAM_F25to29.TabIndex = 415
        '
        'GBV_PE_CLINICAL_EXAM_F30to34
        '
        Me.GBV_PE_CLINICAL_EXAM_F30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CLINICAL_EXAM_F30to34.Location = New System.Drawing.Point(1577, 797)
        Me.GBV_PE_CLINICAL_EXAM_F30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CLINICAL_EXAM_F30to34.Name = "GBV_PE_CLINICAL_EXAM_F30to34"
        Me.GBV_PE_CLINICAL_EXAM_F30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CLINICAL_EXAM_F30to34.TabIndex = 416
        '
        'GBV_PE_CLINICAL_EXAM_F35to39
        '
        Me.GBV_PE_CLINICAL_EXAM_F35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CLINICAL_EXAM_F35to39.Location = New System.Drawing.Point(1648, 797)
        Me.GBV_PE_CLINICAL_EXAM_F35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CLINICAL_EXAM_F35to39.Name = "GBV_PE_CLINICAL_EXAM_F35to39"
        Me.GBV_PE_CLINICAL_EXAM_F35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CLINICAL_EXAM_F35to39.TabIndex = 417
        '
        'GBV_PE_CLINICAL_EXAM_F40to44
        '
        Me.GBV_PE_CLINICAL_EXAM_F40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CLINICAL_EXAM_F40to44.Location = New System.Drawing.Point(1719, 797)
        Me.GBV_PE_CLINICAL_EXAM_F40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CLINICAL_EXAM_F40to44.Name = "GBV_PE_CLINICAL_EXAM_F40to44"
        Me.GBV_PE_CLINICAL_EXAM_F40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CLINICAL_EXAM_F40to44.TabIndex = 418
        '
        'GBV_PE_CLINICAL_EXAM_F45to49
        '
        Me.GBV_PE_CLINICAL_EXAM_F45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CLINICAL_EXAM_F45to49.Location = New System.Drawing.Point(1790, 797)
        Me.GBV_PE_CLINICAL_EXAM_F45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CLINICAL_EXAM_F45to49.Name = "GBV_PE_CLINICAL_EXAM_F45to49"
        Me.GBV_PE_CLINICAL_EXAM_F45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CLINICAL_EXAM_F45to49.TabIndex = 419
        '
        'GBV_PE_CLINICAL_EXAM_FGT50
        '
        Me.GBV_PE_CLINICAL_EXAM_FGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_CLINICAL_EXAM_FGT50.Location = New System.Drawing.Point(1862, 797)
        Me.GBV_PE_CLINICAL_EXAM_FGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_CLINICAL_EXAM_FGT50.Name = "GBV_PE_CLINICAL_EXAM_FGT50"
        Me.GBV_PE_CLINICAL_EXAM_FGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_CLINICAL_EXAM_FGT50.TabIndex = 420
        '
        'GBV_PE_COUNSELLING_MLT10
        '
        Me.GBV_PE_COUNSELLING_MLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_COUNSELLING_MLT10.Location = New System.Drawing.Point(512, 830)
        Me.GBV_PE_COUNSELLING_MLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_COUNSELLING_MLT10.Name = "GBV_PE_COUNSELLING_MLT10"
        Me.GBV_PE_COUNSELLING_MLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_COUNSELLING_MLT10.TabIndex = 421
        '
        'GBV_PE_COUNSELLING_M10to14
        '
        Me.GBV_PE_COUNSELLING_M10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_COUNSELLING_M10to14.Location = New System.Drawing.Point(583, 830)
        Me.GBV_PE_COUNSELLING_M10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_COUNSELLING_M10to14.Name = "GBV_PE_COUNSELLING_M10to14"
        Me.GBV_PE_COUNSELLING_M10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_COUNSELLING_M10to14.TabIndex = 422
        '
        'GBV_PE_COUNSELLING_M15to19
        '
        Me.GBV_PE_COUNSELLING_M15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_COUNSELLING_M15to19.Location = New System.Drawing.Point(654, 830)
        Me.GBV_PE_COUNSELLING_M15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_COUNSELLING_M15to19.Name = "GBV_PE_COUNSELLING_M15to19"
        Me.GBV_PE_COUNSELLING_M15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_COUNSELLING_M15to19.TabIndex = 423
        '
        'GBV_PE_COUNSELLING_M20to24
        '
        Me.GBV_PE_COUNSELLING_M20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_COUNSELLING_M20to24.Location = New System.Drawing.Point(725, 830)
        Me.GBV_PE_COUNSELLING_M20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_COUNSELLING_M20to24.Name = "GBV_PE_COUNSELLING_M20to24"
        Me.GBV_PE_COUNSELLING_M20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_COUNSELLING_M20to24.TabIndex = 424
        '
        'GBV_PE_COUNSELLING_M25to29
        '
        Me.GBV_PE_COUNSELLING_M25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_COUNSELLING_M25to29.Location = New System.Drawing.Point(796, 830)
        Me.GBV_PE_COUNSELLING_M25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_COUNSELLING_M25to29.Name = "GBV_PE_COUNSELLING_M25to29"
        Me.GBV_PE_COUNSELLING_M25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_COUNSELLING_M25to29.TabIndex = 425
        '
        'GBV_PE_COUNSELLING_M30to34
        '
        Me.GBV_PE_COUNSELLING_M30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_COUNSELLING_M30to34.Location = New System.Drawing.Point(867, 830)
        Me.GBV_PE_COUNSELLING_M30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_COUNSELLING_M30to34.Name = "GBV_PE_COUNSELLING_M30to34"
        Me.GBV_PE_COUNSELLING_M30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_COUNSELLING_M30to34.TabIndex = 426
        '
        'GBV_PE_COUNSELLING_M35to39
        '
        Me.GBV_PE_COUNSELLING_M35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_COUNSELLING_M35to39.Location = New System.Drawing.Point(938, 830)
        Me.GBV_PE_COUNSELLING_M35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_COUNSELLING_M35to39.Name = "GBV_PE_COUNSELLING_M35to39"
        Me.GBV_PE_COUNSELLING_M35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_PE_COUNSELLING_M35to39.TabIndex = 427
        '
        'GBV_PE_COUNSELLING_M40to44
        '
        Me.GBV_PE_COUNSELLING_M40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_PE_COUNSELLING_M40to44.Location = New System.Drawing.Point(1009, 830)
        Me.GBV_PE_COUNSELLING_M40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_PE_COUNSELLING_M40to44.Name = "GBV_PE_COUNSELLING_M40to44"
    End Sub

End Class
