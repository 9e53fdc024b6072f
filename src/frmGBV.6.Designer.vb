Partial Class frmGBV
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.GBV_SV_RAPE_RECEIVED_PVC_M25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M25to29.Location = New System.Drawing.Point(796, 269)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M25to29.Name = "GBV_SV_RAPE_RECEIVED_PVC_M25to29"
        Me.GBV_SV_RAPE_RECEIVED_PVC_M25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M25to29.TabIndex = 125
        '
        'GBV_SV_RAPE_RECEIVED_PVC_M20to24
        '
        Me.GBV_SV_RAPE_RECEIVED_PVC_M20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M20to24.Location = New System.Drawing.Point(725, 269)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M20to24.Name = "GBV_SV_RAPE_RECEIVED_PVC_M20to24"
        Me.GBV_SV_RAPE_RECEIVED_PVC_M20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M20to24.TabIndex = 124
        '
        'GBV_SV_RAPE_RECEIVED_PVC_M15to19
        '
        Me.GBV_SV_RAPE_RECEIVED_PVC_M15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M15to19.Location = New System.Drawing.Point(654, 269)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M15to19.Name = "GBV_SV_RAPE_RECEIVED_PVC_M15to19"
        Me.GBV_SV_RAPE_RECEIVED_PVC_M15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M15to19.TabIndex = 123
        '
        'GBV_SV_RAPE_RECEIVED_PVC_M10to14
        '
        Me.GBV_SV_RAPE_RECEIVED_PVC_M10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M10to14.Location = New System.Drawing.Point(583, 269)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M10to14.Name = "GBV_SV_RAPE_RECEIVED_PVC_M10to14"
        Me.GBV_SV_RAPE_RECEIVED_PVC_M10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_PVC_M10to14.TabIndex = 122
        '
        'GBV_SV_RAPE_RECEIVED_PVC_MLT10
        '
        Me.GBV_SV_RAPE_RECEIVED_PVC_MLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_RECEIVED_PVC_MLT10.Location = New System.Drawing.Point(512, 269)
        Me.GBV_SV_RAPE_RECEIVED_PVC_MLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_RECEIVED_PVC_MLT10.Name = "GBV_SV_RAPE_RECEIVED_PVC_MLT10"
        Me.GBV_SV_RAPE_RECEIVED_PVC_MLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_RECEIVED_PVC_MLT10.TabIndex = 121
        '
        'GBV_SV_RAPE_VISLT72_FGT50
        '
        Me.GBV_SV_RAPE_VISLT72_FGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_VISLT72_FGT50.Location = New System.Drawing.Point(1862, 236)
        Me.GBV_SV_RAPE_VISLT72_FGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_VISLT72_FGT50.Name = "GBV_SV_RAPE_VISLT72_FGT50"
        Me.GBV_SV_RAPE_VISLT72_FGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_VISLT72_FGT50.TabIndex = 120
        '
        'GBV_SV_RAPE_VISLT72_F45to49
        '
        Me.GBV_SV_RAPE_VISLT72_F45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_VISLT72_F45to49.Location = New System.Drawing.Point(1790, 236)
        Me.GBV_SV_RAPE_VISLT72_F45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_VISLT72_F45to49.Name = "GBV_SV_RAPE_VISLT72_F45to49"
        Me.GBV_SV_RAPE_VISLT72_F45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_VISLT72_F45to49.TabIndex = 119
        '
        'GBV_SV_RAPE_VISLT72_F40to44
        '
        Me.GBV_SV_RAPE_VISLT72_F40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_VISLT72_F40to44.Location = New System.Drawing.Point(1719, 236)
        Me.GBV_SV_RAPE_VISLT72_F40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_VISLT72_F40to44.Name = "GBV_SV_RAPE_VISLT72_F40to44"
        Me.GBV_SV_RAPE_VISLT72_F40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_VISLT72_F40to44.TabIndex = 118
        '
        'GBV_SV_RAPE_VISLT72_F35to39
        '
        Me.GBV_SV_RAPE_VISLT72_F35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_VISLT72_F35to39.Location = New System.Drawing.Point(1648, 236)
        Me.GBV_SV_RAPE_VISLT72_F35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_VISLT72_F35to39.Name = "GBV_SV_RAPE_VISLT72_F35to39"
        Me.GBV_SV_RAPE_VISLT72_F35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_VISLT72_F35to39.TabIndex = 117
        '
        'GBV_SV_RAPE_VISLT72_F30to34
        '
        Me.GBV_SV_RAPE_VISLT72_F30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_VISLT72_F30to34.Location = New System.Drawing.Point(1577, 236)
        Me.GBV_SV_RAPE_VISLT72_F30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_VISLT72_F30to34.Name = "GBV_SV_RAPE_VISLT72_F30to34"
        Me.GBV_SV_RAPE_VISLT72_F30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_VISLT72_F30to34.TabIndex = 116
        '
        'GBV_SV_RAPE_VISLT72_F25to29
        '
        Me.GBV_SV_RAPE_VISLT72_F25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_VISLT72_F25to29.Location = New System.Drawing.Point(1506, 236)
        Me.GBV_SV_RAPE_VISLT72_F25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_VISLT72_F25to29.Name = "GBV_SV_RAPE_VISLT72_F25to29"
        Me.GBV_SV_RAPE_VISLT72_F25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_VISLT72_F25to29.TabIndex = 115
        '
        'GBV_SV_RAPE_VISLT72_F20to24
        '
        Me.GBV_SV_RAPE_VISLT72_F20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_VISLT72_F20to24.Location = New System.Drawing.Point(1435, 236)
        Me.GBV_SV_RAPE_VISLT72_F20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_VISLT72_F20to24.Name = "GBV_SV_RAPE_VISLT72_F20to24"
        Me.GBV_SV_RAPE_VISLT72_F20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_VISLT72_F20to24.TabIndex = 114
        '
        'GBV_SV_RAPE_VISLT72_F15to19
        '
        Me.GBV_SV_RAPE_VISLT72_F15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_VISLT72_F15to19.Location = New System.Drawing.Point(1364, 236)
        Me.GBV_SV_RAPE_VISLT72_F15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_VISLT72_F15to19.Name = "GBV_SV_RAPE_VISLT72_F15to19"
        Me.GBV_SV_RAPE_VISLT72_F15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_VISLT72_F15to19.TabIndex = 113
        '
        'GBV_SV_RAPE_VISLT72_F10to14
        '
        Me.GBV_SV_RAPE_VISLT72_F10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_VISLT72_F10to14.Location = New System.Drawing.Point(1293, 236)
        Me.GBV_SV_RAPE_VISLT72_F10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_VISLT72_F10to14.Name = "GBV_SV_RAPE_VISLT72_F10to14"
        Me.GBV_SV_RAPE_VISLT72_F10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_VISLT72_F10to14.TabIndex = 112
        '
        'GBV_SV_RAPE_VISLT72_FLT10
        '
        Me.GBV_SV_RAPE_VISLT72_FLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_VISLT72_FLT10.Location = New System.Drawing.Point(1222, 236)
        Me.GBV_SV_RAPE_VISLT72_FLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_VISLT72_FLT10.Name = "GBV_SV_RAPE_VISLT72_FLT10"
        Me.GBV_SV_RAPE_VISLT72_FLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_VISLT72_FLT10.TabIndex = 111
        '
        'GBV_SV_RAPE_VISLT72_MGT50
        '
        Me.GBV_SV_RAPE_VISLT72_MGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_VISLT72_MGT50.Location = New System.Drawing.Point(1151, 236)
        Me.GBV_SV_RAPE_VISLT72_MGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_VISLT72_MGT50.Name = "GBV_SV_RAPE_VISLT72_MGT50"
        Me.GBV_SV_RAPE_VISLT72_MGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_VISLT72_MGT50.TabIndex = 110
        '
        'GBV_SV_RAPE_VISLT72_M45to49
        '
        Me.GBV_SV_RAPE_VISLT72_M45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_VISLT72_M45to49.Location = New System.Drawing.Point(1080, 236)
        Me.GBV_SV_RAPE_VISLT72_M45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_VISLT72_M45to49.Name = "GBV_SV_RAPE_VISLT72_M45to49"
        Me.GBV_SV_RAPE_VISLT72_M45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_VISLT72_M45to49.TabIndex = 109
        '
        'GBV_SV_RAPE_VISLT72_M40to44
        '
        Me.GBV_SV_RAPE_VISLT72_M40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_VISLT72_M40to44.Location = New System.Drawing.Point(1009, 236)
        Me.GBV_SV_RAPE_VISLT72_M40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_VISLT72_M40to44.Name = "GBV_SV_RAPE_VISLT72_M40to44"
        Me.GBV_SV_RAPE_VISLT72_M40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_VISLT72_M40to44.TabIndex = 108
        '
        'GBV_SV_RAPE_VISLT72_M35to39
        '
        Me.GBV_SV_RAPE_VISLT72_M35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_VISLT72_M35to39.Location = New System.Drawing.Point(938, 236)
        Me.GBV_SV_RAPE_VISLT72_M35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_VISLT72_M35to39.Name = "GBV_SV_RAPE_VISLT72_M35to39"
        Me.GBV_SV_RAPE_VISLT72_M35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_VISLT72_M35to39.TabIndex = 107
        '
        'GBV_SV_RAPE_VISLT72_M30to34
        '
        Me.GBV_SV_RAPE_VISLT72_M30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_VISLT72_M30to34.Location = New System.Drawing.Point(867, 236)
        Me.GBV_SV_RAPE_VISLT72_M30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_VISLT72_M30to34.Name = "GBV_SV_RAPE_VISLT72_M30to34"
        Me.GBV_SV_RAPE_VISLT72_M30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_VISLT72_M30to34.TabIndex = 106
        '
        'GBV_SV_RAPE_VISLT72_M25to29
        '
        Me.GBV_SV_RAPE_VISLT72_M25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_VISLT72_M25to29.Location = New System.Drawing.Point(796, 236)
        Me.GBV_SV_RAPE_VISLT72_M25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_VISLT72_M25to29.Name = "GBV_SV_RAPE_VISLT72_M25to29"
        Me.GBV_SV_RAPE_VISLT72_M25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_VISLT72_M25to29.TabIndex = 105
        '
        'GBV_SV_RAPE_VISLT72_M20to24
        '
        Me.GBV_SV_RAPE_VISLT72_M20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_VISLT72_M20to24.Location = New System.Drawing.Point(725, 236)
        Me.GBV_SV_RAPE_VISLT72_M20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_VISLT72_M20to24.Name = "GBV_SV_RAPE_VISLT72_M20to24"
        Me.GBV_SV_RAPE_VISLT72_M20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_VISLT72_M20to24.TabIndex = 104
        '
        'GBV_SV_RAPE_VISLT72_M15to19
        '
        Me.GBV_SV_RAPE_VISLT72_M15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_VISLT72_M15to19.Location = New System.Drawing.Point(654, 236)
        Me.GBV_SV_RAPE_VISLT72_M15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_VISLT72_M15to19.Name = "GBV_SV_RAPE_VISLT72_M15to19"
        Me.GBV_SV_RAPE_VISLT72_M15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_VISLT72_M15to19.TabIndex = 103
        '
        'GBV_SV_RAPE_VISLT72_M10to14
        '
        Me.GBV_SV_RAPE_VISLT72_M10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_VISLT72_M10to14.Location = New System.Drawing.Point(583, 236)
        Me.GBV_SV_RAPE_VISLT72_M10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_VISLT72_M10to14.Name = "GBV_SV_RAPE_VISLT72_M10to14"
        Me.GBV_SV_RAPE_VISLT72_M10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_VISLT72_M10to14.TabIndex = 102
        '
        'GBV_SV_RAPE_VISLT72_MLT10
        '
        Me.GBV_SV_RAPE_VISLT72_MLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_SV_RAPE_VISLT72_MLT10.Location = New System.Drawing.Point(512, 236)
        Me.GBV_SV_RAPE_VISLT72_MLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_SV_RAPE_VISLT72_MLT10.Name = "GBV_SV_RAPE_VISLT72_MLT10"
        Me.GBV_SV_RAPE_VISLT72_MLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_SV_RAPE_VISLT72_MLT10.TabIndex = 101
        '
        'GBV_TOTAL_SV_RAPE_IDENTIFIED_FGT50
        '
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_FGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_FGT50.Location = New System.Drawing.Point(1862, 203)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_FGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_FGT50.Name = "GBV_TOTAL_SV_RAPE_IDENTIFIED_FGT50"
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_FGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_FGT50.TabIndex = 100
        '
        'GBV_TOTAL_SV_RAPE_IDENTIFIED_F45to49
        '
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F45to49.Location = New System.Drawing.Point(1790, 203)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F45to49.Name = "GBV_TOTAL_SV_RAPE_IDENTIFIED_F45to49"
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F45to49.TabIndex = 99
        '
        'GBV_TOTAL_SV_RAPE_IDENTIFIED_F40to44
        '
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F40to44.Location = New System.Drawing.Point(1719, 203)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F40to44.Name = "GBV_TOTAL_SV_RAPE_IDENTIFIED_F40to44"
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F40to44.TabIndex = 98
        '
        'GBV_TOTAL_SV_RAPE_IDENTIFIED_F35to39
        '
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F35to39.Location = New System.Drawing.Point(1648, 203)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F35to39.Name = "GBV_TOTAL_SV_RAPE_IDENTIFIED_F35to39"
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F35to39.TabIndex = 97
        '
        'GBV_TOTAL_SV_RAPE_IDENTIFIED_F30to34
        '
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F30to34.Location = New System.Drawing.Point(1577, 203)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F30to34.Name = "GBV_TOTAL_SV_RAPE_IDENTIFIED_F30to34"
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F30to34.TabIndex = 96
        '
        'GBV_TOTAL_SV_RAPE_IDENTIFIED_F25to29
        '
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F25to29.Location = New System.Drawing.Point(1506, 203)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F25to29.Name = "GBV_TOTAL_SV_RAPE_IDENTIFIED_F25to29"
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F25to29.TabIndex = 95
        '
        'GBV_TOTAL_SV_RAPE_IDENTIFIED_F20to24
        '
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F20to24.Location = New System.Drawing.Point(1435, 203)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F20to24.Name = "GBV_TOTAL_SV_RAPE_IDENTIFIED_F20to24"
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F20to24.TabIndex = 94
        '
        'GBV_TOTAL_SV_RAPE_IDENTIFIED_F15to19
        '
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F15to19.Location = New System.Drawing.Point(1364, 203)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F15to19.Name = "GBV_TOTAL_SV_RAPE_IDENTIFIED_F15to19"
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F15to19.TabIndex = 93
        '
        'GBV_TOTAL_SV_RAPE_IDENTIFIED_F10to14
        '
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F10to14.Location = New System.Drawing.Point(1293, 203)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F10to14.Name = "GBV_TOTAL_SV_RAPE_IDENTIFIED_F10to14"
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_F10to14.TabIndex = 92
        '
        'GBV_TOTAL_SV_RAPE_IDENTIFIED_FLT10
        '
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_FLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_FLT10.Location = New System.Drawing.Point(1222, 203)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_FLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_FLT10.Name = "GBV_TOTAL_SV_RAPE_IDENTIFIED_FLT10"
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_FLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_FLT10.TabIndex = 91
        '
        'GBV_TOTAL_SV_RAPE_IDENTIFIED_MGT50
        '
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_MGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_MGT50.Location = New System.Drawing.Point(1151, 203)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_MGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_MGT50.Name = "GBV_TOTAL_SV_RAPE_IDENTIFIED_MGT50"
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_MGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_MGT50.TabIndex = 90
        '
        'GBV_TOTAL_SV_RAPE_IDENTIFIED_M45to49
        '
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M45to49.Location = New System.Drawing.Point(1080, 203)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M45to49.Name = "GBV_TOTAL_SV_RAPE_IDENTIFIED_M45to49"
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M45to49.TabIndex = 89
        '
        'GBV_TOTAL_SV_RAPE_IDENTIFIED_M40to44
        '
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M40to44.Location = New System.Drawing.Point(1009, 203)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M40to44.Name = "GBV_TOTAL_SV_RAPE_IDENTIFIED_M40to44"
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M40to44.TabIndex = 88
        '
        'GBV_TOTAL_SV_RAPE_IDENTIFIED_M35to39
        '
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M35to39.Location = New System.Drawing.Point(938, 203)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M35to39.Name = "GBV_TOTAL_SV_RAPE_IDENTIFIED_M35to39"
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M35to39.TabIndex = 87
        '
        'GBV_TOTAL_SV_RAPE_IDENTIFIED_M30to34
        '
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M30to34.Location = New System.Drawing.Point(867, 203)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M30to34.Name = "GBV_TOTAL_SV_RAPE_IDENTIFIED_M30to34"
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M30to34.TabIndex = 86
        '
        'GBV_TOTAL_SV_RAPE_IDENTIFIED_M25to29
        '
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M25to29.Location = New System.Drawing.Point(796, 203)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M25to29.Name = "GBV_TOTAL_SV_RAPE_IDENTIFIED_M25to29"
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M25to29.TabIndex = 85
        '
        'GBV_TOTAL_SV_RAPE_IDENTIFIED_M20to24
        '
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M20to24.Location = New System.Drawing.Point(725, 203)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M20to24.Name = "GBV_TOTAL_SV_RAPE_IDENTIFIED_M20to24"
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M20to24.TabIndex = 84
        '
        'GBV_TOTAL_SV_RAPE_IDENTIFIED_M15to19
        '
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M15to19.Location = New System.Drawing.Point(654, 203)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M15to19.Name = "GBV_TOTAL_SV_RAPE_IDENTIFIED_M15to19"
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M15to19.TabIndex = 83
        '
        'GBV_TOTAL_SV_RAPE_IDENTIFIED_M10to14
        '
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M10to14.Location = New System.Drawing.Point(583, 203)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M10to14.Name = "GBV_TOTAL_SV_RAPE_IDENTIFIED_M10to14"
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_M10to14.TabIndex = 82
        '
        'GBV_TOTAL_SV_RAPE_IDENTIFIED_MLT10
        '
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_MLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_MLT10.Location = New System.Drawing.Point(512, 203)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_MLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_MLT10.Name = "GBV_TOTAL_SV_RAPE_IDENTIFIED_MLT10"
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_MLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_SV_RAPE_IDENTIFIED_MLT10.TabIndex = 81
        '
        'GBV_CPLT_REF_TO_COMMUNITY_FGT50
        '
        Me.GBV_CPLT_REF_TO_COMMUNITY_FGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_CPLT_REF_TO_COMMUNITY_FGT50.Location = New System.Drawing.Point(1862, 170)
        Me.GBV_CPLT_REF_TO_COMMUNITY_FGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_CPLT_REF_TO_COMMUNITY_FGT50.Name = "GBV_CPLT_REF_TO_COMMUNITY_FGT50"
        Me.GBV_CPLT_REF_TO_COMMUNITY_FGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_CPLT_REF_TO_COMMUNITY_FGT50.TabIndex = 80
        '
        'GBV_CPLT_REF_TO_COMMUNITY_F45to49
        '
        Me.GBV_CPLT_REF_TO_COMMUNITY_F45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F45to49.Location = New System.Drawing.Point(1790, 170)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F45to49.Name = "GBV_CPLT_REF_TO_COMMUNITY_F45to49"
        Me.GBV_CPLT_REF_TO_COMMUNITY_F45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F45to49.TabIndex = 79
        '
        'GBV_CPLT_REF_TO_COMMUNITY_F40to44
        '
        Me.GBV_CPLT_REF_TO_COMMUNITY_F40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F40to44.Location = New System.Drawing.Point(1719, 170)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F40to44.Name = "GBV_CPLT_REF_TO_COMMUNITY_F40to44"
        Me.GBV_CPLT_REF_TO_COMMUNITY_F40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F40to44.TabIndex = 78
        '
        'GBV_CPLT_REF_TO_COMMUNITY_F35to39
        '
        Me.GBV_CPLT_REF_TO_COMMUNITY_F35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F35to39.Location = New System.Drawing.Point(1648, 170)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F35to39.Name = "GBV_CPLT_REF_TO_COMMUNITY_F35to39"
        Me.GBV_CPLT_REF_TO_COMMUNITY_F35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F35to39.TabIndex = 77
        '
        'GBV_CPLT_REF_TO_COMMUNITY_F30to34
        '
        Me.GBV_CPLT_REF_TO_COMMUNITY_F30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F30to34.Location = New System.Drawing.Point(1577, 170)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F30to34.Name = "GBV_CPLT_REF_TO_COMMUNITY_F30to34"
        Me.GBV_CPLT_REF_TO_COMMUNITY_F30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F30to34.TabIndex = 76
        '
        'GBV_CPLT_REF_TO_COMMUNITY_F25to29
        '
        Me.GBV_CPLT_REF_TO_COMMUNITY_F25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F25to29.Location = New System.Drawing.Point(1506, 170)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F25to29.Name = "GBV_CPLT_REF_TO_COMMUNITY_F25to29"
        Me.GBV_CPLT_REF_TO_COMMUNITY_F25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F25to29.TabIndex = 75
        '
        'GBV_CPLT_REF_TO_COMMUNITY_F20to24
        '
        Me.GBV_CPLT_REF_TO_COMMUNITY_F20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F20to24.Location = New System.Drawing.Point(1435, 170)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F20to24.Name = "GBV_CPLT_REF_TO_COMMUNITY_F20to24"
        Me.GBV_CPLT_REF_TO_COMMUNITY_F20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F20to24.TabIndex = 74
        '
        'GBV_CPLT_REF_TO_COMMUNITY_F15to19
        '
        Me.GBV_CPLT_REF_TO_COMMUNITY_F15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F15to19.Location = New System.Drawing.Point(1364, 170)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F15to19.Name = "GBV_CPLT_REF_TO_COMMUNITY_F15to19"
        Me.GBV_CPLT_REF_TO_COMMUNITY_F15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F15to19.TabIndex = 73
        '
        'GBV_CPLT_REF_TO_COMMUNITY_F10to14
        '
        Me.GBV_CPLT_REF_TO_COMMUNITY_F10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F10to14.Location = New System.Drawing.Point(1293, 170)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F10to14.Name = "GBV_CPLT_REF_TO_COMMUNITY_F10to14"
        Me.GBV_CPLT_REF_TO_COMMUNITY_F10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_CPLT_REF_TO_COMMUNITY_F10to14.TabIndex = 72
        '
        'GBV_CPLT_REF_TO_COMMUNITY_FLT10
        '
        Me.GBV_CPLT_REF_TO_COMMUNITY_FLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_CPLT_REF_TO_COMMUNITY_FLT10.Location = New System.Drawing.Point(1222, 170)
        Me.GBV_CPLT_REF_TO_COMMUNITY_FLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_CPLT_REF_TO_COMMUNITY_FLT10.Name = "GBV_CPLT_REF_TO_COMMUNITY_FLT10"
        Me.GBV_CPLT_REF_TO_COMMUNITY_FLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_CPLT_REF_TO_COMMUNITY_FLT10.TabIndex = 71
        '
        'GBV_CPLT_REF_TO_COMMUNITY_MGT50
        '
        Me.GBV_CPLT_REF_TO_COMMUNITY_MGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_CPLT_REF_TO_COMMUNITY_MGT50.Location = New System.Drawing.Point(1151, 170)
        Me.GBV_CPLT_REF_TO_COMMUNITY_MGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_CPLT_REF_TO_COMMUNITY_MGT50.Name = "GBV_CPLT_REF_TO_COMMUNITY_MGT50"
        Me.GBV_CPLT_REF_TO_COMMUNITY_MGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_CPLT_REF_TO_COMMUNITY_MGT50.TabIndex = 70
        '
        'GBV_CPLT_REF_TO_COMMUNITY_M45to49
        '
        Me.GBV_CPLT_REF_TO_COMMUNITY_M45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M45to49.Location = New System.Drawing.Point(1080, 170)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M45to49.Name = "GBV_CPLT_REF_TO_COMMUNITY_M45to49"
        Me.GBV_CPLT_REF_TO_COMMUNITY_M45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M45to49.TabIndex = 69
        '
        'GBV_CPLT_REF_TO_COMMUNITY_M40to44
        '
        Me.GBV_CPLT_REF_TO_COMMUNITY_M40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M40to44.Location = New System.Drawing.Point(1009, 170)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M40to44.Name = "GBV_CPLT_REF_TO_COMMUNITY_M40to44"
        Me.GBV_CPLT_REF_TO_COMMUNITY_M40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M40to44.TabIndex = 68
        '
        'GBV_CPLT_REF_TO_COMMUNITY_M35to39
        '
        Me.GBV_CPLT_REF_TO_COMMUNITY_M35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M35to39.Location = New System.Drawing.Point(938, 170)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M35to39.Name = "GBV_CPLT_REF_TO_COMMUNITY_M35to39"
        Me.GBV_CPLT_REF_TO_COMMUNITY_M35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M35to39.TabIndex = 67
        '
        'GBV_CPLT_REF_TO_COMMUNITY_M30to34
        '
        Me.GBV_CPLT_REF_TO_COMMUNITY_M30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M30to34.Location = New System.Drawing.Point(867, 170)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M30to34.Name = "GBV_CPLT_REF_TO_COMMUNITY_M30to34"
        Me.GBV_CPLT_REF_TO_COMMUNITY_M30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M30to34.TabIndex = 66
        '
        'GBV_CPLT_REF_TO_COMMUNITY_M25to29
        '
        Me.GBV_CPLT_REF_TO_COMMUNITY_M25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M25to29.Location = New System.Drawing.Point(796, 170)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M25to29.Name = "GBV_CPLT_REF_TO_COMMUNITY_M25to29"
        Me.GBV_CPLT_REF_TO_COMMUNITY_M25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M25to29.TabIndex = 65
        '
        'GBV_CPLT_REF_TO_COMMUNITY_M20to24
        '
        Me.GBV_CPLT_REF_TO_COMMUNITY_M20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M20to24.Location = New System.Drawing.Point(725, 170)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M20to24.Name = "GBV_CPLT_REF_TO_COMMUNITY_M20to24"
        Me.GBV_CPLT_REF_TO_COMMUNITY_M20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M20to24.TabIndex = 64
        '
        'GBV_CPLT_REF_TO_COMMUNITY_M15to19
        '
        Me.GBV_CPLT_REF_TO_COMMUNITY_M15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M15to19.Location = New System.Drawing.Point(654, 170)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M15to19.Name = "GBV_CPLT_REF_TO_COMMUNITY_M15to19"
        Me.GBV_CPLT_REF_TO_COMMUNITY_M15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M15to19.TabIndex = 63
        '
        'GBV_CPLT_REF_TO_COMMUNITY_M10to14
        '
        Me.GBV_CPLT_REF_TO_COMMUNITY_M10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M10to14.Location = New System.Drawing.Point(583, 170)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M10to14.Name = "GBV_CPLT_REF_TO_COMMUNITY_M10to14"
        Me.GBV_CPLT_REF_TO_COMMUNITY_M10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_CPLT_REF_TO_COMMUNITY_M10to14.TabIndex = 62
        '
        'GBV_CPLT_REF_TO_COMMUNITY_MLT10
        '
        Me.GBV_CPLT_REF_TO_COMMUNITY_MLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_CPLT_REF_TO_COMMUNITY_MLT10.Location = New System.Drawing.Point(512, 170)
        Me.GBV_CPLT_REF_TO_COMMUNITY_MLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_CPLT_REF_TO_COMMUNITY_MLT10.Name = "GBV_CPLT_REF_TO_COMMUNITY_MLT10"
        Me.GBV_CPLT_REF_TO_COMMUNITY_MLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_CPLT_REF_TO_COMMUNITY_MLT10.TabIndex = 61
        '
        'GBV_REF_TO_COMMUNITY_FGT50
        '
        Me.GBV_REF_TO_COMMUNITY_FGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_REF_TO_COMMUNITY_FGT50.Location = New System.Drawing.Point(1862, 137)
        Me.GBV_REF_TO_COMMUNITY_FGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_REF_TO_COMMUNITY_FGT50.Name = "GBV_REF_TO_COMMUNITY_FGT50"
        Me.GBV_REF_TO_COMMUNITY_FGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_REF_TO_COMMUNITY_FGT50.TabIndex = 60
        '
        'GBV_REF_TO_COMMUNITY_F45to49
        '
        Me.GBV_REF_TO_COMMUNITY_F45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_REF_TO_COMMUNITY_F45to49.Location = New System.Drawing.Point(1790, 137)
        Me.GBV_REF_TO_COMMUNITY_F45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_REF_TO_COMMUNITY_F45to49.Name = "GBV_REF_TO_COMMUNITY_F45to49"
        Me.GBV_REF_TO_COMMUNITY_F45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_REF_TO_COMMUNITY_F45to49.TabIndex = 59
        '
        'GBV_REF_TO_COMMUNITY_F40to44
        '
        Me.GBV_REF_TO_COMMUNITY_F40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_REF_TO_COMMUNITY_F40to44.Location = New System.Drawing.Point(1719, 137)
        Me.GBV_REF_TO_COMMUNITY_F40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_REF_TO_COMMUNITY_F40to44.Name = "GBV_REF_TO_COMMUNITY_F40to44"
        Me.GBV_REF_TO_COMMUNITY_F40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_REF_TO_COMMUNITY_F40to44.TabIndex = 58
        '
        'GBV_REF_TO_COMMUNITY_F35to39
        '
        Me.GBV_REF_TO_COMMUNITY_F35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_REF_TO_COMMUNITY_F35to39.Location = New System.Drawing.Point(1648, 137)
        Me.GBV_REF_TO_COMMUNITY_F35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_REF_TO_COMMUNITY_F35to39.Name = "GBV_REF_TO_COMMUNITY_F35to39"
        Me.GBV_REF_TO_COMMUNITY_F35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_REF_TO_COMMUNITY_F35to39.TabIndex = 57
        '
        'GBV_REF_TO_COMMUNITY_F30to34
        '
        Me.GBV_REF_TO_COMMUNITY_F30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_REF_TO_COMMUNITY_F30to34.Location = New System.Drawing.Point(1577, 137)
        Me.GBV_REF_TO_COMMUNITY_F30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_REF_TO_COMMUNITY_F30to34.Name = "GBV_REF_TO_COMMUNITY_F30to34"
        Me.GBV_REF_TO_COMMUNITY_F30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_REF_TO_COMMUNITY_F30to34.TabIndex = 56
        '
        'GBV_REF_TO_COMMUNITY_F25to29
        '
        Me.GBV_REF_TO_COMMUNITY_F25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_REF_TO_COMMUNITY_F25to29.Location = New System.Drawing.Point(1506, 137)
        Me.GBV_REF_TO_COMMUNITY_F25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_REF_TO_COMMUNITY_F25to29.Name = "GBV_REF_TO_COMMUNITY_F25to29"
        Me.GBV_REF_TO_COMMUNITY_F25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_REF_TO_COMMUNITY_F25to29.TabIndex = 55
        '
        'GBV_REF_TO_COMMUNITY_F20to24
        '
        Me.GBV_REF_TO_COMMUNITY_F20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_REF_TO_COMMUNITY_F20to24.Location = New System.Drawing.Point(1435, 137)
        Me.GBV_REF_TO_COMMUNITY_F20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_REF_TO_COMMUNITY_F20to24.Name = "GBV_REF_TO_COMMUNITY_F20to24"
        Me.GBV_REF_TO_COMMUNITY_F20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_REF_TO_COMMUNITY_F20to24.TabIndex = 54
        '
        'GBV_REF_TO_COMMUNITY_F15to19
        '
        Me.GBV_REF_TO_COMMUNITY_F15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_REF_TO_COMMUNITY_F15to19.Location = New System.Drawing.Point(1364, 137)
        Me.GBV_REF_TO_COMMUNITY_F15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_REF_TO_COMMUNITY_F15to19.Name = "GBV_REF_TO_COMMUNITY_F15to19"
        Me.GBV_REF_TO_COMMUNITY_F15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_REF_TO_COMMUNITY_F15to19.TabIndex = 53
        '
        'GBV_REF_TO_COMMUNITY_F10to14
        '
        Me.GBV_REF_TO_COMMUNITY_F10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_REF_TO_COMMUNITY_F10to14.Location = New System.Drawing.Point(1293, 137)
        Me.GBV_REF_TO_COMMUNITY_F10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_REF_TO_COMMUNITY_F10to14.Name = "GBV_REF_TO_COMMUNITY_F10to14"
        Me.GBV_REF_TO_COMMUNITY_F10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_REF_TO_COMMUNITY_F10to14.TabIndex = 52
        '
        'GBV_REF_TO_COMMUNITY_FLT10
        '
        Me.GBV_REF_TO_COMMUNITY_FLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_REF_TO_COMMUNITY_FLT10.Location = New System.Drawing.Point(1222, 137)
        Me.GBV_REF_TO_COMMUNITY_FLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_REF_TO_COMMUNITY_FLT10.Name = "GBV_REF_TO_COMMUNITY_FLT10"
        Me.GBV_REF_TO_COMMUNITY_FLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_REF_TO_COMMUNITY_FLT10.TabIndex = 51
        '
        'GBV_REF_TO_COMMUNITY_MGT50
        '
        Me.GBV_REF_TO_COMMUNITY_MGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_REF_TO_COMMUNITY_MGT50.Location = New System.Drawing.Point(1151, 137)
        Me.GBV_REF_TO_COMMUNITY_MGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_REF_TO_COMMUNITY_MGT50.Name = "GBV_REF_TO_COMMUNITY_MGT50"
        Me.GBV_REF_TO_COMMUNITY_MGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_REF_TO_COMMUNITY_MGT50.TabIndex = 50
        '
        'GBV_REF_TO_COMMUNITY_M45to49
        '
        Me.GBV_REF_TO_COMMUNITY_M45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_REF_TO_COMMUNITY_M45to49.Location = New System.Drawing.Point(1080, 137)
        Me.GBV_REF_TO_COMMUNITY_M45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_REF_TO_COMMUNITY_M45to49.Name = "GBV_REF_TO_COMMUNITY_M45to49"
        Me.GBV_REF_TO_COMMUNITY_M45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_REF_TO_COMMUNITY_M45to49.TabIndex = 49
        '
        'GBV_REF_TO_COMMUNITY_M40to44
        '
        Me.GBV_REF_TO_COMMUNITY_M40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_REF_TO_COMMUNITY_M40to44.Location = New System.Drawing.Point(1009, 137)
        Me.GBV_REF_TO_COMMUNITY_M40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_REF_TO_COMMUNITY_M40to44.Name = "GBV_REF_TO_COMMUNITY_M40to44"
        Me.GBV_REF_TO_COMMUNITY_M40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_REF_TO_COMMUNITY_M40to44.TabIndex = 48
        '
        'GBV_REF_TO_COMMUNITY_M35to39
        '
        Me.GBV_REF_TO_COMMUNITY_M35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_REF_TO_COMMUNITY_M35to39.Location = New System.Drawing.Point(938, 137)
        Me.GBV_REF_TO_COMMUNITY_M35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_REF_TO_COMMUNITY_M35to39.Name = "GBV_REF_TO_COMMUNITY_M35to39"
        Me.GBV_REF_TO_COMMUNITY_M35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_REF_TO_COMMUNITY_M35to39.TabIndex = 47
        '
        'GBV_REF_TO_COMMUNITY_M30to34
        '
        Me.GBV_REF_TO_COMMUNITY_M30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_REF_TO_COMMUNITY_M30to34.Location = New System.Drawing.Point(867, 137)
        Me.GBV_REF_TO_COMMUNITY_M30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_REF_TO_COMMUNITY_M30to34.Name = "GBV_REF_TO_COMMUNITY_M30to34"
        Me.GBV_REF_TO_COMMUNITY_M30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_REF_TO_COMMUNITY_M30to34.TabIndex = 46
        '
        'GBV_REF_TO_COMMUNITY_M25to29
        '
        Me.GBV_REF_TO_COMMUNITY_M25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_REF_TO_COMMUNITY_M25to29.Location = New System.Drawing.Point(796, 137)
        Me.GBV_REF_TO_COMMUNITY_M25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_REF_TO_COMMUNITY_M25to29.Name = "GBV_REF_TO_COMMUNITY_M25to29"
        Me.GBV_REF_TO_COMMUNITY_M25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_REF_TO_COMMUNITY_M25to29.TabIndex = 45
        '
        'GBV_REF_TO_COMMUNITY_M20to24
        '
        Me.GBV_REF_TO_COMMUNITY_M20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_REF_TO_COMMUNITY_M20to24.Location = New System.Drawing.Point(725, 137)
        Me.GBV_REF_TO_COMMUNITY_M20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_REF_TO_COMMUNITY_M20to24.Name = "GBV_REF_TO_COMMUNITY_M20to24"
        Me.GBV_REF_TO_COMMUNITY_M20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_REF_TO_COMMUNITY_M20to24.TabIndex = 44
        '
        'GBV_REF_TO_COMMUNITY_M15to19
        '
        Me.GBV_REF_TO_COMMUNITY_M15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_REF_TO_COMMUNITY_M15to19.Location = New System.Drawing.Point(654, 137)
        Me.GBV_REF_TO_COMMUNITY_M15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_REF_TO_COMMUNITY_M15to19.Name = "GBV_REF_TO_COMMUNITY_M15to19"
        Me.GBV_REF_TO_COMMUNITY_M15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_REF_TO_COMMUNITY_M15to19.TabIndex = 43
        '
        'GBV_REF_TO_COMMUNITY_M10to14
        '
        Me.GBV_REF_TO_COMMUNITY_M10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_REF_TO_COMMUNITY_M10to14.Location = New System.Drawing.Point(583, 137)
        Me.GBV_REF_TO_COMMUNITY_M10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_REF_TO_COMMUNITY_M10to14.Name = "GBV_REF_TO_COMMUNITY_M10to14"
        Me.GBV_REF_TO_COMMUNITY_M10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_REF_TO_COMMUNITY_M10to14.TabIndex = 42
        '
        'GBV_REF_TO_COMMUNITY_MLT10
        '
        Me.GBV_REF_TO_COMMUNITY_MLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_REF_TO_COMMUNITY_MLT10.Location = New System.Drawing.Point(512, 137)
        Me.GBV_REF_TO_COMMUNITY_MLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_REF_TO_COMMUNITY_MLT10.Name = "GBV_REF_TO_COMMUNITY_MLT10"
        Me.GBV_REF_TO_COMMUNITY_MLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_REF_TO_COMMUNITY_MLT10.TabIndex = 41
        '
        'GBV_TOTAL_CASES_RECEIVED_CARE_FGT50
        '
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_FGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_FGT50.Location = New System.Drawing.Point(1862, 104)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_FGT50.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_FGT50.Name = "GBV_TOTAL_CASES_RECEIVED_CARE_FGT50"
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_FGT50.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_FGT50.TabIndex = 40
        '
        'GBV_TOTAL_CASES_RECEIVED_CARE_F45to49
        '
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F45to49.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F45to49.Location = New System.Drawing.Point(1790, 104)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F45to49.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F45to49.Name = "GBV_TOTAL_CASES_RECEIVED_CARE_F45to49"
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F45to49.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F45to49.TabIndex = 39
        '
        'GBV_TOTAL_CASES_RECEIVED_CARE_F40to44
        '
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F40to44.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F40to44.Location = New System.Drawing.Point(1719, 104)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F40to44.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F40to44.Name = "GBV_TOTAL_CASES_RECEIVED_CARE_F40to44"
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F40to44.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F40to44.TabIndex = 38
        '
        'GBV_TOTAL_CASES_RECEIVED_CARE_F35to39
        '
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F35to39.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F35to39.Location = New System.Drawing.Point(1648, 104)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F35to39.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F35to39.Name = "GBV_TOTAL_CASES_RECEIVED_CARE_F35to39"
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F35to39.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F35to39.TabIndex = 37
        '
        'GBV_TOTAL_CASES_RECEIVED_CARE_F30to34
        '
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F30to34.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F30to34.Location = New System.Drawing.Point(1577, 104)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F30to34.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F30to34.Name = "GBV_TOTAL_CASES_RECEIVED_CARE_F30to34"
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F30to34.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F30to34.TabIndex = 36
        '
        'GBV_TOTAL_CASES_RECEIVED_CARE_F25to29
        '
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F25to29.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F25to29.Location = New System.Drawing.Point(1506, 104)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F25to29.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F25to29.Name = "GBV_TOTAL_CASES_RECEIVED_CARE_F25to29"
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F25to29.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F25to29.TabIndex = 35
        '
        'GBV_TOTAL_CASES_RECEIVED_CARE_F20to24
        '
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F20to24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F20to24.Location = New System.Drawing.Point(1435, 104)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F20to24.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F20to24.Name = "GBV_TOTAL_CASES_RECEIVED_CARE_F20to24"
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F20to24.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F20to24.TabIndex = 34
        '
        'GBV_TOTAL_CASES_RECEIVED_CARE_F15to19
        '
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F15to19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F15to19.Location = New System.Drawing.Point(1364, 104)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F15to19.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F15to19.Name = "GBV_TOTAL_CASES_RECEIVED_CARE_F15to19"
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F15to19.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F15to19.TabIndex = 33
        '
        'GBV_TOTAL_CASES_RECEIVED_CARE_F10to14
        '
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F10to14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F10to14.Location = New System.Drawing.Point(1293, 104)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F10to14.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F10to14.Name = "GBV_TOTAL_CASES_RECEIVED_CARE_F10to14"
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F10to14.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_F10to14.TabIndex = 32
        '
        'GBV_TOTAL_CASES_RECEIVED_CARE_FLT10
        '
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_FLT10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_FLT10.Location = New System.Drawing.Point(1222, 104)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_FLT10.Margin = New System.Windows.Forms.Padding(4)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_FLT10.Name = "GBV_TOTAL_CASES_RECEIVED_CARE_FLT10"
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_FLT10.Size = New System.Drawing.Size(49, 22)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_FLT10.TabIndex = 31
        '
        'GBV_TOTAL_CASES_RECEIVED_CARE_MGT50
        '
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_MGT50.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
        Me.GBV_TOTAL_CASES_RECEIVED_CARE_MGT50.Location = New System.Drawing.Point(1151, 104)
    End Sub


End Class
