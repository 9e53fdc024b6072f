Partial Class frmKP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart26()
        '
        'HTS_SELF_SexPartner_LinkedCTC_Assisted_M40to44
        '
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M40to44.Name = "HTS_SELF_SexPartner_LinkedCTC_Assisted_M40to44"
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M40to44.TabIndex = 21622
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Assisted_M35to39
        '
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M35to39.Location = New System.Drawing.Point(996, 2484)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M35to39.Name = "HTS_SELF_SexPartner_LinkedCTC_Assisted_M35to39"
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M35to39.TabIndex = 21621
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Assisted_M30to34
        '
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M30to34.Location = New System.Drawing.Point(855, 2484)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M30to34.Name = "HTS_SELF_SexPartner_LinkedCTC_Assisted_M30to34"
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M30to34.TabIndex = 21620
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Assisted_M25to29
        '
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M25to29.Location = New System.Drawing.Point(714, 2484)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M25to29.Name = "HTS_SELF_SexPartner_LinkedCTC_Assisted_M25to29"
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M25to29.TabIndex = 21619
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Assisted_M20to24
        '
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M20to24.Location = New System.Drawing.Point(573, 2484)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M20to24.Name = "HTS_SELF_SexPartner_LinkedCTC_Assisted_M20to24"
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M20to24.TabIndex = 21618
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_LinkedCTC_Assisted_M15to19
        '
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M15to19.Location = New System.Drawing.Point(432, 2484)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M15to19.Name = "HTS_SELF_SexPartner_LinkedCTC_Assisted_M15to19"
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M15to19.TabIndex = 21617
        Me.HTS_SELF_SexPartner_LinkedCTC_Assisted_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label230.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.Location = New System.Drawing.Point(185, 2406)
        Me.Label230.Margin = New System.Windows.Forms.Padding(0)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(240, 69)
        Me.Label230.TabIndex = 0
        Me.Label230.Text = "Un-Assisted"
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HTS_SELF_Self_LinkedCTC_Un_Assisted_F50Plus
        '
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F50Plus.Location = New System.Drawing.Point(2688, 2413)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F50Plus.Name = "HTS_SELF_Self_LinkedCTC_Un_Assisted_F50Plus"
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F50Plus.TabIndex = 21616
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Un_Assisted_F45to49
        '
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F45to49.Location = New System.Drawing.Point(2547, 2413)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F45to49.Name = "HTS_SELF_Self_LinkedCTC_Un_Assisted_F45to49"
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F45to49.TabIndex = 21615
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Un_Assisted_F40to44
        '
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F40to44.Location = New System.Drawing.Point(2406, 2413)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F40to44.Name = "HTS_SELF_Self_LinkedCTC_Un_Assisted_F40to44"
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F40to44.TabIndex = 21614
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Un_Assisted_F35to39
        '
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F35to39.Location = New System.Drawing.Point(2265, 2413)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F35to39.Name = "HTS_SELF_Self_LinkedCTC_Un_Assisted_F35to39"
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F35to39.TabIndex = 21613
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Un_Assisted_F30to34
        '
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F30to34.Location = New System.Drawing.Point(2124, 2413)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F30to34.Name = "HTS_SELF_Self_LinkedCTC_Un_Assisted_F30to34"
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F30to34.TabIndex = 21612
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Un_Assisted_F25to29
        '
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F25to29.Location = New System.Drawing.Point(1983, 2413)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F25to29.Name = "HTS_SELF_Self_LinkedCTC_Un_Assisted_F25to29"
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F25to29.TabIndex = 21611
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Un_Assisted_F20to24
        '
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F20to24.Location = New System.Drawing.Point(1842, 2413)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F20to24.Name = "HTS_SELF_Self_LinkedCTC_Un_Assisted_F20to24"
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F20to24.TabIndex = 21610
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Un_Assisted_F15to19
        '
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F15to19.Location = New System.Drawing.Point(1701, 2413)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F15to19.Name = "HTS_SELF_Self_LinkedCTC_Un_Assisted_F15to19"
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F15to19.TabIndex = 21609
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Un_Assisted_M50Plus
        '
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M50Plus.Location = New System.Drawing.Point(1419, 2413)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M50Plus.Name = "HTS_SELF_Self_LinkedCTC_Un_Assisted_M50Plus"
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M50Plus.TabIndex = 21608
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Un_Assisted_M45to49
        '
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M45to49.Location = New System.Drawing.Point(1278, 2413)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M45to49.Name = "HTS_SELF_Self_LinkedCTC_Un_Assisted_M45to49"
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M45to49.TabIndex = 21607
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Un_Assisted_M40to44
        '
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M40to44.Location = New System.Drawing.Point(1137, 2413)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M40to44.Name = "HTS_SELF_Self_LinkedCTC_Un_Assisted_M40to44"
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M40to44.TabIndex = 21606
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Un_Assisted_M35to39
        '
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M35to39.Location = New System.Drawing.Point(996, 2413)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M35to39.Name = "HTS_SELF_Self_LinkedCTC_Un_Assisted_M35to39"
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M35to39.TabIndex = 21605
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Un_Assisted_M30to34
        '
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M30to34.Location = New System.Drawing.Point(855, 2413)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M30to34.Name = "HTS_SELF_Self_LinkedCTC_Un_Assisted_M30to34"
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M30to34.TabIndex = 21604
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Un_Assisted_M25to29
        '
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M25to29.Location = New System.Drawing.Point(714, 2413)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M25to29.Name = "HTS_SELF_Self_LinkedCTC_Un_Assisted_M25to29"
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M25to29.TabIndex = 21603
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Un_Assisted_M20to24
        '
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M20to24.Location = New System.Drawing.Point(573, 2413)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M20to24.Name = "HTS_SELF_Self_LinkedCTC_Un_Assisted_M20to24"
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M20to24.TabIndex = 21602
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Un_Assisted_M15to19
        '
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M15to19.Location = New System.Drawing.Point(432, 2413)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M15to19.Name = "HTS_SELF_Self_LinkedCTC_Un_Assisted_M15to19"
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M15to19.TabIndex = 21601
        Me.HTS_SELF_Self_LinkedCTC_Un_Assisted_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Assisted_F50Plus
        '
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F50Plus.Location = New System.Drawing.Point(2688, 2342)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F50Plus.Name = "HTS_SELF_Self_LinkedCTC_Assisted_F50Plus"
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F50Plus.TabIndex = 21600
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Assisted_F45to49
        '
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F45to49.Location = New System.Drawing.Point(2547, 2342)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F45to49.Name = "HTS_SELF_Self_LinkedCTC_Assisted_F45to49"
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F45to49.TabIndex = 21599
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Assisted_F40to44
        '
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F40to44.Location = New System.Drawing.Point(2406, 2342)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F40to44.Name = "HTS_SELF_Self_LinkedCTC_Assisted_F40to44"
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F40to44.TabIndex = 21598
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Assisted_F35to39
        '
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F35to39.Location = New System.Drawing.Point(2265, 2342)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F35to39.Name = "HTS_SELF_Self_LinkedCTC_Assisted_F35to39"
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F35to39.TabIndex = 21597
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Assisted_F30to34
        '
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F30to34.Location = New System.Drawing.Point(2124, 2342)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F30to34.Name = "HTS_SELF_Self_LinkedCTC_Assisted_F30to34"
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F30to34.TabIndex = 21596
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Assisted_F25to29
        '
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F25to29.Location = New System.Drawing.Point(1983, 2342)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F25to29.Name = "HTS_SELF_Self_LinkedCTC_Assisted_F25to29"
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F25to29.TabIndex = 21595
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Assisted_F20to24
        '
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F20to24.Location = New System.Drawing.Point(1842, 2342)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F20to24.Name = "HTS_SELF_Self_LinkedCTC_Assisted_F20to24"
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F20to24.TabIndex = 21594
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Assisted_F15to19
        '
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F15to19.Location = New System.Drawing.Point(1701, 2342)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F15to19.Name = "HTS_SELF_Self_LinkedCTC_Assisted_F15to19"
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F15to19.TabIndex = 21593
        Me.HTS_SELF_Self_LinkedCTC_Assisted_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Assisted_M50Plus
        '
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M50Plus.Location = New System.Drawing.Point(1419, 2342)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M50Plus.Name = "HTS_SELF_Self_LinkedCTC_Assisted_M50Plus"
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M50Plus.TabIndex = 21592
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Assisted_M45to49
        '
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M45to49.Location = New System.Drawing.Point(1278, 2342)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M45to49.Name = "HTS_SELF_Self_LinkedCTC_Assisted_M45to49"
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M45to49.TabIndex = 21591
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Assisted_M40to44
        '
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M40to44.Location = New System.Drawing.Point(1137, 2342)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M40to44.Name = "HTS_SELF_Self_LinkedCTC_Assisted_M40to44"
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M40to44.TabIndex = 21590
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Assisted_M35to39
        '
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M35to39.Location = New System.Drawing.Point(996, 2342)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M35to39.Name = "HTS_SELF_Self_LinkedCTC_Assisted_M35to39"
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M35to39.TabIndex = 21589
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Assisted_M30to34
        '
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M30to34.Location = New System.Drawing.Point(855, 2342)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M30to34.Name = "HTS_SELF_Self_LinkedCTC_Assisted_M30to34"
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M30to34.TabIndex = 21588
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Assisted_M25to29
        '
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M25to29.Location = New System.Drawing.Point(714, 2342)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M25to29.Name = "HTS_SELF_Self_LinkedCTC_Assisted_M25to29"
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M25to29.TabIndex = 21587
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Assisted_M20to24
        '
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M20to24.Location = New System.Drawing.Point(573, 2342)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M20to24.Name = "HTS_SELF_Self_LinkedCTC_Assisted_M20to24"
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M20to24.TabIndex = 21586
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_LinkedCTC_Assisted_M15to19
        '
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M15to19.Location = New System.Drawing.Point(432, 2342)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M15to19.Name = "HTS_SELF_Self_LinkedCTC_Assisted_M15to19"
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M15to19.TabIndex = 21585
        Me.HTS_SELF_Self_LinkedCTC_Assisted_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label233.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label233.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label233.Location = New System.Drawing.Point(185, 2335)
        Me.Label233.Margin = New System.Windows.Forms.Padding(0)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(240, 69)
        Me.Label233.TabIndex = 0
        Me.Label233.Text = "Assisted"
        Me.Label233.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label234.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label234.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.Location = New System.Drawing.Point(2, 2335)
        Me.Label234.Margin = New System.Windows.Forms.Padding(0)
        Me.Label234.Name = "Label234"
        Me.TableLayoutPanel_HTS_SELF.SetRowSpan(Me.Label234, 2)
        Me.Label234.Size = New System.Drawing.Size(181, 140)
        Me.Label234.TabIndex = 0
        Me.Label234.Text = "Self"
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.TableLayoutPanel_HTS_SELF.SetColumnSpan(Me.Label235, 21)
        Me.Label235.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label235.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.Location = New System.Drawing.Point(2, 1094)
        Me.Label235.Margin = New System.Windows.Forms.Padding(0)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(3244, 69)
        Me.Label235.TabIndex = 0
        Me.Label235.Text = "3. HIV self test reactive  result returned"
        Me.Label235.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HTS_SELF_Other_HIVPositive_Un_Assisted_F50Plus
        '
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F50Plus.Location = New System.Drawing.Point(2688, 2112)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F50Plus.Name = "HTS_SELF_Other_HIVPositive_Un_Assisted_F50Plus"
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F50Plus.TabIndex = 21584
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Un_Assisted_F45to49
        '
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F45to49.Location = New System.Drawing.Point(2547, 2112)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F45to49.Name = "HTS_SELF_Other_HIVPositive_Un_Assisted_F45to49"
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F45to49.TabIndex = 21583
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Un_Assisted_F40to44
        '
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F40to44.Location = New System.Drawing.Point(2406, 2112)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F40to44.Name = "HTS_SELF_Other_HIVPositive_Un_Assisted_F40to44"
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F40to44.TabIndex = 21582
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Un_Assisted_F35to39
        '
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F35to39.Location = New System.Drawing.Point(2265, 2112)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F35to39.Name = "HTS_SELF_Other_HIVPositive_Un_Assisted_F35to39"
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F35to39.TabIndex = 21581
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Un_Assisted_F30to34
        '
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F30to34.Location = New System.Drawing.Point(2124, 2112)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F30to34.Name = "HTS_SELF_Other_HIVPositive_Un_Assisted_F30to34"
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F30to34.TabIndex = 21580
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Un_Assisted_F25to29
        '
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F25to29.Location = New System.Drawing.Point(1983, 2112)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F25to29.Name = "HTS_SELF_Other_HIVPositive_Un_Assisted_F25to29"
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F25to29.TabIndex = 21579
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Un_Assisted_F20to24
        '
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F20to24.Location = New System.Drawing.Point(1842, 2112)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F20to24.Name = "HTS_SELF_Other_HIVPositive_Un_Assisted_F20to24"
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F20to24.TabIndex = 21578
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Un_Assisted_F15to19
        '
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F15to19.Location = New System.Drawing.Point(1701, 2112)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F15to19.Name = "HTS_SELF_Other_HIVPositive_Un_Assisted_F15to19"
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F15to19.TabIndex = 21577
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Un_Assisted_M50Plus
        '
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M50Plus.Location = New System.Drawing.Point(1419, 2112)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M50Plus.Name = "HTS_SELF_Other_HIVPositive_Un_Assisted_M50Plus"
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M50Plus.TabIndex = 21576
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Un_Assisted_M45to49
        '
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M45to49.Location = New System.Drawing.Point(1278, 2112)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M45to49.Name = "HTS_SELF_Other_HIVPositive_Un_Assisted_M45to49"
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M45to49.TabIndex = 21575
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Un_Assisted_M40to44
        '
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M40to44.Location = New System.Drawing.Point(1137, 2112)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M40to44.Name = "HTS_SELF_Other_HIVPositive_Un_Assisted_M40to44"
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M40to44.TabIndex = 21574
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Un_Assisted_M35to39
        '
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M35to39.Location = New System.Drawing.Point(996, 2112)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M35to39.Name = "HTS_SELF_Other_HIVPositive_Un_Assisted_M35to39"
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M35to39.TabIndex = 21573
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Un_Assisted_M30to34
        '
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M30to34.Location = New System.Drawing.Point(855, 2112)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M30to34.Name = "HTS_SELF_Other_HIVPositive_Un_Assisted_M30to34"
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M30to34.TabIndex = 21572
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Un_Assisted_M25to29
        '
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M25to29.Location = New System.Drawing.Point(714, 2112)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M25to29.Name = "HTS_SELF_Other_HIVPositive_Un_Assisted_M25to29"
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M25to29.TabIndex = 21571
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Un_Assisted_M20to24
        '
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M20to24.Location = New System.Drawing.Point(573, 2112)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M20to24.Name = "HTS_SELF_Other_HIVPositive_Un_Assisted_M20to24"
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M20to24.TabIndex = 21570
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Un_Assisted_M15to19
        '
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M15to19.Location = New System.Drawing.Point(432, 2112)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M15to19.Name = "HTS_SELF_Other_HIVPositive_Un_Assisted_M15to19"
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M15to19.TabIndex = 21569
        Me.HTS_SELF_Other_HIVPositive_Un_Assisted_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Assisted_F50Plus
        '
        Me.HTS_SELF_Other_HIVPositive_Assisted_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F50Plus.Location = New System.Drawing.Point(2688, 2041)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F50Plus.Name = "HTS_SELF_Other_HIVPositive_Assisted_F50Plus"
        Me.HTS_SELF_Other_HIVPositive_Assisted_F50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F50Plus.TabIndex = 21568
        Me.HTS_SELF_Other_HIVPositive_Assisted_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Assisted_F45to49
        '
        Me.HTS_SELF_Other_HIVPositive_Assisted_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F45to49.Location = New System.Drawing.Point(2547, 2041)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F45to49.Name = "HTS_SELF_Other_HIVPositive_Assisted_F45to49"
        Me.HTS_SELF_Other_HIVPositive_Assisted_F45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F45to49.TabIndex = 21567
        Me.HTS_SELF_Other_HIVPositive_Assisted_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Assisted_F40to44
        '
        Me.HTS_SELF_Other_HIVPositive_Assisted_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F40to44.Location = New System.Drawing.Point(2406, 2041)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F40to44.Name = "HTS_SELF_Other_HIVPositive_Assisted_F40to44"
        Me.HTS_SELF_Other_HIVPositive_Assisted_F40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F40to44.TabIndex = 21566
        Me.HTS_SELF_Other_HIVPositive_Assisted_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Assisted_F35to39
        '
        Me.HTS_SELF_Other_HIVPositive_Assisted_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F35to39.Location = New System.Drawing.Point(2265, 2041)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F35to39.Name = "HTS_SELF_Other_HIVPositive_Assisted_F35to39"
        Me.HTS_SELF_Other_HIVPositive_Assisted_F35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F35to39.TabIndex = 21565
        Me.HTS_SELF_Other_HIVPositive_Assisted_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Assisted_F30to34
        '
        Me.HTS_SELF_Other_HIVPositive_Assisted_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F30to34.Location = New System.Drawing.Point(2124, 2041)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F30to34.Name = "HTS_SELF_Other_HIVPositive_Assisted_F30to34"
        Me.HTS_SELF_Other_HIVPositive_Assisted_F30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F30to34.TabIndex = 21564
        Me.HTS_SELF_Other_HIVPositive_Assisted_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Assisted_F25to29
        '
        Me.HTS_SELF_Other_HIVPositive_Assisted_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F25to29.Location = New System.Drawing.Point(1983, 2041)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F25to29.Name = "HTS_SELF_Other_HIVPositive_Assisted_F25to29"
        Me.HTS_SELF_Other_HIVPositive_Assisted_F25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F25to29.TabIndex = 21563
        Me.HTS_SELF_Other_HIVPositive_Assisted_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Assisted_F20to24
        '
        Me.HTS_SELF_Other_HIVPositive_Assisted_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F20to24.Location = New System.Drawing.Point(1842, 2041)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F20to24.Name = "HTS_SELF_Other_HIVPositive_Assisted_F20to24"
        Me.HTS_SELF_Other_HIVPositive_Assisted_F20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F20to24.TabIndex = 21562
        Me.HTS_SELF_Other_HIVPositive_Assisted_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_HIVPositive_Assisted_F15to19
        '
        Me.HTS_SELF_Other_HIVPositive_Assisted_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F15to19.Location = New System.Drawing.Point(1701, 2041)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_HIVPositive_Assisted_F15to19.Name = "HTS_SELF_Other_HIVPositive_Assisted_F15to19"
    End Sub

End Class
