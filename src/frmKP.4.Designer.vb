Partial Class frmKP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.KVP_TestPositive_PP_M25to29.ReadOnly = True
        Me.KVP_TestPositive_PP_M25to29.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_PP_M25to29.TabIndex = 22953
        Me.KVP_TestPositive_PP_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PP_M20to24
        '
        Me.KVP_TestPositive_PP_M20to24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PP_M20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PP_M20to24.Location = New System.Drawing.Point(1098, 3823)
        Me.KVP_TestPositive_PP_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PP_M20to24.Name = "KVP_TestPositive_PP_M20to24"
        Me.KVP_TestPositive_PP_M20to24.ReadOnly = True
        Me.KVP_TestPositive_PP_M20to24.Size = New System.Drawing.Size(165, 46)
        Me.KVP_TestPositive_PP_M20to24.TabIndex = 22952
        Me.KVP_TestPositive_PP_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KVP_TestPositive_PP_M15to19
        '
        Me.KVP_TestPositive_PP_M15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KVP_TestPositive_PP_M15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.KVP_TestPositive_PP_M15to19.Location = New System.Drawing.Point(920, 3823)
        Me.KVP_TestPositive_PP_M15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.KVP_TestPositive_PP_M15to19.Name = "KVP_TestPositive_PP_M15to19"
        Me.KVP_TestPositive_PP_M15to19.ReadOnly = True
        Me.KVP_TestPositive_PP_M15to19.Size = New System.Drawing.Size(160, 46)
        Me.KVP_TestPositive_PP_M15to19.TabIndex = 22951
        Me.KVP_TestPositive_PP_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(580, 3816)
        Me.Label8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(325, 79)
        Me.Label8.TabIndex = 20887
        Me.Label8.Text = "Male"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(575, 3897)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(335, 79)
        Me.Label6.TabIndex = 20887
        Me.Label6.Text = "Female"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(7, 83)
        Me.Label7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(91, 39)
        Me.Label7.TabIndex = 20888
        Me.Label7.Text = "Male"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label333
        '
        Me.Label333.AutoSize = True
        Me.Label333.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label333.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label333.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label333.Location = New System.Drawing.Point(575, 3087)
        Me.Label333.Margin = New System.Windows.Forms.Padding(0)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(335, 79)
        Me.Label333.TabIndex = 261
        Me.Label333.Text = "Male"
        Me.Label333.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label332
        '
        Me.Label332.AutoSize = True
        Me.Label332.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label332.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label332.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.900001!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label332.Location = New System.Drawing.Point(575, 3168)
        Me.Label332.Margin = New System.Windows.Forms.Padding(0)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(335, 79)
        Me.Label332.TabIndex = 262
        Me.Label332.Text = "Female"
        Me.Label332.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label330
        '
        Me.Label330.AutoSize = True
        Me.Label330.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label330.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label330.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.900001!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label330.Location = New System.Drawing.Point(575, 3006)
        Me.Label330.Margin = New System.Windows.Forms.Padding(0)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(335, 79)
        Me.Label330.TabIndex = 262
        Me.Label330.Text = "Female"
        Me.Label330.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label328
        '
        Me.Label328.AutoSize = True
        Me.Label328.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label328.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label328.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.900001!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label328.Location = New System.Drawing.Point(575, 2844)
        Me.Label328.Margin = New System.Windows.Forms.Padding(0)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(335, 79)
        Me.Label328.TabIndex = 262
        Me.Label328.Text = "Female"
        Me.Label328.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label331
        '
        Me.Label331.AutoSize = True
        Me.Label331.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label331.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label331.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label331.Location = New System.Drawing.Point(575, 2925)
        Me.Label331.Margin = New System.Windows.Forms.Padding(0)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(335, 79)
        Me.Label331.TabIndex = 261
        Me.Label331.Text = "Male"
        Me.Label331.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label326
        '
        Me.Label326.AutoSize = True
        Me.Label326.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label326.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label326.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.900001!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label326.Location = New System.Drawing.Point(575, 2682)
        Me.Label326.Margin = New System.Windows.Forms.Padding(0)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(335, 79)
        Me.Label326.TabIndex = 262
        Me.Label326.Text = "Female"
        Me.Label326.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label329.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label329.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label329.Location = New System.Drawing.Point(575, 2763)
        Me.Label329.Margin = New System.Windows.Forms.Padding(0)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(335, 79)
        Me.Label329.TabIndex = 261
        Me.Label329.Text = "Male"
        Me.Label329.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label324
        '
        Me.Label324.AutoSize = True
        Me.Label324.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label324.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label324.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.900001!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label324.Location = New System.Drawing.Point(575, 2358)
        Me.Label324.Margin = New System.Windows.Forms.Padding(0)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(335, 79)
        Me.Label324.TabIndex = 262
        Me.Label324.Text = "Female"
        Me.Label324.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label327.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label327.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label327.Location = New System.Drawing.Point(575, 2601)
        Me.Label327.Margin = New System.Windows.Forms.Padding(0)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(335, 79)
        Me.Label327.TabIndex = 261
        Me.Label327.Text = "Male"
        Me.Label327.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label291.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label291.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label291.Location = New System.Drawing.Point(575, 2115)
        Me.Label291.Margin = New System.Windows.Forms.Padding(0)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(335, 79)
        Me.Label291.TabIndex = 255
        Me.Label291.Text = "Male"
        Me.Label291.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label325
        '
        Me.Label325.AutoSize = True
        Me.Label325.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label325.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label325.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label325.Location = New System.Drawing.Point(575, 2277)
        Me.Label325.Margin = New System.Windows.Forms.Padding(0)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(335, 79)
        Me.Label325.TabIndex = 261
        Me.Label325.Text = "Male"
        Me.Label325.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label309.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label309.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.900001!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label309.Location = New System.Drawing.Point(575, 2196)
        Me.Label309.Margin = New System.Windows.Forms.Padding(0)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(335, 79)
        Me.Label309.TabIndex = 258
        Me.Label309.Text = "Female"
        Me.Label309.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label318.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label318.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.900001!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label318.Location = New System.Drawing.Point(575, 2520)
        Me.Label318.Margin = New System.Windows.Forms.Padding(0)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(335, 79)
        Me.Label318.TabIndex = 260
        Me.Label318.Text = "Female"
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PP_PREV_OtherPP_MTotal
        '
        Me.PP_PREV_OtherPP_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_OtherPP_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PP_PREV_OtherPP_MTotal.Location = New System.Drawing.Point(2379, 3094)
        Me.PP_PREV_OtherPP_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_OtherPP_MTotal.Name = "PP_PREV_OtherPP_MTotal"
        Me.PP_PREV_OtherPP_MTotal.Size = New System.Drawing.Size(211, 46)
        Me.PP_PREV_OtherPP_MTotal.TabIndex = 20804
        Me.PP_PREV_OtherPP_MTotal.TabStop = False
        Me.PP_PREV_OtherPP_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label319.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label319.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label319.Location = New System.Drawing.Point(575, 2439)
        Me.Label319.Margin = New System.Windows.Forms.Padding(0)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(335, 79)
        Me.Label319.TabIndex = 259
        Me.Label319.Text = "Male"
        Me.Label319.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PP_PREV_NonInjectDrugUsers_MTotal
        '
        Me.PP_PREV_NonInjectDrugUsers_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_NonInjectDrugUsers_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PP_PREV_NonInjectDrugUsers_MTotal.Location = New System.Drawing.Point(2379, 2932)
        Me.PP_PREV_NonInjectDrugUsers_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_NonInjectDrugUsers_MTotal.Name = "PP_PREV_NonInjectDrugUsers_MTotal"
        Me.PP_PREV_NonInjectDrugUsers_MTotal.Size = New System.Drawing.Size(211, 46)
        Me.PP_PREV_NonInjectDrugUsers_MTotal.TabIndex = 20805
        Me.PP_PREV_NonInjectDrugUsers_MTotal.TabStop = False
        Me.PP_PREV_NonInjectDrugUsers_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_MobilePop_MTotal
        '
        Me.PP_PREV_MobilePop_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_MobilePop_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PP_PREV_MobilePop_MTotal.Location = New System.Drawing.Point(2379, 2770)
        Me.PP_PREV_MobilePop_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_MobilePop_MTotal.Name = "PP_PREV_MobilePop_MTotal"
        Me.PP_PREV_MobilePop_MTotal.Size = New System.Drawing.Size(211, 46)
        Me.PP_PREV_MobilePop_MTotal.TabIndex = 20806
        Me.PP_PREV_MobilePop_MTotal.TabStop = False
        Me.PP_PREV_MobilePop_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_Military_MTotal
        '
        Me.PP_PREV_Military_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_Military_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PP_PREV_Military_MTotal.Location = New System.Drawing.Point(2379, 2608)
        Me.PP_PREV_Military_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_Military_MTotal.Name = "PP_PREV_Military_MTotal"
        Me.PP_PREV_Military_MTotal.Size = New System.Drawing.Size(211, 46)
        Me.PP_PREV_Military_MTotal.TabIndex = 20807
        Me.PP_PREV_Military_MTotal.TabStop = False
        Me.PP_PREV_Military_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_FishComm_MTotal
        '
        Me.PP_PREV_FishComm_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_FishComm_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PP_PREV_FishComm_MTotal.Location = New System.Drawing.Point(2379, 2446)
        Me.PP_PREV_FishComm_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_FishComm_MTotal.Name = "PP_PREV_FishComm_MTotal"
        Me.PP_PREV_FishComm_MTotal.Size = New System.Drawing.Size(211, 46)
        Me.PP_PREV_FishComm_MTotal.TabIndex = 20808
        Me.PP_PREV_FishComm_MTotal.TabStop = False
        Me.PP_PREV_FishComm_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_DispPersons_MTotal
        '
        Me.PP_PREV_DispPersons_MTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_DispPersons_MTotal.BackColor = System.Drawing.SystemColors.Info
        Me.PP_PREV_DispPersons_MTotal.Location = New System.Drawing.Point(2379, 2284)
        Me.PP_PREV_DispPersons_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_DispPersons_MTotal.Name = "PP_PREV_DispPersons_MTotal"
        Me.PP_PREV_DispPersons_MTotal.Size = New System.Drawing.Size(211, 46)
        Me.PP_PREV_DispPersons_MTotal.TabIndex = 20809
        Me.PP_PREV_DispPersons_MTotal.TabStop = False
        Me.PP_PREV_DispPersons_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_NonInjectDrugUsers_M50Plus
        '
        Me.PP_PREV_NonInjectDrugUsers_M50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_NonInjectDrugUsers_M50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_NonInjectDrugUsers_M50Plus.Location = New System.Drawing.Point(2196, 2932)
        Me.PP_PREV_NonInjectDrugUsers_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_NonInjectDrugUsers_M50Plus.Name = "PP_PREV_NonInjectDrugUsers_M50Plus"
        Me.PP_PREV_NonInjectDrugUsers_M50Plus.ReadOnly = True
        Me.PP_PREV_NonInjectDrugUsers_M50Plus.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_NonInjectDrugUsers_M50Plus.TabIndex = 22509
        Me.PP_PREV_NonInjectDrugUsers_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_NonInjectDrugUsers_M45to49
        '
        Me.PP_PREV_NonInjectDrugUsers_M45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_NonInjectDrugUsers_M45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_NonInjectDrugUsers_M45to49.Location = New System.Drawing.Point(2013, 2932)
        Me.PP_PREV_NonInjectDrugUsers_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_NonInjectDrugUsers_M45to49.Name = "PP_PREV_NonInjectDrugUsers_M45to49"
        Me.PP_PREV_NonInjectDrugUsers_M45to49.ReadOnly = True
        Me.PP_PREV_NonInjectDrugUsers_M45to49.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_NonInjectDrugUsers_M45to49.TabIndex = 22508
        Me.PP_PREV_NonInjectDrugUsers_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_NonInjectDrugUsers_M40to44
        '
        Me.PP_PREV_NonInjectDrugUsers_M40to44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_NonInjectDrugUsers_M40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_NonInjectDrugUsers_M40to44.Location = New System.Drawing.Point(1830, 2932)
        Me.PP_PREV_NonInjectDrugUsers_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_NonInjectDrugUsers_M40to44.Name = "PP_PREV_NonInjectDrugUsers_M40to44"
        Me.PP_PREV_NonInjectDrugUsers_M40to44.ReadOnly = True
        Me.PP_PREV_NonInjectDrugUsers_M40to44.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_NonInjectDrugUsers_M40to44.TabIndex = 22507
        Me.PP_PREV_NonInjectDrugUsers_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_NonInjectDrugUsers_M35to39
        '
        Me.PP_PREV_NonInjectDrugUsers_M35to39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_NonInjectDrugUsers_M35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_NonInjectDrugUsers_M35to39.Location = New System.Drawing.Point(1647, 2932)
        Me.PP_PREV_NonInjectDrugUsers_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_NonInjectDrugUsers_M35to39.Name = "PP_PREV_NonInjectDrugUsers_M35to39"
        Me.PP_PREV_NonInjectDrugUsers_M35to39.ReadOnly = True
        Me.PP_PREV_NonInjectDrugUsers_M35to39.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_NonInjectDrugUsers_M35to39.TabIndex = 22506
        Me.PP_PREV_NonInjectDrugUsers_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_NonInjectDrugUsers_M30to34
        '
        Me.PP_PREV_NonInjectDrugUsers_M30to34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_NonInjectDrugUsers_M30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_NonInjectDrugUsers_M30to34.Location = New System.Drawing.Point(1464, 2932)
        Me.PP_PREV_NonInjectDrugUsers_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_NonInjectDrugUsers_M30to34.Name = "PP_PREV_NonInjectDrugUsers_M30to34"
        Me.PP_PREV_NonInjectDrugUsers_M30to34.ReadOnly = True
        Me.PP_PREV_NonInjectDrugUsers_M30to34.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_NonInjectDrugUsers_M30to34.TabIndex = 22505
        Me.PP_PREV_NonInjectDrugUsers_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_NonInjectDrugUsers_M25to29
        '
        Me.PP_PREV_NonInjectDrugUsers_M25to29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_NonInjectDrugUsers_M25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_NonInjectDrugUsers_M25to29.Location = New System.Drawing.Point(1281, 2932)
        Me.PP_PREV_NonInjectDrugUsers_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_NonInjectDrugUsers_M25to29.Name = "PP_PREV_NonInjectDrugUsers_M25to29"
        Me.PP_PREV_NonInjectDrugUsers_M25to29.ReadOnly = True
        Me.PP_PREV_NonInjectDrugUsers_M25to29.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_NonInjectDrugUsers_M25to29.TabIndex = 22504
        Me.PP_PREV_NonInjectDrugUsers_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_NonInjectDrugUsers_M20to24
        '
        Me.PP_PREV_NonInjectDrugUsers_M20to24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_NonInjectDrugUsers_M20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_NonInjectDrugUsers_M20to24.Location = New System.Drawing.Point(1098, 2932)
        Me.PP_PREV_NonInjectDrugUsers_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_NonInjectDrugUsers_M20to24.Name = "PP_PREV_NonInjectDrugUsers_M20to24"
        Me.PP_PREV_NonInjectDrugUsers_M20to24.ReadOnly = True
        Me.PP_PREV_NonInjectDrugUsers_M20to24.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_NonInjectDrugUsers_M20to24.TabIndex = 22503
        Me.PP_PREV_NonInjectDrugUsers_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_NonInjectDrugUsers_M15to19
        '
        Me.PP_PREV_NonInjectDrugUsers_M15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_NonInjectDrugUsers_M15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_NonInjectDrugUsers_M15to19.Location = New System.Drawing.Point(920, 2932)
        Me.PP_PREV_NonInjectDrugUsers_M15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_NonInjectDrugUsers_M15to19.Name = "PP_PREV_NonInjectDrugUsers_M15to19"
        Me.PP_PREV_NonInjectDrugUsers_M15to19.ReadOnly = True
        Me.PP_PREV_NonInjectDrugUsers_M15to19.Size = New System.Drawing.Size(160, 46)
        Me.PP_PREV_NonInjectDrugUsers_M15to19.TabIndex = 22502
        Me.PP_PREV_NonInjectDrugUsers_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_MobilePop_M50Plus
        '
        Me.PP_PREV_MobilePop_M50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_MobilePop_M50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_MobilePop_M50Plus.Location = New System.Drawing.Point(2196, 2770)
        Me.PP_PREV_MobilePop_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_MobilePop_M50Plus.Name = "PP_PREV_MobilePop_M50Plus"
        Me.PP_PREV_MobilePop_M50Plus.ReadOnly = True
        Me.PP_PREV_MobilePop_M50Plus.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_MobilePop_M50Plus.TabIndex = 22501
        Me.PP_PREV_MobilePop_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_MobilePop_M45to49
        '
        Me.PP_PREV_MobilePop_M45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_MobilePop_M45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_MobilePop_M45to49.Location = New System.Drawing.Point(2013, 2770)
        Me.PP_PREV_MobilePop_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_MobilePop_M45to49.Name = "PP_PREV_MobilePop_M45to49"
        Me.PP_PREV_MobilePop_M45to49.ReadOnly = True
        Me.PP_PREV_MobilePop_M45to49.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_MobilePop_M45to49.TabIndex = 22500
        Me.PP_PREV_MobilePop_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_MobilePop_M40to44
        '
        Me.PP_PREV_MobilePop_M40to44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_MobilePop_M40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_MobilePop_M40to44.Location = New System.Drawing.Point(1830, 2770)
        Me.PP_PREV_MobilePop_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_MobilePop_M40to44.Name = "PP_PREV_MobilePop_M40to44"
        Me.PP_PREV_MobilePop_M40to44.ReadOnly = True
        Me.PP_PREV_MobilePop_M40to44.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_MobilePop_M40to44.TabIndex = 22499
        Me.PP_PREV_MobilePop_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_MobilePop_M35to39
        '
        Me.PP_PREV_MobilePop_M35to39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_MobilePop_M35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_MobilePop_M35to39.Location = New System.Drawing.Point(1647, 2770)
        Me.PP_PREV_MobilePop_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_MobilePop_M35to39.Name = "PP_PREV_MobilePop_M35to39"
        Me.PP_PREV_MobilePop_M35to39.ReadOnly = True
        Me.PP_PREV_MobilePop_M35to39.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_MobilePop_M35to39.TabIndex = 22498
        Me.PP_PREV_MobilePop_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_MobilePop_M30to34
        '
        Me.PP_PREV_MobilePop_M30to34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_MobilePop_M30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_MobilePop_M30to34.Location = New System.Drawing.Point(1464, 2770)
        Me.PP_PREV_MobilePop_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_MobilePop_M30to34.Name = "PP_PREV_MobilePop_M30to34"
        Me.PP_PREV_MobilePop_M30to34.ReadOnly = True
        Me.PP_PREV_MobilePop_M30to34.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_MobilePop_M30to34.TabIndex = 22497
        Me.PP_PREV_MobilePop_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_MobilePop_M25to29
        '
        Me.PP_PREV_MobilePop_M25to29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_MobilePop_M25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_MobilePop_M25to29.Location = New System.Drawing.Point(1281, 2770)
        Me.PP_PREV_MobilePop_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_MobilePop_M25to29.Name = "PP_PREV_MobilePop_M25to29"
        Me.PP_PREV_MobilePop_M25to29.ReadOnly = True
        Me.PP_PREV_MobilePop_M25to29.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_MobilePop_M25to29.TabIndex = 22496
        Me.PP_PREV_MobilePop_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_MobilePop_M20to24
        '
        Me.PP_PREV_MobilePop_M20to24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_MobilePop_M20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_MobilePop_M20to24.Location = New System.Drawing.Point(1098, 2770)
        Me.PP_PREV_MobilePop_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_MobilePop_M20to24.Name = "PP_PREV_MobilePop_M20to24"
        Me.PP_PREV_MobilePop_M20to24.ReadOnly = True
        Me.PP_PREV_MobilePop_M20to24.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_MobilePop_M20to24.TabIndex = 22495
        Me.PP_PREV_MobilePop_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_MobilePop_M15to19
        '
        Me.PP_PREV_MobilePop_M15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_MobilePop_M15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_MobilePop_M15to19.Location = New System.Drawing.Point(920, 2770)
        Me.PP_PREV_MobilePop_M15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_MobilePop_M15to19.Name = "PP_PREV_MobilePop_M15to19"
        Me.PP_PREV_MobilePop_M15to19.ReadOnly = True
        Me.PP_PREV_MobilePop_M15to19.Size = New System.Drawing.Size(160, 46)
        Me.PP_PREV_MobilePop_M15to19.TabIndex = 22494
        Me.PP_PREV_MobilePop_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_Military_M50Plus
        '
        Me.PP_PREV_Military_M50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_Military_M50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_Military_M50Plus.Location = New System.Drawing.Point(2196, 2608)
        Me.PP_PREV_Military_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_Military_M50Plus.Name = "PP_PREV_Military_M50Plus"
        Me.PP_PREV_Military_M50Plus.ReadOnly = True
        Me.PP_PREV_Military_M50Plus.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_Military_M50Plus.TabIndex = 22493
        Me.PP_PREV_Military_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_Military_M45to49
        '
        Me.PP_PREV_Military_M45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_Military_M45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_Military_M45to49.Location = New System.Drawing.Point(2013, 2608)
        Me.PP_PREV_Military_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_Military_M45to49.Name = "PP_PREV_Military_M45to49"
        Me.PP_PREV_Military_M45to49.ReadOnly = True
        Me.PP_PREV_Military_M45to49.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_Military_M45to49.TabIndex = 22492
        Me.PP_PREV_Military_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_Military_M40to44
        '
        Me.PP_PREV_Military_M40to44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_Military_M40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_Military_M40to44.Location = New System.Drawing.Point(1830, 2608)
        Me.PP_PREV_Military_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_Military_M40to44.Name = "PP_PREV_Military_M40to44"
        Me.PP_PREV_Military_M40to44.ReadOnly = True
        Me.PP_PREV_Military_M40to44.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_Military_M40to44.TabIndex = 22491
        Me.PP_PREV_Military_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_Military_M35to39
        '
        Me.PP_PREV_Military_M35to39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_Military_M35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_Military_M35to39.Location = New System.Drawing.Point(1647, 2608)
        Me.PP_PREV_Military_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_Military_M35to39.Name = "PP_PREV_Military_M35to39"
        Me.PP_PREV_Military_M35to39.ReadOnly = True
        Me.PP_PREV_Military_M35to39.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_Military_M35to39.TabIndex = 22490
        Me.PP_PREV_Military_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_Military_M30to34
        '
        Me.PP_PREV_Military_M30to34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_Military_M30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_Military_M30to34.Location = New System.Drawing.Point(1464, 2608)
        Me.PP_PREV_Military_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_Military_M30to34.Name = "PP_PREV_Military_M30to34"
        Me.PP_PREV_Military_M30to34.ReadOnly = True
        Me.PP_PREV_Military_M30to34.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_Military_M30to34.TabIndex = 22489
        Me.PP_PREV_Military_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_Military_M25to29
        '
        Me.PP_PREV_Military_M25to29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_Military_M25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_Military_M25to29.Location = New System.Drawing.Point(1281, 2608)
        Me.PP_PREV_Military_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_Military_M25to29.Name = "PP_PREV_Military_M25to29"
        Me.PP_PREV_Military_M25to29.ReadOnly = True
        Me.PP_PREV_Military_M25to29.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_Military_M25to29.TabIndex = 22488
        Me.PP_PREV_Military_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_Military_M20to24
        '
        Me.PP_PREV_Military_M20to24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_Military_M20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_Military_M20to24.Location = New System.Drawing.Point(1098, 2608)
        Me.PP_PREV_Military_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_Military_M20to24.Name = "PP_PREV_Military_M20to24"
        Me.PP_PREV_Military_M20to24.ReadOnly = True
        Me.PP_PREV_Military_M20to24.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_Military_M20to24.TabIndex = 22487
        Me.PP_PREV_Military_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_Military_M15to19
        '
        Me.PP_PREV_Military_M15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_Military_M15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_Military_M15to19.Location = New System.Drawing.Point(920, 2608)
        Me.PP_PREV_Military_M15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_Military_M15to19.Name = "PP_PREV_Military_M15to19"
        Me.PP_PREV_Military_M15to19.ReadOnly = True
        Me.PP_PREV_Military_M15to19.Size = New System.Drawing.Size(160, 46)
        Me.PP_PREV_Military_M15to19.TabIndex = 22486
        Me.PP_PREV_Military_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_OtherPP_M15to19
        '
        Me.PP_PREV_OtherPP_M15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_OtherPP_M15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_OtherPP_M15to19.Location = New System.Drawing.Point(920, 3094)
        Me.PP_PREV_OtherPP_M15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_OtherPP_M15to19.Name = "PP_PREV_OtherPP_M15to19"
        Me.PP_PREV_OtherPP_M15to19.ReadOnly = True
        Me.PP_PREV_OtherPP_M15to19.Size = New System.Drawing.Size(160, 46)
        Me.PP_PREV_OtherPP_M15to19.TabIndex = 22510
        Me.PP_PREV_OtherPP_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_OtherPP_M20to24
        '
        Me.PP_PREV_OtherPP_M20to24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_OtherPP_M20to24.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_OtherPP_M20to24.Location = New System.Drawing.Point(1098, 3094)
        Me.PP_PREV_OtherPP_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_OtherPP_M20to24.Name = "PP_PREV_OtherPP_M20to24"
        Me.PP_PREV_OtherPP_M20to24.ReadOnly = True
        Me.PP_PREV_OtherPP_M20to24.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_OtherPP_M20to24.TabIndex = 22511
        Me.PP_PREV_OtherPP_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_OtherPP_M25to29
        '
        Me.PP_PREV_OtherPP_M25to29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_OtherPP_M25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_OtherPP_M25to29.Location = New System.Drawing.Point(1281, 3094)
        Me.PP_PREV_OtherPP_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_OtherPP_M25to29.Name = "PP_PREV_OtherPP_M25to29"
        Me.PP_PREV_OtherPP_M25to29.ReadOnly = True
        Me.PP_PREV_OtherPP_M25to29.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_OtherPP_M25to29.TabIndex = 22512
        Me.PP_PREV_OtherPP_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_OtherPP_M30to34
        '
        Me.PP_PREV_OtherPP_M30to34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_OtherPP_M30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_OtherPP_M30to34.Location = New System.Drawing.Point(1464, 3094)
        Me.PP_PREV_OtherPP_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_OtherPP_M30to34.Name = "PP_PREV_OtherPP_M30to34"
        Me.PP_PREV_OtherPP_M30to34.ReadOnly = True
        Me.PP_PREV_OtherPP_M30to34.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_OtherPP_M30to34.TabIndex = 22513
        Me.PP_PREV_OtherPP_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_OtherPP_M35to39
        '
        Me.PP_PREV_OtherPP_M35to39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_OtherPP_M35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_OtherPP_M35to39.Location = New System.Drawing.Point(1647, 3094)
        Me.PP_PREV_OtherPP_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_OtherPP_M35to39.Name = "PP_PREV_OtherPP_M35to39"
        Me.PP_PREV_OtherPP_M35to39.ReadOnly = True
        Me.PP_PREV_OtherPP_M35to39.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_OtherPP_M35to39.TabIndex = 22514
        Me.PP_PREV_OtherPP_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_OtherPP_M40to44
        '
        Me.PP_PREV_OtherPP_M40to44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_OtherPP_M40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_OtherPP_M40to44.Location = New System.Drawing.Point(1830, 3094)
        Me.PP_PREV_OtherPP_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_OtherPP_M40to44.Name = "PP_PREV_OtherPP_M40to44"
        Me.PP_PREV_OtherPP_M40to44.ReadOnly = True
        Me.PP_PREV_OtherPP_M40to44.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_OtherPP_M40to44.TabIndex = 22515
        Me.PP_PREV_OtherPP_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_OtherPP_M45to49
        '
        Me.PP_PREV_OtherPP_M45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_OtherPP_M45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_OtherPP_M45to49.Location = New System.Drawing.Point(2013, 3094)
        Me.PP_PREV_OtherPP_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_OtherPP_M45to49.Name = "PP_PREV_OtherPP_M45to49"
        Me.PP_PREV_OtherPP_M45to49.ReadOnly = True
        Me.PP_PREV_OtherPP_M45to49.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_OtherPP_M45to49.TabIndex = 22516
        Me.PP_PREV_OtherPP_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_OtherPP_M50Plus
        '
        Me.PP_PREV_OtherPP_M50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_OtherPP_M50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_OtherPP_M50Plus.Location = New System.Drawing.Point(2196, 3094)
        Me.PP_PREV_OtherPP_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_OtherPP_M50Plus.Name = "PP_PREV_OtherPP_M50Plus"
        Me.PP_PREV_OtherPP_M50Plus.ReadOnly = True
        Me.PP_PREV_OtherPP_M50Plus.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_OtherPP_M50Plus.TabIndex = 22517
        Me.PP_PREV_OtherPP_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_FishComm_M50Plus
        '
        Me.PP_PREV_FishComm_M50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_FishComm_M50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_FishComm_M50Plus.Location = New System.Drawing.Point(2196, 2446)
        Me.PP_PREV_FishComm_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_FishComm_M50Plus.Name = "PP_PREV_FishComm_M50Plus"
        Me.PP_PREV_FishComm_M50Plus.ReadOnly = True
        Me.PP_PREV_FishComm_M50Plus.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_FishComm_M50Plus.TabIndex = 22485
        Me.PP_PREV_FishComm_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_FishComm_M45to49
        '
        Me.PP_PREV_FishComm_M45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_FishComm_M45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_FishComm_M45to49.Location = New System.Drawing.Point(2013, 2446)
        Me.PP_PREV_FishComm_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_FishComm_M45to49.Name = "PP_PREV_FishComm_M45to49"
        Me.PP_PREV_FishComm_M45to49.ReadOnly = True
        Me.PP_PREV_FishComm_M45to49.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_FishComm_M45to49.TabIndex = 22484
        Me.PP_PREV_FishComm_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_FishComm_M40to44
        '
        Me.PP_PREV_FishComm_M40to44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_FishComm_M40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_FishComm_M40to44.Location = New System.Drawing.Point(1830, 2446)
        Me.PP_PREV_FishComm_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_FishComm_M40to44.Name = "PP_PREV_FishComm_M40to44"
        Me.PP_PREV_FishComm_M40to44.ReadOnly = True
        Me.PP_PREV_FishComm_M40to44.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_FishComm_M40to44.TabIndex = 22483
        Me.PP_PREV_FishComm_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_FishComm_M35to39
        '
        Me.PP_PREV_FishComm_M35to39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_FishComm_M35to39.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_FishComm_M35to39.Location = New System.Drawing.Point(1647, 2446)
        Me.PP_PREV_FishComm_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_FishComm_M35to39.Name = "PP_PREV_FishComm_M35to39"
        Me.PP_PREV_FishComm_M35to39.ReadOnly = True
        Me.PP_PREV_FishComm_M35to39.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_FishComm_M35to39.TabIndex = 22482
        Me.PP_PREV_FishComm_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_FishComm_M15to19
        '
        Me.PP_PREV_FishComm_M15to19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_FishComm_M15to19.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_FishComm_M15to19.Location = New System.Drawing.Point(920, 2446)
        Me.PP_PREV_FishComm_M15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_FishComm_M15to19.Name = "PP_PREV_FishComm_M15to19"
        Me.PP_PREV_FishComm_M15to19.ReadOnly = True
        Me.PP_PREV_FishComm_M15to19.Size = New System.Drawing.Size(160, 46)
        Me.PP_PREV_FishComm_M15to19.TabIndex = 22478
        Me.PP_PREV_FishComm_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_DispPersons_M50Plus
        '
        Me.PP_PREV_DispPersons_M50Plus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_DispPersons_M50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_DispPersons_M50Plus.Location = New System.Drawing.Point(2196, 2284)
        Me.PP_PREV_DispPersons_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_DispPersons_M50Plus.Name = "PP_PREV_DispPersons_M50Plus"
        Me.PP_PREV_DispPersons_M50Plus.ReadOnly = True
        Me.PP_PREV_DispPersons_M50Plus.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_DispPersons_M50Plus.TabIndex = 22477
        Me.PP_PREV_DispPersons_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_DispPersons_M45to49
        '
        Me.PP_PREV_DispPersons_M45to49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_DispPersons_M45to49.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_DispPersons_M45to49.Location = New System.Drawing.Point(2013, 2284)
        Me.PP_PREV_DispPersons_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_DispPersons_M45to49.Name = "PP_PREV_DispPersons_M45to49"
        Me.PP_PREV_DispPersons_M45to49.ReadOnly = True
        Me.PP_PREV_DispPersons_M45to49.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_DispPersons_M45to49.TabIndex = 22476
        Me.PP_PREV_DispPersons_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_DispPersons_M40to44
        '
        Me.PP_PREV_DispPersons_M40to44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_DispPersons_M40to44.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_DispPersons_M40to44.Location = New System.Drawing.Point(1830, 2284)
        Me.PP_PREV_DispPersons_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_DispPersons_M40to44.Name = "PP_PREV_DispPersons_M40to44"
        Me.PP_PREV_DispPersons_M40to44.ReadOnly = True
        Me.PP_PREV_DispPersons_M40to44.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_DispPersons_M40to44.TabIndex = 22475
        Me.PP_PREV_DispPersons_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_FishComm_M30to34
        '
        Me.PP_PREV_FishComm_M30to34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_FishComm_M30to34.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_FishComm_M30to34.Location = New System.Drawing.Point(1464, 2446)
        Me.PP_PREV_FishComm_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PP_PREV_FishComm_M30to34.Name = "PP_PREV_FishComm_M30to34"
        Me.PP_PREV_FishComm_M30to34.ReadOnly = True
        Me.PP_PREV_FishComm_M30to34.Size = New System.Drawing.Size(165, 46)
        Me.PP_PREV_FishComm_M30to34.TabIndex = 22481
        Me.PP_PREV_FishComm_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PP_PREV_FishComm_M25to29
        '
        Me.PP_PREV_FishComm_M25to29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PP_PREV_FishComm_M25to29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.PP_PREV_FishComm_M25to29.Location = New System.Drawing.Point(1281, 2446)

    End Sub

End Class
