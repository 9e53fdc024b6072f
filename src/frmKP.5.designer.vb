Partial Class frmKP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.PP_PREV_FishComm_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_FishComm_M25to29.Name = "PP_PREV_FishComm_M25to29"
        Me.PP_PREV_FishComm_M25to29.ReadOnly = True
        Me.PP_PREV_FishComm_M25to29.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_FishComm_M25to29.TabIndex = 22480
        Me.PP_PREV_FishComm_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_DispPersons_M35to39
        '
        Me.PP_PREV_DispPersons_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_DispPersons_M35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_DispPersons_M35to39.Location = New System.Drawing.Point(1647, 2284)
        Me.PP_PREV_DispPersons_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_DispPersons_M35to39.Name = "PP_PREV_DispPersons_M35to39"
        Me.PP_PREV_DispPersons_M35to39.ReadOnly = True
        Me.PP_PREV_DispPersons_M35to39.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_DispPersons_M35to39.TabIndex = 22474
        Me.PP_PREV_DispPersons_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_FishComm_M20to24
        '
        Me.PP_PREV_FishComm_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_FishComm_M20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_FishComm_M20to24.Location = New System.Drawing.Point(1098, 2446)
        Me.PP_PREV_FishComm_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_FishComm_M20to24.Name = "PP_PREV_FishComm_M20to24"
        Me.PP_PREV_FishComm_M20to24.ReadOnly = True
        Me.PP_PREV_FishComm_M20to24.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_FishComm_M20to24.TabIndex = 22479
        Me.PP_PREV_FishComm_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_DispPersons_M30to34
        '
        Me.PP_PREV_DispPersons_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_DispPersons_M30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_DispPersons_M30to34.Location = New System.Drawing.Point(1464, 2284)
        Me.PP_PREV_DispPersons_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_DispPersons_M30to34.Name = "PP_PREV_DispPersons_M30to34"
        Me.PP_PREV_DispPersons_M30to34.ReadOnly = True
        Me.PP_PREV_DispPersons_M30to34.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_DispPersons_M30to34.TabIndex = 22473
        Me.PP_PREV_DispPersons_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_DispPersons_M25to29
        '
        Me.PP_PREV_DispPersons_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_DispPersons_M25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_DispPersons_M25to29.Location = New System.Drawing.Point(1281, 2284)
        Me.PP_PREV_DispPersons_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_DispPersons_M25to29.Name = "PP_PREV_DispPersons_M25to29"
        Me.PP_PREV_DispPersons_M25to29.ReadOnly = True
        Me.PP_PREV_DispPersons_M25to29.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_DispPersons_M25to29.TabIndex = 22472
        Me.PP_PREV_DispPersons_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_DispPersons_M20to24
        '
        Me.PP_PREV_DispPersons_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_DispPersons_M20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_DispPersons_M20to24.Location = New System.Drawing.Point(1098, 2284)
        Me.PP_PREV_DispPersons_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_DispPersons_M20to24.Name = "PP_PREV_DispPersons_M20to24"
        Me.PP_PREV_DispPersons_M20to24.ReadOnly = True
        Me.PP_PREV_DispPersons_M20to24.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_DispPersons_M20to24.TabIndex = 22471
        Me.PP_PREV_DispPersons_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_DispPersons_M15to19
        '
        Me.PP_PREV_DispPersons_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_DispPersons_M15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_DispPersons_M15to19.Location = New System.Drawing.Point(920, 2284)
        Me.PP_PREV_DispPersons_M15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_DispPersons_M15to19.Name = "PP_PREV_DispPersons_M15to19"
        Me.PP_PREV_DispPersons_M15to19.ReadOnly = True
        Me.PP_PREV_DispPersons_M15to19.Size = New System.Drawing.Size(160, 46)
        Me.PP_PREV_DispPersons_M15to19.TabIndex = 22470
        Me.PP_PREV_DispPersons_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_SexWorkers_M15to19
        '
        Me.PP_PREV_SexWorkers_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_SexWorkers_M15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_SexWorkers_M15to19.Location = New System.Drawing.Point(920, 2122)
        Me.PP_PREV_SexWorkers_M15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_SexWorkers_M15to19.Name = "PP_PREV_SexWorkers_M15to19"
        Me.PP_PREV_SexWorkers_M15to19.ReadOnly = True
        Me.PP_PREV_SexWorkers_M15to19.Size = New System.Drawing.Size(160, 46)
        Me.PP_PREV_SexWorkers_M15to19.TabIndex = 22462
        Me.PP_PREV_SexWorkers_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_SexWorkers_M20to24
        '
        Me.PP_PREV_SexWorkers_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_SexWorkers_M20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_SexWorkers_M20to24.Location = New System.Drawing.Point(1098, 2122)
        Me.PP_PREV_SexWorkers_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_SexWorkers_M20to24.Name = "PP_PREV_SexWorkers_M20to24"
        Me.PP_PREV_SexWorkers_M20to24.ReadOnly = True
        Me.PP_PREV_SexWorkers_M20to24.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_SexWorkers_M20to24.TabIndex = 22463
        Me.PP_PREV_SexWorkers_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_SexWorkers_M25to29
        '
        Me.PP_PREV_SexWorkers_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_SexWorkers_M25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_SexWorkers_M25to29.Location = New System.Drawing.Point(1281, 2122)
        Me.PP_PREV_SexWorkers_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_SexWorkers_M25to29.Name = "PP_PREV_SexWorkers_M25to29"
        Me.PP_PREV_SexWorkers_M25to29.ReadOnly = True
        Me.PP_PREV_SexWorkers_M25to29.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_SexWorkers_M25to29.TabIndex = 22464
        Me.PP_PREV_SexWorkers_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_SexWorkers_M30to34
        '
        Me.PP_PREV_SexWorkers_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_SexWorkers_M30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_SexWorkers_M30to34.Location = New System.Drawing.Point(1464, 2122)
        Me.PP_PREV_SexWorkers_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_SexWorkers_M30to34.Name = "PP_PREV_SexWorkers_M30to34"
        Me.PP_PREV_SexWorkers_M30to34.ReadOnly = True
        Me.PP_PREV_SexWorkers_M30to34.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_SexWorkers_M30to34.TabIndex = 22465
        Me.PP_PREV_SexWorkers_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_SexWorkers_M35to39
        '
        Me.PP_PREV_SexWorkers_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_SexWorkers_M35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_SexWorkers_M35to39.Location = New System.Drawing.Point(1647, 2122)
        Me.PP_PREV_SexWorkers_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_SexWorkers_M35to39.Name = "PP_PREV_SexWorkers_M35to39"
        Me.PP_PREV_SexWorkers_M35to39.ReadOnly = True
        Me.PP_PREV_SexWorkers_M35to39.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_SexWorkers_M35to39.TabIndex = 22466
        Me.PP_PREV_SexWorkers_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label320.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label320.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.900001!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label320.Location = New System.Drawing.Point(575, 1953)
        Me.Label320.Margin = New System.Windows.Forms.Padding(0)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(335, 79)
        Me.Label320.TabIndex = 262
        Me.Label320.Text = "Female"
        Me.Label320.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label322.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label322.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.900001!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label322.Location = New System.Drawing.Point(575, 1791)
        Me.Label322.Margin = New System.Windows.Forms.Padding(0)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(335, 79)
        Me.Label322.TabIndex = 264
        Me.Label322.Text = "Female"
        Me.Label322.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label321.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label321.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label321.Location = New System.Drawing.Point(575, 1872)
        Me.Label321.Margin = New System.Windows.Forms.Padding(0)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(335, 79)
        Me.Label321.TabIndex = 261
        Me.Label321.Text = "Male"
        Me.Label321.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PP_PREV_SexWorkers_M40to44
        '
        Me.PP_PREV_SexWorkers_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_SexWorkers_M40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_SexWorkers_M40to44.Location = New System.Drawing.Point(1830, 2122)
        Me.PP_PREV_SexWorkers_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_SexWorkers_M40to44.Name = "PP_PREV_SexWorkers_M40to44"
        Me.PP_PREV_SexWorkers_M40to44.ReadOnly = True
        Me.PP_PREV_SexWorkers_M40to44.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_SexWorkers_M40to44.TabIndex = 22467
        Me.PP_PREV_SexWorkers_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label323
        '
        Me.Label323.AutoSize = True
        Me.Label323.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label323.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label323.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label323.Location = New System.Drawing.Point(575, 1710)
        Me.Label323.Margin = New System.Windows.Forms.Padding(0)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(335, 79)
        Me.Label323.TabIndex = 263
        Me.Label323.Text = "Male"
        Me.Label323.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label289.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label289.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.900001!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label289.Location = New System.Drawing.Point(575, 1629)
        Me.Label289.Margin = New System.Windows.Forms.Padding(0)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(335, 79)
        Me.Label289.TabIndex = 256
        Me.Label289.Text = "Female"
        Me.Label289.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label313.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label313.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label313.Location = New System.Drawing.Point(575, 1548)
        Me.Label313.Margin = New System.Windows.Forms.Padding(0)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(335, 79)
        Me.Label313.TabIndex = 257
        Me.Label313.Text = "Male"
        Me.Label313.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PP_PREV_SexWorkers_M45to49
        '
        Me.PP_PREV_SexWorkers_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_SexWorkers_M45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_SexWorkers_M45to49.Location = New System.Drawing.Point(2013, 2122)
        Me.PP_PREV_SexWorkers_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_SexWorkers_M45to49.Name = "PP_PREV_SexWorkers_M45to49"
        Me.PP_PREV_SexWorkers_M45to49.ReadOnly = True
        Me.PP_PREV_SexWorkers_M45to49.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_SexWorkers_M45to49.TabIndex = 22468
        Me.PP_PREV_SexWorkers_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_SexWorkers_M50Plus
        '
        Me.PP_PREV_SexWorkers_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_SexWorkers_M50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_SexWorkers_M50Plus.Location = New System.Drawing.Point(2196, 2122)
        Me.PP_PREV_SexWorkers_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_SexWorkers_M50Plus.Name = "PP_PREV_SexWorkers_M50Plus"
        Me.PP_PREV_SexWorkers_M50Plus.ReadOnly = True
        Me.PP_PREV_SexWorkers_M50Plus.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_SexWorkers_M50Plus.TabIndex = 22469
        Me.PP_PREV_SexWorkers_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_SexWorkers_MTotal
        '
        Me.PP_PREV_SexWorkers_MTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_SexWorkers_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PP_PREV_SexWorkers_MTotal.Location = New System.Drawing.Point(2379, 2122)
        Me.PP_PREV_SexWorkers_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_SexWorkers_MTotal.Name = "PP_PREV_SexWorkers_MTotal"
        Me.PP_PREV_SexWorkers_MTotal.Size = New System.Drawing.Size(211, 46)
        Me.PP_PREV_SexWorkers_MTotal.TabIndex = 20802
        Me.PP_PREV_SexWorkers_MTotal.TabStop = False
        Me.PP_PREV_SexWorkers_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KP_PREV_TestNotRequired_MTotal
        '
        Me.KP_PREV_TestNotRequired_MTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KP_PREV_TestNotRequired_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.KP_PREV_TestNotRequired_MTotal.Location = New System.Drawing.Point(2379, 1879)
        Me.KP_PREV_TestNotRequired_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KP_PREV_TestNotRequired_MTotal.Name = "KP_PREV_TestNotRequired_MTotal"
        Me.KP_PREV_TestNotRequired_MTotal.Size = New System.Drawing.Size(211, 46)
        Me.KP_PREV_TestNotRequired_MTotal.TabIndex = 20803
        Me.KP_PREV_TestNotRequired_MTotal.TabStop = False
        Me.KP_PREV_TestNotRequired_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_DeclineTest_MTotal
        '
        Me.PP_PREV_DeclineTest_MTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_DeclineTest_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PP_PREV_DeclineTest_MTotal.Location = New System.Drawing.Point(2379, 1717)
        Me.PP_PREV_DeclineTest_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_DeclineTest_MTotal.Name = "PP_PREV_DeclineTest_MTotal"
        Me.PP_PREV_DeclineTest_MTotal.Size = New System.Drawing.Size(211, 46)
        Me.PP_PREV_DeclineTest_MTotal.TabIndex = 20804
        Me.PP_PREV_DeclineTest_MTotal.TabStop = False
        Me.PP_PREV_DeclineTest_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_KnewTest_MTotal
        '
        Me.PP_PREV_KnewTest_MTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_KnewTest_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PP_PREV_KnewTest_MTotal.Location = New System.Drawing.Point(2379, 1555)
        Me.PP_PREV_KnewTest_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_KnewTest_MTotal.Name = "PP_PREV_KnewTest_MTotal"
        Me.PP_PREV_KnewTest_MTotal.Size = New System.Drawing.Size(211, 46)
        Me.PP_PREV_KnewTest_MTotal.TabIndex = 20805
        Me.PP_PREV_KnewTest_MTotal.TabStop = False
        Me.PP_PREV_KnewTest_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_Known_MTotal
        '
        Me.PP_PREV_Known_MTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_Known_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PP_PREV_Known_MTotal.Location = New System.Drawing.Point(2379, 1393)
        Me.PP_PREV_Known_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_Known_MTotal.Name = "PP_PREV_Known_MTotal"
        Me.PP_PREV_Known_MTotal.Size = New System.Drawing.Size(211, 46)
        Me.PP_PREV_Known_MTotal.TabIndex = 20806
        Me.PP_PREV_Known_MTotal.TabStop = False
        Me.PP_PREV_Known_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_TestNotRequired_M50Plus
        '
        Me.PP_PREV_TestNotRequired_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_TestNotRequired_M50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_TestNotRequired_M50Plus.Location = New System.Drawing.Point(2196, 1879)
        Me.PP_PREV_TestNotRequired_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_TestNotRequired_M50Plus.Name = "PP_PREV_TestNotRequired_M50Plus"
        Me.PP_PREV_TestNotRequired_M50Plus.ReadOnly = True
        Me.PP_PREV_TestNotRequired_M50Plus.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_TestNotRequired_M50Plus.TabIndex = 22461
        Me.PP_PREV_TestNotRequired_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_TestNotRequired_M45to49
        '
        Me.PP_PREV_TestNotRequired_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_TestNotRequired_M45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_TestNotRequired_M45to49.Location = New System.Drawing.Point(2013, 1879)
        Me.PP_PREV_TestNotRequired_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_TestNotRequired_M45to49.Name = "PP_PREV_TestNotRequired_M45to49"
        Me.PP_PREV_TestNotRequired_M45to49.ReadOnly = True
        Me.PP_PREV_TestNotRequired_M45to49.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_TestNotRequired_M45to49.TabIndex = 22460
        Me.PP_PREV_TestNotRequired_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_TestNotRequired_M40to44
        '
        Me.PP_PREV_TestNotRequired_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_TestNotRequired_M40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_TestNotRequired_M40to44.Location = New System.Drawing.Point(1830, 1879)
        Me.PP_PREV_TestNotRequired_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_TestNotRequired_M40to44.Name = "PP_PREV_TestNotRequired_M40to44"
        Me.PP_PREV_TestNotRequired_M40to44.ReadOnly = True
        Me.PP_PREV_TestNotRequired_M40to44.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_TestNotRequired_M40to44.TabIndex = 22459
        Me.PP_PREV_TestNotRequired_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_TestNotRequired_M35to39
        '
        Me.PP_PREV_TestNotRequired_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_TestNotRequired_M35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_TestNotRequired_M35to39.Location = New System.Drawing.Point(1647, 1879)
        Me.PP_PREV_TestNotRequired_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_TestNotRequired_M35to39.Name = "PP_PREV_TestNotRequired_M35to39"
        Me.PP_PREV_TestNotRequired_M35to39.ReadOnly = True
        Me.PP_PREV_TestNotRequired_M35to39.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_TestNotRequired_M35to39.TabIndex = 22458
        Me.PP_PREV_TestNotRequired_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_TestNotRequired_M30to34
        '
        Me.PP_PREV_TestNotRequired_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_TestNotRequired_M30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_TestNotRequired_M30to34.Location = New System.Drawing.Point(1464, 1879)
        Me.PP_PREV_TestNotRequired_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_TestNotRequired_M30to34.Name = "PP_PREV_TestNotRequired_M30to34"
        Me.PP_PREV_TestNotRequired_M30to34.ReadOnly = True
        Me.PP_PREV_TestNotRequired_M30to34.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_TestNotRequired_M30to34.TabIndex = 22457
        Me.PP_PREV_TestNotRequired_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_TestNotRequired_M25to29
        '
        Me.PP_PREV_TestNotRequired_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_TestNotRequired_M25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_TestNotRequired_M25to29.Location = New System.Drawing.Point(1281, 1879)
        Me.PP_PREV_TestNotRequired_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_TestNotRequired_M25to29.Name = "PP_PREV_TestNotRequired_M25to29"
        Me.PP_PREV_TestNotRequired_M25to29.ReadOnly = True
        Me.PP_PREV_TestNotRequired_M25to29.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_TestNotRequired_M25to29.TabIndex = 22456
        Me.PP_PREV_TestNotRequired_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_TestNotRequired_M20to24
        '
        Me.PP_PREV_TestNotRequired_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_TestNotRequired_M20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_TestNotRequired_M20to24.Location = New System.Drawing.Point(1098, 1879)
        Me.PP_PREV_TestNotRequired_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_TestNotRequired_M20to24.Name = "PP_PREV_TestNotRequired_M20to24"
        Me.PP_PREV_TestNotRequired_M20to24.ReadOnly = True
        Me.PP_PREV_TestNotRequired_M20to24.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_TestNotRequired_M20to24.TabIndex = 22455
        Me.PP_PREV_TestNotRequired_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_TestNotRequired_M15to19
        '
        Me.PP_PREV_TestNotRequired_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_TestNotRequired_M15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_TestNotRequired_M15to19.Location = New System.Drawing.Point(920, 1879)
        Me.PP_PREV_TestNotRequired_M15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_TestNotRequired_M15to19.Name = "PP_PREV_TestNotRequired_M15to19"
        Me.PP_PREV_TestNotRequired_M15to19.ReadOnly = True
        Me.PP_PREV_TestNotRequired_M15to19.Size = New System.Drawing.Size(160, 46)
        Me.PP_PREV_TestNotRequired_M15to19.TabIndex = 22454
        Me.PP_PREV_TestNotRequired_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_DeclineTest_M50Plus
        '
        Me.PP_PREV_DeclineTest_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_DeclineTest_M50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_DeclineTest_M50Plus.Location = New System.Drawing.Point(2196, 1717)
        Me.PP_PREV_DeclineTest_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_DeclineTest_M50Plus.Name = "PP_PREV_DeclineTest_M50Plus"
        Me.PP_PREV_DeclineTest_M50Plus.ReadOnly = True
        Me.PP_PREV_DeclineTest_M50Plus.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_DeclineTest_M50Plus.TabIndex = 22453
        Me.PP_PREV_DeclineTest_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_DeclineTest_M45to49
        '
        Me.PP_PREV_DeclineTest_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_DeclineTest_M45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_DeclineTest_M45to49.Location = New System.Drawing.Point(2013, 1717)
        Me.PP_PREV_DeclineTest_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_DeclineTest_M45to49.Name = "PP_PREV_DeclineTest_M45to49"
        Me.PP_PREV_DeclineTest_M45to49.ReadOnly = True
        Me.PP_PREV_DeclineTest_M45to49.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_DeclineTest_M45to49.TabIndex = 22452
        Me.PP_PREV_DeclineTest_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_DeclineTest_M40to44
        '
        Me.PP_PREV_DeclineTest_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_DeclineTest_M40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_DeclineTest_M40to44.Location = New System.Drawing.Point(1830, 1717)
        Me.PP_PREV_DeclineTest_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_DeclineTest_M40to44.Name = "PP_PREV_DeclineTest_M40to44"
        Me.PP_PREV_DeclineTest_M40to44.ReadOnly = True
        Me.PP_PREV_DeclineTest_M40to44.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_DeclineTest_M40to44.TabIndex = 22451
        Me.PP_PREV_DeclineTest_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_DeclineTest_M35to39
        '
        Me.PP_PREV_DeclineTest_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_DeclineTest_M35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_DeclineTest_M35to39.Location = New System.Drawing.Point(1647, 1717)
        Me.PP_PREV_DeclineTest_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_DeclineTest_M35to39.Name = "PP_PREV_DeclineTest_M35to39"
        Me.PP_PREV_DeclineTest_M35to39.ReadOnly = True
        Me.PP_PREV_DeclineTest_M35to39.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_DeclineTest_M35to39.TabIndex = 22450
        Me.PP_PREV_DeclineTest_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_DeclineTest_M30to34
        '
        Me.PP_PREV_DeclineTest_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_DeclineTest_M30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_DeclineTest_M30to34.Location = New System.Drawing.Point(1464, 1717)
        Me.PP_PREV_DeclineTest_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_DeclineTest_M30to34.Name = "PP_PREV_DeclineTest_M30to34"
        Me.PP_PREV_DeclineTest_M30to34.ReadOnly = True
        Me.PP_PREV_DeclineTest_M30to34.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_DeclineTest_M30to34.TabIndex = 22449
        Me.PP_PREV_DeclineTest_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_DeclineTest_M25to29
        '
        Me.PP_PREV_DeclineTest_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_DeclineTest_M25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_DeclineTest_M25to29.Location = New System.Drawing.Point(1281, 1717)
        Me.PP_PREV_DeclineTest_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_DeclineTest_M25to29.Name = "PP_PREV_DeclineTest_M25to29"
        Me.PP_PREV_DeclineTest_M25to29.ReadOnly = True
        Me.PP_PREV_DeclineTest_M25to29.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_DeclineTest_M25to29.TabIndex = 22448
        Me.PP_PREV_DeclineTest_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_DeclineTest_M20to24
        '
        Me.PP_PREV_DeclineTest_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_DeclineTest_M20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_DeclineTest_M20to24.Location = New System.Drawing.Point(1098, 1717)
        Me.PP_PREV_DeclineTest_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_DeclineTest_M20to24.Name = "PP_PREV_DeclineTest_M20to24"
        Me.PP_PREV_DeclineTest_M20to24.ReadOnly = True
        Me.PP_PREV_DeclineTest_M20to24.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_DeclineTest_M20to24.TabIndex = 22447
        Me.PP_PREV_DeclineTest_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_DeclineTest_M15to19
        '
        Me.PP_PREV_DeclineTest_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_DeclineTest_M15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_DeclineTest_M15to19.Location = New System.Drawing.Point(920, 1717)
        Me.PP_PREV_DeclineTest_M15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_DeclineTest_M15to19.Name = "PP_PREV_DeclineTest_M15to19"
        Me.PP_PREV_DeclineTest_M15to19.ReadOnly = True
        Me.PP_PREV_DeclineTest_M15to19.Size = New System.Drawing.Size(160, 46)
        Me.PP_PREV_DeclineTest_M15to19.TabIndex = 22446
        Me.PP_PREV_DeclineTest_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_KnewTest_M50Plus
        '
        Me.PP_PREV_KnewTest_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_KnewTest_M50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_KnewTest_M50Plus.Location = New System.Drawing.Point(2196, 1555)
        Me.PP_PREV_KnewTest_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_KnewTest_M50Plus.Name = "PP_PREV_KnewTest_M50Plus"
        Me.PP_PREV_KnewTest_M50Plus.ReadOnly = True
        Me.PP_PREV_KnewTest_M50Plus.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_KnewTest_M50Plus.TabIndex = 22445
        Me.PP_PREV_KnewTest_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_KnewTest_M45to49
        '
        Me.PP_PREV_KnewTest_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_KnewTest_M45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_KnewTest_M45to49.Location = New System.Drawing.Point(2013, 1555)
        Me.PP_PREV_KnewTest_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_KnewTest_M45to49.Name = "PP_PREV_KnewTest_M45to49"
        Me.PP_PREV_KnewTest_M45to49.ReadOnly = True
        Me.PP_PREV_KnewTest_M45to49.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_KnewTest_M45to49.TabIndex = 22444
        Me.PP_PREV_KnewTest_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_KnewTest_M40to44
        '
        Me.PP_PREV_KnewTest_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_KnewTest_M40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_KnewTest_M40to44.Location = New System.Drawing.Point(1830, 1555)
        Me.PP_PREV_KnewTest_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_KnewTest_M40to44.Name = "PP_PREV_KnewTest_M40to44"
        Me.PP_PREV_KnewTest_M40to44.ReadOnly = True
        Me.PP_PREV_KnewTest_M40to44.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_KnewTest_M40to44.TabIndex = 22443
        Me.PP_PREV_KnewTest_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_KnewTest_M35to39
        '
        Me.PP_PREV_KnewTest_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_KnewTest_M35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_KnewTest_M35to39.Location = New System.Drawing.Point(1647, 1555)
        Me.PP_PREV_KnewTest_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_KnewTest_M35to39.Name = "PP_PREV_KnewTest_M35to39"
        Me.PP_PREV_KnewTest_M35to39.ReadOnly = True
        Me.PP_PREV_KnewTest_M35to39.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_KnewTest_M35to39.TabIndex = 22442
        Me.PP_PREV_KnewTest_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_KnewTest_M30to34
        '
        Me.PP_PREV_KnewTest_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_KnewTest_M30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_KnewTest_M30to34.Location = New System.Drawing.Point(1464, 1555)
        Me.PP_PREV_KnewTest_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_KnewTest_M30to34.Name = "PP_PREV_KnewTest_M30to34"
        Me.PP_PREV_KnewTest_M30to34.ReadOnly = True
        Me.PP_PREV_KnewTest_M30to34.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_KnewTest_M30to34.TabIndex = 22441
        Me.PP_PREV_KnewTest_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_KnewTest_M25to29
        '
        Me.PP_PREV_KnewTest_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_KnewTest_M25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_KnewTest_M25to29.Location = New System.Drawing.Point(1281, 1555)
        Me.PP_PREV_KnewTest_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_KnewTest_M25to29.Name = "PP_PREV_KnewTest_M25to29"
        Me.PP_PREV_KnewTest_M25to29.ReadOnly = True
        Me.PP_PREV_KnewTest_M25to29.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_KnewTest_M25to29.TabIndex = 22440
        Me.PP_PREV_KnewTest_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_KnewTest_M20to24
        '
        Me.PP_PREV_KnewTest_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_KnewTest_M20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_KnewTest_M20to24.Location = New System.Drawing.Point(1098, 1555)
        Me.PP_PREV_KnewTest_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_KnewTest_M20to24.Name = "PP_PREV_KnewTest_M20to24"
        Me.PP_PREV_KnewTest_M20to24.ReadOnly = True
        Me.PP_PREV_KnewTest_M20to24.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_KnewTest_M20to24.TabIndex = 22439
        Me.PP_PREV_KnewTest_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_KnewTest_M15to19
        '
        Me.PP_PREV_KnewTest_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_KnewTest_M15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_KnewTest_M15to19.Location = New System.Drawing.Point(920, 1555)
        Me.PP_PREV_KnewTest_M15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_KnewTest_M15to19.Name = "PP_PREV_KnewTest_M15to19"
        Me.PP_PREV_KnewTest_M15to19.ReadOnly = True
        Me.PP_PREV_KnewTest_M15to19.Size = New System.Drawing.Size(160, 46)
        Me.PP_PREV_KnewTest_M15to19.TabIndex = 22438
        Me.PP_PREV_KnewTest_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_Known_M50Plus
        '
        Me.PP_PREV_Known_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_Known_M50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_Known_M50Plus.Location = New System.Drawing.Point(2196, 1393)
        Me.PP_PREV_Known_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_Known_M50Plus.Name = "PP_PREV_Known_M50Plus"
        Me.PP_PREV_Known_M50Plus.ReadOnly = True
        Me.PP_PREV_Known_M50Plus.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_Known_M50Plus.TabIndex = 22437
        Me.PP_PREV_Known_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_Known_M45to49
        '
        Me.PP_PREV_Known_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_Known_M45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_Known_M45to49.Location = New System.Drawing.Point(2013, 1393)
        Me.PP_PREV_Known_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_Known_M45to49.Name = "PP_PREV_Known_M45to49"
        Me.PP_PREV_Known_M45to49.ReadOnly = True
        Me.PP_PREV_Known_M45to49.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_Known_M45to49.TabIndex = 22436
        Me.PP_PREV_Known_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_Known_M40to44
        '
        Me.PP_PREV_Known_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_Known_M40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_Known_M40to44.Location = New System.Drawing.Point(1830, 1393)
        Me.PP_PREV_Known_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_Known_M40to44.Name = "PP_PREV_Known_M40to44"
        Me.PP_PREV_Known_M40to44.ReadOnly = True
        Me.PP_PREV_Known_M40to44.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_Known_M40to44.TabIndex = 22435
        Me.PP_PREV_Known_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_Known_M35to39
        '
        Me.PP_PREV_Known_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_Known_M35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_Known_M35to39.Location = New System.Drawing.Point(1647, 1393)
        Me.PP_PREV_Known_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_Known_M35to39.Name = "PP_PREV_Known_M35to39"
        Me.PP_PREV_Known_M35to39.ReadOnly = True
        Me.PP_PREV_Known_M35to39.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_Known_M35to39.TabIndex = 22434
        Me.PP_PREV_Known_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_Known_M30to34
        '
        Me.PP_PREV_Known_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_Known_M30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_Known_M30to34.Location = New System.Drawing.Point(1464, 1393)
        Me.PP_PREV_Known_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_Known_M30to34.Name = "PP_PREV_Known_M30to34"
        Me.PP_PREV_Known_M30to34.ReadOnly = True
        Me.PP_PREV_Known_M30to34.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_Known_M30to34.TabIndex = 22433
        Me.PP_PREV_Known_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_Known_M25to29
        '
        Me.PP_PREV_Known_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_Known_M25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_Known_M25to29.Location = New System.Drawing.Point(1281, 1393)
        Me.PP_PREV_Known_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_Known_M25to29.Name = "PP_PREV_Known_M25to29"
        Me.PP_PREV_Known_M25to29.ReadOnly = True
        Me.PP_PREV_Known_M25to29.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_Known_M25to29.TabIndex = 22432
        Me.PP_PREV_Known_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_Known_M20to24
        '
        Me.PP_PREV_Known_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_Known_M20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_Known_M20to24.Location = New System.Drawing.Point(1098, 1393)
        Me.PP_PREV_Known_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_Known_M20to24.Name = "PP_PREV_Known_M20to24"
        Me.PP_PREV_Known_M20to24.ReadOnly = True
        Me.PP_PREV_Known_M20to24.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_Known_M20to24.TabIndex = 22431
        Me.PP_PREV_Known_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_Known_M15to19
        '
        Me.PP_PREV_Known_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_Known_M15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_Known_M15to19.Location = New System.Drawing.Point(920, 1393)
        Me.PP_PREV_Known_M15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_Known_M15to19.Name = "PP_PREV_Known_M15to19"
        Me.PP_PREV_Known_M15to19.ReadOnly = True
        Me.PP_PREV_Known_M15to19.Size = New System.Drawing.Size(160, 46)
        Me.PP_PREV_Known_M15to19.TabIndex = 22430
        Me.PP_PREV_Known_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label316.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label316.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.900001!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label316.Location = New System.Drawing.Point(575, 1467)
        Me.Label316.Margin = New System.Windows.Forms.Padding(0)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(335, 79)
        Me.Label316.TabIndex = 260
        Me.Label316.Text = "Female"
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label184.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label184.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(2371, 3411)
        Me.Label184.Margin = New System.Windows.Forms.Padding(0)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(227, 79)
        Me.Label184.TabIndex = 269
        Me.Label184.Text = "Total"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label317.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label317.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label317.Location = New System.Drawing.Point(575, 1386)
        Me.Label317.Margin = New System.Windows.Forms.Padding(0)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(335, 79)
        Me.Label317.TabIndex = 259
        Me.Label317.Text = "Male"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label183.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(2196, 3411)
        Me.Label183.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(165, 79)
        Me.Label183.TabIndex = 265
        Me.Label183.Text = "50+ years"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label182.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label182.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.Location = New System.Drawing.Point(2013, 3411)
        Me.Label182.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(165, 79)
        Me.Label182.TabIndex = 266
        Me.Label182.Text = "45-49 years"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label181.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label181.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.Location = New System.Drawing.Point(1830, 3411)
        Me.Label181.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(165, 79)
        Me.Label181.TabIndex = 268
        Me.Label181.Text = "40-44 years"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label176.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.Location = New System.Drawing.Point(1647, 3411)
        Me.Label176.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(165, 79)
        Me.Label176.TabIndex = 264
        Me.Label176.Text = "35-39 years"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label175.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.Location = New System.Drawing.Point(1647, 1305)
        Me.Label175.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(165, 79)
        Me.Label175.TabIndex = 255
        Me.Label175.Text = "35-39 years"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label177.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(1464, 3411)
    End Sub

End Class
