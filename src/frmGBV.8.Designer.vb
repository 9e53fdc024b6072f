Partial Class frmGBV
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        '
        'GBV_SV_RAPE_HTS_F10to14
        '
        Me.GBV_SV_RAPE_HTS_F10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_F10to14.Location = New System.Drawing.Point(1293, 401)
        Me.GBV_SV_RAPE_HTS_F10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_F10to14.Name = "GBV_SV_RAPE_HTS_F10to14"
        Me.GBV_SV_RAPE_HTS_F10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_F10to14.TabIndex = 212
        '
        'GBV_SV_RAPE_HTS_F15to19
        '
        Me.GBV_SV_RAPE_HTS_F15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_F15to19.Location = New System.Drawing.Point(1364, 401)
        Me.GBV_SV_RAPE_HTS_F15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_F15to19.Name = "GBV_SV_RAPE_HTS_F15to19"
        Me.GBV_SV_RAPE_HTS_F15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_F15to19.TabIndex = 213
        '
        'GBV_SV_RAPE_HTS_F20to24
        '
        Me.GBV_SV_RAPE_HTS_F20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_F20to24.Location = New System.Drawing.Point(1435, 401)
        Me.GBV_SV_RAPE_HTS_F20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_F20to24.Name = "GBV_SV_RAPE_HTS_F20to24"
        Me.GBV_SV_RAPE_HTS_F20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_F20to24.TabIndex = 214
        '
        'GBV_SV_RAPE_HTS_F25to29
        '
        Me.GBV_SV_RAPE_HTS_F25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_F25to29.Location = New System.Drawing.Point(1506, 401)
        Me.GBV_SV_RAPE_HTS_F25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_F25to29.Name = "GBV_SV_RAPE_HTS_F25to29"
        Me.GBV_SV_RAPE_HTS_F25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_F25to29.TabIndex = 215
        '
        'GBV_SV_RAPE_HTS_F30to34
        '
        Me.GBV_SV_RAPE_HTS_F30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_F30to34.Location = New System.Drawing.Point(1577, 401)
        Me.GBV_SV_RAPE_HTS_F30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_F30to34.Name = "GBV_SV_RAPE_HTS_F30to34"
        Me.GBV_SV_RAPE_HTS_F30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_F30to34.TabIndex = 216
        '
        'GBV_SV_RAPE_HTS_F35to39
        '
        Me.GBV_SV_RAPE_HTS_F35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_F35to39.Location = New System.Drawing.Point(1648, 401)
        Me.GBV_SV_RAPE_HTS_F35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_F35to39.Name = "GBV_SV_RAPE_HTS_F35to39"
        Me.GBV_SV_RAPE_HTS_F35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_F35to39.TabIndex = 217
        '
        'GBV_SV_RAPE_HTS_F40to44
        '
        Me.GBV_SV_RAPE_HTS_F40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_F40to44.Location = New System.Drawing.Point(1719, 401)
        Me.GBV_SV_RAPE_HTS_F40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_F40to44.Name = "GBV_SV_RAPE_HTS_F40to44"
        Me.GBV_SV_RAPE_HTS_F40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_F40to44.TabIndex = 218
        '
        'GBV_SV_RAPE_HTS_F45to49
        '
        Me.GBV_SV_RAPE_HTS_F45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_F45to49.Location = New System.Drawing.Point(1790, 401)
        Me.GBV_SV_RAPE_HTS_F45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_F45to49.Name = "GBV_SV_RAPE_HTS_F45to49"
        Me.GBV_SV_RAPE_HTS_F45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_F45to49.TabIndex = 219
        '
        'GBV_SV_RAPE_HTS_FGT50
        '
        Me.GBV_SV_RAPE_HTS_FGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_FGT50.Location = New System.Drawing.Point(1862, 401)
        Me.GBV_SV_RAPE_HTS_FGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_FGT50.Name = "GBV_SV_RAPE_HTS_FGT50"
        Me.GBV_SV_RAPE_HTS_FGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_FGT50.TabIndex = 220
        '
        'Label63
        '
        Me.Label63.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.tableLayoutPanelGBV.SetColumnSpan(Me.Label63, 10)
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(506, 1)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(701, 32)
        Me.Label63.TabIndex = 1
        Me.Label63.Text = "Male"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.tableLayoutPanelGBV.SetColumnSpan(Me.Label64, 10)
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(1216, 1)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(703, 32)
        Me.Label64.TabIndex = 412
        Me.Label64.Text = "Female"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(5, 463)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(492, 32)
        Me.Label65.TabIndex = 414
        Me.Label65.Text = "SV (Rape) Case: HIV pos, Enrolled in HIV Care"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(5, 595)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(492, 32)
        Me.Label66.TabIndex = 457
        Me.Label66.Text = "SV (Rape) Case: Started PEP"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(5, 628)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(492, 32)
        Me.Label67.TabIndex = 458
        Me.Label67.Text = "SV (Rape) Case: Completed PEP"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(5, 661)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(492, 32)
        Me.Label68.TabIndex = 459
        Me.Label68.Text = "Total SV (Rape) Cases ineligible for PEP"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(5, 694)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(492, 32)
        Me.Label69.TabIndex = 460
        Me.Label69.Text = "SV (Rape) Case: Received EC"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(5, 727)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(492, 32)
        Me.Label70.TabIndex = 461
        Me.Label70.Text = "Total PE cases identified"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(5, 760)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(492, 32)
        Me.Label71.TabIndex = 462
        Me.Label71.Text = "Total PE Cases received post-violence care service"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(5, 793)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(492, 32)
        Me.Label72.TabIndex = 463
        Me.Label72.Text = "PE Case: Clinical exam & treatment of injuries"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(5, 826)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(492, 32)
        Me.Label73.TabIndex = 464
        Me.Label73.Text = "PE Case: Counseling"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(5, 859)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(492, 32)
        Me.Label74.TabIndex = 465
        Me.Label74.Text = "PE Case: STI Services"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(5, 892)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(492, 32)
        Me.Label75.TabIndex = 466
        Me.Label75.Text = "PE Case: Tested for HIV"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(5, 925)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(492, 32)
        Me.Label76.TabIndex = 467
        Me.Label76.Text = "PE Case: HIV positive"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GBV_SV_RAPE_PEP_ELIGIBLE_M10to14
        '
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M10to14.Location = New System.Drawing.Point(583, 566)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M10to14.Name = "GBV_SV_RAPE_PEP_ELIGIBLE_M10to14"
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M10to14.TabIndex = 262
        '
        'GBV_SV_RAPE_PEP_ELIGIBLE_M15to19
        '
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M15to19.Location = New System.Drawing.Point(654, 566)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M15to19.Name = "GBV_SV_RAPE_PEP_ELIGIBLE_M15to19"
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M15to19.TabIndex = 263
        '
        'GBV_SV_RAPE_PEP_ELIGIBLE_M20to24
        '
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M20to24.Location = New System.Drawing.Point(725, 566)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M20to24.Name = "GBV_SV_RAPE_PEP_ELIGIBLE_M20to24"
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M20to24.TabIndex = 264
        '
        'GBV_SV_RAPE_PEP_ELIGIBLE_M25to29
        '
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M25to29.Location = New System.Drawing.Point(796, 566)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M25to29.Name = "GBV_SV_RAPE_PEP_ELIGIBLE_M25to29"
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M25to29.TabIndex = 265
        '
        'GBV_SV_RAPE_PEP_ELIGIBLE_M30to34
        '
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M30to34.Location = New System.Drawing.Point(867, 566)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M30to34.Name = "GBV_SV_RAPE_PEP_ELIGIBLE_M30to34"
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M30to34.TabIndex = 266
        '
        'GBV_SV_RAPE_PEP_ELIGIBLE_M35to39
        '
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M35to39.Location = New System.Drawing.Point(938, 566)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M35to39.Name = "GBV_SV_RAPE_PEP_ELIGIBLE_M35to39"
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M35to39.TabIndex = 267
        '
        'GBV_SV_RAPE_PEP_ELIGIBLE_M40to44
        '
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M40to44.Location = New System.Drawing.Point(1009, 566)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M40to44.Name = "GBV_SV_RAPE_PEP_ELIGIBLE_M40to44"
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M40to44.TabIndex = 268
        '
        'GBV_SV_RAPE_PEP_ELIGIBLE_M45to49
        '
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M45to49.Location = New System.Drawing.Point(1080, 566)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M45to49.Name = "GBV_SV_RAPE_PEP_ELIGIBLE_M45to49"
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_M45to49.TabIndex = 269
        '
        'GBV_SV_RAPE_PEP_ELIGIBLE_MGT50
        '
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_MGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_MGT50.Location = New System.Drawing.Point(1151, 566)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_MGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_MGT50.Name = "GBV_SV_RAPE_PEP_ELIGIBLE_MGT50"
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_MGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_MGT50.TabIndex = 270
        '
        'GBV_SV_RAPE_PEP_ELIGIBLE_FLT10
        '
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_FLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_FLT10.Location = New System.Drawing.Point(1222, 566)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_FLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_FLT10.Name = "GBV_SV_RAPE_PEP_ELIGIBLE_FLT10"
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_FLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_FLT10.TabIndex = 271
        '
        'GBV_SV_RAPE_PEP_ELIGIBLE_F10to14
        '
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F10to14.Location = New System.Drawing.Point(1293, 566)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F10to14.Name = "GBV_SV_RAPE_PEP_ELIGIBLE_F10to14"
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F10to14.TabIndex = 272
        '
        'GBV_SV_RAPE_PEP_ELIGIBLE_F15to19
        '
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F15to19.Location = New System.Drawing.Point(1364, 566)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F15to19.Name = "GBV_SV_RAPE_PEP_ELIGIBLE_F15to19"
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F15to19.TabIndex = 273
        '
        'GBV_SV_RAPE_PEP_ELIGIBLE_F20to24
        '
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F20to24.Location = New System.Drawing.Point(1435, 566)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F20to24.Name = "GBV_SV_RAPE_PEP_ELIGIBLE_F20to24"
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F20to24.TabIndex = 274
        '
        'GBV_SV_RAPE_PEP_ELIGIBLE_F25to29
        '
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F25to29.Location = New System.Drawing.Point(1506, 566)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F25to29.Name = "GBV_SV_RAPE_PEP_ELIGIBLE_F25to29"
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F25to29.TabIndex = 275
        '
        'GBV_SV_RAPE_PEP_ELIGIBLE_F30to34
        '
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F30to34.Location = New System.Drawing.Point(1577, 566)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F30to34.Name = "GBV_SV_RAPE_PEP_ELIGIBLE_F30to34"
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F30to34.TabIndex = 276
        '
        'GBV_SV_RAPE_PEP_ELIGIBLE_F35to39
        '
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F35to39.Location = New System.Drawing.Point(1648, 566)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F35to39.Name = "GBV_SV_RAPE_PEP_ELIGIBLE_F35to39"
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F35to39.TabIndex = 277
        '
        'GBV_SV_RAPE_PEP_ELIGIBLE_F40to44
        '
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F40to44.Location = New System.Drawing.Point(1719, 566)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F40to44.Name = "GBV_SV_RAPE_PEP_ELIGIBLE_F40to44"
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F40to44.TabIndex = 278
        '
        'GBV_SV_RAPE_PEP_ELIGIBLE_F45to49
        '
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F45to49.Location = New System.Drawing.Point(1790, 566)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F45to49.Name = "GBV_SV_RAPE_PEP_ELIGIBLE_F45to49"
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_F45to49.TabIndex = 279
        '
        'GBV_SV_RAPE_PEP_ELIGIBLE_FGT50
        '
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_FGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_FGT50.Location = New System.Drawing.Point(1862, 566)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_FGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_FGT50.Name = "GBV_SV_RAPE_PEP_ELIGIBLE_FGT50"
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_FGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_ELIGIBLE_FGT50.TabIndex = 280
        '
        'GBV_SV_RAPE_PEP_START_MLT10
        '
        Me.GBV_SV_RAPE_PEP_START_MLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_START_MLT10.Location = New System.Drawing.Point(512, 599)
        Me.GBV_SV_RAPE_PEP_START_MLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_START_MLT10.Name = "GBV_SV_RAPE_PEP_START_MLT10"
        Me.GBV_SV_RAPE_PEP_START_MLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_START_MLT10.TabIndex = 281
        '
        'GBV_SV_RAPE_PEP_START_M10to14
        '
        Me.GBV_SV_RAPE_PEP_START_M10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_START_M10to14.Location = New System.Drawing.Point(583, 599)
        Me.GBV_SV_RAPE_PEP_START_M10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_START_M10to14.Name = "GBV_SV_RAPE_PEP_START_M10to14"
        Me.GBV_SV_RAPE_PEP_START_M10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_START_M10to14.TabIndex = 282
        '
        'GBV_SV_RAPE_PEP_START_M15to19
        '
        Me.GBV_SV_RAPE_PEP_START_M15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_START_M15to19.Location = New System.Drawing.Point(654, 599)
        Me.GBV_SV_RAPE_PEP_START_M15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_START_M15to19.Name = "GBV_SV_RAPE_PEP_START_M15to19"
        Me.GBV_SV_RAPE_PEP_START_M15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_START_M15to19.TabIndex = 283
        '
        'GBV_SV_RAPE_PEP_START_M20to24
        '
        Me.GBV_SV_RAPE_PEP_START_M20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_START_M20to24.Location = New System.Drawing.Point(725, 599)
        Me.GBV_SV_RAPE_PEP_START_M20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_START_M20to24.Name = "GBV_SV_RAPE_PEP_START_M20to24"
        Me.GBV_SV_RAPE_PEP_START_M20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_START_M20to24.TabIndex = 284
        '
        'GBV_SV_RAPE_PEP_START_M25to29
        '
        Me.GBV_SV_RAPE_PEP_START_M25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_START_M25to29.Location = New System.Drawing.Point(796, 599)
        Me.GBV_SV_RAPE_PEP_START_M25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_START_M25to29.Name = "GBV_SV_RAPE_PEP_START_M25to29"
        Me.GBV_SV_RAPE_PEP_START_M25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_START_M25to29.TabIndex = 285
        '
        'GBV_SV_RAPE_PEP_START_M30to34
        '
        Me.GBV_SV_RAPE_PEP_START_M30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_START_M30to34.Location = New System.Drawing.Point(867, 599)
        Me.GBV_SV_RAPE_PEP_START_M30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_START_M30to34.Name = "GBV_SV_RAPE_PEP_START_M30to34"
        Me.GBV_SV_RAPE_PEP_START_M30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_START_M30to34.TabIndex = 286
        '
        'GBV_SV_RAPE_PEP_START_M35to39
        '
        Me.GBV_SV_RAPE_PEP_START_M35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_START_M35to39.Location = New System.Drawing.Point(938, 599)
        Me.GBV_SV_RAPE_PEP_START_M35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_START_M35to39.Name = "GBV_SV_RAPE_PEP_START_M35to39"
        Me.GBV_SV_RAPE_PEP_START_M35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_START_M35to39.TabIndex = 287
        '
        'GBV_SV_RAPE_PEP_START_M40to44
        '
        Me.GBV_SV_RAPE_PEP_START_M40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_START_M40to44.Location = New System.Drawing.Point(1009, 599)
        Me.GBV_SV_RAPE_PEP_START_M40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_START_M40to44.Name = "GBV_SV_RAPE_PEP_START_M40to44"
        Me.GBV_SV_RAPE_PEP_START_M40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_START_M40to44.TabIndex = 288
        '
        'GBV_SV_RAPE_PEP_START_M45to49
        '
        Me.GBV_SV_RAPE_PEP_START_M45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_START_M45to49.Location = New System.Drawing.Point(1080, 599)
        Me.GBV_SV_RAPE_PEP_START_M45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_START_M45to49.Name = "GBV_SV_RAPE_PEP_START_M45to49"
        Me.GBV_SV_RAPE_PEP_START_M45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_START_M45to49.TabIndex = 289
        '
        'GBV_SV_RAPE_PEP_START_MGT50
        '
        Me.GBV_SV_RAPE_PEP_START_MGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_START_MGT50.Location = New System.Drawing.Point(1151, 599)
        Me.GBV_SV_RAPE_PEP_START_MGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_START_MGT50.Name = "GBV_SV_RAPE_PEP_START_MGT50"
        Me.GBV_SV_RAPE_PEP_START_MGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_START_MGT50.TabIndex = 290
        '
        'GBV_SV_RAPE_PEP_START_FLT10
        '
        Me.GBV_SV_RAPE_PEP_START_FLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_START_FLT10.Location = New System.Drawing.Point(1222, 599)
        Me.GBV_SV_RAPE_PEP_START_FLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_START_FLT10.Name = "GBV_SV_RAPE_PEP_START_FLT10"
        Me.GBV_SV_RAPE_PEP_START_FLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_START_FLT10.TabIndex = 291
        '
        'GBV_SV_RAPE_PEP_START_F10to14
        '
        Me.GBV_SV_RAPE_PEP_START_F10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_START_F10to14.Location = New System.Drawing.Point(1293, 599)
        Me.GBV_SV_RAPE_PEP_START_F10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_START_F10to14.Name = "GBV_SV_RAPE_PEP_START_F10to14"
        Me.GBV_SV_RAPE_PEP_START_F10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_START_F10to14.TabIndex = 292
        '
        'GBV_SV_RAPE_PEP_START_F15to19
        '
        Me.GBV_SV_RAPE_PEP_START_F15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_START_F15to19.Location = New System.Drawing.Point(1364, 599)
        Me.GBV_SV_RAPE_PEP_START_F15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_START_F15to19.Name = "GBV_SV_RAPE_PEP_START_F15to19"
        Me.GBV_SV_RAPE_PEP_START_F15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_START_F15to19.TabIndex = 293
        '
        'GBV_SV_RAPE_PEP_START_F20to24
        '
        Me.GBV_SV_RAPE_PEP_START_F20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_START_F20to24.Location = New System.Drawing.Point(1435, 599)
        Me.GBV_SV_RAPE_PEP_START_F20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_START_F20to24.Name = "GBV_SV_RAPE_PEP_START_F20to24"
        Me.GBV_SV_RAPE_PEP_START_F20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_START_F20to24.TabIndex = 294
        '
        'GBV_SV_RAPE_PEP_START_F25to29
        '
        Me.GBV_SV_RAPE_PEP_START_F25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_START_F25to29.Location = New System.Drawing.Point(1506, 599)
        Me.GBV_SV_RAPE_PEP_START_F25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_START_F25to29.Name = "GBV_SV_RAPE_PEP_START_F25to29"
        Me.GBV_SV_RAPE_PEP_START_F25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_START_F25to29.TabIndex = 295
        '
        'GBV_SV_RAPE_PEP_START_F30to34
        '
        Me.GBV_SV_RAPE_PEP_START_F30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_START_F30to34.Location = New System.Drawing.Point(1577, 599)
        Me.GBV_SV_RAPE_PEP_START_F30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_START_F30to34.Name = "GBV_SV_RAPE_PEP_START_F30to34"
        Me.GBV_SV_RAPE_PEP_START_F30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_START_F30to34.TabIndex = 296
        '
        'GBV_SV_RAPE_PEP_START_F35to39
        '
        Me.GBV_SV_RAPE_PEP_START_F35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_START_F35to39.Location = New System.Drawing.Point(1648, 599)
        Me.GBV_SV_RAPE_PEP_START_F35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_START_F35to39.Name = "GBV_SV_RAPE_PEP_START_F35to39"
        Me.GBV_SV_RAPE_PEP_START_F35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_START_F35to39.TabIndex = 297
        '
        'GBV_SV_RAPE_PEP_START_F40to44
        '
        Me.GBV_SV_RAPE_PEP_START_F40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_START_F40to44.Location = New System.Drawing.Point(1719, 599)
        Me.GBV_SV_RAPE_PEP_START_F40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_START_F40to44.Name = "GBV_SV_RAPE_PEP_START_F40to44"
        Me.GBV_SV_RAPE_PEP_START_F40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_START_F40to44.TabIndex = 298
        '
        'GBV_SV_RAPE_PEP_START_F45to49
        '
        Me.GBV_SV_RAPE_PEP_START_F45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_START_F45to49.Location = New System.Drawing.Point(1790, 599)
        Me.GBV_SV_RAPE_PEP_START_F45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_START_F45to49.Name = "GBV_SV_RAPE_PEP_START_F45to49"
        Me.GBV_SV_RAPE_PEP_START_F45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_START_F45to49.TabIndex = 299
        '
        'GBV_SV_RAPE_PEP_START_FGT50
        '
        Me.GBV_SV_RAPE_PEP_START_FGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_START_FGT50.Location = New System.Drawing.Point(1862, 599)
        Me.GBV_SV_RAPE_PEP_START_FGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_START_FGT50.Name = "GBV_SV_RAPE_PEP_START_FGT50"
        Me.GBV_SV_RAPE_PEP_START_FGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_START_FGT50.TabIndex = 300
        '
        'GBV_SV_RAPE_PEP_CPLT_MLT10
        '
        Me.GBV_SV_RAPE_PEP_CPLT_MLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_CPLT_MLT10.Location = New System.Drawing.Point(512, 632)
        Me.GBV_SV_RAPE_PEP_CPLT_MLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_CPLT_MLT10.Name = "GBV_SV_RAPE_PEP_CPLT_MLT10"
        Me.GBV_SV_RAPE_PEP_CPLT_MLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_CPLT_MLT10.TabIndex = 301
        '
        'GBV_SV_RAPE_PEP_CPLT_M10to14
        '
        Me.GBV_SV_RAPE_PEP_CPLT_M10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_CPLT_M10to14.Location = New System.Drawing.Point(583, 632)
        Me.GBV_SV_RAPE_PEP_CPLT_M10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_CPLT_M10to14.Name = "GBV_SV_RAPE_PEP_CPLT_M10to14"
        Me.GBV_SV_RAPE_PEP_CPLT_M10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_CPLT_M10to14.TabIndex = 302
        '
        'GBV_SV_RAPE_PEP_CPLT_M15to19
        '
        Me.GBV_SV_RAPE_PEP_CPLT_M15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_CPLT_M15to19.Location = New System.Drawing.Point(654, 632)
        Me.GBV_SV_RAPE_PEP_CPLT_M15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_CPLT_M15to19.Name = "GBV_SV_RAPE_PEP_CPLT_M15to19"
        Me.GBV_SV_RAPE_PEP_CPLT_M15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_CPLT_M15to19.TabIndex = 303
        '
        'GBV_SV_RAPE_PEP_CPLT_M20to24
        '
        Me.GBV_SV_RAPE_PEP_CPLT_M20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_CPLT_M20to24.Location = New System.Drawing.Point(725, 632)
        Me.GBV_SV_RAPE_PEP_CPLT_M20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_CPLT_M20to24.Name = "GBV_SV_RAPE_PEP_CPLT_M20to24"
        Me.GBV_SV_RAPE_PEP_CPLT_M20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_CPLT_M20to24.TabIndex = 304
        '
        'GBV_SV_RAPE_PEP_CPLT_M25to29
        '
        Me.GBV_SV_RAPE_PEP_CPLT_M25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_CPLT_M25to29.Location = New System.Drawing.Point(796, 632)
        Me.GBV_SV_RAPE_PEP_CPLT_M25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_CPLT_M25to29.Name = "GBV_SV_RAPE_PEP_CPLT_M25to29"
        Me.GBV_SV_RAPE_PEP_CPLT_M25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_CPLT_M25to29.TabIndex = 305
        '
        'GBV_SV_RAPE_PEP_CPLT_M30to34
        '
        Me.GBV_SV_RAPE_PEP_CPLT_M30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_CPLT_M30to34.Location = New System.Drawing.Point(867, 632)
        Me.GBV_SV_RAPE_PEP_CPLT_M30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_CPLT_M30to34.Name = "GBV_SV_RAPE_PEP_CPLT_M30to34"
        Me.GBV_SV_RAPE_PEP_CPLT_M30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_CPLT_M30to34.TabIndex = 306
        '
        'GBV_SV_RAPE_PEP_CPLT_M35to39
        '
        Me.GBV_SV_RAPE_PEP_CPLT_M35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_CPLT_M35to39.Location = New System.Drawing.Point(938, 632)
        Me.GBV_SV_RAPE_PEP_CPLT_M35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_CPLT_M35to39.Name = "GBV_SV_RAPE_PEP_CPLT_M35to39"
        Me.GBV_SV_RAPE_PEP_CPLT_M35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_CPLT_M35to39.TabIndex = 307
        '
        'GBV_SV_RAPE_PEP_CPLT_M40to44
        '
        Me.GBV_SV_RAPE_PEP_CPLT_M40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_CPLT_M40to44.Location = New System.Drawing.Point(1009, 632)
        Me.GBV_SV_RAPE_PEP_CPLT_M40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_CPLT_M40to44.Name = "GBV_SV_RAPE_PEP_CPLT_M40to44"
        Me.GBV_SV_RAPE_PEP_CPLT_M40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_CPLT_M40to44.TabIndex = 308
        '
        'GBV_SV_RAPE_PEP_CPLT_M45to49
        '
        Me.GBV_SV_RAPE_PEP_CPLT_M45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_CPLT_M45to49.Location = New System.Drawing.Point(1080, 632)
        Me.GBV_SV_RAPE_PEP_CPLT_M45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_CPLT_M45to49.Name = "GBV_SV_RAPE_PEP_CPLT_M45to49"
        Me.GBV_SV_RAPE_PEP_CPLT_M45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_CPLT_M45to49.TabIndex = 309
        '
        'GBV_SV_RAPE_PEP_CPLT_MGT50
        '
        Me.GBV_SV_RAPE_PEP_CPLT_MGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_CPLT_MGT50.Location = New System.Drawing.Point(1151, 632)
        Me.GBV_SV_RAPE_PEP_CPLT_MGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_CPLT_MGT50.Name = "GBV_SV_RAPE_PEP_CPLT_MGT50"
        Me.GBV_SV_RAPE_PEP_CPLT_MGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_CPLT_MGT50.TabIndex = 310
        '
        'GBV_SV_RAPE_PEP_CPLT_FLT10
        '
        Me.GBV_SV_RAPE_PEP_CPLT_FLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_CPLT_FLT10.Location = New System.Drawing.Point(1222, 632)
        Me.GBV_SV_RAPE_PEP_CPLT_FLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_CPLT_FLT10.Name = "GBV_SV_RAPE_PEP_CPLT_FLT10"
        Me.GBV_SV_RAPE_PEP_CPLT_FLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_CPLT_FLT10.TabIndex = 311
        '
        'GBV_SV_RAPE_PEP_CPLT_F10to14
        '
        Me.GBV_SV_RAPE_PEP_CPLT_F10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_CPLT_F10to14.Location = New System.Drawing.Point(1293, 632)
        Me.GBV_SV_RAPE_PEP_CPLT_F10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_CPLT_F10to14.Name = "GBV_SV_RAPE_PEP_CPLT_F10to14"
        Me.GBV_SV_RAPE_PEP_CPLT_F10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_CPLT_F10to14.TabIndex = 312
        '
        'GBV_SV_RAPE_PEP_CPLT_F15to19
        '
        Me.GBV_SV_RAPE_PEP_CPLT_F15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_CPLT_F15to19.Location = New System.Drawing.Point(1364, 632)
        Me.GBV_SV_RAPE_PEP_CPLT_F15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_CPLT_F15to19.Name = "GBV_SV_RAPE_PEP_CPLT_F15to19"
        Me.GBV_SV_RAPE_PEP_CPLT_F15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_CPLT_F15to19.TabIndex = 313
        '
        'GBV_SV_RAPE_PEP_CPLT_F20to24
        '
        Me.GBV_SV_RAPE_PEP_CPLT_F20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_CPLT_F20to24.Location = New System.Drawing.Point(1435, 632)
        Me.GBV_SV_RAPE_PEP_CPLT_F20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_CPLT_F20to24.Name = "GBV_SV_RAPE_PEP_CPLT_F20to24"
        Me.GBV_SV_RAPE_PEP_CPLT_F20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_CPLT_F20to24.TabIndex = 314
        '
        'GBV_SV_RAPE_PEP_CPLT_F25to29
        '
        Me.GBV_SV_RAPE_PEP_CPLT_F25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_CPLT_F25to29.Location = New System.Drawing.Point(1506, 632)
        Me.GBV_SV_RAPE_PEP_CPLT_F25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_CPLT_F25to29.Name = "GBV_SV_RAPE_PEP_CPLT_F25to29"
        Me.GBV_SV_RAPE_PEP_CPLT_F25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_CPLT_F25to29.TabIndex = 315
        '
        'GBV_SV_RAPE_PEP_CPLT_F30to34
        '
        Me.GBV_SV_RAPE_PEP_CPLT_F30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_CPLT_F30to34.Location = New System.Drawing.Point(1577, 632)
        Me.GBV_SV_RAPE_PEP_CPLT_F30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_CPLT_F30to34.Name = "GBV_SV_RAPE_PEP_CPLT_F30to34"
        Me.GBV_SV_RAPE_PEP_CPLT_F30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_CPLT_F30to34.TabIndex = 316
        '
        'GBV_SV_RAPE_PEP_CPLT_F35to39
        '
        Me.GBV_SV_RAPE_PEP_CPLT_F35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_CPLT_F35to39.Location = New System.Drawing.Point(1648, 632)
        Me.GBV_SV_RAPE_PEP_CPLT_F35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_CPLT_F35to39.Name = "GBV_SV_RAPE_PEP_CPLT_F35to39"
        Me.GBV_SV_RAPE_PEP_CPLT_F35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_CPLT_F35to39.TabIndex = 317
        '
        'GBV_SV_RAPE_PEP_CPLT_F40to44
        '
        Me.GBV_SV_RAPE_PEP_CPLT_F40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_CPLT_F40to44.Location = New System.Drawing.Point(1719, 632)
        Me.GBV_SV_RAPE_PEP_CPLT_F40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_CPLT_F40to44.Name = "GBV_SV_RAPE_PEP_CPLT_F40to44"
        Me.GBV_SV_RAPE_PEP_CPLT_F40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_CPLT_F40to44.TabIndex = 318
        '
        'GBV_SV_RAPE_PEP_CPLT_F45to49
        '
        Me.GBV_SV_RAPE_PEP_CPLT_F45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_CPLT_F45to49.Location = New System.Drawing.Point(1790, 632)
        Me.GBV_SV_RAPE_PEP_CPLT_F45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_CPLT_F45to49.Name = "GBV_SV_RAPE_PEP_CPLT_F45to49"
        Me.GBV_SV_RAPE_PEP_CPLT_F45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_CPLT_F45to49.TabIndex = 319
        '
        'GBV_SV_RAPE_PEP_CPLT_FGT50
        '
        Me.GBV_SV_RAPE_PEP_CPLT_FGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_CPLT_FGT50.Location = New System.Drawing.Point(1862, 632)
        Me.GBV_SV_RAPE_PEP_CPLT_FGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_CPLT_FGT50.Name = "GBV_SV_RAPE_PEP_CPLT_FGT50"
        Me.GBV_SV_RAPE_PEP_CPLT_FGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_CPLT_FGT50.TabIndex = 320
        '
        'GBV_SV_RAPE_PEP_INELIGIBLE_MLT10
        '
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_MLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_MLT10.Location = New System.Drawing.Point(512, 665)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_MLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_MLT10.Name = "GBV_SV_RAPE_PEP_INELIGIBLE_MLT10"
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_MLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_MLT10.TabIndex = 321
        '
        'GBV_SV_RAPE_PEP_INELIGIBLE_M10to14
        '
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M10to14.Location = New System.Drawing.Point(583, 665)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M10to14.Name = "GBV_SV_RAPE_PEP_INELIGIBLE_M10to14"
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M10to14.TabIndex = 322
        '
        'GBV_SV_RAPE_PEP_INELIGIBLE_M15to19
        '
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M15to19.Location = New System.Drawing.Point(654, 665)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M15to19.Name = "GBV_SV_RAPE_PEP_INELIGIBLE_M15to19"
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M15to19.TabIndex = 323
        '
        'GBV_SV_RAPE_PEP_INELIGIBLE_M20to24
        '
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M20to24.Location = New System.Drawing.Point(725, 665)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M20to24.Name = "GBV_SV_RAPE_PEP_INELIGIBLE_M20to24"
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M20to24.TabIndex = 324
        '
        'GBV_SV_RAPE_PEP_INELIGIBLE_M25to29
        '
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M25to29.Location = New System.Drawing.Point(796, 665)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M25to29.Name = "GBV_SV_RAPE_PEP_INELIGIBLE_M25to29"
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M25to29.TabIndex = 325
        '
        'GBV_SV_RAPE_PEP_INELIGIBLE_M30to34
        '
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M30to34.Location = New System.Drawing.Point(867, 665)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M30to34.Name = "GBV_SV_RAPE_PEP_INELIGIBLE_M30to34"
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M30to34.TabIndex = 326
        '
        'GBV_SV_RAPE_PEP_INELIGIBLE_M35to39
        '
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M35to39.Location = New System.Drawing.Point(938, 665)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M35to39.Name = "GBV_SV_RAPE_PEP_INELIGIBLE_M35to39"
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M35to39.TabIndex = 327
        '
        'GBV_SV_RAPE_PEP_INELIGIBLE_M40to44
        '
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M40to44.Location = New System.Drawing.Point(1009, 665)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M40to44.Name = "GBV_SV_RAPE_PEP_INELIGIBLE_M40to44"
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M40to44.TabIndex = 328
        '
        'GBV_SV_RAPE_PEP_INELIGIBLE_M45to49
        '
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M45to49.Location = New System.Drawing.Point(1080, 665)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M45to49.Name = "GBV_SV_RAPE_PEP_INELIGIBLE_M45to49"
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_M45to49.TabIndex = 329
        '
        'GBV_SV_RAPE_PEP_INELIGIBLE_MGT50
        '
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_MGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_MGT50.Location = New System.Drawing.Point(1151, 665)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_MGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_MGT50.Name = "GBV_SV_RAPE_PEP_INELIGIBLE_MGT50"
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_MGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_MGT50.TabIndex = 330
        '
        'GBV_SV_RAPE_PEP_INELIGIBLE_FLT10
        '
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_FLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_FLT10.Location = New System.Drawing.Point(1222, 665)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_FLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_FLT10.Name = "GBV_SV_RAPE_PEP_INELIGIBLE_FLT10"
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_FLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_FLT10.TabIndex = 331
        '
        'GBV_SV_RAPE_PEP_INELIGIBLE_F10to14
        '
        Me.GBV_SV_RAPE_PEP_INELIGIBLE_F10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
    End Sub

End Class
