Partial Class frmKP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart31()
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F20to24.Location = New System.Drawing.Point(1842, 888)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F20to24.Name = "HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F20to24"
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F20to24.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F20to24.TabIndex = 21354
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F15to19
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F15to19.Location = New System.Drawing.Point(1701, 888)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F15to19.Name = "HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F15to19"
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F15to19.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F15to19.TabIndex = 21353
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M50Plus
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M50Plus.Location = New System.Drawing.Point(1419, 888)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M50Plus.Name = "HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M50Plus"
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M50Plus.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M50Plus.TabIndex = 21352
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M45to49
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M45to49.Location = New System.Drawing.Point(1278, 888)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M45to49.Name = "HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M45to49"
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M45to49.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M45to49.TabIndex = 21351
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M40to44
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M40to44.Location = New System.Drawing.Point(1137, 888)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M40to44.Name = "HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M40to44"
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M40to44.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M40to44.TabIndex = 21350
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M35to39
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M35to39.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M35to39.Location = New System.Drawing.Point(996, 888)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M35to39.Name = "HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M35to39"
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M35to39.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M35to39.TabIndex = 21349
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M30to34
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M30to34.Location = New System.Drawing.Point(855, 888)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M30to34.Name = "HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M30to34"
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M30to34.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M30to34.TabIndex = 21348
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M25to29
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M25to29.Location = New System.Drawing.Point(714, 888)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M25to29.Name = "HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M25to29"
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M25to29.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M25to29.TabIndex = 21347
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M20to24
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M20to24.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M20to24.Location = New System.Drawing.Point(573, 888)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M20to24.Name = "HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M20to24"
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M20to24.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M20to24.TabIndex = 21346
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M15to19
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M15to19.Location = New System.Drawing.Point(432, 888)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M15to19.Name = "HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M15to19"
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M15to19.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M15to19.TabIndex = 21345
        Me.HTS_SELF_SexPartner_ResultReturned_Un_Assisted_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Assisted_F50Plus
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F50Plus.Location = New System.Drawing.Point(2688, 817)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F50Plus.Name = "HTS_SELF_SexPartner_ResultReturned_Assisted_F50Plus"
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F50Plus.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F50Plus.TabIndex = 21344
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Assisted_F45to49
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F45to49.Location = New System.Drawing.Point(2547, 817)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F45to49.Name = "HTS_SELF_SexPartner_ResultReturned_Assisted_F45to49"
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F45to49.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F45to49.TabIndex = 21343
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Assisted_F40to44
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F40to44.Location = New System.Drawing.Point(2406, 817)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F40to44.Name = "HTS_SELF_SexPartner_ResultReturned_Assisted_F40to44"
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F40to44.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F40to44.TabIndex = 21342
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Assisted_F35to39
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F35to39.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F35to39.Location = New System.Drawing.Point(2265, 817)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F35to39.Name = "HTS_SELF_SexPartner_ResultReturned_Assisted_F35to39"
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F35to39.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F35to39.TabIndex = 21341
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Assisted_F30to34
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F30to34.Location = New System.Drawing.Point(2124, 817)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F30to34.Name = "HTS_SELF_SexPartner_ResultReturned_Assisted_F30to34"
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F30to34.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F30to34.TabIndex = 21340
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Assisted_F25to29
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F25to29.Location = New System.Drawing.Point(1983, 817)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F25to29.Name = "HTS_SELF_SexPartner_ResultReturned_Assisted_F25to29"
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F25to29.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F25to29.TabIndex = 21339
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Assisted_F20to24
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F20to24.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F20to24.Location = New System.Drawing.Point(1842, 817)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F20to24.Name = "HTS_SELF_SexPartner_ResultReturned_Assisted_F20to24"
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F20to24.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F20to24.TabIndex = 21338
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Assisted_F15to19
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F15to19.Location = New System.Drawing.Point(1701, 817)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F15to19.Name = "HTS_SELF_SexPartner_ResultReturned_Assisted_F15to19"
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F15to19.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F15to19.TabIndex = 21337
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Assisted_M50Plus
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M50Plus.Location = New System.Drawing.Point(1419, 817)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M50Plus.Name = "HTS_SELF_SexPartner_ResultReturned_Assisted_M50Plus"
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M50Plus.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M50Plus.TabIndex = 21336
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Assisted_M45to49
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M45to49.Location = New System.Drawing.Point(1278, 817)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M45to49.Name = "HTS_SELF_SexPartner_ResultReturned_Assisted_M45to49"
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M45to49.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M45to49.TabIndex = 21335
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Assisted_M40to44
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M40to44.Location = New System.Drawing.Point(1137, 817)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M40to44.Name = "HTS_SELF_SexPartner_ResultReturned_Assisted_M40to44"
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M40to44.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M40to44.TabIndex = 21334
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Assisted_M35to39
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M35to39.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M35to39.Location = New System.Drawing.Point(996, 817)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M35to39.Name = "HTS_SELF_SexPartner_ResultReturned_Assisted_M35to39"
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M35to39.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M35to39.TabIndex = 21333
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Assisted_M30to34
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M30to34.Location = New System.Drawing.Point(855, 817)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M30to34.Name = "HTS_SELF_SexPartner_ResultReturned_Assisted_M30to34"
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M30to34.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M30to34.TabIndex = 21332
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Assisted_M25to29
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M25to29.Location = New System.Drawing.Point(714, 817)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M25to29.Name = "HTS_SELF_SexPartner_ResultReturned_Assisted_M25to29"
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M25to29.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M25to29.TabIndex = 21331
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Assisted_M20to24
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M20to24.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M20to24.Location = New System.Drawing.Point(573, 817)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M20to24.Name = "HTS_SELF_SexPartner_ResultReturned_Assisted_M20to24"
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M20to24.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M20to24.TabIndex = 21330
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_ResultReturned_Assisted_M15to19
        '
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M15to19.Location = New System.Drawing.Point(432, 817)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M15to19.Name = "HTS_SELF_SexPartner_ResultReturned_Assisted_M15to19"
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M15to19.ReadOnly = True
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M15to19.TabIndex = 21329
        Me.HTS_SELF_SexPartner_ResultReturned_Assisted_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label276.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label276.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label276.Location = New System.Drawing.Point(185, 384)
        Me.Label276.Margin = New System.Windows.Forms.Padding(0)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(240, 69)
        Me.Label276.TabIndex = 1
        Me.Label276.Text = "Un-Assisted"
        Me.Label276.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label279.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label279.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label279.Location = New System.Drawing.Point(185, 313)
        Me.Label279.Margin = New System.Windows.Forms.Padding(0)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(240, 69)
        Me.Label279.TabIndex = 1
        Me.Label279.Text = "Assisted"
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label280.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label280.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label280.Location = New System.Drawing.Point(2, 455)
        Me.Label280.Margin = New System.Windows.Forms.Padding(0)
        Me.Label280.Name = "Label280"
        Me.TableLayoutPanel_HTS_SELF.SetRowSpan(Me.Label280, 2)
        Me.Label280.Size = New System.Drawing.Size(181, 140)
        Me.Label280.TabIndex = 1
        Me.Label280.Text = "Other"
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HTS_SELF_Self_ResultReturned_Un_Assisted_F50Plus
        '
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F50Plus.Location = New System.Drawing.Point(2688, 746)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F50Plus.Name = "HTS_SELF_Self_ResultReturned_Un_Assisted_F50Plus"
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F50Plus.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F50Plus.TabIndex = 21328
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Un_Assisted_F45to49
        '
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F45to49.Location = New System.Drawing.Point(2547, 746)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F45to49.Name = "HTS_SELF_Self_ResultReturned_Un_Assisted_F45to49"
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F45to49.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F45to49.TabIndex = 21327
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Un_Assisted_F40to44
        '
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F40to44.Location = New System.Drawing.Point(2406, 746)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F40to44.Name = "HTS_SELF_Self_ResultReturned_Un_Assisted_F40to44"
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F40to44.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F40to44.TabIndex = 21326
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Un_Assisted_F35to39
        '
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F35to39.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F35to39.Location = New System.Drawing.Point(2265, 746)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F35to39.Name = "HTS_SELF_Self_ResultReturned_Un_Assisted_F35to39"
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F35to39.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F35to39.TabIndex = 21325
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Un_Assisted_F30to34
        '
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F30to34.Location = New System.Drawing.Point(2124, 746)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F30to34.Name = "HTS_SELF_Self_ResultReturned_Un_Assisted_F30to34"
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F30to34.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F30to34.TabIndex = 21324
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Un_Assisted_F25to29
        '
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F25to29.Location = New System.Drawing.Point(1983, 746)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F25to29.Name = "HTS_SELF_Self_ResultReturned_Un_Assisted_F25to29"
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F25to29.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F25to29.TabIndex = 21323
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Un_Assisted_F20to24
        '
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F20to24.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F20to24.Location = New System.Drawing.Point(1842, 746)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F20to24.Name = "HTS_SELF_Self_ResultReturned_Un_Assisted_F20to24"
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F20to24.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F20to24.TabIndex = 21322
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Un_Assisted_F15to19
        '
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F15to19.Location = New System.Drawing.Point(1701, 746)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F15to19.Name = "HTS_SELF_Self_ResultReturned_Un_Assisted_F15to19"
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F15to19.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F15to19.TabIndex = 21321
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Un_Assisted_M50Plus
        '
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M50Plus.Location = New System.Drawing.Point(1419, 746)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M50Plus.Name = "HTS_SELF_Self_ResultReturned_Un_Assisted_M50Plus"
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M50Plus.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M50Plus.TabIndex = 21320
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Un_Assisted_M45to49
        '
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M45to49.Location = New System.Drawing.Point(1278, 746)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M45to49.Name = "HTS_SELF_Self_ResultReturned_Un_Assisted_M45to49"
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M45to49.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M45to49.TabIndex = 21319
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Un_Assisted_M40to44
        '
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M40to44.Location = New System.Drawing.Point(1137, 746)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M40to44.Name = "HTS_SELF_Self_ResultReturned_Un_Assisted_M40to44"
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M40to44.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M40to44.TabIndex = 21318
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Un_Assisted_M35to39
        '
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M35to39.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M35to39.Location = New System.Drawing.Point(996, 746)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M35to39.Name = "HTS_SELF_Self_ResultReturned_Un_Assisted_M35to39"
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M35to39.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M35to39.TabIndex = 21317
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Un_Assisted_M30to34
        '
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M30to34.Location = New System.Drawing.Point(855, 746)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M30to34.Name = "HTS_SELF_Self_ResultReturned_Un_Assisted_M30to34"
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M30to34.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M30to34.TabIndex = 21316
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Un_Assisted_M25to29
        '
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M25to29.Location = New System.Drawing.Point(714, 746)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M25to29.Name = "HTS_SELF_Self_ResultReturned_Un_Assisted_M25to29"
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M25to29.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M25to29.TabIndex = 21315
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Un_Assisted_M20to24
        '
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M20to24.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M20to24.Location = New System.Drawing.Point(573, 746)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M20to24.Name = "HTS_SELF_Self_ResultReturned_Un_Assisted_M20to24"
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M20to24.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M20to24.TabIndex = 21314
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Un_Assisted_M15to19
        '
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M15to19.Location = New System.Drawing.Point(432, 746)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M15to19.Name = "HTS_SELF_Self_ResultReturned_Un_Assisted_M15to19"
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M15to19.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M15to19.TabIndex = 21313
        Me.HTS_SELF_Self_ResultReturned_Un_Assisted_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Assisted_F50Plus
        '
        Me.HTS_SELF_Self_ResultReturned_Assisted_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Assisted_F50Plus.Location = New System.Drawing.Point(2688, 675)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F50Plus.Name = "HTS_SELF_Self_ResultReturned_Assisted_F50Plus"
        Me.HTS_SELF_Self_ResultReturned_Assisted_F50Plus.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Assisted_F50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F50Plus.TabIndex = 21312
        Me.HTS_SELF_Self_ResultReturned_Assisted_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Assisted_F45to49
        '
        Me.HTS_SELF_Self_ResultReturned_Assisted_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Assisted_F45to49.Location = New System.Drawing.Point(2547, 675)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F45to49.Name = "HTS_SELF_Self_ResultReturned_Assisted_F45to49"
        Me.HTS_SELF_Self_ResultReturned_Assisted_F45to49.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Assisted_F45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F45to49.TabIndex = 21311
        Me.HTS_SELF_Self_ResultReturned_Assisted_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Assisted_F40to44
        '
        Me.HTS_SELF_Self_ResultReturned_Assisted_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Assisted_F40to44.Location = New System.Drawing.Point(2406, 675)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F40to44.Name = "HTS_SELF_Self_ResultReturned_Assisted_F40to44"
        Me.HTS_SELF_Self_ResultReturned_Assisted_F40to44.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Assisted_F40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F40to44.TabIndex = 21310
        Me.HTS_SELF_Self_ResultReturned_Assisted_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Assisted_F35to39
        '
        Me.HTS_SELF_Self_ResultReturned_Assisted_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F35to39.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Assisted_F35to39.Location = New System.Drawing.Point(2265, 675)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F35to39.Name = "HTS_SELF_Self_ResultReturned_Assisted_F35to39"
        Me.HTS_SELF_Self_ResultReturned_Assisted_F35to39.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Assisted_F35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F35to39.TabIndex = 21309
        Me.HTS_SELF_Self_ResultReturned_Assisted_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Assisted_F30to34
        '
        Me.HTS_SELF_Self_ResultReturned_Assisted_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Assisted_F30to34.Location = New System.Drawing.Point(2124, 675)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F30to34.Name = "HTS_SELF_Self_ResultReturned_Assisted_F30to34"
        Me.HTS_SELF_Self_ResultReturned_Assisted_F30to34.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Assisted_F30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F30to34.TabIndex = 21308
        Me.HTS_SELF_Self_ResultReturned_Assisted_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Assisted_F25to29
        '
        Me.HTS_SELF_Self_ResultReturned_Assisted_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Assisted_F25to29.Location = New System.Drawing.Point(1983, 675)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F25to29.Name = "HTS_SELF_Self_ResultReturned_Assisted_F25to29"
        Me.HTS_SELF_Self_ResultReturned_Assisted_F25to29.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Assisted_F25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F25to29.TabIndex = 21307
        Me.HTS_SELF_Self_ResultReturned_Assisted_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_ResultReturned_Assisted_F20to24
        '
        Me.HTS_SELF_Self_ResultReturned_Assisted_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F20to24.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Self_ResultReturned_Assisted_F20to24.Location = New System.Drawing.Point(1842, 675)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F20to24.Name = "HTS_SELF_Self_ResultReturned_Assisted_F20to24"
        Me.HTS_SELF_Self_ResultReturned_Assisted_F20to24.ReadOnly = True
        Me.HTS_SELF_Self_ResultReturned_Assisted_F20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_ResultReturned_Assisted_F20to24.TabIndex = 21306
    End Sub

End Class
