Partial Class frmGBV
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F25to29.Location = New System.Drawing.Point(1506, 467)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F25to29.Name = "GBV_SV_RAPE_HTS_POS_ENROLLED_F25to29"
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F25to29.TabIndex = 255
        '
        'GBV_SV_RAPE_HTS_POS_ENROLLED_F20to24
        '
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F20to24.Location = New System.Drawing.Point(1435, 467)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F20to24.Name = "GBV_SV_RAPE_HTS_POS_ENROLLED_F20to24"
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F20to24.TabIndex = 254
        '
        'GBV_SV_RAPE_HTS_POS_ENROLLED_F15to19
        '
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F15to19.Location = New System.Drawing.Point(1364, 467)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F15to19.Name = "GBV_SV_RAPE_HTS_POS_ENROLLED_F15to19"
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F15to19.TabIndex = 253
        '
        'GBV_SV_RAPE_HTS_POS_ENROLLED_F10to14
        '
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F10to14.Location = New System.Drawing.Point(1293, 467)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F10to14.Name = "GBV_SV_RAPE_HTS_POS_ENROLLED_F10to14"
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_F10to14.TabIndex = 252
        '
        'GBV_SV_RAPE_HTS_POS_ENROLLED_FLT10
        '
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_FLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_FLT10.Location = New System.Drawing.Point(1222, 467)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_FLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_FLT10.Name = "GBV_SV_RAPE_HTS_POS_ENROLLED_FLT10"
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_FLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_FLT10.TabIndex = 251
        '
        'GBV_SV_RAPE_HTS_POS_ENROLLED_MGT50
        '
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_MGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_MGT50.Location = New System.Drawing.Point(1151, 467)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_MGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_MGT50.Name = "GBV_SV_RAPE_HTS_POS_ENROLLED_MGT50"
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_MGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_MGT50.TabIndex = 250
        '
        'GBV_SV_RAPE_HTS_POS_ENROLLED_M45to49
        '
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M45to49.Location = New System.Drawing.Point(1080, 467)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M45to49.Name = "GBV_SV_RAPE_HTS_POS_ENROLLED_M45to49"
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M45to49.TabIndex = 249
        '
        'GBV_SV_RAPE_HTS_POS_ENROLLED_M40to44
        '
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M40to44.Location = New System.Drawing.Point(1009, 467)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M40to44.Name = "GBV_SV_RAPE_HTS_POS_ENROLLED_M40to44"
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M40to44.TabIndex = 248
        '
        'GBV_SV_RAPE_HTS_POS_ENROLLED_M35to39
        '
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M35to39.Location = New System.Drawing.Point(938, 467)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M35to39.Name = "GBV_SV_RAPE_HTS_POS_ENROLLED_M35to39"
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M35to39.TabIndex = 247
        '
        'GBV_SV_RAPE_HTS_POS_ENROLLED_M30to34
        '
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M30to34.Location = New System.Drawing.Point(867, 467)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M30to34.Name = "GBV_SV_RAPE_HTS_POS_ENROLLED_M30to34"
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M30to34.TabIndex = 246
        '
        'GBV_SV_RAPE_HTS_POS_ENROLLED_M25to29
        '
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M25to29.Location = New System.Drawing.Point(796, 467)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M25to29.Name = "GBV_SV_RAPE_HTS_POS_ENROLLED_M25to29"
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M25to29.TabIndex = 245
        '
        'GBV_SV_RAPE_HTS_POS_ENROLLED_M20to24
        '
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M20to24.Location = New System.Drawing.Point(725, 467)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M20to24.Name = "GBV_SV_RAPE_HTS_POS_ENROLLED_M20to24"
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M20to24.TabIndex = 244
        '
        'Label97
        '
        Me.Label97.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.tableLayoutPanelGBV.SetColumnSpan(Me.Label97, 10)
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(506, 496)
        Me.Label97.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(701, 32)
        Me.Label97.TabIndex = 413
        Me.Label97.Text = "Male"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GBV_SV_RAPE_HTS_POS_ENROLLED_M15to19
        '
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M15to19.Location = New System.Drawing.Point(654, 467)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M15to19.Name = "GBV_SV_RAPE_HTS_POS_ENROLLED_M15to19"
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M15to19.TabIndex = 243
        '
        'GBV_SV_RAPE_HTS_POS_ENROLLED_M10to14
        '
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M10to14.Location = New System.Drawing.Point(583, 467)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M10to14.Name = "GBV_SV_RAPE_HTS_POS_ENROLLED_M10to14"
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_M10to14.TabIndex = 242
        '
        'GBV_SV_RAPE_HTS_POS_ENROLLED_MLT10
        '
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_MLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_MLT10.Location = New System.Drawing.Point(512, 467)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_MLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_MLT10.Name = "GBV_SV_RAPE_HTS_POS_ENROLLED_MLT10"
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_MLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_ENROLLED_MLT10.TabIndex = 241
        '
        'GBV_SV_RAPE_HTS_POS_FGT50
        '
        Me.GBV_SV_RAPE_HTS_POS_FGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_FGT50.Location = New System.Drawing.Point(1862, 434)
        Me.GBV_SV_RAPE_HTS_POS_FGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_FGT50.Name = "GBV_SV_RAPE_HTS_POS_FGT50"
        Me.GBV_SV_RAPE_HTS_POS_FGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_FGT50.TabIndex = 240
        '
        'GBV_SV_RAPE_HTS_POS_F45to49
        '
        Me.GBV_SV_RAPE_HTS_POS_F45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_F45to49.Location = New System.Drawing.Point(1790, 434)
        Me.GBV_SV_RAPE_HTS_POS_F45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_F45to49.Name = "GBV_SV_RAPE_HTS_POS_F45to49"
        Me.GBV_SV_RAPE_HTS_POS_F45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_F45to49.TabIndex = 239
        '
        'GBV_SV_RAPE_HTS_POS_F40to44
        '
        Me.GBV_SV_RAPE_HTS_POS_F40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_F40to44.Location = New System.Drawing.Point(1719, 434)
        Me.GBV_SV_RAPE_HTS_POS_F40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_F40to44.Name = "GBV_SV_RAPE_HTS_POS_F40to44"
        Me.GBV_SV_RAPE_HTS_POS_F40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_F40to44.TabIndex = 238
        '
        'GBV_SV_RAPE_HTS_POS_F35to39
        '
        Me.GBV_SV_RAPE_HTS_POS_F35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_F35to39.Location = New System.Drawing.Point(1648, 434)
        Me.GBV_SV_RAPE_HTS_POS_F35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_F35to39.Name = "GBV_SV_RAPE_HTS_POS_F35to39"
        Me.GBV_SV_RAPE_HTS_POS_F35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_F35to39.TabIndex = 237
        '
        'GBV_SV_RAPE_HTS_POS_F30to34
        '
        Me.GBV_SV_RAPE_HTS_POS_F30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_F30to34.Location = New System.Drawing.Point(1577, 434)
        Me.GBV_SV_RAPE_HTS_POS_F30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_F30to34.Name = "GBV_SV_RAPE_HTS_POS_F30to34"
        Me.GBV_SV_RAPE_HTS_POS_F30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_F30to34.TabIndex = 236
        '
        'GBV_SV_RAPE_HTS_POS_F25to29
        '
        Me.GBV_SV_RAPE_HTS_POS_F25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_F25to29.Location = New System.Drawing.Point(1506, 434)
        Me.GBV_SV_RAPE_HTS_POS_F25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_F25to29.Name = "GBV_SV_RAPE_HTS_POS_F25to29"
        Me.GBV_SV_RAPE_HTS_POS_F25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_F25to29.TabIndex = 235
        '
        'GBV_SV_RAPE_HTS_POS_F20to24
        '
        Me.GBV_SV_RAPE_HTS_POS_F20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_F20to24.Location = New System.Drawing.Point(1435, 434)
        Me.GBV_SV_RAPE_HTS_POS_F20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_F20to24.Name = "GBV_SV_RAPE_HTS_POS_F20to24"
        Me.GBV_SV_RAPE_HTS_POS_F20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_F20to24.TabIndex = 234
        '
        'GBV_SV_RAPE_HTS_POS_F15to19
        '
        Me.GBV_SV_RAPE_HTS_POS_F15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_F15to19.Location = New System.Drawing.Point(1364, 434)
        Me.GBV_SV_RAPE_HTS_POS_F15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_F15to19.Name = "GBV_SV_RAPE_HTS_POS_F15to19"
        Me.GBV_SV_RAPE_HTS_POS_F15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_F15to19.TabIndex = 233
        '
        'GBV_SV_RAPE_HTS_POS_F10to14
        '
        Me.GBV_SV_RAPE_HTS_POS_F10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_F10to14.Location = New System.Drawing.Point(1293, 434)
        Me.GBV_SV_RAPE_HTS_POS_F10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_F10to14.Name = "GBV_SV_RAPE_HTS_POS_F10to14"
        Me.GBV_SV_RAPE_HTS_POS_F10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_F10to14.TabIndex = 232
        '
        'GBV_SV_RAPE_HTS_POS_FLT10
        '
        Me.GBV_SV_RAPE_HTS_POS_FLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_FLT10.Location = New System.Drawing.Point(1222, 434)
        Me.GBV_SV_RAPE_HTS_POS_FLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_FLT10.Name = "GBV_SV_RAPE_HTS_POS_FLT10"
        Me.GBV_SV_RAPE_HTS_POS_FLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_FLT10.TabIndex = 231
        '
        'GBV_SV_RAPE_HTS_POS_MGT50
        '
        Me.GBV_SV_RAPE_HTS_POS_MGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_MGT50.Location = New System.Drawing.Point(1151, 434)
        Me.GBV_SV_RAPE_HTS_POS_MGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_MGT50.Name = "GBV_SV_RAPE_HTS_POS_MGT50"
        Me.GBV_SV_RAPE_HTS_POS_MGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_MGT50.TabIndex = 230
        '
        'GBV_SV_RAPE_HTS_POS_M45to49
        '
        Me.GBV_SV_RAPE_HTS_POS_M45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_M45to49.Location = New System.Drawing.Point(1080, 434)
        Me.GBV_SV_RAPE_HTS_POS_M45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_M45to49.Name = "GBV_SV_RAPE_HTS_POS_M45to49"
        Me.GBV_SV_RAPE_HTS_POS_M45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_M45to49.TabIndex = 229
        '
        'GBV_SV_RAPE_HTS_POS_M40to44
        '
        Me.GBV_SV_RAPE_HTS_POS_M40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_M40to44.Location = New System.Drawing.Point(1009, 434)
        Me.GBV_SV_RAPE_HTS_POS_M40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_M40to44.Name = "GBV_SV_RAPE_HTS_POS_M40to44"
        Me.GBV_SV_RAPE_HTS_POS_M40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_M40to44.TabIndex = 228
        '
        'GBV_SV_RAPE_HTS_POS_M35to39
        '
        Me.GBV_SV_RAPE_HTS_POS_M35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_M35to39.Location = New System.Drawing.Point(938, 434)
        Me.GBV_SV_RAPE_HTS_POS_M35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_M35to39.Name = "GBV_SV_RAPE_HTS_POS_M35to39"
        Me.GBV_SV_RAPE_HTS_POS_M35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_M35to39.TabIndex = 227
        '
        'GBV_SV_RAPE_HTS_POS_M30to34
        '
        Me.GBV_SV_RAPE_HTS_POS_M30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_M30to34.Location = New System.Drawing.Point(867, 434)
        Me.GBV_SV_RAPE_HTS_POS_M30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_M30to34.Name = "GBV_SV_RAPE_HTS_POS_M30to34"
        Me.GBV_SV_RAPE_HTS_POS_M30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_M30to34.TabIndex = 226
        '
        'GBV_SV_RAPE_HTS_POS_M25to29
        '
        Me.GBV_SV_RAPE_HTS_POS_M25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_M25to29.Location = New System.Drawing.Point(796, 434)
        Me.GBV_SV_RAPE_HTS_POS_M25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_M25to29.Name = "GBV_SV_RAPE_HTS_POS_M25to29"
        Me.GBV_SV_RAPE_HTS_POS_M25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_M25to29.TabIndex = 225
        '
        'GBV_SV_RAPE_HTS_POS_M20to24
        '
        Me.GBV_SV_RAPE_HTS_POS_M20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_M20to24.Location = New System.Drawing.Point(725, 434)
        Me.GBV_SV_RAPE_HTS_POS_M20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_M20to24.Name = "GBV_SV_RAPE_HTS_POS_M20to24"
        Me.GBV_SV_RAPE_HTS_POS_M20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_M20to24.TabIndex = 224
        '
        'GBV_SV_RAPE_HTS_POS_M15to19
        '
        Me.GBV_SV_RAPE_HTS_POS_M15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_M15to19.Location = New System.Drawing.Point(654, 434)
        Me.GBV_SV_RAPE_HTS_POS_M15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_M15to19.Name = "GBV_SV_RAPE_HTS_POS_M15to19"
        Me.GBV_SV_RAPE_HTS_POS_M15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_M15to19.TabIndex = 223
        '
        'GBV_SV_RAPE_HTS_POS_M10to14
        '
        Me.GBV_SV_RAPE_HTS_POS_M10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_M10to14.Location = New System.Drawing.Point(583, 434)
        Me.GBV_SV_RAPE_HTS_POS_M10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_M10to14.Name = "GBV_SV_RAPE_HTS_POS_M10to14"
        Me.GBV_SV_RAPE_HTS_POS_M10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_M10to14.TabIndex = 222
        '
        'GBV_SV_RAPE_HTS_POS_MLT10
        '
        Me.GBV_SV_RAPE_HTS_POS_MLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_POS_MLT10.Location = New System.Drawing.Point(512, 434)
        Me.GBV_SV_RAPE_HTS_POS_MLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_POS_MLT10.Name = "GBV_SV_RAPE_HTS_POS_MLT10"
        Me.GBV_SV_RAPE_HTS_POS_MLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_POS_MLT10.TabIndex = 221
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(5, 430)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(492, 32)
        Me.Label13.TabIndex = 413
        Me.Label13.Text = "SV (Rape) Case: HIV positive"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GBV_SV_RAPE_STI_SERVICES_M20to24
        '
        Me.GBV_SV_RAPE_STI_SERVICES_M20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_STI_SERVICES_M20to24.Location = New System.Drawing.Point(725, 368)
        Me.GBV_SV_RAPE_STI_SERVICES_M20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_STI_SERVICES_M20to24.Name = "GBV_SV_RAPE_STI_SERVICES_M20to24"
        Me.GBV_SV_RAPE_STI_SERVICES_M20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_STI_SERVICES_M20to24.TabIndex = 184
        '
        'GBV_SV_RAPE_STI_SERVICES_M15to19
        '
        Me.GBV_SV_RAPE_STI_SERVICES_M15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_STI_SERVICES_M15to19.Location = New System.Drawing.Point(654, 368)
        Me.GBV_SV_RAPE_STI_SERVICES_M15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_STI_SERVICES_M15to19.Name = "GBV_SV_RAPE_STI_SERVICES_M15to19"
        Me.GBV_SV_RAPE_STI_SERVICES_M15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_STI_SERVICES_M15to19.TabIndex = 183
        '
        'GBV_SV_RAPE_STI_SERVICES_M10to14
        '
        Me.GBV_SV_RAPE_STI_SERVICES_M10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_STI_SERVICES_M10to14.Location = New System.Drawing.Point(583, 368)
        Me.GBV_SV_RAPE_STI_SERVICES_M10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_STI_SERVICES_M10to14.Name = "GBV_SV_RAPE_STI_SERVICES_M10to14"
        Me.GBV_SV_RAPE_STI_SERVICES_M10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_STI_SERVICES_M10to14.TabIndex = 182
        '
        'GBV_SV_RAPE_STI_SERVICES_MLT10
        '
        Me.GBV_SV_RAPE_STI_SERVICES_MLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_STI_SERVICES_MLT10.Location = New System.Drawing.Point(512, 368)
        Me.GBV_SV_RAPE_STI_SERVICES_MLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_STI_SERVICES_MLT10.Name = "GBV_SV_RAPE_STI_SERVICES_MLT10"
        Me.GBV_SV_RAPE_STI_SERVICES_MLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_STI_SERVICES_MLT10.TabIndex = 181
        '
        'GBV_SV_RAPE_COUNSELING_FGT50
        '
        Me.GBV_SV_RAPE_COUNSELING_FGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_COUNSELING_FGT50.Location = New System.Drawing.Point(1862, 335)
        Me.GBV_SV_RAPE_COUNSELING_FGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_COUNSELING_FGT50.Name = "GBV_SV_RAPE_COUNSELING_FGT50"
        Me.GBV_SV_RAPE_COUNSELING_FGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_COUNSELING_FGT50.TabIndex = 180
        '
        'GBV_SV_RAPE_COUNSELING_F45to49
        '
        Me.GBV_SV_RAPE_COUNSELING_F45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_COUNSELING_F45to49.Location = New System.Drawing.Point(1790, 335)
        Me.GBV_SV_RAPE_COUNSELING_F45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_COUNSELING_F45to49.Name = "GBV_SV_RAPE_COUNSELING_F45to49"
        Me.GBV_SV_RAPE_COUNSELING_F45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_COUNSELING_F45to49.TabIndex = 179
        '
        'GBV_SV_RAPE_COUNSELING_F40to44
        '
        Me.GBV_SV_RAPE_COUNSELING_F40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_COUNSELING_F40to44.Location = New System.Drawing.Point(1719, 335)
        Me.GBV_SV_RAPE_COUNSELING_F40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_COUNSELING_F40to44.Name = "GBV_SV_RAPE_COUNSELING_F40to44"
        Me.GBV_SV_RAPE_COUNSELING_F40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_COUNSELING_F40to44.TabIndex = 178
        '
        'GBV_SV_RAPE_COUNSELING_F35to39
        '
        Me.GBV_SV_RAPE_COUNSELING_F35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_COUNSELING_F35to39.Location = New System.Drawing.Point(1648, 335)
        Me.GBV_SV_RAPE_COUNSELING_F35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_COUNSELING_F35to39.Name = "GBV_SV_RAPE_COUNSELING_F35to39"
        Me.GBV_SV_RAPE_COUNSELING_F35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_COUNSELING_F35to39.TabIndex = 177
        '
        'GBV_SV_RAPE_COUNSELING_F30to34
        '
        Me.GBV_SV_RAPE_COUNSELING_F30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_COUNSELING_F30to34.Location = New System.Drawing.Point(1577, 335)
        Me.GBV_SV_RAPE_COUNSELING_F30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_COUNSELING_F30to34.Name = "GBV_SV_RAPE_COUNSELING_F30to34"
        Me.GBV_SV_RAPE_COUNSELING_F30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_COUNSELING_F30to34.TabIndex = 176
        '
        'GBV_SV_RAPE_COUNSELING_F25to29
        '
        Me.GBV_SV_RAPE_COUNSELING_F25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_COUNSELING_F25to29.Location = New System.Drawing.Point(1506, 335)
        Me.GBV_SV_RAPE_COUNSELING_F25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_COUNSELING_F25to29.Name = "GBV_SV_RAPE_COUNSELING_F25to29"
        Me.GBV_SV_RAPE_COUNSELING_F25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_COUNSELING_F25to29.TabIndex = 175
        '
        'GBV_SV_RAPE_COUNSELING_F20to24
        '
        Me.GBV_SV_RAPE_COUNSELING_F20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_COUNSELING_F20to24.Location = New System.Drawing.Point(1435, 335)
        Me.GBV_SV_RAPE_COUNSELING_F20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_COUNSELING_F20to24.Name = "GBV_SV_RAPE_COUNSELING_F20to24"
        Me.GBV_SV_RAPE_COUNSELING_F20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_COUNSELING_F20to24.TabIndex = 174
        '
        'GBV_SV_RAPE_COUNSELING_F15to19
        '
        Me.GBV_SV_RAPE_COUNSELING_F15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_COUNSELING_F15to19.Location = New System.Drawing.Point(1364, 335)
        Me.GBV_SV_RAPE_COUNSELING_F15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_COUNSELING_F15to19.Name = "GBV_SV_RAPE_COUNSELING_F15to19"
        Me.GBV_SV_RAPE_COUNSELING_F15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_COUNSELING_F15to19.TabIndex = 173
        '
        'GBV_SV_RAPE_COUNSELING_F10to14
        '
        Me.GBV_SV_RAPE_COUNSELING_F10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_COUNSELING_F10to14.Location = New System.Drawing.Point(1293, 335)
        Me.GBV_SV_RAPE_COUNSELING_F10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_COUNSELING_F10to14.Name = "GBV_SV_RAPE_COUNSELING_F10to14"
        Me.GBV_SV_RAPE_COUNSELING_F10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_COUNSELING_F10to14.TabIndex = 172
        '
        'GBV_SV_RAPE_COUNSELING_FLT10
        '
        Me.GBV_SV_RAPE_COUNSELING_FLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_COUNSELING_FLT10.Location = New System.Drawing.Point(1222, 335)
        Me.GBV_SV_RAPE_COUNSELING_FLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_COUNSELING_FLT10.Name = "GBV_SV_RAPE_COUNSELING_FLT10"
        Me.GBV_SV_RAPE_COUNSELING_FLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_COUNSELING_FLT10.TabIndex = 171
        '
        'GBV_SV_RAPE_COUNSELING_MGT50
        '
        Me.GBV_SV_RAPE_COUNSELING_MGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_COUNSELING_MGT50.Location = New System.Drawing.Point(1151, 335)
        Me.GBV_SV_RAPE_COUNSELING_MGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_COUNSELING_MGT50.Name = "GBV_SV_RAPE_COUNSELING_MGT50"
        Me.GBV_SV_RAPE_COUNSELING_MGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_COUNSELING_MGT50.TabIndex = 170
        '
        'GBV_SV_RAPE_COUNSELING_M45to49
        '
        Me.GBV_SV_RAPE_COUNSELING_M45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_COUNSELING_M45to49.Location = New System.Drawing.Point(1080, 335)
        Me.GBV_SV_RAPE_COUNSELING_M45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_COUNSELING_M45to49.Name = "GBV_SV_RAPE_COUNSELING_M45to49"
        Me.GBV_SV_RAPE_COUNSELING_M45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_COUNSELING_M45to49.TabIndex = 169
        '
        'GBV_SV_RAPE_COUNSELING_M40to44
        '
        Me.GBV_SV_RAPE_COUNSELING_M40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_COUNSELING_M40to44.Location = New System.Drawing.Point(1009, 335)
        Me.GBV_SV_RAPE_COUNSELING_M40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_COUNSELING_M40to44.Name = "GBV_SV_RAPE_COUNSELING_M40to44"
        Me.GBV_SV_RAPE_COUNSELING_M40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_COUNSELING_M40to44.TabIndex = 168
        '
        'GBV_SV_RAPE_COUNSELING_M35to39
        '
        Me.GBV_SV_RAPE_COUNSELING_M35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_COUNSELING_M35to39.Location = New System.Drawing.Point(938, 335)
        Me.GBV_SV_RAPE_COUNSELING_M35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_COUNSELING_M35to39.Name = "GBV_SV_RAPE_COUNSELING_M35to39"
        Me.GBV_SV_RAPE_COUNSELING_M35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_COUNSELING_M35to39.TabIndex = 167
        '
        'GBV_SV_RAPE_COUNSELING_M30to34
        '
        Me.GBV_SV_RAPE_COUNSELING_M30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_COUNSELING_M30to34.Location = New System.Drawing.Point(867, 335)
        Me.GBV_SV_RAPE_COUNSELING_M30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_COUNSELING_M30to34.Name = "GBV_SV_RAPE_COUNSELING_M30to34"
        Me.GBV_SV_RAPE_COUNSELING_M30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_COUNSELING_M30to34.TabIndex = 166
        '
        'GBV_SV_RAPE_COUNSELING_M25to29
        '
        Me.GBV_SV_RAPE_COUNSELING_M25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_COUNSELING_M25to29.Location = New System.Drawing.Point(796, 335)
        Me.GBV_SV_RAPE_COUNSELING_M25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_COUNSELING_M25to29.Name = "GBV_SV_RAPE_COUNSELING_M25to29"
        Me.GBV_SV_RAPE_COUNSELING_M25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_COUNSELING_M25to29.TabIndex = 165
        '
        'GBV_SV_RAPE_COUNSELING_M20to24
        '
        Me.GBV_SV_RAPE_COUNSELING_M20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_COUNSELING_M20to24.Location = New System.Drawing.Point(725, 335)
        Me.GBV_SV_RAPE_COUNSELING_M20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_COUNSELING_M20to24.Name = "GBV_SV_RAPE_COUNSELING_M20to24"
        Me.GBV_SV_RAPE_COUNSELING_M20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_COUNSELING_M20to24.TabIndex = 164
        '
        'GBV_SV_RAPE_COUNSELING_M15to19
        '
        Me.GBV_SV_RAPE_COUNSELING_M15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_COUNSELING_M15to19.Location = New System.Drawing.Point(654, 335)
        Me.GBV_SV_RAPE_COUNSELING_M15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_COUNSELING_M15to19.Name = "GBV_SV_RAPE_COUNSELING_M15to19"
        Me.GBV_SV_RAPE_COUNSELING_M15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_COUNSELING_M15to19.TabIndex = 163
        '
        'GBV_SV_RAPE_COUNSELING_M10to14
        '
        Me.GBV_SV_RAPE_COUNSELING_M10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_COUNSELING_M10to14.Location = New System.Drawing.Point(583, 335)
        Me.GBV_SV_RAPE_COUNSELING_M10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_COUNSELING_M10to14.Name = "GBV_SV_RAPE_COUNSELING_M10to14"
        Me.GBV_SV_RAPE_COUNSELING_M10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_COUNSELING_M10to14.TabIndex = 162
        '
        'GBV_SV_RAPE_COUNSELING_MLT10
        '
        Me.GBV_SV_RAPE_COUNSELING_MLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_COUNSELING_MLT10.Location = New System.Drawing.Point(512, 335)
        Me.GBV_SV_RAPE_COUNSELING_MLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_COUNSELING_MLT10.Name = "GBV_SV_RAPE_COUNSELING_MLT10"
        Me.GBV_SV_RAPE_COUNSELING_MLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_COUNSELING_MLT10.TabIndex = 161
        '
        'GBV_SV_CLINICAL_EXAM_FGT50
        '
        Me.GBV_SV_CLINICAL_EXAM_FGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_CLINICAL_EXAM_FGT50.Location = New System.Drawing.Point(1862, 302)
        Me.GBV_SV_CLINICAL_EXAM_FGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_CLINICAL_EXAM_FGT50.Name = "GBV_SV_CLINICAL_EXAM_FGT50"
        Me.GBV_SV_CLINICAL_EXAM_FGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_CLINICAL_EXAM_FGT50.TabIndex = 160
        '
        'GBV_SV_CLINICAL_EXAM_F45to49
        '
        Me.GBV_SV_CLINICAL_EXAM_F45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_CLINICAL_EXAM_F45to49.Location = New System.Drawing.Point(1790, 302)
        Me.GBV_SV_CLINICAL_EXAM_F45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_CLINICAL_EXAM_F45to49.Name = "GBV_SV_CLINICAL_EXAM_F45to49"
        Me.GBV_SV_CLINICAL_EXAM_F45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_CLINICAL_EXAM_F45to49.TabIndex = 159
        '
        'GBV_SV_CLINICAL_EXAM_F40to44
        '
        Me.GBV_SV_CLINICAL_EXAM_F40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_CLINICAL_EXAM_F40to44.Location = New System.Drawing.Point(1719, 302)
        Me.GBV_SV_CLINICAL_EXAM_F40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_CLINICAL_EXAM_F40to44.Name = "GBV_SV_CLINICAL_EXAM_F40to44"
        Me.GBV_SV_CLINICAL_EXAM_F40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_CLINICAL_EXAM_F40to44.TabIndex = 158
        '
        'GBV_SV_CLINICAL_EXAM_F35to39
        '
        Me.GBV_SV_CLINICAL_EXAM_F35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_CLINICAL_EXAM_F35to39.Location = New System.Drawing.Point(1648, 302)
        Me.GBV_SV_CLINICAL_EXAM_F35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_CLINICAL_EXAM_F35to39.Name = "GBV_SV_CLINICAL_EXAM_F35to39"
        Me.GBV_SV_CLINICAL_EXAM_F35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_CLINICAL_EXAM_F35to39.TabIndex = 157
        '
        'GBV_SV_CLINICAL_EXAM_F30to34
        '
        Me.GBV_SV_CLINICAL_EXAM_F30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_CLINICAL_EXAM_F30to34.Location = New System.Drawing.Point(1577, 302)
        Me.GBV_SV_CLINICAL_EXAM_F30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_CLINICAL_EXAM_F30to34.Name = "GBV_SV_CLINICAL_EXAM_F30to34"
        Me.GBV_SV_CLINICAL_EXAM_F30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_CLINICAL_EXAM_F30to34.TabIndex = 156
        '
        'GBV_SV_CLINICAL_EXAM_F25to29
        '
        Me.GBV_SV_CLINICAL_EXAM_F25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_CLINICAL_EXAM_F25to29.Location = New System.Drawing.Point(1506, 302)
        Me.GBV_SV_CLINICAL_EXAM_F25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_CLINICAL_EXAM_F25to29.Name = "GBV_SV_CLINICAL_EXAM_F25to29"
        Me.GBV_SV_CLINICAL_EXAM_F25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_CLINICAL_EXAM_F25to29.TabIndex = 155
        '
        'GBV_SV_CLINICAL_EXAM_F20to24
        '
        Me.GBV_SV_CLINICAL_EXAM_F20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_CLINICAL_EXAM_F20to24.Location = New System.Drawing.Point(1435, 302)
        Me.GBV_SV_CLINICAL_EXAM_F20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_CLINICAL_EXAM_F20to24.Name = "GBV_SV_CLINICAL_EXAM_F20to24"
        Me.GBV_SV_CLINICAL_EXAM_F20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_CLINICAL_EXAM_F20to24.TabIndex = 154
        '
        'GBV_SV_CLINICAL_EXAM_F15to19
        '
        Me.GBV_SV_CLINICAL_EXAM_F15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_CLINICAL_EXAM_F15to19.Location = New System.Drawing.Point(1364, 302)
        Me.GBV_SV_CLINICAL_EXAM_F15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_CLINICAL_EXAM_F15to19.Name = "GBV_SV_CLINICAL_EXAM_F15to19"
        Me.GBV_SV_CLINICAL_EXAM_F15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_CLINICAL_EXAM_F15to19.TabIndex = 153
        '
        'GBV_SV_CLINICAL_EXAM_F10to14
        '
        Me.GBV_SV_CLINICAL_EXAM_F10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_CLINICAL_EXAM_F10to14.Location = New System.Drawing.Point(1293, 302)
        Me.GBV_SV_CLINICAL_EXAM_F10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_CLINICAL_EXAM_F10to14.Name = "GBV_SV_CLINICAL_EXAM_F10to14"
        Me.GBV_SV_CLINICAL_EXAM_F10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_CLINICAL_EXAM_F10to14.TabIndex = 152
        '
        'GBV_SV_CLINICAL_EXAM_FLT10
        '
        Me.GBV_SV_CLINICAL_EXAM_FLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_CLINICAL_EXAM_FLT10.Location = New System.Drawing.Point(1222, 302)
        Me.GBV_SV_CLINICAL_EXAM_FLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_CLINICAL_EXAM_FLT10.Name = "GBV_SV_CLINICAL_EXAM_FLT10"
        Me.GBV_SV_CLINICAL_EXAM_FLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_CLINICAL_EXAM_FLT10.TabIndex = 151
        '
        'GBV_SV_CLINICAL_EXAM_MGT50
        '
        Me.GBV_SV_CLINICAL_EXAM_MGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_CLINICAL_EXAM_MGT50.Location = New System.Drawing.Point(1151, 302)
        Me.GBV_SV_CLINICAL_EXAM_MGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_CLINICAL_EXAM_MGT50.Name = "GBV_SV_CLINICAL_EXAM_MGT50"
        Me.GBV_SV_CLINICAL_EXAM_MGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_CLINICAL_EXAM_MGT50.TabIndex = 150
        '
        'GBV_SV_CLINICAL_EXAM_M45to49
        '
        Me.GBV_SV_CLINICAL_EXAM_M45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_CLINICAL_EXAM_M45to49.Location = New System.Drawing.Point(1080, 302)
        Me.GBV_SV_CLINICAL_EXAM_M45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_CLINICAL_EXAM_M45to49.Name = "GBV_SV_CLINICAL_EXAM_M45to49"
        Me.GBV_SV_CLINICAL_EXAM_M45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_CLINICAL_EXAM_M45to49.TabIndex = 149
        '
        'GBV_SV_CLINICAL_EXAM_M40to44
        '
        Me.GBV_SV_CLINICAL_EXAM_M40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_CLINICAL_EXAM_M40to44.Location = New System.Drawing.Point(1009, 302)
        Me.GBV_SV_CLINICAL_EXAM_M40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_CLINICAL_EXAM_M40to44.Name = "GBV_SV_CLINICAL_EXAM_M40to44"
        Me.GBV_SV_CLINICAL_EXAM_M40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_CLINICAL_EXAM_M40to44.TabIndex = 148
        '
        'GBV_SV_CLINICAL_EXAM_M35to39
        '
        Me.GBV_SV_CLINICAL_EXAM_M35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_CLINICAL_EXAM_M35to39.Location = New System.Drawing.Point(938, 302)
        Me.GBV_SV_CLINICAL_EXAM_M35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_CLINICAL_EXAM_M35to39.Name = "GBV_SV_CLINICAL_EXAM_M35to39"
        Me.GBV_SV_CLINICAL_EXAM_M35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_CLINICAL_EXAM_M35to39.TabIndex = 147
        '
        'GBV_SV_CLINICAL_EXAM_M30to34
        '
        Me.GBV_SV_CLINICAL_EXAM_M30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_CLINICAL_EXAM_M30to34.Location = New System.Drawing.Point(867, 302)
        Me.GBV_SV_CLINICAL_EXAM_M30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_CLINICAL_EXAM_M30to34.Name = "GBV_SV_CLINICAL_EXAM_M30to34"
        Me.GBV_SV_CLINICAL_EXAM_M30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_CLINICAL_EXAM_M30to34.TabIndex = 146
        '
        'GBV_SV_CLINICAL_EXAM_M25to29
        '
        Me.GBV_SV_CLINICAL_EXAM_M25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_CLINICAL_EXAM_M25to29.Location = New System.Drawing.Point(796, 302)
        Me.GBV_SV_CLINICAL_EXAM_M25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_CLINICAL_EXAM_M25to29.Name = "GBV_SV_CLINICAL_EXAM_M25to29"
        Me.GBV_SV_CLINICAL_EXAM_M25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_CLINICAL_EXAM_M25to29.TabIndex = 145
        '
        'GBV_SV_CLINICAL_EXAM_M20to24
        '
        Me.GBV_SV_CLINICAL_EXAM_M20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_CLINICAL_EXAM_M20to24.Location = New System.Drawing.Point(725, 302)
        Me.GBV_SV_CLINICAL_EXAM_M20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_CLINICAL_EXAM_M20to24.Name = "GBV_SV_CLINICAL_EXAM_M20to24"
        Me.GBV_SV_CLINICAL_EXAM_M20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_CLINICAL_EXAM_M20to24.TabIndex = 144
        '
        'GBV_SV_CLINICAL_EXAM_M15to19
        '
        Me.GBV_SV_CLINICAL_EXAM_M15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_CLINICAL_EXAM_M15to19.Location = New System.Drawing.Point(654, 302)
        Me.GBV_SV_CLINICAL_EXAM_M15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_CLINICAL_EXAM_M15to19.Name = "GBV_SV_CLINICAL_EXAM_M15to19"
        Me.GBV_SV_CLINICAL_EXAM_M15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_CLINICAL_EXAM_M15to19.TabIndex = 143
        '
        'GBV_SV_CLINICAL_EXAM_M10to14
        '
        Me.GBV_SV_CLINICAL_EXAM_M10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_CLINICAL_EXAM_M10to14.Location = New System.Drawing.Point(583, 302)
        Me.GBV_SV_CLINICAL_EXAM_M10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_CLINICAL_EXAM_M10to14.Name = "GBV_SV_CLINICAL_EXAM_M10to14"
        Me.GBV_SV_CLINICAL_EXAM_M10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_CLINICAL_EXAM_M10to14.TabIndex = 142
        '
        'GBV_SV_CLINICAL_EXAM_MLT10
        '
        Me.GBV_SV_CLINICAL_EXAM_MLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_CLINICAL_EXAM_MLT10.Location = New System.Drawing.Point(512, 302)
        Me.GBV_SV_CLINICAL_EXAM_MLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_CLINICAL_EXAM_MLT10.Name = "GBV_SV_CLINICAL_EXAM_MLT10"
        Me.GBV_SV_CLINICAL_EXAM_MLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_CLINICAL_EXAM_MLT10.TabIndex = 141
        '
        'GBV_SV_RAPE_RECEIVED_PVC_FGT50
        '
        Me.GBV_SV_RAPE_RECEIVED_PVC_FGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_PVC_FGT50.Location = New System.Drawing.Point(1862, 269)
        Me.GBV_SV_RAPE_RECEIVED_PVC_FGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_PVC_FGT50.Name = "GBV_SV_RAPE_RECEIVED_PVC_FGT50"
        Me.GBV_SV_RAPE_RECEIVED_PVC_FGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_PVC_FGT50.TabIndex = 140
        '
        'GBV_SV_RAPE_RECEIVED_PVC_F45to49
        '
        Me.GBV_SV_RAPE_RECEIVED_PVC_F45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F45to49.Location = New System.Drawing.Point(1790, 269)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F45to49.Name = "GBV_SV_RAPE_RECEIVED_PVC_F45to49"
        Me.GBV_SV_RAPE_RECEIVED_PVC_F45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F45to49.TabIndex = 139
        '
        'GBV_SV_RAPE_RECEIVED_PVC_F40to44
        '
        Me.GBV_SV_RAPE_RECEIVED_PVC_F40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F40to44.Location = New System.Drawing.Point(1719, 269)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F40to44.Name = "GBV_SV_RAPE_RECEIVED_PVC_F40to44"
        Me.GBV_SV_RAPE_RECEIVED_PVC_F40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F40to44.TabIndex = 138
        '
        'GBV_SV_RAPE_RECEIVED_PVC_F35to39
        '
        Me.GBV_SV_RAPE_RECEIVED_PVC_F35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F35to39.Location = New System.Drawing.Point(1648, 269)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F35to39.Name = "GBV_SV_RAPE_RECEIVED_PVC_F35to39"
        Me.GBV_SV_RAPE_RECEIVED_PVC_F35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F35to39.TabIndex = 137
        '
        'GBV_SV_RAPE_RECEIVED_PVC_F30to34
        '
        Me.GBV_SV_RAPE_RECEIVED_PVC_F30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F30to34.Location = New System.Drawing.Point(1577, 269)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F30to34.Name = "GBV_SV_RAPE_RECEIVED_PVC_F30to34"
        Me.GBV_SV_RAPE_RECEIVED_PVC_F30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F30to34.TabIndex = 136
        '
        'GBV_SV_RAPE_RECEIVED_PVC_F25to29
        '
        Me.GBV_SV_RAPE_RECEIVED_PVC_F25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F25to29.Location = New System.Drawing.Point(1506, 269)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F25to29.Name = "GBV_SV_RAPE_RECEIVED_PVC_F25to29"
        Me.GBV_SV_RAPE_RECEIVED_PVC_F25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F25to29.TabIndex = 135
        '
        'GBV_SV_RAPE_RECEIVED_PVC_F20to24
        '
        Me.GBV_SV_RAPE_RECEIVED_PVC_F20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F20to24.Location = New System.Drawing.Point(1435, 269)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F20to24.Name = "GBV_SV_RAPE_RECEIVED_PVC_F20to24"
        Me.GBV_SV_RAPE_RECEIVED_PVC_F20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F20to24.TabIndex = 134
        '
        'GBV_SV_RAPE_RECEIVED_PVC_F15to19
        '
        Me.GBV_SV_RAPE_RECEIVED_PVC_F15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F15to19.Location = New System.Drawing.Point(1364, 269)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F15to19.Name = "GBV_SV_RAPE_RECEIVED_PVC_F15to19"
        Me.GBV_SV_RAPE_RECEIVED_PVC_F15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F15to19.TabIndex = 133
        '
        'GBV_SV_RAPE_RECEIVED_PVC_F10to14
        '
        Me.GBV_SV_RAPE_RECEIVED_PVC_F10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F10to14.Location = New System.Drawing.Point(1293, 269)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F10to14.Name = "GBV_SV_RAPE_RECEIVED_PVC_F10to14"
        Me.GBV_SV_RAPE_RECEIVED_PVC_F10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_PVC_F10to14.TabIndex = 132
        '
        'GBV_SV_RAPE_RECEIVED_PVC_FLT10
        '
        Me.GBV_SV_RAPE_RECEIVED_PVC_FLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_PVC_FLT10.Location = New System.Drawing.Point(1222, 269)
        Me.GBV_SV_RAPE_RECEIVED_PVC_FLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_PVC_FLT10.Name = "GBV_SV_RAPE_RECEIVED_PVC_FLT10"
        Me.GBV_SV_RAPE_RECEIVED_PVC_FLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_PVC_FLT10.TabIndex = 131
        '
        'GBV_SV_RAPE_RECEIVED_PVC_MGT50
        '
        Me.GBV_SV_RAPE_RECEIVED_PVC_MGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_PVC_MGT50.Location = New System.Drawing.Point(1151, 269)
        Me.GBV_SV_RAPE_RECEIVED_PVC_MGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_PVC_MGT50.Name = "GBV_SV_RAPE_RECEIVED_PVC_MGT50"
        Me.GBV_SV_RAPE_RECEIVED_PVC_MGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_PVC_MGT50.TabIndex = 130
        '
        'GBV_SV_RAPE_RECEIVED_PVC_M45to49
        '
        Me.GBV_SV_RAPE_RECEIVED_PVC_M45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M45to49.Location = New System.Drawing.Point(1080, 269)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M45to49.Name = "GBV_SV_RAPE_RECEIVED_PVC_M45to49"
        Me.GBV_SV_RAPE_RECEIVED_PVC_M45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M45to49.TabIndex = 129
        '
        'GBV_SV_RAPE_RECEIVED_PVC_M40to44
        '
        Me.GBV_SV_RAPE_RECEIVED_PVC_M40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M40to44.Location = New System.Drawing.Point(1009, 269)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M40to44.Name = "GBV_SV_RAPE_RECEIVED_PVC_M40to44"
        Me.GBV_SV_RAPE_RECEIVED_PVC_M40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M40to44.TabIndex = 128
        '
        'GBV_SV_RAPE_RECEIVED_PVC_M35to39
        '
        Me.GBV_SV_RAPE_RECEIVED_PVC_M35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M35to39.Location = New System.Drawing.Point(938, 269)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M35to39.Name = "GBV_SV_RAPE_RECEIVED_PVC_M35to39"
        Me.GBV_SV_RAPE_RECEIVED_PVC_M35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M35to39.TabIndex = 127
        '
        'GBV_SV_RAPE_RECEIVED_PVC_M30to34
        '
        Me.GBV_SV_RAPE_RECEIVED_PVC_M30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M30to34.Location = New System.Drawing.Point(867, 269)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M30to34.Name = "GBV_SV_RAPE_RECEIVED_PVC_M30to34"
        Me.GBV_SV_RAPE_RECEIVED_PVC_M30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M30to34.TabIndex = 126
        '
    End Sub

End Class
