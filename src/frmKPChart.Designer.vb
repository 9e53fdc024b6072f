Partial Class frmKP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        Me.PrEP_CT_Negative_F15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Negative_F15to19.Location = New System.Drawing.Point(1323, 2232)
        Me.PrEP_CT_Negative_F15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Negative_F15to19.Name = "PrEP_CT_Negative_F15to19"
        Me.PrEP_CT_Negative_F15to19.ReadOnly = True
        Me.PrEP_CT_Negative_F15to19.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Negative_F15to19.TabIndex = 22673
        Me.PrEP_CT_Negative_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Negative_M50Plus
        '
        Me.PrEP_CT_Negative_M50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Negative_M50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Negative_M50Plus.Location = New System.Drawing.Point(2457, 2151)
        Me.PrEP_CT_Negative_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Negative_M50Plus.Name = "PrEP_CT_Negative_M50Plus"
        Me.PrEP_CT_Negative_M50Plus.ReadOnly = True
        Me.PrEP_CT_Negative_M50Plus.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Negative_M50Plus.TabIndex = 22672
        Me.PrEP_CT_Negative_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Negative_M45to49
        '
        Me.PrEP_CT_Negative_M45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Negative_M45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Negative_M45to49.Location = New System.Drawing.Point(2295, 2151)
        Me.PrEP_CT_Negative_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Negative_M45to49.Name = "PrEP_CT_Negative_M45to49"
        Me.PrEP_CT_Negative_M45to49.ReadOnly = True
        Me.PrEP_CT_Negative_M45to49.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Negative_M45to49.TabIndex = 22671
        Me.PrEP_CT_Negative_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Negative_M40to44
        '
        Me.PrEP_CT_Negative_M40to44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Negative_M40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Negative_M40to44.Location = New System.Drawing.Point(2133, 2151)
        Me.PrEP_CT_Negative_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Negative_M40to44.Name = "PrEP_CT_Negative_M40to44"
        Me.PrEP_CT_Negative_M40to44.ReadOnly = True
        Me.PrEP_CT_Negative_M40to44.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Negative_M40to44.TabIndex = 22670
        Me.PrEP_CT_Negative_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Negative_M35to39
        '
        Me.PrEP_CT_Negative_M35to39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Negative_M35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Negative_M35to39.Location = New System.Drawing.Point(1971, 2151)
        Me.PrEP_CT_Negative_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Negative_M35to39.Name = "PrEP_CT_Negative_M35to39"
        Me.PrEP_CT_Negative_M35to39.ReadOnly = True
        Me.PrEP_CT_Negative_M35to39.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Negative_M35to39.TabIndex = 22669
        Me.PrEP_CT_Negative_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Negative_M30to34
        '
        Me.PrEP_CT_Negative_M30to34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Negative_M30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Negative_M30to34.Location = New System.Drawing.Point(1809, 2151)
        Me.PrEP_CT_Negative_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Negative_M30to34.Name = "PrEP_CT_Negative_M30to34"
        Me.PrEP_CT_Negative_M30to34.ReadOnly = True
        Me.PrEP_CT_Negative_M30to34.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Negative_M30to34.TabIndex = 22668
        Me.PrEP_CT_Negative_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Negative_M25to29
        '
        Me.PrEP_CT_Negative_M25to29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Negative_M25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Negative_M25to29.Location = New System.Drawing.Point(1647, 2151)
        Me.PrEP_CT_Negative_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Negative_M25to29.Name = "PrEP_CT_Negative_M25to29"
        Me.PrEP_CT_Negative_M25to29.ReadOnly = True
        Me.PrEP_CT_Negative_M25to29.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Negative_M25to29.TabIndex = 22667
        Me.PrEP_CT_Negative_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Negative_M20to24
        '
        Me.PrEP_CT_Negative_M20to24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Negative_M20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Negative_M20to24.Location = New System.Drawing.Point(1485, 2151)
        Me.PrEP_CT_Negative_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Negative_M20to24.Name = "PrEP_CT_Negative_M20to24"
        Me.PrEP_CT_Negative_M20to24.ReadOnly = True
        Me.PrEP_CT_Negative_M20to24.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Negative_M20to24.TabIndex = 22666
        Me.PrEP_CT_Negative_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_Negative_M15to19
        '
        Me.PrEP_CT_Negative_M15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Negative_M15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_CT_Negative_M15to19.Location = New System.Drawing.Point(1323, 2151)
        Me.PrEP_CT_Negative_M15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Negative_M15to19.Name = "PrEP_CT_Negative_M15to19"
        Me.PrEP_CT_Negative_M15to19.ReadOnly = True
        Me.PrEP_CT_Negative_M15to19.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_Negative_M15to19.TabIndex = 22665
        Me.PrEP_CT_Negative_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label344
        '
        Me.Label344.AutoSize = True
        Me.Label344.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label344.Location = New System.Drawing.Point(1019, 2387)
        Me.Label344.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(289, 79)
        Me.Label344.TabIndex = 21169
        Me.Label344.Text = "Female"
        Me.Label344.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label345
        '
        Me.Label345.AutoSize = True
        Me.Label345.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label345.Location = New System.Drawing.Point(1019, 2306)
        Me.Label345.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(289, 79)
        Me.Label345.TabIndex = 21170
        Me.Label345.Text = "Male"
        Me.Label345.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label346
        '
        Me.Label346.AutoSize = True
        Me.Label346.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label346.Location = New System.Drawing.Point(1019, 2225)
        Me.Label346.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(289, 79)
        Me.Label346.TabIndex = 21171
        Me.Label346.Text = "Female"
        Me.Label346.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label347
        '
        Me.Label347.AutoSize = True
        Me.Label347.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label347.Location = New System.Drawing.Point(1019, 2144)
        Me.Label347.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(289, 79)
        Me.Label347.TabIndex = 21172
        Me.Label347.Text = "Male"
        Me.Label347.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label351
        '
        Me.Label351.AutoSize = True
        Me.Label351.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label351.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label351.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label351.Location = New System.Drawing.Point(2611, 2)
        Me.Label351.Margin = New System.Windows.Forms.Padding(0)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(204, 86)
        Me.Label351.TabIndex = 251
        Me.Label351.Text = "Total"
        Me.Label351.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PrEP_CT_Total
        '
        Me.PrEP_CT_Total.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_Total.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_CT_Total.Location = New System.Drawing.Point(2619, 1665)
        Me.PrEP_CT_Total.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_Total.Name = "PrEP_CT_Total"
        Me.PrEP_CT_Total.Size = New System.Drawing.Size(188, 46)
        Me.PrEP_CT_Total.TabIndex = 4007
        Me.PrEP_CT_Total.TabStop = False
        Me.PrEP_CT_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_50Plus
        '
        Me.PrEP_CT_50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_50Plus.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_CT_50Plus.Location = New System.Drawing.Point(2457, 1665)
        Me.PrEP_CT_50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_50Plus.Name = "PrEP_CT_50Plus"
        Me.PrEP_CT_50Plus.ReadOnly = True
        Me.PrEP_CT_50Plus.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_50Plus.TabIndex = 21160
        Me.PrEP_CT_50Plus.TabStop = False
        Me.PrEP_CT_50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_45to49
        '
        Me.PrEP_CT_45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_45to49.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_CT_45to49.Location = New System.Drawing.Point(2295, 1665)
        Me.PrEP_CT_45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_45to49.Name = "PrEP_CT_45to49"
        Me.PrEP_CT_45to49.ReadOnly = True
        Me.PrEP_CT_45to49.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_45to49.TabIndex = 21159
        Me.PrEP_CT_45to49.TabStop = False
        Me.PrEP_CT_45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_40to44
        '
        Me.PrEP_CT_40to44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_40to44.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_CT_40to44.Location = New System.Drawing.Point(2133, 1665)
        Me.PrEP_CT_40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_40to44.Name = "PrEP_CT_40to44"
        Me.PrEP_CT_40to44.ReadOnly = True
        Me.PrEP_CT_40to44.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_40to44.TabIndex = 21158
        Me.PrEP_CT_40to44.TabStop = False
        Me.PrEP_CT_40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_35to39
        '
        Me.PrEP_CT_35to39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_35to39.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_CT_35to39.Location = New System.Drawing.Point(1971, 1665)
        Me.PrEP_CT_35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_35to39.Name = "PrEP_CT_35to39"
        Me.PrEP_CT_35to39.ReadOnly = True
        Me.PrEP_CT_35to39.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_35to39.TabIndex = 21157
        Me.PrEP_CT_35to39.TabStop = False
        Me.PrEP_CT_35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_30to34
        '
        Me.PrEP_CT_30to34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_30to34.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_CT_30to34.Location = New System.Drawing.Point(1809, 1665)
        Me.PrEP_CT_30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_30to34.Name = "PrEP_CT_30to34"
        Me.PrEP_CT_30to34.ReadOnly = True
        Me.PrEP_CT_30to34.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_30to34.TabIndex = 21156
        Me.PrEP_CT_30to34.TabStop = False
        Me.PrEP_CT_30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_25to29
        '
        Me.PrEP_CT_25to29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_25to29.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_CT_25to29.Location = New System.Drawing.Point(1647, 1665)
        Me.PrEP_CT_25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_25to29.Name = "PrEP_CT_25to29"
        Me.PrEP_CT_25to29.ReadOnly = True
        Me.PrEP_CT_25to29.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_25to29.TabIndex = 21155
        Me.PrEP_CT_25to29.TabStop = False
        Me.PrEP_CT_25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_CT_20to24
        '
        Me.PrEP_CT_20to24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_CT_20to24.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_CT_20to24.Location = New System.Drawing.Point(1485, 1665)
        Me.PrEP_CT_20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_CT_20to24.Name = "PrEP_CT_20to24"
        Me.PrEP_CT_20to24.ReadOnly = True
        Me.PrEP_CT_20to24.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_CT_20to24.TabIndex = 21154
        Me.PrEP_CT_20to24.TabStop = False
        Me.PrEP_CT_20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_OtherPrEP_FTotal
        '
        Me.PrEP_NEW_OtherPrEP_FTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_OtherPrEP_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_NEW_OtherPrEP_FTotal.Location = New System.Drawing.Point(2619, 1474)
        Me.PrEP_NEW_OtherPrEP_FTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_OtherPrEP_FTotal.Name = "PrEP_NEW_OtherPrEP_FTotal"
        Me.PrEP_NEW_OtherPrEP_FTotal.Size = New System.Drawing.Size(188, 46)
        Me.PrEP_NEW_OtherPrEP_FTotal.TabIndex = 3999
        Me.PrEP_NEW_OtherPrEP_FTotal.TabStop = False
        Me.PrEP_NEW_OtherPrEP_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_OtherPrEP_F50Plus
        '
        Me.PrEP_NEW_OtherPrEP_F50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_OtherPrEP_F50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_OtherPrEP_F50Plus.Location = New System.Drawing.Point(2457, 1474)
        Me.PrEP_NEW_OtherPrEP_F50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_OtherPrEP_F50Plus.Name = "PrEP_NEW_OtherPrEP_F50Plus"
        Me.PrEP_NEW_OtherPrEP_F50Plus.ReadOnly = True
        Me.PrEP_NEW_OtherPrEP_F50Plus.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_OtherPrEP_F50Plus.TabIndex = 22632
        Me.PrEP_NEW_OtherPrEP_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_OtherPrEP_F45to49
        '
        Me.PrEP_NEW_OtherPrEP_F45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_OtherPrEP_F45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_OtherPrEP_F45to49.Location = New System.Drawing.Point(2295, 1474)
        Me.PrEP_NEW_OtherPrEP_F45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_OtherPrEP_F45to49.Name = "PrEP_NEW_OtherPrEP_F45to49"
        Me.PrEP_NEW_OtherPrEP_F45to49.ReadOnly = True
        Me.PrEP_NEW_OtherPrEP_F45to49.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_OtherPrEP_F45to49.TabIndex = 22631
        Me.PrEP_NEW_OtherPrEP_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_OtherPrEP_F40to44
        '
        Me.PrEP_NEW_OtherPrEP_F40to44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_OtherPrEP_F40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_OtherPrEP_F40to44.Location = New System.Drawing.Point(2133, 1474)
        Me.PrEP_NEW_OtherPrEP_F40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_OtherPrEP_F40to44.Name = "PrEP_NEW_OtherPrEP_F40to44"
        Me.PrEP_NEW_OtherPrEP_F40to44.ReadOnly = True
        Me.PrEP_NEW_OtherPrEP_F40to44.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_OtherPrEP_F40to44.TabIndex = 22630
        Me.PrEP_NEW_OtherPrEP_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_OtherPrEP_F35to39
        '
        Me.PrEP_NEW_OtherPrEP_F35to39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_OtherPrEP_F35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_OtherPrEP_F35to39.Location = New System.Drawing.Point(1971, 1474)
        Me.PrEP_NEW_OtherPrEP_F35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_OtherPrEP_F35to39.Name = "PrEP_NEW_OtherPrEP_F35to39"
        Me.PrEP_NEW_OtherPrEP_F35to39.ReadOnly = True
        Me.PrEP_NEW_OtherPrEP_F35to39.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_OtherPrEP_F35to39.TabIndex = 22629
        Me.PrEP_NEW_OtherPrEP_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_OtherPrEP_F30to34
        '
        Me.PrEP_NEW_OtherPrEP_F30to34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_OtherPrEP_F30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_OtherPrEP_F30to34.Location = New System.Drawing.Point(1809, 1474)
        Me.PrEP_NEW_OtherPrEP_F30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_OtherPrEP_F30to34.Name = "PrEP_NEW_OtherPrEP_F30to34"
        Me.PrEP_NEW_OtherPrEP_F30to34.ReadOnly = True
        Me.PrEP_NEW_OtherPrEP_F30to34.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_OtherPrEP_F30to34.TabIndex = 22628
        Me.PrEP_NEW_OtherPrEP_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_OtherPrEP_M35to39
        '
        Me.PrEP_NEW_OtherPrEP_M35to39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_OtherPrEP_M35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_OtherPrEP_M35to39.Location = New System.Drawing.Point(1971, 1393)
        Me.PrEP_NEW_OtherPrEP_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_OtherPrEP_M35to39.Name = "PrEP_NEW_OtherPrEP_M35to39"
        Me.PrEP_NEW_OtherPrEP_M35to39.ReadOnly = True
        Me.PrEP_NEW_OtherPrEP_M35to39.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_OtherPrEP_M35to39.TabIndex = 22621
        Me.PrEP_NEW_OtherPrEP_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_OtherPrEP_M30to34
        '
        Me.PrEP_NEW_OtherPrEP_M30to34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_OtherPrEP_M30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_OtherPrEP_M30to34.Location = New System.Drawing.Point(1809, 1393)
        Me.PrEP_NEW_OtherPrEP_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_OtherPrEP_M30to34.Name = "PrEP_NEW_OtherPrEP_M30to34"
        Me.PrEP_NEW_OtherPrEP_M30to34.ReadOnly = True
        Me.PrEP_NEW_OtherPrEP_M30to34.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_OtherPrEP_M30to34.TabIndex = 22620
        Me.PrEP_NEW_OtherPrEP_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_OtherPrEP_M25to29
        '
        Me.PrEP_NEW_OtherPrEP_M25to29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_OtherPrEP_M25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_OtherPrEP_M25to29.Location = New System.Drawing.Point(1647, 1393)
        Me.PrEP_NEW_OtherPrEP_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_OtherPrEP_M25to29.Name = "PrEP_NEW_OtherPrEP_M25to29"
        Me.PrEP_NEW_OtherPrEP_M25to29.ReadOnly = True
        Me.PrEP_NEW_OtherPrEP_M25to29.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_OtherPrEP_M25to29.TabIndex = 22619
        Me.PrEP_NEW_OtherPrEP_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_Injectable_F40to44
        '
        Me.PrEP_NEW_Injectable_F40to44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_Injectable_F40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_Injectable_F40to44.Location = New System.Drawing.Point(2133, 1312)
        Me.PrEP_NEW_Injectable_F40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_Injectable_F40to44.Name = "PrEP_NEW_Injectable_F40to44"
        Me.PrEP_NEW_Injectable_F40to44.ReadOnly = True
        Me.PrEP_NEW_Injectable_F40to44.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_Injectable_F40to44.TabIndex = 22614
        Me.PrEP_NEW_Injectable_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_Injectable_F35to39
        '
        Me.PrEP_NEW_Injectable_F35to39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_Injectable_F35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_Injectable_F35to39.Location = New System.Drawing.Point(1971, 1312)
        Me.PrEP_NEW_Injectable_F35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_Injectable_F35to39.Name = "PrEP_NEW_Injectable_F35to39"
        Me.PrEP_NEW_Injectable_F35to39.ReadOnly = True
        Me.PrEP_NEW_Injectable_F35to39.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_Injectable_F35to39.TabIndex = 22613
        Me.PrEP_NEW_Injectable_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_Injectable_F25to29
        '
        Me.PrEP_NEW_Injectable_F25to29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_Injectable_F25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_Injectable_F25to29.Location = New System.Drawing.Point(1647, 1312)
        Me.PrEP_NEW_Injectable_F25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_Injectable_F25to29.Name = "PrEP_NEW_Injectable_F25to29"
        Me.PrEP_NEW_Injectable_F25to29.ReadOnly = True
        Me.PrEP_NEW_Injectable_F25to29.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_Injectable_F25to29.TabIndex = 22611
        Me.PrEP_NEW_Injectable_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_Injectable_F20to24
        '
        Me.PrEP_NEW_Injectable_F20to24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_Injectable_F20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_Injectable_F20to24.Location = New System.Drawing.Point(1485, 1312)
        Me.PrEP_NEW_Injectable_F20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_Injectable_F20to24.Name = "PrEP_NEW_Injectable_F20to24"
        Me.PrEP_NEW_Injectable_F20to24.ReadOnly = True
        Me.PrEP_NEW_Injectable_F20to24.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_Injectable_F20to24.TabIndex = 22610
        Me.PrEP_NEW_Injectable_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_Injectable_M35to39
        '
        Me.PrEP_NEW_Injectable_M35to39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_Injectable_M35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_Injectable_M35to39.Location = New System.Drawing.Point(1971, 1231)
        Me.PrEP_NEW_Injectable_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_Injectable_M35to39.Name = "PrEP_NEW_Injectable_M35to39"
        Me.PrEP_NEW_Injectable_M35to39.ReadOnly = True
        Me.PrEP_NEW_Injectable_M35to39.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_Injectable_M35to39.TabIndex = 22605
        Me.PrEP_NEW_Injectable_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_Oral_M15to19
        '
        Me.PrEP_NEW_Oral_M15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_Oral_M15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_Oral_M15to19.Location = New System.Drawing.Point(1323, 1069)
        Me.PrEP_NEW_Oral_M15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_Oral_M15to19.Name = "PrEP_NEW_Oral_M15to19"
        Me.PrEP_NEW_Oral_M15to19.ReadOnly = True
        Me.PrEP_NEW_Oral_M15to19.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_Oral_M15to19.TabIndex = 22585
        Me.PrEP_NEW_Oral_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_Facility_F15to19
        '
        Me.PrEP_NEW_Facility_F15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_Facility_F15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_Facility_F15to19.Location = New System.Drawing.Point(1323, 745)
        Me.PrEP_NEW_Facility_F15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_Facility_F15to19.Name = "PrEP_NEW_Facility_F15to19"
        Me.PrEP_NEW_Facility_F15to19.ReadOnly = True
        Me.PrEP_NEW_Facility_F15to19.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_Facility_F15to19.TabIndex = 22561
        Me.PrEP_NEW_Facility_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label352
        '
        Me.Label352.AutoSize = True
        Me.Label352.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label352.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label352.Location = New System.Drawing.Point(1022, 1224)
        Me.Label352.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(283, 79)
        Me.Label352.TabIndex = 316
        Me.Label352.Text = "Male"
        Me.Label352.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label353
        '
        Me.Label353.AutoSize = True
        Me.Label353.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label353.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label353.Location = New System.Drawing.Point(1022, 1143)
        Me.Label353.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(283, 79)
        Me.Label353.TabIndex = 313
        Me.Label353.Text = "Female"
        Me.Label353.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label356
        '
        Me.Label356.AutoSize = True
        Me.Label356.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label356.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label356.Location = New System.Drawing.Point(1022, 900)
        Me.Label356.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(283, 79)
        Me.Label356.TabIndex = 316
        Me.Label356.Text = "Female"
        Me.Label356.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label357
        '
        Me.Label357.AutoSize = True
        Me.Label357.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label357.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label357.Location = New System.Drawing.Point(1022, 819)
        Me.Label357.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(283, 79)
        Me.Label357.TabIndex = 312
        Me.Label357.Text = "Male"
        Me.Label357.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label358
        '
        Me.Label358.AutoSize = True
        Me.Label358.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label358.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label358.Location = New System.Drawing.Point(1014, 1467)
        Me.Label358.Margin = New System.Windows.Forms.Padding(0)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(299, 79)
        Me.Label358.TabIndex = 313
        Me.Label358.Text = "Female"
        Me.Label358.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label359
        '
        Me.Label359.AutoSize = True
        Me.Label359.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label359.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label359.Location = New System.Drawing.Point(1014, 1305)
        Me.Label359.Margin = New System.Windows.Forms.Padding(0)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(299, 79)
        Me.Label359.TabIndex = 314
        Me.Label359.Text = "Female"
        Me.Label359.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PrEP_NEW_Injectable_M30to34
        '
        Me.PrEP_NEW_Injectable_M30to34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_Injectable_M30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_Injectable_M30to34.Location = New System.Drawing.Point(1809, 1231)
        Me.PrEP_NEW_Injectable_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_Injectable_M30to34.Name = "PrEP_NEW_Injectable_M30to34"
        Me.PrEP_NEW_Injectable_M30to34.ReadOnly = True
        Me.PrEP_NEW_Injectable_M30to34.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_Injectable_M30to34.TabIndex = 22604
        Me.PrEP_NEW_Injectable_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_Injectable_M25to29
        '
        Me.PrEP_NEW_Injectable_M25to29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_Injectable_M25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_Injectable_M25to29.Location = New System.Drawing.Point(1647, 1231)
        Me.PrEP_NEW_Injectable_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_Injectable_M25to29.Name = "PrEP_NEW_Injectable_M25to29"
        Me.PrEP_NEW_Injectable_M25to29.ReadOnly = True
        Me.PrEP_NEW_Injectable_M25to29.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_Injectable_M25to29.TabIndex = 22603
        Me.PrEP_NEW_Injectable_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_OtherPrEP_F25to29
        '
        Me.PrEP_NEW_OtherPrEP_F25to29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_OtherPrEP_F25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_OtherPrEP_F25to29.Location = New System.Drawing.Point(1647, 1474)
        Me.PrEP_NEW_OtherPrEP_F25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_OtherPrEP_F25to29.Name = "PrEP_NEW_OtherPrEP_F25to29"
        Me.PrEP_NEW_OtherPrEP_F25to29.ReadOnly = True
        Me.PrEP_NEW_OtherPrEP_F25to29.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_OtherPrEP_F25to29.TabIndex = 22627
        Me.PrEP_NEW_OtherPrEP_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label360
        '
        Me.Label360.AutoSize = True
        Me.Label360.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label360.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label360.Location = New System.Drawing.Point(1014, 1386)
        Me.Label360.Margin = New System.Windows.Forms.Padding(0)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(299, 79)
        Me.Label360.TabIndex = 304
        Me.Label360.Text = "Male"
        Me.Label360.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PrEP_NEW_OtherPrEP_F20to24
        '
        Me.PrEP_NEW_OtherPrEP_F20to24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_OtherPrEP_F20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_OtherPrEP_F20to24.Location = New System.Drawing.Point(1485, 1474)
        Me.PrEP_NEW_OtherPrEP_F20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_OtherPrEP_F20to24.Name = "PrEP_NEW_OtherPrEP_F20to24"
        Me.PrEP_NEW_OtherPrEP_F20to24.ReadOnly = True
        Me.PrEP_NEW_OtherPrEP_F20to24.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_OtherPrEP_F20to24.TabIndex = 22626
        Me.PrEP_NEW_OtherPrEP_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_OtherPrEP_MTotal
        '
        Me.PrEP_NEW_OtherPrEP_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_OtherPrEP_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_NEW_OtherPrEP_MTotal.Location = New System.Drawing.Point(2619, 1393)
        Me.PrEP_NEW_OtherPrEP_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_OtherPrEP_MTotal.Name = "PrEP_NEW_OtherPrEP_MTotal"
        Me.PrEP_NEW_OtherPrEP_MTotal.Size = New System.Drawing.Size(188, 46)
        Me.PrEP_NEW_OtherPrEP_MTotal.TabIndex = 3978
        Me.PrEP_NEW_OtherPrEP_MTotal.TabStop = False
        Me.PrEP_NEW_OtherPrEP_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_OtherPrEP_M50Plus
        '
        Me.PrEP_NEW_OtherPrEP_M50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_OtherPrEP_M50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_OtherPrEP_M50Plus.Location = New System.Drawing.Point(2457, 1393)
        Me.PrEP_NEW_OtherPrEP_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_OtherPrEP_M50Plus.Name = "PrEP_NEW_OtherPrEP_M50Plus"
        Me.PrEP_NEW_OtherPrEP_M50Plus.ReadOnly = True
        Me.PrEP_NEW_OtherPrEP_M50Plus.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_OtherPrEP_M50Plus.TabIndex = 22624
        Me.PrEP_NEW_OtherPrEP_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_OtherPrEP_M45to49
        '
        Me.PrEP_NEW_OtherPrEP_M45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_OtherPrEP_M45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_OtherPrEP_M45to49.Location = New System.Drawing.Point(2295, 1393)
        Me.PrEP_NEW_OtherPrEP_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_OtherPrEP_M45to49.Name = "PrEP_NEW_OtherPrEP_M45to49"
        Me.PrEP_NEW_OtherPrEP_M45to49.ReadOnly = True
        Me.PrEP_NEW_OtherPrEP_M45to49.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_OtherPrEP_M45to49.TabIndex = 22623
        Me.PrEP_NEW_OtherPrEP_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_OtherPrEP_M40to44
        '
        Me.PrEP_NEW_OtherPrEP_M40to44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_OtherPrEP_M40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_OtherPrEP_M40to44.Location = New System.Drawing.Point(2133, 1393)
        Me.PrEP_NEW_OtherPrEP_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_OtherPrEP_M40to44.Name = "PrEP_NEW_OtherPrEP_M40to44"
        Me.PrEP_NEW_OtherPrEP_M40to44.ReadOnly = True
        Me.PrEP_NEW_OtherPrEP_M40to44.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_OtherPrEP_M40to44.TabIndex = 22622
        Me.PrEP_NEW_OtherPrEP_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_OtherPrEP_M20to24
        '
        Me.PrEP_NEW_OtherPrEP_M20to24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_OtherPrEP_M20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_OtherPrEP_M20to24.Location = New System.Drawing.Point(1485, 1393)
        Me.PrEP_NEW_OtherPrEP_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_OtherPrEP_M20to24.Name = "PrEP_NEW_OtherPrEP_M20to24"
        Me.PrEP_NEW_OtherPrEP_M20to24.ReadOnly = True
        Me.PrEP_NEW_OtherPrEP_M20to24.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_OtherPrEP_M20to24.TabIndex = 22618
        Me.PrEP_NEW_OtherPrEP_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_OtherPrEP_M15to19
        '
        Me.PrEP_NEW_OtherPrEP_M15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_OtherPrEP_M15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_OtherPrEP_M15to19.Location = New System.Drawing.Point(1323, 1393)
        Me.PrEP_NEW_OtherPrEP_M15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_OtherPrEP_M15to19.Name = "PrEP_NEW_OtherPrEP_M15to19"
        Me.PrEP_NEW_OtherPrEP_M15to19.ReadOnly = True
        Me.PrEP_NEW_OtherPrEP_M15to19.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_OtherPrEP_M15to19.TabIndex = 22617
        Me.PrEP_NEW_OtherPrEP_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_Injectable_FTotal
        '
        Me.PrEP_NEW_Injectable_FTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_Injectable_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_NEW_Injectable_FTotal.Location = New System.Drawing.Point(2619, 1312)
        Me.PrEP_NEW_Injectable_FTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_Injectable_FTotal.Name = "PrEP_NEW_Injectable_FTotal"
        Me.PrEP_NEW_Injectable_FTotal.Size = New System.Drawing.Size(188, 46)
        Me.PrEP_NEW_Injectable_FTotal.TabIndex = 3971
        Me.PrEP_NEW_Injectable_FTotal.TabStop = False
        Me.PrEP_NEW_Injectable_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_Injectable_F50Plus
        '
        Me.PrEP_NEW_Injectable_F50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_Injectable_F50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_Injectable_F50Plus.Location = New System.Drawing.Point(2457, 1312)
        Me.PrEP_NEW_Injectable_F50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_Injectable_F50Plus.Name = "PrEP_NEW_Injectable_F50Plus"
        Me.PrEP_NEW_Injectable_F50Plus.ReadOnly = True
        Me.PrEP_NEW_Injectable_F50Plus.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_Injectable_F50Plus.TabIndex = 22616
        Me.PrEP_NEW_Injectable_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_Injectable_F45to49
        '
        Me.PrEP_NEW_Injectable_F45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_Injectable_F45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_Injectable_F45to49.Location = New System.Drawing.Point(2295, 1312)
        Me.PrEP_NEW_Injectable_F45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_Injectable_F45to49.Name = "PrEP_NEW_Injectable_F45to49"
        Me.PrEP_NEW_Injectable_F45to49.ReadOnly = True
        Me.PrEP_NEW_Injectable_F45to49.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_Injectable_F45to49.TabIndex = 22615
        Me.PrEP_NEW_Injectable_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_Injectable_MTotal
        '
        Me.PrEP_NEW_Injectable_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_Injectable_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_NEW_Injectable_MTotal.Location = New System.Drawing.Point(2619, 1231)
        Me.PrEP_NEW_Injectable_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_Injectable_MTotal.Name = "PrEP_NEW_Injectable_MTotal"
        Me.PrEP_NEW_Injectable_MTotal.Size = New System.Drawing.Size(188, 46)
        Me.PrEP_NEW_Injectable_MTotal.TabIndex = 3968
        Me.PrEP_NEW_Injectable_MTotal.TabStop = False
        Me.PrEP_NEW_Injectable_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_Injectable_M50Plus
        '
        Me.PrEP_NEW_Injectable_M50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_Injectable_M50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_Injectable_M50Plus.Location = New System.Drawing.Point(2457, 1231)
        Me.PrEP_NEW_Injectable_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_Injectable_M50Plus.Name = "PrEP_NEW_Injectable_M50Plus"
        Me.PrEP_NEW_Injectable_M50Plus.ReadOnly = True
        Me.PrEP_NEW_Injectable_M50Plus.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_Injectable_M50Plus.TabIndex = 22608
        Me.PrEP_NEW_Injectable_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_Injectable_M45to49
        '
        Me.PrEP_NEW_Injectable_M45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_Injectable_M45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_Injectable_M45to49.Location = New System.Drawing.Point(2295, 1231)
        Me.PrEP_NEW_Injectable_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_Injectable_M45to49.Name = "PrEP_NEW_Injectable_M45to49"
        Me.PrEP_NEW_Injectable_M45to49.ReadOnly = True
        Me.PrEP_NEW_Injectable_M45to49.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_Injectable_M45to49.TabIndex = 22607
        Me.PrEP_NEW_Injectable_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_Injectable_M40to44
        '
        Me.PrEP_NEW_Injectable_M40to44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_Injectable_M40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_Injectable_M40to44.Location = New System.Drawing.Point(2133, 1231)
        Me.PrEP_NEW_Injectable_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_Injectable_M40to44.Name = "PrEP_NEW_Injectable_M40to44"
        Me.PrEP_NEW_Injectable_M40to44.ReadOnly = True
        Me.PrEP_NEW_Injectable_M40to44.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_Injectable_M40to44.TabIndex = 22606
        Me.PrEP_NEW_Injectable_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_Injectable_M20to24
        '
        Me.PrEP_NEW_Injectable_M20to24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_Injectable_M20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_Injectable_M20to24.Location = New System.Drawing.Point(1485, 1231)
        Me.PrEP_NEW_Injectable_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_Injectable_M20to24.Name = "PrEP_NEW_Injectable_M20to24"
        Me.PrEP_NEW_Injectable_M20to24.ReadOnly = True
        Me.PrEP_NEW_Injectable_M20to24.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_Injectable_M20to24.TabIndex = 22602
        Me.PrEP_NEW_Injectable_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_Oral_FTotal
        '
        Me.PrEP_NEW_Oral_FTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_Oral_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_NEW_Oral_FTotal.Location = New System.Drawing.Point(2619, 1150)
        Me.PrEP_NEW_Oral_FTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_Oral_FTotal.Name = "PrEP_NEW_Oral_FTotal"
        Me.PrEP_NEW_Oral_FTotal.Size = New System.Drawing.Size(188, 46)
        Me.PrEP_NEW_Oral_FTotal.TabIndex = 3963
        Me.PrEP_NEW_Oral_FTotal.TabStop = False
        Me.PrEP_NEW_Oral_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_Oral_F15to19
        '
        Me.PrEP_NEW_Oral_F15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_Oral_F15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PrEP_NEW_Oral_F15to19.Location = New System.Drawing.Point(1323, 1150)
        Me.PrEP_NEW_Oral_F15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_Oral_F15to19.Name = "PrEP_NEW_Oral_F15to19"
        Me.PrEP_NEW_Oral_F15to19.ReadOnly = True
        Me.PrEP_NEW_Oral_F15to19.Size = New System.Drawing.Size(144, 46)
        Me.PrEP_NEW_Oral_F15to19.TabIndex = 22593
        Me.PrEP_NEW_Oral_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_Oral_MTotal
        '
        Me.PrEP_NEW_Oral_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_Oral_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_NEW_Oral_MTotal.Location = New System.Drawing.Point(2619, 1069)
        Me.PrEP_NEW_Oral_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_Oral_MTotal.Name = "PrEP_NEW_Oral_MTotal"
        Me.PrEP_NEW_Oral_MTotal.Size = New System.Drawing.Size(188, 46)
        Me.PrEP_NEW_Oral_MTotal.TabIndex = 3961
        Me.PrEP_NEW_Oral_MTotal.TabStop = False
        Me.PrEP_NEW_Oral_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_PrEPType_Total
        '
        Me.PrEP_NEW_PrEPType_Total.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_PrEPType_Total.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_NEW_PrEPType_Total.Location = New System.Drawing.Point(2619, 988)
        Me.PrEP_NEW_PrEPType_Total.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_PrEPType_Total.Name = "PrEP_NEW_PrEPType_Total"
        Me.PrEP_NEW_PrEPType_Total.Size = New System.Drawing.Size(188, 46)
        Me.PrEP_NEW_PrEPType_Total.TabIndex = 3960
        Me.PrEP_NEW_PrEPType_Total.TabStop = False
        Me.PrEP_NEW_PrEPType_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_Community_FTotal
        '
        Me.PrEP_NEW_Community_FTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_Community_FTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_NEW_Community_FTotal.Location = New System.Drawing.Point(2619, 907)
        Me.PrEP_NEW_Community_FTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_Community_FTotal.Name = "PrEP_NEW_Community_FTotal"
        Me.PrEP_NEW_Community_FTotal.Size = New System.Drawing.Size(188, 46)
        Me.PrEP_NEW_Community_FTotal.TabIndex = 3959
        Me.PrEP_NEW_Community_FTotal.TabStop = False
        Me.PrEP_NEW_Community_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrEP_NEW_Community_MTotal
        '
        Me.PrEP_NEW_Community_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrEP_NEW_Community_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PrEP_NEW_Community_MTotal.Location = New System.Drawing.Point(2619, 826)
        Me.PrEP_NEW_Community_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PrEP_NEW_Community_MTotal.Name = "PrEP_NEW_Community_MTotal"
        Me.PrEP_NEW_Community_MTotal.Size = New System.Drawing.Size(188, 46)
        Me.PrEP_NEW_Community_MTotal.TabIndex = 3958
    End Sub

End Class
