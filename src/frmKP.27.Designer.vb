Partial Class frmKP
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart32()
        '
        'HTS_SELF_Self_ResultReturned_Assisted_F20to24
        '
        Me.HTS_SELF_Self_ResultReturned_Assisted_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Assisted_F15to19
        '
        Me.HTS_SELF_Self_ResultReturned_Assisted_F15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Assisted_F15to19.Location = New System.Drawing.Point(1701, 675)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F15to19.Name = "HTS_SELF_Self_ResultReturned_Assisted_F15to19"
        Me.HTS_SELF_Self_ResultReturned_Assisted_F15to19.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Assisted_F15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F15to19.TabIndex = 21305
        Me.HTS_SELF_Self_ResultReturned_Assisted_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Assisted_M50Plus
        '
        Me.HTS_SELF_Self_ResultReturned_Assisted_M50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Assisted_M50Plus.Location = New System.Drawing.Point(1419, 675)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M50Plus.Name = "HTS_SELF_Self_ResultReturned_Assisted_M50Plus"
        Me.HTS_SELF_Self_ResultReturned_Assisted_M50Plus.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Assisted_M50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M50Plus.TabIndex = 21304
        Me.HTS_SELF_Self_ResultReturned_Assisted_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Assisted_M45to49
        '
        Me.HTS_SELF_Self_ResultReturned_Assisted_M45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Assisted_M45to49.Location = New System.Drawing.Point(1278, 675)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M45to49.Name = "HTS_SELF_Self_ResultReturned_Assisted_M45to49"
        Me.HTS_SELF_Self_ResultReturned_Assisted_M45to49.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Assisted_M45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M45to49.TabIndex = 21303
        Me.HTS_SELF_Self_ResultReturned_Assisted_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Assisted_M40to44
        '
        Me.HTS_SELF_Self_ResultReturned_Assisted_M40to44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Assisted_M40to44.Location = New System.Drawing.Point(1137, 675)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M40to44.Name = "HTS_SELF_Self_ResultReturned_Assisted_M40to44"
        Me.HTS_SELF_Self_ResultReturned_Assisted_M40to44.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Assisted_M40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M40to44.TabIndex = 21302
        Me.HTS_SELF_Self_ResultReturned_Assisted_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Assisted_M35to39
        '
        Me.HTS_SELF_Self_ResultReturned_Assisted_M35to39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M35to39.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Assisted_M35to39.Location = New System.Drawing.Point(996, 675)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M35to39.Name = "HTS_SELF_Self_ResultReturned_Assisted_M35to39"
        Me.HTS_SELF_Self_ResultReturned_Assisted_M35to39.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Assisted_M35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M35to39.TabIndex = 21301
        Me.HTS_SELF_Self_ResultReturned_Assisted_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Assisted_M30to34
        '
        Me.HTS_SELF_Self_ResultReturned_Assisted_M30to34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Assisted_M30to34.Location = New System.Drawing.Point(855, 675)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M30to34.Name = "HTS_SELF_Self_ResultReturned_Assisted_M30to34"
        Me.HTS_SELF_Self_ResultReturned_Assisted_M30to34.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Assisted_M30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M30to34.TabIndex = 21300
        Me.HTS_SELF_Self_ResultReturned_Assisted_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Assisted_M25to29
        '
        Me.HTS_SELF_Self_ResultReturned_Assisted_M25to29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Assisted_M25to29.Location = New System.Drawing.Point(714, 675)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M25to29.Name = "HTS_SELF_Self_ResultReturned_Assisted_M25to29"
        Me.HTS_SELF_Self_ResultReturned_Assisted_M25to29.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Assisted_M25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M25to29.TabIndex = 21299
        Me.HTS_SELF_Self_ResultReturned_Assisted_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Assisted_M20to24
        '
        Me.HTS_SELF_Self_ResultReturned_Assisted_M20to24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M20to24.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Assisted_M20to24.Location = New System.Drawing.Point(573, 675)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M20to24.Name = "HTS_SELF_Self_ResultReturned_Assisted_M20to24"
        Me.HTS_SELF_Self_ResultReturned_Assisted_M20to24.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Assisted_M20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M20to24.TabIndex = 21298
        Me.HTS_SELF_Self_ResultReturned_Assisted_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Assisted_M15to19
        '
        Me.HTS_SELF_Self_ResultReturned_Assisted_M15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Assisted_M15to19.Location = New System.Drawing.Point(432, 675)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M15to19.Name = "HTS_SELF_Self_ResultReturned_Assisted_M15to19"
        Me.HTS_SELF_Self_ResultReturned_Assisted_M15to19.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Assisted_M15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Assisted_M15to19.TabIndex = 21297
        Me.HTS_SELF_Self_ResultReturned_Assisted_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Un_Assisted_F50Plus
        '
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F50Plus.Location = New System.Drawing.Point(2688, 533)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F50Plus.Name = "HTS_SELF_Other_KitsDistributed_Un_Assisted_F50Plus"
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F50Plus.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F50Plus.TabIndex = 21296
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Un_Assisted_F45to49
        '
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F45to49.Location = New System.Drawing.Point(2547, 533)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F45to49.Name = "HTS_SELF_Other_KitsDistributed_Un_Assisted_F45to49"
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F45to49.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F45to49.TabIndex = 21295
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Un_Assisted_F40to44
        '
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F40to44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F40to44.Location = New System.Drawing.Point(2406, 533)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F40to44.Name = "HTS_SELF_Other_KitsDistributed_Un_Assisted_F40to44"
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F40to44.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F40to44.TabIndex = 21294
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Un_Assisted_F35to39
        '
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F35to39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F35to39.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F35to39.Location = New System.Drawing.Point(2265, 533)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F35to39.Name = "HTS_SELF_Other_KitsDistributed_Un_Assisted_F35to39"
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F35to39.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F35to39.TabIndex = 21293
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Un_Assisted_F30to34
        '
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F30to34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F30to34.Location = New System.Drawing.Point(2124, 533)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F30to34.Name = "HTS_SELF_Other_KitsDistributed_Un_Assisted_F30to34"
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F30to34.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F30to34.TabIndex = 21292
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Un_Assisted_F25to29
        '
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F25to29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F25to29.Location = New System.Drawing.Point(1983, 533)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F25to29.Name = "HTS_SELF_Other_KitsDistributed_Un_Assisted_F25to29"
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F25to29.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F25to29.TabIndex = 21291
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Un_Assisted_F20to24
        '
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F20to24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F20to24.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F20to24.Location = New System.Drawing.Point(1842, 533)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F20to24.Name = "HTS_SELF_Other_KitsDistributed_Un_Assisted_F20to24"
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F20to24.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F20to24.TabIndex = 21290
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Un_Assisted_F15to19
        '
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F15to19.Location = New System.Drawing.Point(1701, 533)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F15to19.Name = "HTS_SELF_Other_KitsDistributed_Un_Assisted_F15to19"
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F15to19.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F15to19.TabIndex = 21289
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Un_Assisted_M50Plus
        '
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M50Plus.Location = New System.Drawing.Point(1419, 533)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M50Plus.Name = "HTS_SELF_Other_KitsDistributed_Un_Assisted_M50Plus"
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M50Plus.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M50Plus.TabIndex = 21288
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Un_Assisted_M45to49
        '
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M45to49.Location = New System.Drawing.Point(1278, 533)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M45to49.Name = "HTS_SELF_Other_KitsDistributed_Un_Assisted_M45to49"
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M45to49.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M45to49.TabIndex = 21287
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Un_Assisted_M40to44
        '
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M40to44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M40to44.Location = New System.Drawing.Point(1137, 533)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M40to44.Name = "HTS_SELF_Other_KitsDistributed_Un_Assisted_M40to44"
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M40to44.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M40to44.TabIndex = 21286
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Un_Assisted_M35to39
        '
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M35to39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M35to39.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M35to39.Location = New System.Drawing.Point(996, 533)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M35to39.Name = "HTS_SELF_Other_KitsDistributed_Un_Assisted_M35to39"
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M35to39.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M35to39.TabIndex = 21285
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Un_Assisted_M30to34
        '
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M30to34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M30to34.Location = New System.Drawing.Point(855, 533)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M30to34.Name = "HTS_SELF_Other_KitsDistributed_Un_Assisted_M30to34"
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M30to34.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M30to34.TabIndex = 21284
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Un_Assisted_M25to29
        '
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M25to29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M25to29.Location = New System.Drawing.Point(714, 533)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M25to29.Name = "HTS_SELF_Other_KitsDistributed_Un_Assisted_M25to29"
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M25to29.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M25to29.TabIndex = 21283
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Un_Assisted_M20to24
        '
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M20to24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M20to24.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M20to24.Location = New System.Drawing.Point(573, 533)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M20to24.Name = "HTS_SELF_Other_KitsDistributed_Un_Assisted_M20to24"
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M20to24.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M20to24.TabIndex = 21282
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Un_Assisted_M15to19
        '
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M15to19.Location = New System.Drawing.Point(432, 533)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M15to19.Name = "HTS_SELF_Other_KitsDistributed_Un_Assisted_M15to19"
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M15to19.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M15to19.TabIndex = 21281
        Me.HTS_SELF_Other_KitsDistributed_Un_Assisted_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Assisted_F50Plus
        '
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F50Plus.Location = New System.Drawing.Point(2688, 462)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F50Plus.Name = "HTS_SELF_Other_KitsDistributed_Assisted_F50Plus"
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F50Plus.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F50Plus.TabIndex = 21280
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Assisted_F45to49
        '
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F45to49.Location = New System.Drawing.Point(2547, 462)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F45to49.Name = "HTS_SELF_Other_KitsDistributed_Assisted_F45to49"
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F45to49.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F45to49.TabIndex = 21279
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Assisted_F40to44
        '
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F40to44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F40to44.Location = New System.Drawing.Point(2406, 462)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F40to44.Name = "HTS_SELF_Other_KitsDistributed_Assisted_F40to44"
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F40to44.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F40to44.TabIndex = 21278
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Assisted_F35to39
        '
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F35to39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F35to39.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F35to39.Location = New System.Drawing.Point(2265, 462)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F35to39.Name = "HTS_SELF_Other_KitsDistributed_Assisted_F35to39"
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F35to39.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F35to39.TabIndex = 21277
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Assisted_F30to34
        '
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F30to34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F30to34.Location = New System.Drawing.Point(2124, 462)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F30to34.Name = "HTS_SELF_Other_KitsDistributed_Assisted_F30to34"
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F30to34.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F30to34.TabIndex = 21276
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Assisted_F25to29
        '
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F25to29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F25to29.Location = New System.Drawing.Point(1983, 462)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F25to29.Name = "HTS_SELF_Other_KitsDistributed_Assisted_F25to29"
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F25to29.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F25to29.TabIndex = 21275
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Assisted_F20to24
        '
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F20to24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F20to24.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F20to24.Location = New System.Drawing.Point(1842, 462)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F20to24.Name = "HTS_SELF_Other_KitsDistributed_Assisted_F20to24"
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F20to24.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F20to24.TabIndex = 21274
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Assisted_F15to19
        '
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F15to19.Location = New System.Drawing.Point(1701, 462)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F15to19.Name = "HTS_SELF_Other_KitsDistributed_Assisted_F15to19"
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F15to19.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F15to19.TabIndex = 21273
        Me.HTS_SELF_Other_KitsDistributed_Assisted_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Assisted_M50Plus
        '
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M50Plus.Location = New System.Drawing.Point(1419, 462)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M50Plus.Name = "HTS_SELF_Other_KitsDistributed_Assisted_M50Plus"
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M50Plus.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M50Plus.TabIndex = 21272
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Assisted_M45to49
        '
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M45to49.Location = New System.Drawing.Point(1278, 462)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M45to49.Name = "HTS_SELF_Other_KitsDistributed_Assisted_M45to49"
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M45to49.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M45to49.TabIndex = 21271
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Assisted_M40to44
        '
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M40to44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M40to44.Location = New System.Drawing.Point(1137, 462)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M40to44.Name = "HTS_SELF_Other_KitsDistributed_Assisted_M40to44"
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M40to44.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M40to44.TabIndex = 21270
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Assisted_M35to39
        '
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M35to39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M35to39.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M35to39.Location = New System.Drawing.Point(996, 462)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M35to39.Name = "HTS_SELF_Other_KitsDistributed_Assisted_M35to39"
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M35to39.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M35to39.TabIndex = 21269
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Assisted_M30to34
        '
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M30to34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M30to34.Location = New System.Drawing.Point(855, 462)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M30to34.Name = "HTS_SELF_Other_KitsDistributed_Assisted_M30to34"
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M30to34.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M30to34.TabIndex = 21268
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Assisted_M25to29
        '
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M25to29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M25to29.Location = New System.Drawing.Point(714, 462)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M25to29.Name = "HTS_SELF_Other_KitsDistributed_Assisted_M25to29"
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M25to29.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M25to29.TabIndex = 21267
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Assisted_M20to24
        '
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M20to24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M20to24.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M20to24.Location = New System.Drawing.Point(573, 462)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M20to24.Name = "HTS_SELF_Other_KitsDistributed_Assisted_M20to24"
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M20to24.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M20to24.TabIndex = 21266
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_KitsDistributed_Assisted_M15to19
        '
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M15to19.Location = New System.Drawing.Point(432, 462)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M15to19.Name = "HTS_SELF_Other_KitsDistributed_Assisted_M15to19"
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M15to19.ReadOnly = True
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M15to19.TabIndex = 21265
        Me.HTS_SELF_Other_KitsDistributed_Assisted_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F50Plus
        '
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F50Plus.Location = New System.Drawing.Point(2688, 391)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F50Plus.Name = "HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F50Plus"
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F50Plus.ReadOnly = True
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F50Plus.TabIndex = 21264
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F45to49
        '
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F45to49.Location = New System.Drawing.Point(2547, 391)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F45to49.Name = "HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F45to49"
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F45to49.ReadOnly = True
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F45to49.TabIndex = 21263
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F40to44
        '
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F40to44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F40to44.Location = New System.Drawing.Point(2406, 391)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F40to44.Name = "HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F40to44"
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F40to44.ReadOnly = True
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F40to44.TabIndex = 21262
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F35to39
        '
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F35to39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F35to39.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F35to39.Location = New System.Drawing.Point(2265, 391)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F35to39.Name = "HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F35to39"
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F35to39.ReadOnly = True
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F35to39.TabIndex = 21261
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F30to34
        '
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F30to34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F30to34.Location = New System.Drawing.Point(2124, 391)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F30to34.Name = "HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F30to34"
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F30to34.ReadOnly = True
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F30to34.TabIndex = 21260
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F25to29
        '
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F25to29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F25to29.Location = New System.Drawing.Point(1983, 391)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F25to29.Name = "HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F25to29"
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F25to29.ReadOnly = True
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F25to29.TabIndex = 21259
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F20to24
        '
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F20to24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F20to24.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F20to24.Location = New System.Drawing.Point(1842, 391)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F20to24.Name = "HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F20to24"
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F20to24.ReadOnly = True
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F20to24.TabIndex = 21258
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F15to19
        '
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F15to19.Location = New System.Drawing.Point(1701, 391)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F15to19.Name = "HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F15to19"
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F15to19.ReadOnly = True
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F15to19.TabIndex = 21257
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M50Plus
        '
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M50Plus.Location = New System.Drawing.Point(1419, 391)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M50Plus.Name = "HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M50Plus"
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M50Plus.ReadOnly = True
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M50Plus.TabIndex = 21256
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M45to49
        '
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M45to49.Location = New System.Drawing.Point(1278, 391)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M45to49.Name = "HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M45to49"
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M45to49.ReadOnly = True
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M45to49.TabIndex = 21255
    End Sub

End Class
