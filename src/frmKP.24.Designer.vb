Partial Class frmKP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart29()
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M35to39.Location = New System.Drawing.Point(996, 1473)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M35to39.Name = "HTS_SELF_SexPartner_Reactive_Un_Assisted_M35to39"
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M35to39.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M35to39.TabIndex = 21445
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Un_Assisted_M30to34
        '
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M30to34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M30to34.Location = New System.Drawing.Point(855, 1473)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M30to34.Name = "HTS_SELF_SexPartner_Reactive_Un_Assisted_M30to34"
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M30to34.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M30to34.TabIndex = 21444
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Un_Assisted_M25to29
        '
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M25to29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M25to29.Location = New System.Drawing.Point(714, 1473)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M25to29.Name = "HTS_SELF_SexPartner_Reactive_Un_Assisted_M25to29"
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M25to29.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M25to29.TabIndex = 21443
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Un_Assisted_M20to24
        '
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M20to24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M20to24.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M20to24.Location = New System.Drawing.Point(573, 1473)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M20to24.Name = "HTS_SELF_SexPartner_Reactive_Un_Assisted_M20to24"
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M20to24.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M20to24.TabIndex = 21442
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Un_Assisted_M15to19
        '
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M15to19.Location = New System.Drawing.Point(432, 1473)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M15to19.Name = "HTS_SELF_SexPartner_Reactive_Un_Assisted_M15to19"
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M15to19.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M15to19.TabIndex = 21441
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Assisted_F50Plus
        '
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F50Plus.Location = New System.Drawing.Point(2688, 1402)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F50Plus.Name = "HTS_SELF_SexPartner_Reactive_Assisted_F50Plus"
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F50Plus.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F50Plus.TabIndex = 21440
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Assisted_F45to49
        '
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F45to49.Location = New System.Drawing.Point(2547, 1402)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F45to49.Name = "HTS_SELF_SexPartner_Reactive_Assisted_F45to49"
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F45to49.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F45to49.TabIndex = 21439
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Assisted_F40to44
        '
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F40to44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F40to44.Location = New System.Drawing.Point(2406, 1402)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F40to44.Name = "HTS_SELF_SexPartner_Reactive_Assisted_F40to44"
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F40to44.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F40to44.TabIndex = 21438
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Assisted_F35to39
        '
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F35to39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F35to39.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F35to39.Location = New System.Drawing.Point(2265, 1402)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F35to39.Name = "HTS_SELF_SexPartner_Reactive_Assisted_F35to39"
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F35to39.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F35to39.TabIndex = 21437
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Assisted_F30to34
        '
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F30to34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F30to34.Location = New System.Drawing.Point(2124, 1402)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F30to34.Name = "HTS_SELF_SexPartner_Reactive_Assisted_F30to34"
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F30to34.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F30to34.TabIndex = 21436
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Assisted_F25to29
        '
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F25to29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F25to29.Location = New System.Drawing.Point(1983, 1402)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F25to29.Name = "HTS_SELF_SexPartner_Reactive_Assisted_F25to29"
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F25to29.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F25to29.TabIndex = 21435
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Assisted_F20to24
        '
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F20to24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F20to24.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F20to24.Location = New System.Drawing.Point(1842, 1402)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F20to24.Name = "HTS_SELF_SexPartner_Reactive_Assisted_F20to24"
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F20to24.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F20to24.TabIndex = 21434
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Assisted_F15to19
        '
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F15to19.Location = New System.Drawing.Point(1701, 1402)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F15to19.Name = "HTS_SELF_SexPartner_Reactive_Assisted_F15to19"
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F15to19.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F15to19.TabIndex = 21433
        Me.HTS_SELF_SexPartner_Reactive_Assisted_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Assisted_M50Plus
        '
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M50Plus.Location = New System.Drawing.Point(1419, 1402)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M50Plus.Name = "HTS_SELF_SexPartner_Reactive_Assisted_M50Plus"
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M50Plus.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M50Plus.TabIndex = 21432
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Assisted_M45to49
        '
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M45to49.Location = New System.Drawing.Point(1278, 1402)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M45to49.Name = "HTS_SELF_SexPartner_Reactive_Assisted_M45to49"
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M45to49.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M45to49.TabIndex = 21431
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Assisted_M40to44
        '
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M40to44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M40to44.Location = New System.Drawing.Point(1137, 1402)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M40to44.Name = "HTS_SELF_SexPartner_Reactive_Assisted_M40to44"
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M40to44.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M40to44.TabIndex = 21430
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Assisted_M35to39
        '
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M35to39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M35to39.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M35to39.Location = New System.Drawing.Point(996, 1402)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M35to39.Name = "HTS_SELF_SexPartner_Reactive_Assisted_M35to39"
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M35to39.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M35to39.TabIndex = 21429
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Assisted_M30to34
        '
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M30to34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M30to34.Location = New System.Drawing.Point(855, 1402)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M30to34.Name = "HTS_SELF_SexPartner_Reactive_Assisted_M30to34"
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M30to34.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M30to34.TabIndex = 21428
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Assisted_M25to29
        '
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M25to29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M25to29.Location = New System.Drawing.Point(714, 1402)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M25to29.Name = "HTS_SELF_SexPartner_Reactive_Assisted_M25to29"
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M25to29.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M25to29.TabIndex = 21427
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Assisted_M20to24
        '
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M20to24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M20to24.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M20to24.Location = New System.Drawing.Point(573, 1402)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M20to24.Name = "HTS_SELF_SexPartner_Reactive_Assisted_M20to24"
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M20to24.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M20to24.TabIndex = 21426
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Assisted_M15to19
        '
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M15to19.Location = New System.Drawing.Point(432, 1402)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M15to19.Name = "HTS_SELF_SexPartner_Reactive_Assisted_M15to19"
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M15to19.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M15to19.TabIndex = 21425
        Me.HTS_SELF_SexPartner_Reactive_Assisted_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label251.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label251.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(185, 739)
        Me.Label251.Margin = New System.Windows.Forms.Padding(0)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(240, 69)
        Me.Label251.TabIndex = 0
        Me.Label251.Text = "Un-Assisted"
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HTS_SELF_Self_Reactive_Un_Assisted_F50Plus
        '
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F50Plus.Location = New System.Drawing.Point(2688, 1331)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F50Plus.Name = "HTS_SELF_Self_Reactive_Un_Assisted_F50Plus"
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F50Plus.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F50Plus.TabIndex = 21424
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Un_Assisted_F45to49
        '
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F45to49.Location = New System.Drawing.Point(2547, 1331)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F45to49.Name = "HTS_SELF_Self_Reactive_Un_Assisted_F45to49"
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F45to49.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F45to49.TabIndex = 21423
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Un_Assisted_F40to44
        '
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F40to44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F40to44.Location = New System.Drawing.Point(2406, 1331)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F40to44.Name = "HTS_SELF_Self_Reactive_Un_Assisted_F40to44"
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F40to44.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F40to44.TabIndex = 21422
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Un_Assisted_F35to39
        '
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F35to39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F35to39.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F35to39.Location = New System.Drawing.Point(2265, 1331)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F35to39.Name = "HTS_SELF_Self_Reactive_Un_Assisted_F35to39"
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F35to39.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F35to39.TabIndex = 21421
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Un_Assisted_F30to34
        '
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F30to34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F30to34.Location = New System.Drawing.Point(2124, 1331)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F30to34.Name = "HTS_SELF_Self_Reactive_Un_Assisted_F30to34"
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F30to34.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F30to34.TabIndex = 21420
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Un_Assisted_F25to29
        '
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F25to29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F25to29.Location = New System.Drawing.Point(1983, 1331)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F25to29.Name = "HTS_SELF_Self_Reactive_Un_Assisted_F25to29"
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F25to29.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F25to29.TabIndex = 21419
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Un_Assisted_F20to24
        '
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F20to24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F20to24.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F20to24.Location = New System.Drawing.Point(1842, 1331)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F20to24.Name = "HTS_SELF_Self_Reactive_Un_Assisted_F20to24"
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F20to24.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F20to24.TabIndex = 21418
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Un_Assisted_F15to19
        '
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F15to19.Location = New System.Drawing.Point(1701, 1331)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F15to19.Name = "HTS_SELF_Self_Reactive_Un_Assisted_F15to19"
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F15to19.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F15to19.TabIndex = 21417
        Me.HTS_SELF_Self_Reactive_Un_Assisted_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Un_Assisted_M50Plus
        '
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M50Plus.Location = New System.Drawing.Point(1419, 1331)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M50Plus.Name = "HTS_SELF_Self_Reactive_Un_Assisted_M50Plus"
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M50Plus.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M50Plus.TabIndex = 21416
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Un_Assisted_M45to49
        '
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M45to49.Location = New System.Drawing.Point(1278, 1331)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M45to49.Name = "HTS_SELF_Self_Reactive_Un_Assisted_M45to49"
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M45to49.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M45to49.TabIndex = 21415
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Un_Assisted_M40to44
        '
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M40to44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M40to44.Location = New System.Drawing.Point(1137, 1331)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M40to44.Name = "HTS_SELF_Self_Reactive_Un_Assisted_M40to44"
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M40to44.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M40to44.TabIndex = 21414
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Un_Assisted_M35to39
        '
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M35to39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M35to39.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M35to39.Location = New System.Drawing.Point(996, 1331)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M35to39.Name = "HTS_SELF_Self_Reactive_Un_Assisted_M35to39"
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M35to39.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M35to39.TabIndex = 21413
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Un_Assisted_M30to34
        '
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M30to34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M30to34.Location = New System.Drawing.Point(855, 1331)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M30to34.Name = "HTS_SELF_Self_Reactive_Un_Assisted_M30to34"
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M30to34.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M30to34.TabIndex = 21412
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Un_Assisted_M25to29
        '
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M25to29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M25to29.Location = New System.Drawing.Point(714, 1331)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M25to29.Name = "HTS_SELF_Self_Reactive_Un_Assisted_M25to29"
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M25to29.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M25to29.TabIndex = 21411
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Un_Assisted_M20to24
        '
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M20to24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M20to24.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M20to24.Location = New System.Drawing.Point(573, 1331)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M20to24.Name = "HTS_SELF_Self_Reactive_Un_Assisted_M20to24"
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M20to24.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M20to24.TabIndex = 21410
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Un_Assisted_M15to19
        '
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M15to19.Location = New System.Drawing.Point(432, 1331)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M15to19.Name = "HTS_SELF_Self_Reactive_Un_Assisted_M15to19"
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M15to19.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M15to19.TabIndex = 21409
        Me.HTS_SELF_Self_Reactive_Un_Assisted_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Assisted_F50Plus
        '
        Me.HTS_SELF_Self_Reactive_Assisted_F50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Assisted_F50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Assisted_F50Plus.Location = New System.Drawing.Point(2688, 1260)
        Me.HTS_SELF_Self_Reactive_Assisted_F50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Assisted_F50Plus.Name = "HTS_SELF_Self_Reactive_Assisted_F50Plus"
        Me.HTS_SELF_Self_Reactive_Assisted_F50Plus.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Assisted_F50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Assisted_F50Plus.TabIndex = 21408
        Me.HTS_SELF_Self_Reactive_Assisted_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Assisted_F45to49
        '
        Me.HTS_SELF_Self_Reactive_Assisted_F45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Assisted_F45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Assisted_F45to49.Location = New System.Drawing.Point(2547, 1260)
        Me.HTS_SELF_Self_Reactive_Assisted_F45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Assisted_F45to49.Name = "HTS_SELF_Self_Reactive_Assisted_F45to49"
        Me.HTS_SELF_Self_Reactive_Assisted_F45to49.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Assisted_F45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Assisted_F45to49.TabIndex = 21407
        Me.HTS_SELF_Self_Reactive_Assisted_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Assisted_F40to44
        '
        Me.HTS_SELF_Self_Reactive_Assisted_F40to44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Assisted_F40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Assisted_F40to44.Location = New System.Drawing.Point(2406, 1260)
        Me.HTS_SELF_Self_Reactive_Assisted_F40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Assisted_F40to44.Name = "HTS_SELF_Self_Reactive_Assisted_F40to44"
        Me.HTS_SELF_Self_Reactive_Assisted_F40to44.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Assisted_F40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Assisted_F40to44.TabIndex = 21406
        Me.HTS_SELF_Self_Reactive_Assisted_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Assisted_F35to39
        '
        Me.HTS_SELF_Self_Reactive_Assisted_F35to39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Assisted_F35to39.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Assisted_F35to39.Location = New System.Drawing.Point(2265, 1260)
        Me.HTS_SELF_Self_Reactive_Assisted_F35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Assisted_F35to39.Name = "HTS_SELF_Self_Reactive_Assisted_F35to39"
        Me.HTS_SELF_Self_Reactive_Assisted_F35to39.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Assisted_F35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Assisted_F35to39.TabIndex = 21405
        Me.HTS_SELF_Self_Reactive_Assisted_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Assisted_F30to34
        '
        Me.HTS_SELF_Self_Reactive_Assisted_F30to34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Assisted_F30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Assisted_F30to34.Location = New System.Drawing.Point(2124, 1260)
        Me.HTS_SELF_Self_Reactive_Assisted_F30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Assisted_F30to34.Name = "HTS_SELF_Self_Reactive_Assisted_F30to34"
        Me.HTS_SELF_Self_Reactive_Assisted_F30to34.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Assisted_F30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Assisted_F30to34.TabIndex = 21404
        Me.HTS_SELF_Self_Reactive_Assisted_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Assisted_F25to29
        '
        Me.HTS_SELF_Self_Reactive_Assisted_F25to29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Assisted_F25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Assisted_F25to29.Location = New System.Drawing.Point(1983, 1260)
        Me.HTS_SELF_Self_Reactive_Assisted_F25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Assisted_F25to29.Name = "HTS_SELF_Self_Reactive_Assisted_F25to29"
        Me.HTS_SELF_Self_Reactive_Assisted_F25to29.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Assisted_F25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Assisted_F25to29.TabIndex = 21403
        Me.HTS_SELF_Self_Reactive_Assisted_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Assisted_F20to24
        '
        Me.HTS_SELF_Self_Reactive_Assisted_F20to24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Assisted_F20to24.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Assisted_F20to24.Location = New System.Drawing.Point(1842, 1260)
        Me.HTS_SELF_Self_Reactive_Assisted_F20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Assisted_F20to24.Name = "HTS_SELF_Self_Reactive_Assisted_F20to24"
        Me.HTS_SELF_Self_Reactive_Assisted_F20to24.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Assisted_F20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Assisted_F20to24.TabIndex = 21402
        Me.HTS_SELF_Self_Reactive_Assisted_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Assisted_F15to19
        '
        Me.HTS_SELF_Self_Reactive_Assisted_F15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Assisted_F15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Assisted_F15to19.Location = New System.Drawing.Point(1701, 1260)
        Me.HTS_SELF_Self_Reactive_Assisted_F15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Assisted_F15to19.Name = "HTS_SELF_Self_Reactive_Assisted_F15to19"
        Me.HTS_SELF_Self_Reactive_Assisted_F15to19.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Assisted_F15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Assisted_F15to19.TabIndex = 21401
        Me.HTS_SELF_Self_Reactive_Assisted_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Assisted_M50Plus
        '
        Me.HTS_SELF_Self_Reactive_Assisted_M50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Assisted_M50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Assisted_M50Plus.Location = New System.Drawing.Point(1419, 1260)
        Me.HTS_SELF_Self_Reactive_Assisted_M50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Assisted_M50Plus.Name = "HTS_SELF_Self_Reactive_Assisted_M50Plus"
        Me.HTS_SELF_Self_Reactive_Assisted_M50Plus.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Assisted_M50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Assisted_M50Plus.TabIndex = 21400
        Me.HTS_SELF_Self_Reactive_Assisted_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Assisted_M45to49
        '
        Me.HTS_SELF_Self_Reactive_Assisted_M45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Assisted_M45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Assisted_M45to49.Location = New System.Drawing.Point(1278, 1260)
        Me.HTS_SELF_Self_Reactive_Assisted_M45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Assisted_M45to49.Name = "HTS_SELF_Self_Reactive_Assisted_M45to49"
        Me.HTS_SELF_Self_Reactive_Assisted_M45to49.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Assisted_M45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Assisted_M45to49.TabIndex = 21399
        Me.HTS_SELF_Self_Reactive_Assisted_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Assisted_M40to44
        '
        Me.HTS_SELF_Self_Reactive_Assisted_M40to44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Assisted_M40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Assisted_M40to44.Location = New System.Drawing.Point(1137, 1260)
        Me.HTS_SELF_Self_Reactive_Assisted_M40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Assisted_M40to44.Name = "HTS_SELF_Self_Reactive_Assisted_M40to44"
        Me.HTS_SELF_Self_Reactive_Assisted_M40to44.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Assisted_M40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Assisted_M40to44.TabIndex = 21398
        Me.HTS_SELF_Self_Reactive_Assisted_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Assisted_M35to39
        '
        Me.HTS_SELF_Self_Reactive_Assisted_M35to39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Assisted_M35to39.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Assisted_M35to39.Location = New System.Drawing.Point(996, 1260)
        Me.HTS_SELF_Self_Reactive_Assisted_M35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Assisted_M35to39.Name = "HTS_SELF_Self_Reactive_Assisted_M35to39"
        Me.HTS_SELF_Self_Reactive_Assisted_M35to39.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Assisted_M35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Assisted_M35to39.TabIndex = 21397
        Me.HTS_SELF_Self_Reactive_Assisted_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Assisted_M30to34
        '
        Me.HTS_SELF_Self_Reactive_Assisted_M30to34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Assisted_M30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Assisted_M30to34.Location = New System.Drawing.Point(855, 1260)
        Me.HTS_SELF_Self_Reactive_Assisted_M30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Assisted_M30to34.Name = "HTS_SELF_Self_Reactive_Assisted_M30to34"
        Me.HTS_SELF_Self_Reactive_Assisted_M30to34.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Assisted_M30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Assisted_M30to34.TabIndex = 21396
        Me.HTS_SELF_Self_Reactive_Assisted_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Assisted_M25to29
        '
        Me.HTS_SELF_Self_Reactive_Assisted_M25to29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Assisted_M25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Assisted_M25to29.Location = New System.Drawing.Point(714, 1260)
        Me.HTS_SELF_Self_Reactive_Assisted_M25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Assisted_M25to29.Name = "HTS_SELF_Self_Reactive_Assisted_M25to29"
        Me.HTS_SELF_Self_Reactive_Assisted_M25to29.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Assisted_M25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Assisted_M25to29.TabIndex = 21395
        Me.HTS_SELF_Self_Reactive_Assisted_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Assisted_M20to24
        '
        Me.HTS_SELF_Self_Reactive_Assisted_M20to24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Assisted_M20to24.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Assisted_M20to24.Location = New System.Drawing.Point(573, 1260)
        Me.HTS_SELF_Self_Reactive_Assisted_M20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Assisted_M20to24.Name = "HTS_SELF_Self_Reactive_Assisted_M20to24"
        Me.HTS_SELF_Self_Reactive_Assisted_M20to24.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Assisted_M20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Assisted_M20to24.TabIndex = 21394
        Me.HTS_SELF_Self_Reactive_Assisted_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_Reactive_Assisted_M15to19
        '
        Me.HTS_SELF_Self_Reactive_Assisted_M15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_Reactive_Assisted_M15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_Reactive_Assisted_M15to19.Location = New System.Drawing.Point(432, 1260)
        Me.HTS_SELF_Self_Reactive_Assisted_M15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_Reactive_Assisted_M15to19.Name = "HTS_SELF_Self_Reactive_Assisted_M15to19"
        Me.HTS_SELF_Self_Reactive_Assisted_M15to19.ReadOnly = True
        Me.HTS_SELF_Self_Reactive_Assisted_M15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_Reactive_Assisted_M15to19.TabIndex = 21393
        Me.HTS_SELF_Self_Reactive_Assisted_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label254.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label254.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.Location = New System.Drawing.Point(185, 668)
        Me.Label254.Margin = New System.Windows.Forms.Padding(0)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(240, 69)
        Me.Label254.TabIndex = 0
        Me.Label254.Text = "Assisted"
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label255.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub


End Class
