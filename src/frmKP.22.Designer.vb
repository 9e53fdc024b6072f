Partial Class frmKP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart27()
        Me.HTS_SELF_Other_HIVPositive_Assisted_F15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F15to19.TabIndex = 21561
        Me.HTS_SELF_Other_HIVPositive_Assisted_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Assisted_M50Plus
        '
        Me.HTS_SELF_Other_HIVPositive_Assisted_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M50Plus.Location = New System.Drawing.Point(1419, 2041)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M50Plus.Name = "HTS_SELF_Other_HIVPositive_Assisted_M50Plus"
        Me.HTS_SELF_Other_HIVPositive_Assisted_M50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M50Plus.TabIndex = 21560
        Me.HTS_SELF_Other_HIVPositive_Assisted_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Assisted_M45to49
        '
        Me.HTS_SELF_Other_HIVPositive_Assisted_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M45to49.Location = New System.Drawing.Point(1278, 2041)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M45to49.Name = "HTS_SELF_Other_HIVPositive_Assisted_M45to49"
        Me.HTS_SELF_Other_HIVPositive_Assisted_M45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M45to49.TabIndex = 21559
        Me.HTS_SELF_Other_HIVPositive_Assisted_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Assisted_M40to44
        '
        Me.HTS_SELF_Other_HIVPositive_Assisted_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M40to44.Location = New System.Drawing.Point(1137, 2041)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M40to44.Name = "HTS_SELF_Other_HIVPositive_Assisted_M40to44"
        Me.HTS_SELF_Other_HIVPositive_Assisted_M40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M40to44.TabIndex = 21558
        Me.HTS_SELF_Other_HIVPositive_Assisted_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Assisted_M35to39
        '
        Me.HTS_SELF_Other_HIVPositive_Assisted_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M35to39.Location = New System.Drawing.Point(996, 2041)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M35to39.Name = "HTS_SELF_Other_HIVPositive_Assisted_M35to39"
        Me.HTS_SELF_Other_HIVPositive_Assisted_M35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M35to39.TabIndex = 21557
        Me.HTS_SELF_Other_HIVPositive_Assisted_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Assisted_M30to34
        '
        Me.HTS_SELF_Other_HIVPositive_Assisted_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M30to34.Location = New System.Drawing.Point(855, 2041)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M30to34.Name = "HTS_SELF_Other_HIVPositive_Assisted_M30to34"
        Me.HTS_SELF_Other_HIVPositive_Assisted_M30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M30to34.TabIndex = 21556
        Me.HTS_SELF_Other_HIVPositive_Assisted_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Assisted_M25to29
        '
        Me.HTS_SELF_Other_HIVPositive_Assisted_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M25to29.Location = New System.Drawing.Point(714, 2041)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M25to29.Name = "HTS_SELF_Other_HIVPositive_Assisted_M25to29"
        Me.HTS_SELF_Other_HIVPositive_Assisted_M25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M25to29.TabIndex = 21555
        Me.HTS_SELF_Other_HIVPositive_Assisted_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Assisted_M20to24
        '
        Me.HTS_SELF_Other_HIVPositive_Assisted_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M20to24.Location = New System.Drawing.Point(573, 2041)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M20to24.Name = "HTS_SELF_Other_HIVPositive_Assisted_M20to24"
        Me.HTS_SELF_Other_HIVPositive_Assisted_M20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M20to24.TabIndex = 21554
        Me.HTS_SELF_Other_HIVPositive_Assisted_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Assisted_M15to19
        '
        Me.HTS_SELF_Other_HIVPositive_Assisted_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M15to19.Location = New System.Drawing.Point(432, 2041)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M15to19.Name = "HTS_SELF_Other_HIVPositive_Assisted_M15to19"
        Me.HTS_SELF_Other_HIVPositive_Assisted_M15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Assisted_M15to19.TabIndex = 21553
        Me.HTS_SELF_Other_HIVPositive_Assisted_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label238.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.Location = New System.Drawing.Point(185, 1023)
        Me.Label238.Margin = New System.Windows.Forms.Padding(0)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(240, 69)
        Me.Label238.TabIndex = 0
        Me.Label238.Text = "Un-Assisted"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F50Plus
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F50Plus.Location = New System.Drawing.Point(2688, 1970)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F50Plus.Name = "HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F50Plus"
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F50Plus.TabIndex = 21552
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F45to49
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F45to49.Location = New System.Drawing.Point(2547, 1970)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F45to49.Name = "HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F45to49"
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F45to49.TabIndex = 21551
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F40to44
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F40to44.Location = New System.Drawing.Point(2406, 1970)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F40to44.Name = "HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F40to44"
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F40to44.TabIndex = 21550
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F35to39
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F35to39.Location = New System.Drawing.Point(2265, 1970)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F35to39.Name = "HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F35to39"
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F35to39.TabIndex = 21549
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F30to34
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F30to34.Location = New System.Drawing.Point(2124, 1970)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F30to34.Name = "HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F30to34"
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F30to34.TabIndex = 21548
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F25to29
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F25to29.Location = New System.Drawing.Point(1983, 1970)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F25to29.Name = "HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F25to29"
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F25to29.TabIndex = 21547
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F20to24
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F20to24.Location = New System.Drawing.Point(1842, 1970)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F20to24.Name = "HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F20to24"
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F20to24.TabIndex = 21546
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F15to19
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F15to19.Location = New System.Drawing.Point(1701, 1970)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F15to19.Name = "HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F15to19"
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F15to19.TabIndex = 21545
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M50Plus
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M50Plus.Location = New System.Drawing.Point(1419, 1970)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M50Plus.Name = "HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M50Plus"
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M50Plus.TabIndex = 21544
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M45to49
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M45to49.Location = New System.Drawing.Point(1278, 1970)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M45to49.Name = "HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M45to49"
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M45to49.TabIndex = 21543
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M40to44
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M40to44.Location = New System.Drawing.Point(1137, 1970)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M40to44.Name = "HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M40to44"
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M40to44.TabIndex = 21542
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M35to39
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M35to39.Location = New System.Drawing.Point(996, 1970)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M35to39.Name = "HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M35to39"
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M35to39.TabIndex = 21541
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M30to34
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M30to34.Location = New System.Drawing.Point(855, 1970)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M30to34.Name = "HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M30to34"
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M30to34.TabIndex = 21540
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M25to29
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M25to29.Location = New System.Drawing.Point(714, 1970)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M25to29.Name = "HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M25to29"
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M25to29.TabIndex = 21539
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M20to24
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M20to24.Location = New System.Drawing.Point(573, 1970)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M20to24.Name = "HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M20to24"
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M20to24.TabIndex = 21538
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M15to19
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M15to19.Location = New System.Drawing.Point(432, 1970)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M15to19.Name = "HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M15to19"
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M15to19.TabIndex = 21537
        Me.HTS_SELF_SexPartner_HIVPositive_Un_Assisted_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Assisted_F50Plus
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F50Plus.Location = New System.Drawing.Point(2688, 1899)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F50Plus.Name = "HTS_SELF_SexPartner_HIVPositive_Assisted_F50Plus"
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F50Plus.TabIndex = 21536
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Assisted_F45to49
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F45to49.Location = New System.Drawing.Point(2547, 1899)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F45to49.Name = "HTS_SELF_SexPartner_HIVPositive_Assisted_F45to49"
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F45to49.TabIndex = 21535
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Assisted_F40to44
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F40to44.Location = New System.Drawing.Point(2406, 1899)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F40to44.Name = "HTS_SELF_SexPartner_HIVPositive_Assisted_F40to44"
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F40to44.TabIndex = 21534
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Assisted_F35to39
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F35to39.Location = New System.Drawing.Point(2265, 1899)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F35to39.Name = "HTS_SELF_SexPartner_HIVPositive_Assisted_F35to39"
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F35to39.TabIndex = 21533
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Assisted_F30to34
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F30to34.Location = New System.Drawing.Point(2124, 1899)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F30to34.Name = "HTS_SELF_SexPartner_HIVPositive_Assisted_F30to34"
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F30to34.TabIndex = 21532
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Assisted_F25to29
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F25to29.Location = New System.Drawing.Point(1983, 1899)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F25to29.Name = "HTS_SELF_SexPartner_HIVPositive_Assisted_F25to29"
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F25to29.TabIndex = 21531
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Assisted_F20to24
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F20to24.Location = New System.Drawing.Point(1842, 1899)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F20to24.Name = "HTS_SELF_SexPartner_HIVPositive_Assisted_F20to24"
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F20to24.TabIndex = 21530
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Assisted_F15to19
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F15to19.Location = New System.Drawing.Point(1701, 1899)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F15to19.Name = "HTS_SELF_SexPartner_HIVPositive_Assisted_F15to19"
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F15to19.TabIndex = 21529
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Assisted_M50Plus
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M50Plus.Location = New System.Drawing.Point(1419, 1899)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M50Plus.Name = "HTS_SELF_SexPartner_HIVPositive_Assisted_M50Plus"
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M50Plus.TabIndex = 21528
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Assisted_M45to49
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M45to49.Location = New System.Drawing.Point(1278, 1899)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M45to49.Name = "HTS_SELF_SexPartner_HIVPositive_Assisted_M45to49"
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M45to49.TabIndex = 21527
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Assisted_M40to44
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M40to44.Location = New System.Drawing.Point(1137, 1899)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M40to44.Name = "HTS_SELF_SexPartner_HIVPositive_Assisted_M40to44"
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M40to44.TabIndex = 21526
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Assisted_M35to39
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M35to39.Location = New System.Drawing.Point(996, 1899)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M35to39.Name = "HTS_SELF_SexPartner_HIVPositive_Assisted_M35to39"
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M35to39.TabIndex = 21525
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Assisted_M30to34
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M30to34.Location = New System.Drawing.Point(855, 1899)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M30to34.Name = "HTS_SELF_SexPartner_HIVPositive_Assisted_M30to34"
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M30to34.TabIndex = 21524
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Assisted_M25to29
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M25to29.Location = New System.Drawing.Point(714, 1899)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M25to29.Name = "HTS_SELF_SexPartner_HIVPositive_Assisted_M25to29"
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M25to29.TabIndex = 21523
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Assisted_M20to24
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M20to24.Location = New System.Drawing.Point(573, 1899)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M20to24.Name = "HTS_SELF_SexPartner_HIVPositive_Assisted_M20to24"
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M20to24.TabIndex = 21522
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_HIVPositive_Assisted_M15to19
        '
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M15to19.Location = New System.Drawing.Point(432, 1899)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M15to19.Name = "HTS_SELF_SexPartner_HIVPositive_Assisted_M15to19"
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M15to19.TabIndex = 21521
        Me.HTS_SELF_SexPartner_HIVPositive_Assisted_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label240.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.Location = New System.Drawing.Point(185, 952)
        Me.Label240.Margin = New System.Windows.Forms.Padding(0)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(240, 69)
        Me.Label240.TabIndex = 0
        Me.Label240.Text = "Assisted"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label241.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.Location = New System.Drawing.Point(2, 952)
        Me.Label241.Margin = New System.Windows.Forms.Padding(0)
        Me.Label241.Name = "Label241"
        Me.TableLayoutPanel_HTS_SELF.SetRowSpan(Me.Label241, 2)
        Me.Label241.Size = New System.Drawing.Size(181, 140)
        Me.Label241.TabIndex = 0
        Me.Label241.Text = "Other"
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HTS_SELF_Self_HIVPositive_Un_Assisted_F50Plus
        '
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F50Plus.Location = New System.Drawing.Point(2688, 1828)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F50Plus.Name = "HTS_SELF_Self_HIVPositive_Un_Assisted_F50Plus"
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F50Plus.TabIndex = 21520
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Un_Assisted_F45to49
        '
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F45to49.Location = New System.Drawing.Point(2547, 1828)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F45to49.Name = "HTS_SELF_Self_HIVPositive_Un_Assisted_F45to49"
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F45to49.TabIndex = 21519
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Un_Assisted_F40to44
        '
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F40to44.Location = New System.Drawing.Point(2406, 1828)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F40to44.Name = "HTS_SELF_Self_HIVPositive_Un_Assisted_F40to44"
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F40to44.TabIndex = 21518
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Un_Assisted_F35to39
        '
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F35to39.Location = New System.Drawing.Point(2265, 1828)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F35to39.Name = "HTS_SELF_Self_HIVPositive_Un_Assisted_F35to39"
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F35to39.TabIndex = 21517
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Un_Assisted_F30to34
        '
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F30to34.Location = New System.Drawing.Point(2124, 1828)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F30to34.Name = "HTS_SELF_Self_HIVPositive_Un_Assisted_F30to34"
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F30to34.TabIndex = 21516
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Un_Assisted_F25to29
        '
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F25to29.Location = New System.Drawing.Point(1983, 1828)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F25to29.Name = "HTS_SELF_Self_HIVPositive_Un_Assisted_F25to29"
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F25to29.TabIndex = 21515
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Un_Assisted_F20to24
        '
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F20to24.Location = New System.Drawing.Point(1842, 1828)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F20to24.Name = "HTS_SELF_Self_HIVPositive_Un_Assisted_F20to24"
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F20to24.TabIndex = 21514
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Un_Assisted_F15to19
        '
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F15to19.Location = New System.Drawing.Point(1701, 1828)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F15to19.Name = "HTS_SELF_Self_HIVPositive_Un_Assisted_F15to19"
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F15to19.TabIndex = 21513
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Un_Assisted_M50Plus
        '
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M50Plus.Location = New System.Drawing.Point(1419, 1828)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M50Plus.Name = "HTS_SELF_Self_HIVPositive_Un_Assisted_M50Plus"
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M50Plus.TabIndex = 21512
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Un_Assisted_M45to49
        '
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M45to49.Location = New System.Drawing.Point(1278, 1828)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M45to49.Name = "HTS_SELF_Self_HIVPositive_Un_Assisted_M45to49"
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M45to49.TabIndex = 21511
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Un_Assisted_M40to44
        '
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M40to44.Location = New System.Drawing.Point(1137, 1828)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M40to44.Name = "HTS_SELF_Self_HIVPositive_Un_Assisted_M40to44"
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M40to44.TabIndex = 21510
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Un_Assisted_M35to39
        '
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M35to39.Location = New System.Drawing.Point(996, 1828)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M35to39.Name = "HTS_SELF_Self_HIVPositive_Un_Assisted_M35to39"
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M35to39.TabIndex = 21509
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Un_Assisted_M30to34
        '
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M30to34.Location = New System.Drawing.Point(855, 1828)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M30to34.Name = "HTS_SELF_Self_HIVPositive_Un_Assisted_M30to34"
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M30to34.TabIndex = 21508
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Un_Assisted_M25to29
        '
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M25to29.Location = New System.Drawing.Point(714, 1828)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M25to29.Name = "HTS_SELF_Self_HIVPositive_Un_Assisted_M25to29"
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M25to29.TabIndex = 21507
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Un_Assisted_M20to24
        '
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M20to24.Location = New System.Drawing.Point(573, 1828)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M20to24.Name = "HTS_SELF_Self_HIVPositive_Un_Assisted_M20to24"
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M20to24.TabIndex = 21506
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Un_Assisted_M15to19
        '
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M15to19.Location = New System.Drawing.Point(432, 1828)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M15to19.Name = "HTS_SELF_Self_HIVPositive_Un_Assisted_M15to19"
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M15to19.TabIndex = 21505
        Me.HTS_SELF_Self_HIVPositive_Un_Assisted_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Assisted_F40to44
        '
        Me.HTS_SELF_Self_HIVPositive_Assisted_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F40to44.Location = New System.Drawing.Point(2406, 1757)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F40to44.Name = "HTS_SELF_Self_HIVPositive_Assisted_F40to44"
        Me.HTS_SELF_Self_HIVPositive_Assisted_F40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F40to44.TabIndex = 21502
        Me.HTS_SELF_Self_HIVPositive_Assisted_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Assisted_F35to39
        '
        Me.HTS_SELF_Self_HIVPositive_Assisted_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F35to39.Location = New System.Drawing.Point(2265, 1757)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F35to39.Name = "HTS_SELF_Self_HIVPositive_Assisted_F35to39"
        Me.HTS_SELF_Self_HIVPositive_Assisted_F35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F35to39.TabIndex = 21501
        Me.HTS_SELF_Self_HIVPositive_Assisted_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Assisted_F30to34
        '
        Me.HTS_SELF_Self_HIVPositive_Assisted_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F30to34.Location = New System.Drawing.Point(2124, 1757)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F30to34.Name = "HTS_SELF_Self_HIVPositive_Assisted_F30to34"
        Me.HTS_SELF_Self_HIVPositive_Assisted_F30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F30to34.TabIndex = 21500
        Me.HTS_SELF_Self_HIVPositive_Assisted_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Assisted_F25to29
        '
        Me.HTS_SELF_Self_HIVPositive_Assisted_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F25to29.Location = New System.Drawing.Point(1983, 1757)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F25to29.Name = "HTS_SELF_Self_HIVPositive_Assisted_F25to29"
        Me.HTS_SELF_Self_HIVPositive_Assisted_F25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F25to29.TabIndex = 21499
    End Sub

End Class
