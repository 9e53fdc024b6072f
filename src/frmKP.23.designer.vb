Partial Class frmKP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart28()
        Me.HTS_SELF_Self_HIVPositive_Assisted_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HTS_SELF_Self_HIVPositive_Assisted_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F20to24.Location = New System.Drawing.Point(1842, 1757)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F20to24.Name = "HTS_SELF_Self_HIVPositive_Assisted_F20to24"
        Me.HTS_SELF_Self_HIVPositive_Assisted_F20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F20to24.TabIndex = 21498
        Me.HTS_SELF_Self_HIVPositive_Assisted_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Assisted_F15to19
        '
        Me.HTS_SELF_Self_HIVPositive_Assisted_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F15to19.Location = New System.Drawing.Point(1701, 1757)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F15to19.Name = "HTS_SELF_Self_HIVPositive_Assisted_F15to19"
        Me.HTS_SELF_Self_HIVPositive_Assisted_F15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Assisted_F15to19.TabIndex = 21497
        Me.HTS_SELF_Self_HIVPositive_Assisted_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Assisted_M50Plus
        '
        Me.HTS_SELF_Self_HIVPositive_Assisted_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M50Plus.Location = New System.Drawing.Point(1419, 1757)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M50Plus.Name = "HTS_SELF_Self_HIVPositive_Assisted_M50Plus"
        Me.HTS_SELF_Self_HIVPositive_Assisted_M50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M50Plus.TabIndex = 21496
        Me.HTS_SELF_Self_HIVPositive_Assisted_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Assisted_M45to49
        '
        Me.HTS_SELF_Self_HIVPositive_Assisted_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M45to49.Location = New System.Drawing.Point(1278, 1757)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M45to49.Name = "HTS_SELF_Self_HIVPositive_Assisted_M45to49"
        Me.HTS_SELF_Self_HIVPositive_Assisted_M45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M45to49.TabIndex = 21495
        Me.HTS_SELF_Self_HIVPositive_Assisted_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Assisted_M40to44
        '
        Me.HTS_SELF_Self_HIVPositive_Assisted_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M40to44.Location = New System.Drawing.Point(1137, 1757)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M40to44.Name = "HTS_SELF_Self_HIVPositive_Assisted_M40to44"
        Me.HTS_SELF_Self_HIVPositive_Assisted_M40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M40to44.TabIndex = 21494
        Me.HTS_SELF_Self_HIVPositive_Assisted_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Assisted_M35to39
        '
        Me.HTS_SELF_Self_HIVPositive_Assisted_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M35to39.Location = New System.Drawing.Point(996, 1757)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M35to39.Name = "HTS_SELF_Self_HIVPositive_Assisted_M35to39"
        Me.HTS_SELF_Self_HIVPositive_Assisted_M35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M35to39.TabIndex = 21493
        Me.HTS_SELF_Self_HIVPositive_Assisted_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Assisted_M30to34
        '
        Me.HTS_SELF_Self_HIVPositive_Assisted_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M30to34.Location = New System.Drawing.Point(855, 1757)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M30to34.Name = "HTS_SELF_Self_HIVPositive_Assisted_M30to34"
        Me.HTS_SELF_Self_HIVPositive_Assisted_M30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M30to34.TabIndex = 21492
        Me.HTS_SELF_Self_HIVPositive_Assisted_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Assisted_M25to29
        '
        Me.HTS_SELF_Self_HIVPositive_Assisted_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M25to29.Location = New System.Drawing.Point(714, 1757)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M25to29.Name = "HTS_SELF_Self_HIVPositive_Assisted_M25to29"
        Me.HTS_SELF_Self_HIVPositive_Assisted_M25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M25to29.TabIndex = 21491
        Me.HTS_SELF_Self_HIVPositive_Assisted_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Assisted_M20to24
        '
        Me.HTS_SELF_Self_HIVPositive_Assisted_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M20to24.Location = New System.Drawing.Point(573, 1757)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M20to24.Name = "HTS_SELF_Self_HIVPositive_Assisted_M20to24"
        Me.HTS_SELF_Self_HIVPositive_Assisted_M20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M20to24.TabIndex = 21490
        Me.HTS_SELF_Self_HIVPositive_Assisted_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Self_HIVPositive_Assisted_M15to19
        '
        Me.HTS_SELF_Self_HIVPositive_Assisted_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M15to19.Location = New System.Drawing.Point(432, 1757)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M15to19.Name = "HTS_SELF_Self_HIVPositive_Assisted_M15to19"
        Me.HTS_SELF_Self_HIVPositive_Assisted_M15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Self_HIVPositive_Assisted_M15to19.TabIndex = 21489
        Me.HTS_SELF_Self_HIVPositive_Assisted_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label244.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label244.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.Location = New System.Drawing.Point(185, 881)
        Me.Label244.Margin = New System.Windows.Forms.Padding(0)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(240, 69)
        Me.Label244.TabIndex = 0
        Me.Label244.Text = "Un-Assisted"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HTS_SELF_Other_Reactive_Un_Assisted_F50Plus
        '
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F50Plus.Location = New System.Drawing.Point(2688, 1615)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F50Plus.Name = "HTS_SELF_Other_Reactive_Un_Assisted_F50Plus"
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F50Plus.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F50Plus.TabIndex = 21488
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Un_Assisted_F45to49
        '
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F45to49.Location = New System.Drawing.Point(2547, 1615)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F45to49.Name = "HTS_SELF_Other_Reactive_Un_Assisted_F45to49"
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F45to49.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F45to49.TabIndex = 21487
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Un_Assisted_F40to44
        '
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F40to44.Location = New System.Drawing.Point(2406, 1615)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F40to44.Name = "HTS_SELF_Other_Reactive_Un_Assisted_F40to44"
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F40to44.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F40to44.TabIndex = 21486
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Un_Assisted_F35to39
        '
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F35to39.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F35to39.Location = New System.Drawing.Point(2265, 1615)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F35to39.Name = "HTS_SELF_Other_Reactive_Un_Assisted_F35to39"
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F35to39.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F35to39.TabIndex = 21485
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Un_Assisted_F30to34
        '
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F30to34.Location = New System.Drawing.Point(2124, 1615)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F30to34.Name = "HTS_SELF_Other_Reactive_Un_Assisted_F30to34"
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F30to34.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F30to34.TabIndex = 21484
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Un_Assisted_F25to29
        '
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F25to29.Location = New System.Drawing.Point(1983, 1615)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F25to29.Name = "HTS_SELF_Other_Reactive_Un_Assisted_F25to29"
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F25to29.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F25to29.TabIndex = 21483
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Un_Assisted_F20to24
        '
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F20to24.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F20to24.Location = New System.Drawing.Point(1842, 1615)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F20to24.Name = "HTS_SELF_Other_Reactive_Un_Assisted_F20to24"
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F20to24.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F20to24.TabIndex = 21482
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Un_Assisted_F15to19
        '
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F15to19.Location = New System.Drawing.Point(1701, 1615)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F15to19.Name = "HTS_SELF_Other_Reactive_Un_Assisted_F15to19"
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F15to19.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F15to19.TabIndex = 21481
        Me.HTS_SELF_Other_Reactive_Un_Assisted_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Un_Assisted_M50Plus
        '
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M50Plus.Location = New System.Drawing.Point(1419, 1615)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M50Plus.Name = "HTS_SELF_Other_Reactive_Un_Assisted_M50Plus"
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M50Plus.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M50Plus.TabIndex = 21480
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Un_Assisted_M45to49
        '
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M45to49.Location = New System.Drawing.Point(1278, 1615)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M45to49.Name = "HTS_SELF_Other_Reactive_Un_Assisted_M45to49"
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M45to49.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M45to49.TabIndex = 21479
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Un_Assisted_M40to44
        '
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M40to44.Location = New System.Drawing.Point(1137, 1615)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M40to44.Name = "HTS_SELF_Other_Reactive_Un_Assisted_M40to44"
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M40to44.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M40to44.TabIndex = 21478
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Un_Assisted_M35to39
        '
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M35to39.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M35to39.Location = New System.Drawing.Point(996, 1615)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M35to39.Name = "HTS_SELF_Other_Reactive_Un_Assisted_M35to39"
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M35to39.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M35to39.TabIndex = 21477
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Un_Assisted_M30to34
        '
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M30to34.Location = New System.Drawing.Point(855, 1615)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M30to34.Name = "HTS_SELF_Other_Reactive_Un_Assisted_M30to34"
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M30to34.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M30to34.TabIndex = 21476
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Un_Assisted_M25to29
        '
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M25to29.Location = New System.Drawing.Point(714, 1615)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M25to29.Name = "HTS_SELF_Other_Reactive_Un_Assisted_M25to29"
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M25to29.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M25to29.TabIndex = 21475
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Un_Assisted_M20to24
        '
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M20to24.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M20to24.Location = New System.Drawing.Point(573, 1615)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M20to24.Name = "HTS_SELF_Other_Reactive_Un_Assisted_M20to24"
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M20to24.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M20to24.TabIndex = 21474
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Un_Assisted_M15to19
        '
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M15to19.Location = New System.Drawing.Point(432, 1615)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M15to19.Name = "HTS_SELF_Other_Reactive_Un_Assisted_M15to19"
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M15to19.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M15to19.TabIndex = 21473
        Me.HTS_SELF_Other_Reactive_Un_Assisted_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Assisted_F50Plus
        '
        Me.HTS_SELF_Other_Reactive_Assisted_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Assisted_F50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Assisted_F50Plus.Location = New System.Drawing.Point(2688, 1544)
        Me.HTS_SELF_Other_Reactive_Assisted_F50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Assisted_F50Plus.Name = "HTS_SELF_Other_Reactive_Assisted_F50Plus"
        Me.HTS_SELF_Other_Reactive_Assisted_F50Plus.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Assisted_F50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Assisted_F50Plus.TabIndex = 21472
        Me.HTS_SELF_Other_Reactive_Assisted_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Assisted_F45to49
        '
        Me.HTS_SELF_Other_Reactive_Assisted_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Assisted_F45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Assisted_F45to49.Location = New System.Drawing.Point(2547, 1544)
        Me.HTS_SELF_Other_Reactive_Assisted_F45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Assisted_F45to49.Name = "HTS_SELF_Other_Reactive_Assisted_F45to49"
        Me.HTS_SELF_Other_Reactive_Assisted_F45to49.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Assisted_F45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Assisted_F45to49.TabIndex = 21471
        Me.HTS_SELF_Other_Reactive_Assisted_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Assisted_F40to44
        '
        Me.HTS_SELF_Other_Reactive_Assisted_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Assisted_F40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Assisted_F40to44.Location = New System.Drawing.Point(2406, 1544)
        Me.HTS_SELF_Other_Reactive_Assisted_F40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Assisted_F40to44.Name = "HTS_SELF_Other_Reactive_Assisted_F40to44"
        Me.HTS_SELF_Other_Reactive_Assisted_F40to44.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Assisted_F40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Assisted_F40to44.TabIndex = 21470
        Me.HTS_SELF_Other_Reactive_Assisted_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Assisted_F35to39
        '
        Me.HTS_SELF_Other_Reactive_Assisted_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Assisted_F35to39.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Assisted_F35to39.Location = New System.Drawing.Point(2265, 1544)
        Me.HTS_SELF_Other_Reactive_Assisted_F35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Assisted_F35to39.Name = "HTS_SELF_Other_Reactive_Assisted_F35to39"
        Me.HTS_SELF_Other_Reactive_Assisted_F35to39.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Assisted_F35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Assisted_F35to39.TabIndex = 21469
        Me.HTS_SELF_Other_Reactive_Assisted_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Assisted_F30to34
        '
        Me.HTS_SELF_Other_Reactive_Assisted_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Assisted_F30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Assisted_F30to34.Location = New System.Drawing.Point(2124, 1544)
        Me.HTS_SELF_Other_Reactive_Assisted_F30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Assisted_F30to34.Name = "HTS_SELF_Other_Reactive_Assisted_F30to34"
        Me.HTS_SELF_Other_Reactive_Assisted_F30to34.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Assisted_F30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Assisted_F30to34.TabIndex = 21468
        Me.HTS_SELF_Other_Reactive_Assisted_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Assisted_F25to29
        '
        Me.HTS_SELF_Other_Reactive_Assisted_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Assisted_F25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Assisted_F25to29.Location = New System.Drawing.Point(1983, 1544)
        Me.HTS_SELF_Other_Reactive_Assisted_F25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Assisted_F25to29.Name = "HTS_SELF_Other_Reactive_Assisted_F25to29"
        Me.HTS_SELF_Other_Reactive_Assisted_F25to29.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Assisted_F25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Assisted_F25to29.TabIndex = 21467
        Me.HTS_SELF_Other_Reactive_Assisted_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Assisted_F20to24
        '
        Me.HTS_SELF_Other_Reactive_Assisted_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Assisted_F20to24.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Assisted_F20to24.Location = New System.Drawing.Point(1842, 1544)
        Me.HTS_SELF_Other_Reactive_Assisted_F20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Assisted_F20to24.Name = "HTS_SELF_Other_Reactive_Assisted_F20to24"
        Me.HTS_SELF_Other_Reactive_Assisted_F20to24.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Assisted_F20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Assisted_F20to24.TabIndex = 21466
        Me.HTS_SELF_Other_Reactive_Assisted_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Assisted_F15to19
        '
        Me.HTS_SELF_Other_Reactive_Assisted_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Assisted_F15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Assisted_F15to19.Location = New System.Drawing.Point(1701, 1544)
        Me.HTS_SELF_Other_Reactive_Assisted_F15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Assisted_F15to19.Name = "HTS_SELF_Other_Reactive_Assisted_F15to19"
        Me.HTS_SELF_Other_Reactive_Assisted_F15to19.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Assisted_F15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Assisted_F15to19.TabIndex = 21465
        Me.HTS_SELF_Other_Reactive_Assisted_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Assisted_M50Plus
        '
        Me.HTS_SELF_Other_Reactive_Assisted_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Assisted_M50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Assisted_M50Plus.Location = New System.Drawing.Point(1419, 1544)
        Me.HTS_SELF_Other_Reactive_Assisted_M50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Assisted_M50Plus.Name = "HTS_SELF_Other_Reactive_Assisted_M50Plus"
        Me.HTS_SELF_Other_Reactive_Assisted_M50Plus.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Assisted_M50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Assisted_M50Plus.TabIndex = 21464
        Me.HTS_SELF_Other_Reactive_Assisted_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Assisted_M45to49
        '
        Me.HTS_SELF_Other_Reactive_Assisted_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Assisted_M45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Assisted_M45to49.Location = New System.Drawing.Point(1278, 1544)
        Me.HTS_SELF_Other_Reactive_Assisted_M45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Assisted_M45to49.Name = "HTS_SELF_Other_Reactive_Assisted_M45to49"
        Me.HTS_SELF_Other_Reactive_Assisted_M45to49.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Assisted_M45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Assisted_M45to49.TabIndex = 21463
        Me.HTS_SELF_Other_Reactive_Assisted_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Assisted_M40to44
        '
        Me.HTS_SELF_Other_Reactive_Assisted_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Assisted_M40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Assisted_M40to44.Location = New System.Drawing.Point(1137, 1544)
        Me.HTS_SELF_Other_Reactive_Assisted_M40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Assisted_M40to44.Name = "HTS_SELF_Other_Reactive_Assisted_M40to44"
        Me.HTS_SELF_Other_Reactive_Assisted_M40to44.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Assisted_M40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Assisted_M40to44.TabIndex = 21462
        Me.HTS_SELF_Other_Reactive_Assisted_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Assisted_M35to39
        '
        Me.HTS_SELF_Other_Reactive_Assisted_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Assisted_M35to39.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Assisted_M35to39.Location = New System.Drawing.Point(996, 1544)
        Me.HTS_SELF_Other_Reactive_Assisted_M35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Assisted_M35to39.Name = "HTS_SELF_Other_Reactive_Assisted_M35to39"
        Me.HTS_SELF_Other_Reactive_Assisted_M35to39.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Assisted_M35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Assisted_M35to39.TabIndex = 21461
        Me.HTS_SELF_Other_Reactive_Assisted_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Assisted_M30to34
        '
        Me.HTS_SELF_Other_Reactive_Assisted_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Assisted_M30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Assisted_M30to34.Location = New System.Drawing.Point(855, 1544)
        Me.HTS_SELF_Other_Reactive_Assisted_M30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Assisted_M30to34.Name = "HTS_SELF_Other_Reactive_Assisted_M30to34"
        Me.HTS_SELF_Other_Reactive_Assisted_M30to34.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Assisted_M30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Assisted_M30to34.TabIndex = 21460
        Me.HTS_SELF_Other_Reactive_Assisted_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Assisted_M25to29
        '
        Me.HTS_SELF_Other_Reactive_Assisted_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Assisted_M25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Assisted_M25to29.Location = New System.Drawing.Point(714, 1544)
        Me.HTS_SELF_Other_Reactive_Assisted_M25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Assisted_M25to29.Name = "HTS_SELF_Other_Reactive_Assisted_M25to29"
        Me.HTS_SELF_Other_Reactive_Assisted_M25to29.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Assisted_M25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Assisted_M25to29.TabIndex = 21459
        Me.HTS_SELF_Other_Reactive_Assisted_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Assisted_M20to24
        '
        Me.HTS_SELF_Other_Reactive_Assisted_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Assisted_M20to24.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Assisted_M20to24.Location = New System.Drawing.Point(573, 1544)
        Me.HTS_SELF_Other_Reactive_Assisted_M20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Assisted_M20to24.Name = "HTS_SELF_Other_Reactive_Assisted_M20to24"
        Me.HTS_SELF_Other_Reactive_Assisted_M20to24.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Assisted_M20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Assisted_M20to24.TabIndex = 21458
        Me.HTS_SELF_Other_Reactive_Assisted_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_Other_Reactive_Assisted_M15to19
        '
        Me.HTS_SELF_Other_Reactive_Assisted_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_Other_Reactive_Assisted_M15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_Other_Reactive_Assisted_M15to19.Location = New System.Drawing.Point(432, 1544)
        Me.HTS_SELF_Other_Reactive_Assisted_M15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_Other_Reactive_Assisted_M15to19.Name = "HTS_SELF_Other_Reactive_Assisted_M15to19"
        Me.HTS_SELF_Other_Reactive_Assisted_M15to19.ReadOnly = True
        Me.HTS_SELF_Other_Reactive_Assisted_M15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_Other_Reactive_Assisted_M15to19.TabIndex = 21457
        Me.HTS_SELF_Other_Reactive_Assisted_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label247.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label247.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label247.Location = New System.Drawing.Point(185, 810)
        Me.Label247.Margin = New System.Windows.Forms.Padding(0)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(240, 69)
        Me.Label247.TabIndex = 0
        Me.Label247.Text = "Assisted"
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label248.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label248.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label248.Location = New System.Drawing.Point(2, 810)
        Me.Label248.Margin = New System.Windows.Forms.Padding(0)
        Me.Label248.Name = "Label248"
        Me.TableLayoutPanel_HTS_SELF.SetRowSpan(Me.Label248, 2)
        Me.Label248.Size = New System.Drawing.Size(181, 140)
        Me.Label248.TabIndex = 0
        Me.Label248.Text = "Sex Partner"
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HTS_SELF_SexPartner_Reactive_Un_Assisted_F50Plus
        '
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F50Plus.Location = New System.Drawing.Point(2688, 1473)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F50Plus.Name = "HTS_SELF_SexPartner_Reactive_Un_Assisted_F50Plus"
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F50Plus.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F50Plus.TabIndex = 21456
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Un_Assisted_F45to49
        '
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F45to49.Location = New System.Drawing.Point(2547, 1473)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F45to49.Name = "HTS_SELF_SexPartner_Reactive_Un_Assisted_F45to49"
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F45to49.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F45to49.TabIndex = 21455
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Un_Assisted_F40to44
        '
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F40to44.Location = New System.Drawing.Point(2406, 1473)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F40to44.Name = "HTS_SELF_SexPartner_Reactive_Un_Assisted_F40to44"
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F40to44.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F40to44.TabIndex = 21454
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Un_Assisted_F35to39
        '
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F35to39.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F35to39.Location = New System.Drawing.Point(2265, 1473)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F35to39.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F35to39.Name = "HTS_SELF_SexPartner_Reactive_Un_Assisted_F35to39"
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F35to39.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F35to39.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F35to39.TabIndex = 21453
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Un_Assisted_F30to34
        '
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F30to34.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F30to34.Location = New System.Drawing.Point(2124, 1473)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F30to34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F30to34.Name = "HTS_SELF_SexPartner_Reactive_Un_Assisted_F30to34"
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F30to34.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F30to34.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F30to34.TabIndex = 21452
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Un_Assisted_F25to29
        '
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F25to29.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F25to29.Location = New System.Drawing.Point(1983, 1473)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F25to29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F25to29.Name = "HTS_SELF_SexPartner_Reactive_Un_Assisted_F25to29"
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F25to29.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F25to29.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F25to29.TabIndex = 21451
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Un_Assisted_F20to24
        '
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F20to24.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F20to24.Location = New System.Drawing.Point(1842, 1473)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F20to24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F20to24.Name = "HTS_SELF_SexPartner_Reactive_Un_Assisted_F20to24"
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F20to24.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F20to24.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F20to24.TabIndex = 21450
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Un_Assisted_F15to19
        '
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F15to19.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F15to19.Location = New System.Drawing.Point(1701, 1473)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F15to19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F15to19.Name = "HTS_SELF_SexPartner_Reactive_Un_Assisted_F15to19"
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F15to19.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F15to19.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F15to19.TabIndex = 21449
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Un_Assisted_M50Plus
        '
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M50Plus.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M50Plus.Location = New System.Drawing.Point(1419, 1473)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M50Plus.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M50Plus.Name = "HTS_SELF_SexPartner_Reactive_Un_Assisted_M50Plus"
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M50Plus.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M50Plus.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M50Plus.TabIndex = 21448
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Un_Assisted_M45to49
        '
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M45to49.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M45to49.Location = New System.Drawing.Point(1278, 1473)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M45to49.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M45to49.Name = "HTS_SELF_SexPartner_Reactive_Un_Assisted_M45to49"
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M45to49.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M45to49.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M45to49.TabIndex = 21447
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Un_Assisted_M40to44
        '
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M40to44.BackColor = System.Drawing.Color.White
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M40to44.Location = New System.Drawing.Point(1137, 1473)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M40to44.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M40to44.Name = "HTS_SELF_SexPartner_Reactive_Un_Assisted_M40to44"
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M40to44.ReadOnly = True
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M40to44.Size = New System.Drawing.Size(129, 46)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M40to44.TabIndex = 21446
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_Reactive_Un_Assisted_M35to39
        '
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HTS_SELF_SexPartner_Reactive_Un_Assisted_M35to39.BackColor = System.Drawing.Color.White
    End Sub

End Class
