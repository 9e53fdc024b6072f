Partial Class frmGBV
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'GBV_TOTAL_CASES_RECEIVED_CARE_MGT50
        '
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_MGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_MGT50.Name = "GBV_TOTAL_CASES_RECEIVED_CARE_MGT50"
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_MGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_MGT50.TabIndex = 30
        '
        'GBV_TOTAL_CASES_RECEIVED_CARE_M45to49
        '
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M45to49.Location = New System.Drawing.Point(1080, 104)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M45to49.Name = "GBV_TOTAL_CASES_RECEIVED_CARE_M45to49"
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M45to49.TabIndex = 29
        '
        'GBV_TOTAL_CASES_RECEIVED_CARE_M40to44
        '
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M40to44.Location = New System.Drawing.Point(1009, 104)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M40to44.Name = "GBV_TOTAL_CASES_RECEIVED_CARE_M40to44"
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M40to44.TabIndex = 28
        '
        'GBV_TOTAL_CASES_RECEIVED_CARE_M35to39
        '
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M35to39.Location = New System.Drawing.Point(938, 104)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M35to39.Name = "GBV_TOTAL_CASES_RECEIVED_CARE_M35to39"
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M35to39.TabIndex = 27
        '
        'GBV_TOTAL_CASES_RECEIVED_CARE_M30to34
        '
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M30to34.Location = New System.Drawing.Point(867, 104)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M30to34.Name = "GBV_TOTAL_CASES_RECEIVED_CARE_M30to34"
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M30to34.TabIndex = 26
        '
        'GBV_TOTAL_CASES_RECEIVED_CARE_M25to29
        '
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M25to29.Location = New System.Drawing.Point(796, 104)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M25to29.Name = "GBV_TOTAL_CASES_RECEIVED_CARE_M25to29"
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M25to29.TabIndex = 25
        '
        'GBV_TOTAL_CASES_RECEIVED_CARE_M20to24
        '
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M20to24.Location = New System.Drawing.Point(725, 104)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M20to24.Name = "GBV_TOTAL_CASES_RECEIVED_CARE_M20to24"
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M20to24.TabIndex = 24
        '
        'GBV_TOTAL_CASES_RECEIVED_CARE_M15to19
        '
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M15to19.Location = New System.Drawing.Point(654, 104)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M15to19.Name = "GBV_TOTAL_CASES_RECEIVED_CARE_M15to19"
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M15to19.TabIndex = 23
        '
        'GBV_TOTAL_CASES_RECEIVED_CARE_M10to14
        '
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M10to14.Location = New System.Drawing.Point(583, 104)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M10to14.Name = "GBV_TOTAL_CASES_RECEIVED_CARE_M10to14"
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_M10to14.TabIndex = 22
        '
        'GBV_TOTAL_CASES_RECEIVED_CARE_MLT10
        '
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_MLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_MLT10.Location = New System.Drawing.Point(512, 104)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_MLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_MLT10.Name = "GBV_TOTAL_CASES_RECEIVED_CARE_MLT10"
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_MLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_MLT10.TabIndex = 21
        '
        'GBV_TOTAL_CASES_FGT50
        '
        Me.GBV_TOTAL_CASES_FGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_FGT50.Location = New System.Drawing.Point(1862, 71)
        Me.GBV_TOTAL_CASES_FGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_FGT50.Name = "GBV_TOTAL_CASES_FGT50"
        Me.GBV_TOTAL_CASES_FGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_FGT50.TabIndex = 20
        '
        'GBV_TOTAL_CASES_F45to49
        '
        Me.GBV_TOTAL_CASES_F45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_F45to49.Location = New System.Drawing.Point(1790, 71)
        Me.GBV_TOTAL_CASES_F45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_F45to49.Name = "GBV_TOTAL_CASES_F45to49"
        Me.GBV_TOTAL_CASES_F45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_F45to49.TabIndex = 19
        '
        'GBV_TOTAL_CASES_F40to44
        '
        Me.GBV_TOTAL_CASES_F40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_F40to44.Location = New System.Drawing.Point(1719, 71)
        Me.GBV_TOTAL_CASES_F40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_F40to44.Name = "GBV_TOTAL_CASES_F40to44"
        Me.GBV_TOTAL_CASES_F40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_F40to44.TabIndex = 18
        '
        'GBV_TOTAL_CASES_F35to39
        '
        Me.GBV_TOTAL_CASES_F35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_F35to39.Location = New System.Drawing.Point(1648, 71)
        Me.GBV_TOTAL_CASES_F35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_F35to39.Name = "GBV_TOTAL_CASES_F35to39"
        Me.GBV_TOTAL_CASES_F35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_F35to39.TabIndex = 17
        '
        'GBV_TOTAL_CASES_F30to34
        '
        Me.GBV_TOTAL_CASES_F30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_F30to34.Location = New System.Drawing.Point(1577, 71)
        Me.GBV_TOTAL_CASES_F30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_F30to34.Name = "GBV_TOTAL_CASES_F30to34"
        Me.GBV_TOTAL_CASES_F30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_F30to34.TabIndex = 16
        '
        'GBV_TOTAL_CASES_F25to29
        '
        Me.GBV_TOTAL_CASES_F25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_F25to29.Location = New System.Drawing.Point(1506, 71)
        Me.GBV_TOTAL_CASES_F25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_F25to29.Name = "GBV_TOTAL_CASES_F25to29"
        Me.GBV_TOTAL_CASES_F25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_F25to29.TabIndex = 15
        '
        'GBV_TOTAL_CASES_F20to24
        '
        Me.GBV_TOTAL_CASES_F20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_F20to24.Location = New System.Drawing.Point(1435, 71)
        Me.GBV_TOTAL_CASES_F20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_F20to24.Name = "GBV_TOTAL_CASES_F20to24"
        Me.GBV_TOTAL_CASES_F20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_F20to24.TabIndex = 14
        '
        'GBV_TOTAL_CASES_F15to19
        '
        Me.GBV_TOTAL_CASES_F15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_F15to19.Location = New System.Drawing.Point(1364, 71)
        Me.GBV_TOTAL_CASES_F15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_F15to19.Name = "GBV_TOTAL_CASES_F15to19"
        Me.GBV_TOTAL_CASES_F15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_F15to19.TabIndex = 13
        '
        'GBV_TOTAL_CASES_F10to14
        '
        Me.GBV_TOTAL_CASES_F10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_F10to14.Location = New System.Drawing.Point(1293, 71)
        Me.GBV_TOTAL_CASES_F10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_F10to14.Name = "GBV_TOTAL_CASES_F10to14"
        Me.GBV_TOTAL_CASES_F10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_F10to14.TabIndex = 12
        '
        'GBV_TOTAL_CASES_FLT10
        '
        Me.GBV_TOTAL_CASES_FLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_FLT10.Location = New System.Drawing.Point(1222, 71)
        Me.GBV_TOTAL_CASES_FLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_FLT10.Name = "GBV_TOTAL_CASES_FLT10"
        Me.GBV_TOTAL_CASES_FLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_FLT10.TabIndex = 11
        '
        'GBV_TOTAL_CASES_MGT50
        '
        Me.GBV_TOTAL_CASES_MGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_MGT50.Location = New System.Drawing.Point(1151, 71)
        Me.GBV_TOTAL_CASES_MGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_MGT50.Name = "GBV_TOTAL_CASES_MGT50"
        Me.GBV_TOTAL_CASES_MGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_MGT50.TabIndex = 10
        '
        'GBV_TOTAL_CASES_M45to49
        '
        Me.GBV_TOTAL_CASES_M45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_M45to49.Location = New System.Drawing.Point(1080, 71)
        Me.GBV_TOTAL_CASES_M45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_M45to49.Name = "GBV_TOTAL_CASES_M45to49"
        Me.GBV_TOTAL_CASES_M45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_M45to49.TabIndex = 9
        '
        'GBV_TOTAL_CASES_M40to44
        '
        Me.GBV_TOTAL_CASES_M40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_M40to44.Location = New System.Drawing.Point(1009, 71)
        Me.GBV_TOTAL_CASES_M40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_M40to44.Name = "GBV_TOTAL_CASES_M40to44"
        Me.GBV_TOTAL_CASES_M40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_M40to44.TabIndex = 8
        '
        'GBV_TOTAL_CASES_M35to39
        '
        Me.GBV_TOTAL_CASES_M35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_M35to39.Location = New System.Drawing.Point(938, 71)
        Me.GBV_TOTAL_CASES_M35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_M35to39.Name = "GBV_TOTAL_CASES_M35to39"
        Me.GBV_TOTAL_CASES_M35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_M35to39.TabIndex = 7
        '
        'GBV_TOTAL_CASES_M30to34
        '
        Me.GBV_TOTAL_CASES_M30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_M30to34.Location = New System.Drawing.Point(867, 71)
        Me.GBV_TOTAL_CASES_M30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_M30to34.Name = "GBV_TOTAL_CASES_M30to34"
        Me.GBV_TOTAL_CASES_M30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_M30to34.TabIndex = 6
        '
        'GBV_TOTAL_CASES_M25to29
        '
        Me.GBV_TOTAL_CASES_M25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_M25to29.Location = New System.Drawing.Point(796, 71)
        Me.GBV_TOTAL_CASES_M25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_M25to29.Name = "GBV_TOTAL_CASES_M25to29"
        Me.GBV_TOTAL_CASES_M25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_M25to29.TabIndex = 5
        '
        'GBV_TOTAL_CASES_M20to24
        '
        Me.GBV_TOTAL_CASES_M20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_M20to24.Location = New System.Drawing.Point(725, 71)
        Me.GBV_TOTAL_CASES_M20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_M20to24.Name = "GBV_TOTAL_CASES_M20to24"
        Me.GBV_TOTAL_CASES_M20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_M20to24.TabIndex = 4
        '
        'GBV_TOTAL_CASES_M15to19
        '
        Me.GBV_TOTAL_CASES_M15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_M15to19.Location = New System.Drawing.Point(654, 71)
        Me.GBV_TOTAL_CASES_M15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_M15to19.Name = "GBV_TOTAL_CASES_M15to19"
        Me.GBV_TOTAL_CASES_M15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_M15to19.TabIndex = 3
        '
        'GBV_TOTAL_CASES_M10to14
        '
        Me.GBV_TOTAL_CASES_M10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_M10to14.Location = New System.Drawing.Point(583, 71)
        Me.GBV_TOTAL_CASES_M10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_M10to14.Name = "GBV_TOTAL_CASES_M10to14"
        Me.GBV_TOTAL_CASES_M10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_M10to14.TabIndex = 2
        '
        'label36
        '
        Me.label36.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.label36.AutoSize = True
        Me.label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label36.Location = New System.Drawing.Point(1158, 34)
        Me.label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label36.Name = "label36"
        Me.label36.Size = New System.Drawing.Size(35, 32)
        Me.label36.TabIndex = 110
        Me.label36.Text = "50+"
        Me.label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label35
        '
        Me.label35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.label35.AutoSize = True
        Me.label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label35.Location = New System.Drawing.Point(1080, 34)
        Me.label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label35.Name = "label35"
        Me.label35.Size = New System.Drawing.Size(50, 32)
        Me.label35.TabIndex = 109
        Me.label35.Text = "45-49"
        Me.label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label34
        '
        Me.label34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.label34.AutoSize = True
        Me.label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label34.Location = New System.Drawing.Point(1009, 34)
        Me.label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label34.Name = "label34"
        Me.label34.Size = New System.Drawing.Size(50, 32)
        Me.label34.TabIndex = 108
        Me.label34.Text = "40-44"
        Me.label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label33
        '
        Me.label33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.label33.AutoSize = True
        Me.label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label33.Location = New System.Drawing.Point(251, 1)
        Me.label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label33.Name = "label33"
        Me.label33.Size = New System.Drawing.Size(0, 32)
        Me.label33.TabIndex = 107
        Me.label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(5, 67)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(492, 32)
        Me.Label28.TabIndex = 7
        Me.Label28.Text = "Total GBV cases (All Types) identified"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(5, 364)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(492, 32)
        Me.Label30.TabIndex = 16
        Me.Label30.Text = "SV (Rape) Case: STI services"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(5, 331)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(492, 32)
        Me.Label31.TabIndex = 15
        Me.Label31.Text = "SV (Rape) Case: Counseling"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(5, 298)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(492, 32)
        Me.Label32.TabIndex = 14
        Me.Label32.Text = "SV (Rape) Case: Clinical exam and    treatment of injuries"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(5, 265)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(492, 32)
        Me.Label37.TabIndex = 13
        Me.Label37.Text = "SV(Rape) Case:received post-violence care"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(5, 232)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(492, 32)
        Me.Label38.TabIndex = 12
        Me.Label38.Text = "SV (Rape) Case: Visited facility <72 hrs. of incident"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(5, 199)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(492, 32)
        Me.Label39.TabIndex = 11
        Me.Label39.Text = "Total SV (Rape) Cases Identified"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(5, 166)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(492, 32)
        Me.Label40.TabIndex = 10
        Me.Label40.Text = "Total Completed Referral to community services"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(5, 133)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(492, 32)
        Me.Label41.TabIndex = 9
        Me.Label41.Text = "Total Referred to community services"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(5, 100)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(492, 32)
        Me.Label42.TabIndex = 8
        Me.Label42.Text = "Total GBV cases received post-violence care "
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(506, 34)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(62, 32)
        Me.Label43.TabIndex = 5
        Me.Label43.Text = "<10"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(583, 34)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(50, 32)
        Me.Label44.TabIndex = 91
        Me.Label44.Text = "10-14"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(725, 34)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(50, 32)
        Me.Label45.TabIndex = 92
        Me.Label45.Text = "20-24"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(654, 34)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(50, 32)
        Me.Label46.TabIndex = 93
        Me.Label46.Text = "15-19"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(796, 34)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(50, 32)
        Me.Label47.TabIndex = 94
        Me.Label47.Text = "25-29"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(867, 34)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(50, 32)
        Me.Label48.TabIndex = 95
        Me.Label48.Text = "30-34"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(206, 34)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(90, 32)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "Indicator"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(938, 34)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(50, 32)
        Me.Label50.TabIndex = 106
        Me.Label50.Text = "35-39"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(1229, 34)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(35, 32)
        Me.Label52.TabIndex = 111
        Me.Label52.Text = "<10"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(1293, 34)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(50, 32)
        Me.Label53.TabIndex = 112
        Me.Label53.Text = "10-14"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(1364, 34)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(50, 32)
        Me.Label54.TabIndex = 113
        Me.Label54.Text = "15-19"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(1435, 34)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(50, 32)
        Me.Label55.TabIndex = 114
        Me.Label55.Text = "20-24"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(1506, 34)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(50, 32)
        Me.Label56.TabIndex = 115
        Me.Label56.Text = "25-29"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(1577, 34)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(50, 32)
        Me.Label57.TabIndex = 116
        Me.Label57.Text = "30-34"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(1648, 34)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(50, 32)
        Me.Label58.TabIndex = 117
        Me.Label58.Text = "35-39"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(1719, 34)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(50, 32)
        Me.Label59.TabIndex = 118
        Me.Label59.Text = "40-44"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(1790, 34)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(50, 32)
        Me.Label60.TabIndex = 119
        Me.Label60.Text = "45-49"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label61
        '
        Me.Label61.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(1869, 34)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(35, 32)
        Me.Label61.TabIndex = 120
        Me.Label61.Text = "50+"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(5, 397)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(492, 32)
        Me.Label62.TabIndex = 17
        Me.Label62.Text = "SV (Rape) Case: Tested for HIV"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GBV_TOTAL_CASES_MLT10
        '
        Me.GBV_TOTAL_CASES_MLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_MLT10.Location = New System.Drawing.Point(512, 71)
        Me.GBV_TOTAL_CASES_MLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_MLT10.Name = "GBV_TOTAL_CASES_MLT10"
        Me.GBV_TOTAL_CASES_MLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_MLT10.TabIndex = 1
        '
        'GBV_SV_RAPE_STI_SERVICES_M25to29
        '
        Me.GBV_SV_RAPE_STI_SERVICES_M25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_STI_SERVICES_M25to29.Location = New System.Drawing.Point(796, 368)
        Me.GBV_SV_RAPE_STI_SERVICES_M25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_STI_SERVICES_M25to29.Name = "GBV_SV_RAPE_STI_SERVICES_M25to29"
        Me.GBV_SV_RAPE_STI_SERVICES_M25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_STI_SERVICES_M25to29.TabIndex = 185
        '
        'GBV_SV_RAPE_STI_SERVICES_M30to34
        '
        Me.GBV_SV_RAPE_STI_SERVICES_M30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_STI_SERVICES_M30to34.Location = New System.Drawing.Point(867, 368)
        Me.GBV_SV_RAPE_STI_SERVICES_M30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_STI_SERVICES_M30to34.Name = "GBV_SV_RAPE_STI_SERVICES_M30to34"
        Me.GBV_SV_RAPE_STI_SERVICES_M30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_STI_SERVICES_M30to34.TabIndex = 186
        '
        'GBV_SV_RAPE_STI_SERVICES_M35to39
        '
        Me.GBV_SV_RAPE_STI_SERVICES_M35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_STI_SERVICES_M35to39.Location = New System.Drawing.Point(938, 368)
        Me.GBV_SV_RAPE_STI_SERVICES_M35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_STI_SERVICES_M35to39.Name = "GBV_SV_RAPE_STI_SERVICES_M35to39"
        Me.GBV_SV_RAPE_STI_SERVICES_M35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_STI_SERVICES_M35to39.TabIndex = 187
        '
        'GBV_SV_RAPE_STI_SERVICES_M40to44
        '
        Me.GBV_SV_RAPE_STI_SERVICES_M40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_STI_SERVICES_M40to44.Location = New System.Drawing.Point(1009, 368)
        Me.GBV_SV_RAPE_STI_SERVICES_M40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_STI_SERVICES_M40to44.Name = "GBV_SV_RAPE_STI_SERVICES_M40to44"
        Me.GBV_SV_RAPE_STI_SERVICES_M40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_STI_SERVICES_M40to44.TabIndex = 188
        '
        'GBV_SV_RAPE_STI_SERVICES_M45to49
        '
        Me.GBV_SV_RAPE_STI_SERVICES_M45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_STI_SERVICES_M45to49.Location = New System.Drawing.Point(1080, 368)
        Me.GBV_SV_RAPE_STI_SERVICES_M45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_STI_SERVICES_M45to49.Name = "GBV_SV_RAPE_STI_SERVICES_M45to49"
        Me.GBV_SV_RAPE_STI_SERVICES_M45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_STI_SERVICES_M45to49.TabIndex = 189
        '
        'GBV_SV_RAPE_STI_SERVICES_MGT50
        '
        Me.GBV_SV_RAPE_STI_SERVICES_MGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_STI_SERVICES_MGT50.Location = New System.Drawing.Point(1151, 368)
        Me.GBV_SV_RAPE_STI_SERVICES_MGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_STI_SERVICES_MGT50.Name = "GBV_SV_RAPE_STI_SERVICES_MGT50"
        Me.GBV_SV_RAPE_STI_SERVICES_MGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_STI_SERVICES_MGT50.TabIndex = 190
        '
        'GBV_SV_RAPE_STI_SERVICES_FLT10
        '
        Me.GBV_SV_RAPE_STI_SERVICES_FLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_STI_SERVICES_FLT10.Location = New System.Drawing.Point(1222, 368)
        Me.GBV_SV_RAPE_STI_SERVICES_FLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_STI_SERVICES_FLT10.Name = "GBV_SV_RAPE_STI_SERVICES_FLT10"
        Me.GBV_SV_RAPE_STI_SERVICES_FLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_STI_SERVICES_FLT10.TabIndex = 191
        '
        'GBV_SV_RAPE_STI_SERVICES_F10to14
        '
        Me.GBV_SV_RAPE_STI_SERVICES_F10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_STI_SERVICES_F10to14.Location = New System.Drawing.Point(1293, 368)
        Me.GBV_SV_RAPE_STI_SERVICES_F10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_STI_SERVICES_F10to14.Name = "GBV_SV_RAPE_STI_SERVICES_F10to14"
        Me.GBV_SV_RAPE_STI_SERVICES_F10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_STI_SERVICES_F10to14.TabIndex = 192
        '
        'GBV_SV_RAPE_STI_SERVICES_F15to19
        '
        Me.GBV_SV_RAPE_STI_SERVICES_F15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_STI_SERVICES_F15to19.Location = New System.Drawing.Point(1364, 368)
        Me.GBV_SV_RAPE_STI_SERVICES_F15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_STI_SERVICES_F15to19.Name = "GBV_SV_RAPE_STI_SERVICES_F15to19"
        Me.GBV_SV_RAPE_STI_SERVICES_F15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_STI_SERVICES_F15to19.TabIndex = 193
        '
        'GBV_SV_RAPE_STI_SERVICES_F20to24
        '
        Me.GBV_SV_RAPE_STI_SERVICES_F20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_STI_SERVICES_F20to24.Location = New System.Drawing.Point(1435, 368)
        Me.GBV_SV_RAPE_STI_SERVICES_F20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_STI_SERVICES_F20to24.Name = "GBV_SV_RAPE_STI_SERVICES_F20to24"
        Me.GBV_SV_RAPE_STI_SERVICES_F20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_STI_SERVICES_F20to24.TabIndex = 194
        '
        'GBV_SV_RAPE_STI_SERVICES_F25to29
        '
        Me.GBV_SV_RAPE_STI_SERVICES_F25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_STI_SERVICES_F25to29.Location = New System.Drawing.Point(1506, 368)
        Me.GBV_SV_RAPE_STI_SERVICES_F25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_STI_SERVICES_F25to29.Name = "GBV_SV_RAPE_STI_SERVICES_F25to29"
        Me.GBV_SV_RAPE_STI_SERVICES_F25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_STI_SERVICES_F25to29.TabIndex = 195
        '
        'GBV_SV_RAPE_STI_SERVICES_F30to34
        '
        Me.GBV_SV_RAPE_STI_SERVICES_F30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_STI_SERVICES_F30to34.Location = New System.Drawing.Point(1577, 368)
        Me.GBV_SV_RAPE_STI_SERVICES_F30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_STI_SERVICES_F30to34.Name = "GBV_SV_RAPE_STI_SERVICES_F30to34"
        Me.GBV_SV_RAPE_STI_SERVICES_F30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_STI_SERVICES_F30to34.TabIndex = 196
        '
        'GBV_SV_RAPE_STI_SERVICES_F35to39
        '
        Me.GBV_SV_RAPE_STI_SERVICES_F35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_STI_SERVICES_F35to39.Location = New System.Drawing.Point(1648, 368)
        Me.GBV_SV_RAPE_STI_SERVICES_F35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_STI_SERVICES_F35to39.Name = "GBV_SV_RAPE_STI_SERVICES_F35to39"
        Me.GBV_SV_RAPE_STI_SERVICES_F35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_STI_SERVICES_F35to39.TabIndex = 197
        '
        'GBV_SV_RAPE_STI_SERVICES_F40to44
        '
        Me.GBV_SV_RAPE_STI_SERVICES_F40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_STI_SERVICES_F40to44.Location = New System.Drawing.Point(1719, 368)
        Me.GBV_SV_RAPE_STI_SERVICES_F40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_STI_SERVICES_F40to44.Name = "GBV_SV_RAPE_STI_SERVICES_F40to44"
        Me.GBV_SV_RAPE_STI_SERVICES_F40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_STI_SERVICES_F40to44.TabIndex = 198
        '
        'GBV_SV_RAPE_STI_SERVICES_F45to49
        '
        Me.GBV_SV_RAPE_STI_SERVICES_F45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_STI_SERVICES_F45to49.Location = New System.Drawing.Point(1790, 368)
        Me.GBV_SV_RAPE_STI_SERVICES_F45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_STI_SERVICES_F45to49.Name = "GBV_SV_RAPE_STI_SERVICES_F45to49"
        Me.GBV_SV_RAPE_STI_SERVICES_F45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_STI_SERVICES_F45to49.TabIndex = 199
        '
        'GBV_SV_RAPE_STI_SERVICES_FGT50
        '
        Me.GBV_SV_RAPE_STI_SERVICES_FGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_STI_SERVICES_FGT50.Location = New System.Drawing.Point(1862, 368)
        Me.GBV_SV_RAPE_STI_SERVICES_FGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_STI_SERVICES_FGT50.Name = "GBV_SV_RAPE_STI_SERVICES_FGT50"
        Me.GBV_SV_RAPE_STI_SERVICES_FGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_STI_SERVICES_FGT50.TabIndex = 200
        '
        'GBV_SV_RAPE_HTS_MLT10
        '
        Me.GBV_SV_RAPE_HTS_MLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_MLT10.Location = New System.Drawing.Point(512, 401)
        Me.GBV_SV_RAPE_HTS_MLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_MLT10.Name = "GBV_SV_RAPE_HTS_MLT10"
        Me.GBV_SV_RAPE_HTS_MLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_MLT10.TabIndex = 201
        '
        'GBV_SV_RAPE_HTS_M10to14
        '
        Me.GBV_SV_RAPE_HTS_M10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_M10to14.Location = New System.Drawing.Point(583, 401)
        Me.GBV_SV_RAPE_HTS_M10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_M10to14.Name = "GBV_SV_RAPE_HTS_M10to14"
        Me.GBV_SV_RAPE_HTS_M10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_M10to14.TabIndex = 202
        '
        'GBV_SV_RAPE_HTS_M15to19
        '
        Me.GBV_SV_RAPE_HTS_M15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_M15to19.Location = New System.Drawing.Point(654, 401)
        Me.GBV_SV_RAPE_HTS_M15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_M15to19.Name = "GBV_SV_RAPE_HTS_M15to19"
        Me.GBV_SV_RAPE_HTS_M15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_M15to19.TabIndex = 203
        '
        'GBV_SV_RAPE_HTS_M20to24
        '
        Me.GBV_SV_RAPE_HTS_M20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_M20to24.Location = New System.Drawing.Point(725, 401)
        Me.GBV_SV_RAPE_HTS_M20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_M20to24.Name = "GBV_SV_RAPE_HTS_M20to24"
        Me.GBV_SV_RAPE_HTS_M20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_M20to24.TabIndex = 204
        '
        'GBV_SV_RAPE_HTS_M25to29
        '
        Me.GBV_SV_RAPE_HTS_M25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_M25to29.Location = New System.Drawing.Point(796, 401)
        Me.GBV_SV_RAPE_HTS_M25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_M25to29.Name = "GBV_SV_RAPE_HTS_M25to29"
        Me.GBV_SV_RAPE_HTS_M25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_M25to29.TabIndex = 205
        '
        'GBV_SV_RAPE_HTS_M30to34
        '
        Me.GBV_SV_RAPE_HTS_M30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_M30to34.Location = New System.Drawing.Point(867, 401)
        Me.GBV_SV_RAPE_HTS_M30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_M30to34.Name = "GBV_SV_RAPE_HTS_M30to34"
        Me.GBV_SV_RAPE_HTS_M30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_M30to34.TabIndex = 206
        '
        'GBV_SV_RAPE_HTS_M35to39
        '
        Me.GBV_SV_RAPE_HTS_M35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_M35to39.Location = New System.Drawing.Point(938, 401)
        Me.GBV_SV_RAPE_HTS_M35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_M35to39.Name = "GBV_SV_RAPE_HTS_M35to39"
        Me.GBV_SV_RAPE_HTS_M35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_M35to39.TabIndex = 207
        '
        'GBV_SV_RAPE_HTS_M40to44
        '
        Me.GBV_SV_RAPE_HTS_M40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_M40to44.Location = New System.Drawing.Point(1009, 401)
        Me.GBV_SV_RAPE_HTS_M40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_M40to44.Name = "GBV_SV_RAPE_HTS_M40to44"
        Me.GBV_SV_RAPE_HTS_M40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_M40to44.TabIndex = 208
        '
        'GBV_SV_RAPE_HTS_M45to49
        '
        Me.GBV_SV_RAPE_HTS_M45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_M45to49.Location = New System.Drawing.Point(1080, 401)
        Me.GBV_SV_RAPE_HTS_M45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_M45to49.Name = "GBV_SV_RAPE_HTS_M45to49"
        Me.GBV_SV_RAPE_HTS_M45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_M45to49.TabIndex = 209
        '
        'GBV_SV_RAPE_HTS_MGT50
        '
        Me.GBV_SV_RAPE_HTS_MGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_MGT50.Location = New System.Drawing.Point(1151, 401)
        Me.GBV_SV_RAPE_HTS_MGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_MGT50.Name = "GBV_SV_RAPE_HTS_MGT50"
        Me.GBV_SV_RAPE_HTS_MGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_MGT50.TabIndex = 210
        '
        'GBV_SV_RAPE_HTS_FLT10
        '
        Me.GBV_SV_RAPE_HTS_FLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_HTS_FLT10.Location = New System.Drawing.Point(1222, 401)
        Me.GBV_SV_RAPE_HTS_FLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_HTS_FLT10.Name = "GBV_SV_RAPE_HTS_FLT10"
        Me.GBV_SV_RAPE_HTS_FLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_HTS_FLT10.TabIndex = 211
        '
    End Sub


End Class
