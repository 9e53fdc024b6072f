Partial Class frmLab
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        RVSFSup.BackColor = System.Drawing.SystemColors.Info
        RVSFSup.Enabled = False
        RVSFSup.Location = New System.Drawing.Point(249, 720)
        RVSFSup.Margin = New System.Windows.Forms.Padding(4)
        RVSFSup.MaxLength = 20
        RVSFSup.Name = "RVSFSup"
        RVSFSup.Size = New System.Drawing.Size(71, 22)
        RVSFSup.TabIndex = 4134
        RVSFSup.TabStop = False
        RVSFSup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVSMSup
        '
        RVSMSup.Anchor = System.Windows.Forms.AnchorStyles.None
        RVSMSup.BackColor = System.Drawing.SystemColors.Info
        RVSMSup.Enabled = False
        RVSMSup.Location = New System.Drawing.Point(167, 720)
        RVSMSup.Margin = New System.Windows.Forms.Padding(4)
        RVSMSup.MaxLength = 20
        RVSMSup.Name = "RVSMSup"
        RVSMSup.Size = New System.Drawing.Size(71, 22)
        RVSMSup.TabIndex = 4133
        RVSMSup.TabStop = False
        RVSMSup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PerSuppressedTotal
        '
        PerSuppressedTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        PerSuppressedTotal.BackColor = System.Drawing.SystemColors.Info
        PerSuppressedTotal.Enabled = False
        PerSuppressedTotal.Location = New System.Drawing.Point(1374, 679)
        PerSuppressedTotal.Margin = New System.Windows.Forms.Padding(4)
        PerSuppressedTotal.MaxLength = 20
        PerSuppressedTotal.Name = "PerSuppressedTotal"
        PerSuppressedTotal.Size = New System.Drawing.Size(71, 22)
        PerSuppressedTotal.TabIndex = 4132
        PerSuppressedTotal.TabStop = False
        PerSuppressedTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RTVTTotal
        '
        RTVTTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        RTVTTotal.BackColor = System.Drawing.SystemColors.Info
        RTVTTotal.Enabled = False
        RTVTTotal.Location = New System.Drawing.Point(1250, 679)
        RTVTTotal.Margin = New System.Windows.Forms.Padding(4)
        RTVTTotal.MaxLength = 20
        RTVTTotal.Name = "RTVTTotal"
        RTVTTotal.Size = New System.Drawing.Size(71, 22)
        RTVTTotal.TabIndex = 4131
        RTVTTotal.TabStop = False
        RTVTTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVTTotal
        '
        TVTTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        TVTTotal.BackColor = System.Drawing.SystemColors.Info
        TVTTotal.Enabled = False
        TVTTotal.Location = New System.Drawing.Point(1168, 679)
        TVTTotal.Margin = New System.Windows.Forms.Padding(4)
        TVTTotal.MaxLength = 20
        TVTTotal.Name = "TVTTotal"
        TVTTotal.Size = New System.Drawing.Size(71, 22)
        TVTTotal.TabIndex = 4130
        TVTTotal.TabStop = False
        TVTTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVTFTotal
        '
        TVTFTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        TVTFTotal.BackColor = System.Drawing.SystemColors.Info
        TVTFTotal.Enabled = False
        TVTFTotal.Location = New System.Drawing.Point(1086, 679)
        TVTFTotal.Margin = New System.Windows.Forms.Padding(4)
        TVTFTotal.MaxLength = 20
        TVTFTotal.Name = "TVTFTotal"
        TVTFTotal.Size = New System.Drawing.Size(71, 22)
        TVTFTotal.TabIndex = 4129
        TVTFTotal.TabStop = False
        TVTFTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVTMTotal
        '
        TVTMTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        TVTMTotal.BackColor = System.Drawing.SystemColors.Info
        TVTMTotal.Enabled = False
        TVTMTotal.Location = New System.Drawing.Point(1004, 679)
        TVTMTotal.Margin = New System.Windows.Forms.Padding(4)
        TVTMTotal.MaxLength = 20
        TVTMTotal.Name = "TVTMTotal"
        TVTMTotal.Size = New System.Drawing.Size(71, 22)
        TVTMTotal.TabIndex = 4128
        TVTMTotal.TabStop = False
        TVTMTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVTTotal
        '
        RVTTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        RVTTotal.BackColor = System.Drawing.SystemColors.Info
        RVTTotal.Enabled = False
        RVTTotal.Location = New System.Drawing.Point(922, 679)
        RVTTotal.Margin = New System.Windows.Forms.Padding(4)
        RVTTotal.MaxLength = 20
        RVTTotal.Name = "RVTTotal"
        RVTTotal.Size = New System.Drawing.Size(71, 22)
        RVTTotal.TabIndex = 4127
        RVTTotal.TabStop = False
        RVTTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVTFTotal
        '
        RVTFTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        RVTFTotal.BackColor = System.Drawing.SystemColors.Info
        RVTFTotal.Enabled = False
        RVTFTotal.Location = New System.Drawing.Point(840, 679)
        RVTFTotal.Margin = New System.Windows.Forms.Padding(4)
        RVTFTotal.MaxLength = 20
        RVTFTotal.Name = "RVTFTotal"
        RVTFTotal.Size = New System.Drawing.Size(71, 22)
        RVTFTotal.TabIndex = 4126
        RVTFTotal.TabStop = False
        RVTFTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVTMTotal
        '
        RVTMTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        RVTMTotal.BackColor = System.Drawing.SystemColors.Info
        RVTMTotal.Enabled = False
        RVTMTotal.Location = New System.Drawing.Point(758, 679)
        RVTMTotal.Margin = New System.Windows.Forms.Padding(4)
        RVTMTotal.MaxLength = 20
        RVTMTotal.Name = "RVTMTotal"
        RVTMTotal.Size = New System.Drawing.Size(71, 22)
        RVTMTotal.TabIndex = 4125
        RVTMTotal.TabStop = False
        RVTMTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RTVSTotal
        '
        RTVSTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        RTVSTotal.BackColor = System.Drawing.SystemColors.Info
        RTVSTotal.Enabled = False
        RTVSTotal.Location = New System.Drawing.Point(659, 679)
        RTVSTotal.Margin = New System.Windows.Forms.Padding(4)
        RTVSTotal.MaxLength = 20
        RTVSTotal.Name = "RTVSTotal"
        RTVSTotal.Size = New System.Drawing.Size(71, 22)
        RTVSTotal.TabIndex = 4124
        RTVSTotal.TabStop = False
        RTVSTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVSTotal
        '
        TVSTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        TVSTotal.BackColor = System.Drawing.SystemColors.Info
        TVSTotal.Enabled = False
        TVSTotal.Location = New System.Drawing.Point(577, 679)
        TVSTotal.Margin = New System.Windows.Forms.Padding(4)
        TVSTotal.MaxLength = 20
        TVSTotal.Name = "TVSTotal"
        TVSTotal.Size = New System.Drawing.Size(71, 22)
        TVSTotal.TabIndex = 4123
        TVSTotal.TabStop = False
        TVSTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVSFTotal
        '
        TVSFTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        TVSFTotal.BackColor = System.Drawing.SystemColors.Info
        TVSFTotal.Enabled = False
        TVSFTotal.Location = New System.Drawing.Point(495, 679)
        TVSFTotal.Margin = New System.Windows.Forms.Padding(4)
        TVSFTotal.MaxLength = 20
        TVSFTotal.Name = "TVSFTotal"
        TVSFTotal.Size = New System.Drawing.Size(71, 22)
        TVSFTotal.TabIndex = 4122
        TVSFTotal.TabStop = False
        TVSFTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVSMTotal
        '
        TVSMTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        TVSMTotal.BackColor = System.Drawing.SystemColors.Info
        TVSMTotal.Enabled = False
        TVSMTotal.Location = New System.Drawing.Point(413, 679)
        TVSMTotal.Margin = New System.Windows.Forms.Padding(4)
        TVSMTotal.MaxLength = 20
        TVSMTotal.Name = "TVSMTotal"
        TVSMTotal.Size = New System.Drawing.Size(71, 22)
        TVSMTotal.TabIndex = 4121
        TVSMTotal.TabStop = False
        TVSMTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVSTotal
        '
        RVSTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        RVSTotal.BackColor = System.Drawing.SystemColors.Info
        RVSTotal.Enabled = False
        RVSTotal.Location = New System.Drawing.Point(331, 679)
        RVSTotal.Margin = New System.Windows.Forms.Padding(4)
        RVSTotal.MaxLength = 20
        RVSTotal.Name = "RVSTotal"
        RVSTotal.Size = New System.Drawing.Size(71, 22)
        RVSTotal.TabIndex = 4120
        RVSTotal.TabStop = False
        RVSTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVSFTotal
        '
        RVSFTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        RVSFTotal.BackColor = System.Drawing.SystemColors.Info
        RVSFTotal.Enabled = False
        RVSFTotal.Location = New System.Drawing.Point(249, 679)
        RVSFTotal.Margin = New System.Windows.Forms.Padding(4)
        RVSFTotal.MaxLength = 20
        RVSFTotal.Name = "RVSFTotal"
        RVSFTotal.Size = New System.Drawing.Size(71, 22)
        RVSFTotal.TabIndex = 4119
        RVSFTotal.TabStop = False
        RVSFTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVSMTotal
        '
        RVSMTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        RVSMTotal.BackColor = System.Drawing.SystemColors.Info
        RVSMTotal.Enabled = False
        RVSMTotal.Location = New System.Drawing.Point(167, 679)
        RVSMTotal.Margin = New System.Windows.Forms.Padding(4)
        RVSMTotal.MaxLength = 20
        RVSMTotal.Name = "RVSMTotal"
        RVSMTotal.Size = New System.Drawing.Size(71, 22)
        RVSMTotal.TabIndex = 4118
        RVSMTotal.TabStop = False
        RVSMTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SuppressedBFeed
        '
        SuppressedBFeed.Anchor = System.Windows.Forms.AnchorStyles.None
        SuppressedBFeed.BackColor = System.Drawing.SystemColors.Info
        SuppressedBFeed.Enabled = False
        SuppressedBFeed.Location = New System.Drawing.Point(1374, 641)
        SuppressedBFeed.Margin = New System.Windows.Forms.Padding(4)
        SuppressedBFeed.MaxLength = 20
        SuppressedBFeed.Name = "SuppressedBFeed"
        SuppressedBFeed.Size = New System.Drawing.Size(71, 22)
        SuppressedBFeed.TabIndex = 4117
        SuppressedBFeed.TabStop = False
        SuppressedBFeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RTVTBFeed_Total
        '
        RTVTBFeed_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        RTVTBFeed_Total.BackColor = System.Drawing.SystemColors.Info
        RTVTBFeed_Total.Enabled = False
        RTVTBFeed_Total.Location = New System.Drawing.Point(1250, 641)
        RTVTBFeed_Total.Margin = New System.Windows.Forms.Padding(4)
        RTVTBFeed_Total.MaxLength = 20
        RTVTBFeed_Total.Name = "RTVTBFeed_Total"
        RTVTBFeed_Total.Size = New System.Drawing.Size(71, 22)
        RTVTBFeed_Total.TabIndex = 4116
        RTVTBFeed_Total.TabStop = False
        RTVTBFeed_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVTBFeed
        '
        TVTBFeed.Anchor = System.Windows.Forms.AnchorStyles.None
        TVTBFeed.BackColor = System.Drawing.SystemColors.Info
        TVTBFeed.Enabled = False
        TVTBFeed.Location = New System.Drawing.Point(1168, 641)
        TVTBFeed.Margin = New System.Windows.Forms.Padding(4)
        TVTBFeed.MaxLength = 20
        TVTBFeed.Name = "TVTBFeed"
        TVTBFeed.Size = New System.Drawing.Size(71, 22)
        TVTBFeed.TabIndex = 4115
        TVTBFeed.TabStop = False
        TVTBFeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVTFBFeed
        '
        TVTFBFeed.Anchor = System.Windows.Forms.AnchorStyles.None
        TVTFBFeed.Location = New System.Drawing.Point(1086, 641)
        TVTFBFeed.Margin = New System.Windows.Forms.Padding(4)
        TVTFBFeed.MaxLength = 20
        TVTFBFeed.Name = "TVTFBFeed"
        TVTFBFeed.Size = New System.Drawing.Size(71, 22)
        TVTFBFeed.TabIndex = 10104
        TVTFBFeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox206
        '
        TextBox206.Anchor = System.Windows.Forms.AnchorStyles.None
        TextBox206.BackColor = System.Drawing.SystemColors.InfoText
        TextBox206.Enabled = False
        TextBox206.Location = New System.Drawing.Point(1004, 641)
        TextBox206.Margin = New System.Windows.Forms.Padding(4)
        TextBox206.MaxLength = 20
        TextBox206.Name = "TextBox206"
        TextBox206.Size = New System.Drawing.Size(71, 22)
        TextBox206.TabIndex = 4113
        TextBox206.TabStop = False
        TextBox206.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBox206.Visible = False
        '
        'RVTBFeed
        '
        RVTBFeed.Anchor = System.Windows.Forms.AnchorStyles.None
        RVTBFeed.BackColor = System.Drawing.SystemColors.Info
        RVTBFeed.Enabled = False
        RVTBFeed.Location = New System.Drawing.Point(922, 641)
        RVTBFeed.Margin = New System.Windows.Forms.Padding(4)
        RVTBFeed.MaxLength = 20
        RVTBFeed.Name = "RVTBFeed"
        RVTBFeed.Size = New System.Drawing.Size(71, 22)
        RVTBFeed.TabIndex = 4112
        RVTBFeed.TabStop = False
        RVTBFeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVTFBFeed
        '
        RVTFBFeed.Anchor = System.Windows.Forms.AnchorStyles.None
        RVTFBFeed.Location = New System.Drawing.Point(840, 641)
        RVTFBFeed.Margin = New System.Windows.Forms.Padding(4)
        RVTFBFeed.MaxLength = 20
        RVTFBFeed.Name = "RVTFBFeed"
        RVTFBFeed.Size = New System.Drawing.Size(71, 22)
        RVTFBFeed.TabIndex = 10103
        RVTFBFeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox203
        '
        TextBox203.Anchor = System.Windows.Forms.AnchorStyles.None
        TextBox203.BackColor = System.Drawing.SystemColors.InfoText
        TextBox203.Enabled = False
        TextBox203.Location = New System.Drawing.Point(758, 641)
        TextBox203.Margin = New System.Windows.Forms.Padding(4)
        TextBox203.MaxLength = 20
        TextBox203.Name = "TextBox203"
        TextBox203.Size = New System.Drawing.Size(71, 22)
        TextBox203.TabIndex = 4110
        TextBox203.TabStop = False
        TextBox203.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBox203.Visible = False
        '
        'RTVSBFeed_Total
        '
        RTVSBFeed_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        RTVSBFeed_Total.BackColor = System.Drawing.SystemColors.Info
        RTVSBFeed_Total.Enabled = False
        RTVSBFeed_Total.Location = New System.Drawing.Point(659, 641)
        RTVSBFeed_Total.Margin = New System.Windows.Forms.Padding(4)
        RTVSBFeed_Total.MaxLength = 20
        RTVSBFeed_Total.Name = "RTVSBFeed_Total"
        RTVSBFeed_Total.Size = New System.Drawing.Size(71, 22)
        RTVSBFeed_Total.TabIndex = 4109
        RTVSBFeed_Total.TabStop = False
        RTVSBFeed_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVSBFeed
        '
        TVSBFeed.Anchor = System.Windows.Forms.AnchorStyles.None
        TVSBFeed.BackColor = System.Drawing.SystemColors.Info
        TVSBFeed.Enabled = False
        TVSBFeed.Location = New System.Drawing.Point(577, 641)
        TVSBFeed.Margin = New System.Windows.Forms.Padding(4)
        TVSBFeed.MaxLength = 20
        TVSBFeed.Name = "TVSBFeed"
        TVSBFeed.Size = New System.Drawing.Size(71, 22)
        TVSBFeed.TabIndex = 4108
        TVSBFeed.TabStop = False
        TVSBFeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVSFBFeed
        '
        TVSFBFeed.Anchor = System.Windows.Forms.AnchorStyles.None
        TVSFBFeed.Location = New System.Drawing.Point(495, 641)
        TVSFBFeed.Margin = New System.Windows.Forms.Padding(4)
        TVSFBFeed.MaxLength = 20
        TVSFBFeed.Name = "TVSFBFeed"
        TVSFBFeed.Size = New System.Drawing.Size(71, 22)
        TVSFBFeed.TabIndex = 10102
        TVSFBFeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox199
        '
        TextBox199.Anchor = System.Windows.Forms.AnchorStyles.None
        TextBox199.BackColor = System.Drawing.SystemColors.InfoText
        TextBox199.Enabled = False
        TextBox199.Location = New System.Drawing.Point(413, 641)
        TextBox199.Margin = New System.Windows.Forms.Padding(4)
        TextBox199.MaxLength = 20
        TextBox199.Name = "TextBox199"
        TextBox199.Size = New System.Drawing.Size(71, 22)
        TextBox199.TabIndex = 4106
        TextBox199.TabStop = False
        TextBox199.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBox199.Visible = False
        '
        'RVSBfeed
        '
        RVSBfeed.Anchor = System.Windows.Forms.AnchorStyles.None
        RVSBfeed.BackColor = System.Drawing.SystemColors.Info
        RVSBfeed.Enabled = False
        RVSBfeed.Location = New System.Drawing.Point(331, 641)
        RVSBfeed.Margin = New System.Windows.Forms.Padding(4)
        RVSBfeed.MaxLength = 20
        RVSBfeed.Name = "RVSBfeed"
        RVSBfeed.Size = New System.Drawing.Size(71, 22)
        RVSBfeed.TabIndex = 4105
        RVSBfeed.TabStop = False
        RVSBfeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVSFBfeed
        '
        RVSFBfeed.Anchor = System.Windows.Forms.AnchorStyles.None
        RVSFBfeed.Location = New System.Drawing.Point(249, 641)
        RVSFBfeed.Margin = New System.Windows.Forms.Padding(4)
        RVSFBfeed.MaxLength = 20
        RVSFBfeed.Name = "RVSFBfeed"
        RVSFBfeed.Size = New System.Drawing.Size(71, 22)
        RVSFBfeed.TabIndex = 10101
        RVSFBfeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox196
        '
        TextBox196.Anchor = System.Windows.Forms.AnchorStyles.None
        TextBox196.BackColor = System.Drawing.SystemColors.InfoText
        TextBox196.Enabled = False
        TextBox196.Location = New System.Drawing.Point(167, 641)
        TextBox196.Margin = New System.Windows.Forms.Padding(4)
        TextBox196.MaxLength = 20
        TextBox196.Name = "TextBox196"
        TextBox196.Size = New System.Drawing.Size(71, 22)
        TextBox196.TabIndex = 4103
        TextBox196.TabStop = False
        TextBox196.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBox196.Visible = False
        '
        'SuppressedPreg
        '
        SuppressedPreg.Anchor = System.Windows.Forms.AnchorStyles.None
        SuppressedPreg.BackColor = System.Drawing.SystemColors.Info
        SuppressedPreg.Enabled = False
        SuppressedPreg.Location = New System.Drawing.Point(1374, 603)
        SuppressedPreg.Margin = New System.Windows.Forms.Padding(4)
        SuppressedPreg.MaxLength = 20
        SuppressedPreg.Name = "SuppressedPreg"
        SuppressedPreg.Size = New System.Drawing.Size(71, 22)
        SuppressedPreg.TabIndex = 4102
        SuppressedPreg.TabStop = False
        SuppressedPreg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RTVTPreg_Total
        '
        RTVTPreg_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        RTVTPreg_Total.BackColor = System.Drawing.SystemColors.Info
        RTVTPreg_Total.Enabled = False
        RTVTPreg_Total.Location = New System.Drawing.Point(1250, 603)
        RTVTPreg_Total.Margin = New System.Windows.Forms.Padding(4)
        RTVTPreg_Total.MaxLength = 20
        RTVTPreg_Total.Name = "RTVTPreg_Total"
        RTVTPreg_Total.Size = New System.Drawing.Size(71, 22)
        RTVTPreg_Total.TabIndex = 4101
        RTVTPreg_Total.TabStop = False
        RTVTPreg_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVTPreg
        '
        TVTPreg.Anchor = System.Windows.Forms.AnchorStyles.None
        TVTPreg.BackColor = System.Drawing.SystemColors.Info
        TVTPreg.Enabled = False
        TVTPreg.Location = New System.Drawing.Point(1168, 603)
        TVTPreg.Margin = New System.Windows.Forms.Padding(4)
        TVTPreg.MaxLength = 20
        TVTPreg.Name = "TVTPreg"
        TVTPreg.Size = New System.Drawing.Size(71, 22)
        TVTPreg.TabIndex = 4100
        TVTPreg.TabStop = False
        TVTPreg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVTFPreg
        '
        TVTFPreg.Anchor = System.Windows.Forms.AnchorStyles.None
        TVTFPreg.Location = New System.Drawing.Point(1086, 603)
        TVTFPreg.Margin = New System.Windows.Forms.Padding(4)
        TVTFPreg.MaxLength = 20
        TVTFPreg.Name = "TVTFPreg"
        TVTFPreg.Size = New System.Drawing.Size(71, 22)
        TVTFPreg.TabIndex = 10100
        TVTFPreg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox191
        '
        TextBox191.Anchor = System.Windows.Forms.AnchorStyles.None
        TextBox191.BackColor = System.Drawing.SystemColors.InfoText
        TextBox191.Enabled = False
        TextBox191.Location = New System.Drawing.Point(1004, 603)
        TextBox191.Margin = New System.Windows.Forms.Padding(4)
        TextBox191.MaxLength = 20
        TextBox191.Name = "TextBox191"
        TextBox191.Size = New System.Drawing.Size(71, 22)
        TextBox191.TabIndex = 4098
        TextBox191.TabStop = False
        TextBox191.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBox191.Visible = False
        '
        'RVTPreg
        '
        RVTPreg.Anchor = System.Windows.Forms.AnchorStyles.None
        RVTPreg.BackColor = System.Drawing.SystemColors.Info
        RVTPreg.Enabled = False
        RVTPreg.Location = New System.Drawing.Point(922, 603)
        RVTPreg.Margin = New System.Windows.Forms.Padding(4)
        RVTPreg.MaxLength = 20
        RVTPreg.Name = "RVTPreg"
        RVTPreg.Size = New System.Drawing.Size(71, 22)
        RVTPreg.TabIndex = 4097
        RVTPreg.TabStop = False
        RVTPreg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVTFPreg
        '
        RVTFPreg.Anchor = System.Windows.Forms.AnchorStyles.None
        RVTFPreg.Location = New System.Drawing.Point(840, 603)
        RVTFPreg.Margin = New System.Windows.Forms.Padding(4)
        RVTFPreg.MaxLength = 20
        RVTFPreg.Name = "RVTFPreg"
        RVTFPreg.Size = New System.Drawing.Size(71, 22)
        RVTFPreg.TabIndex = 10099
        RVTFPreg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox188
        '
        TextBox188.Anchor = System.Windows.Forms.AnchorStyles.None
        TextBox188.BackColor = System.Drawing.SystemColors.InfoText
        TextBox188.Enabled = False
        TextBox188.Location = New System.Drawing.Point(758, 603)
        TextBox188.Margin = New System.Windows.Forms.Padding(4)
        TextBox188.MaxLength = 20
        TextBox188.Name = "TextBox188"
        TextBox188.Size = New System.Drawing.Size(71, 22)
        TextBox188.TabIndex = 4095
        TextBox188.TabStop = False
        TextBox188.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBox188.Visible = False
        '
        'RTVSPreg_Total
        '
        RTVSPreg_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        RTVSPreg_Total.BackColor = System.Drawing.SystemColors.Info
        RTVSPreg_Total.Enabled = False
        RTVSPreg_Total.Location = New System.Drawing.Point(659, 603)
        RTVSPreg_Total.Margin = New System.Windows.Forms.Padding(4)
        RTVSPreg_Total.MaxLength = 20
        RTVSPreg_Total.Name = "RTVSPreg_Total"
        RTVSPreg_Total.Size = New System.Drawing.Size(71, 22)
        RTVSPreg_Total.TabIndex = 4094
        RTVSPreg_Total.TabStop = False
        RTVSPreg_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVSPreg
        '
        TVSPreg.Anchor = System.Windows.Forms.AnchorStyles.None
        TVSPreg.BackColor = System.Drawing.SystemColors.Info
        TVSPreg.Enabled = False
        TVSPreg.Location = New System.Drawing.Point(577, 603)
        TVSPreg.Margin = New System.Windows.Forms.Padding(4)
        TVSPreg.MaxLength = 20
        TVSPreg.Name = "TVSPreg"
        TVSPreg.Size = New System.Drawing.Size(71, 22)
        TVSPreg.TabIndex = 4093
        TVSPreg.TabStop = False
        TVSPreg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVSFPreg
        '
        TVSFPreg.Anchor = System.Windows.Forms.AnchorStyles.None
        TVSFPreg.Location = New System.Drawing.Point(495, 603)
        TVSFPreg.Margin = New System.Windows.Forms.Padding(4)
        TVSFPreg.MaxLength = 20
        TVSFPreg.Name = "TVSFPreg"
        TVSFPreg.Size = New System.Drawing.Size(71, 22)
        TVSFPreg.TabIndex = 10098
        TVSFPreg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox184
        '
        TextBox184.Anchor = System.Windows.Forms.AnchorStyles.None
        TextBox184.BackColor = System.Drawing.SystemColors.InfoText
        TextBox184.Enabled = False
        TextBox184.Location = New System.Drawing.Point(413, 603)
        TextBox184.Margin = New System.Windows.Forms.Padding(4)
        TextBox184.MaxLength = 20
        TextBox184.Name = "TextBox184"
        TextBox184.Size = New System.Drawing.Size(71, 22)
        TextBox184.TabIndex = 4091
        TextBox184.TabStop = False
        TextBox184.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBox184.Visible = False
        '
        'RVSPreg
        '
        RVSPreg.Anchor = System.Windows.Forms.AnchorStyles.None
        RVSPreg.BackColor = System.Drawing.SystemColors.Info
        RVSPreg.Enabled = False
        RVSPreg.Location = New System.Drawing.Point(331, 603)
        RVSPreg.Margin = New System.Windows.Forms.Padding(4)
        RVSPreg.MaxLength = 20
        RVSPreg.Name = "RVSPreg"
        RVSPreg.Size = New System.Drawing.Size(71, 22)
        RVSPreg.TabIndex = 4090
        RVSPreg.TabStop = False
        RVSPreg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVSFPreg
        '
        RVSFPreg.Anchor = System.Windows.Forms.AnchorStyles.None
        RVSFPreg.Location = New System.Drawing.Point(249, 603)
        RVSFPreg.Margin = New System.Windows.Forms.Padding(4)
        RVSFPreg.MaxLength = 20
        RVSFPreg.Name = "RVSFPreg"
        RVSFPreg.Size = New System.Drawing.Size(71, 22)
        RVSFPreg.TabIndex = 10097
        RVSFPreg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox181
        '
        TextBox181.Anchor = System.Windows.Forms.AnchorStyles.None
        TextBox181.BackColor = System.Drawing.SystemColors.InfoText
        TextBox181.Enabled = False
        TextBox181.Location = New System.Drawing.Point(167, 603)
        TextBox181.Margin = New System.Windows.Forms.Padding(4)
        TextBox181.MaxLength = 20
        TextBox181.Name = "TextBox181"
        TextBox181.Size = New System.Drawing.Size(71, 22)
        TextBox181.TabIndex = 10097
        TextBox181.TabStop = False
        TextBox181.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBox181.Visible = False
        '
        'Suppressed50Plus
        '
        Suppressed50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Suppressed50Plus.BackColor = System.Drawing.SystemColors.Info
        Suppressed50Plus.Enabled = False
        Suppressed50Plus.Location = New System.Drawing.Point(1374, 565)
        Suppressed50Plus.Margin = New System.Windows.Forms.Padding(4)
        Suppressed50Plus.MaxLength = 20
        Suppressed50Plus.Name = "Suppressed50Plus"
        Suppressed50Plus.Size = New System.Drawing.Size(71, 22)
        Suppressed50Plus.TabIndex = 4087
        Suppressed50Plus.TabStop = False
        Suppressed50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RTVT50Plus_Total
        '
        RTVT50Plus_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        RTVT50Plus_Total.BackColor = System.Drawing.SystemColors.Info
        RTVT50Plus_Total.Enabled = False
        RTVT50Plus_Total.Location = New System.Drawing.Point(1250, 565)
        RTVT50Plus_Total.Margin = New System.Windows.Forms.Padding(4)
        RTVT50Plus_Total.MaxLength = 20
        RTVT50Plus_Total.Name = "RTVT50Plus_Total"
        RTVT50Plus_Total.Size = New System.Drawing.Size(71, 22)
        RTVT50Plus_Total.TabIndex = 4086
        RTVT50Plus_Total.TabStop = False
        RTVT50Plus_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVT50Plus
        '
        TVT50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        TVT50Plus.BackColor = System.Drawing.SystemColors.Info
        TVT50Plus.Enabled = False
        TVT50Plus.Location = New System.Drawing.Point(1168, 565)
        TVT50Plus.Margin = New System.Windows.Forms.Padding(4)
        TVT50Plus.MaxLength = 20
        TVT50Plus.Name = "TVT50Plus"
        TVT50Plus.Size = New System.Drawing.Size(71, 22)
        TVT50Plus.TabIndex = 4085
        TVT50Plus.TabStop = False
        TVT50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVTF50Plus
        '
        TVTF50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        TVTF50Plus.Location = New System.Drawing.Point(1086, 565)
        TVTF50Plus.Margin = New System.Windows.Forms.Padding(4)
        TVTF50Plus.MaxLength = 20
        TVTF50Plus.Name = "TVTF50Plus"
        TVTF50Plus.Size = New System.Drawing.Size(71, 22)
        TVTF50Plus.TabIndex = 10096
        TVTF50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVTM50Plus
        '
        TVTM50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        TVTM50Plus.Location = New System.Drawing.Point(1004, 565)
        TVTM50Plus.Margin = New System.Windows.Forms.Padding(4)
        TVTM50Plus.MaxLength = 20
        TVTM50Plus.Name = "TVTM50Plus"
        TVTM50Plus.Size = New System.Drawing.Size(71, 22)
        TVTM50Plus.TabIndex = 10095
        TVTM50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVT50Plus
        '
        RVT50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        RVT50Plus.BackColor = System.Drawing.SystemColors.Info
        RVT50Plus.Enabled = False
        RVT50Plus.Location = New System.Drawing.Point(922, 565)
        RVT50Plus.Margin = New System.Windows.Forms.Padding(4)
        RVT50Plus.MaxLength = 20
        RVT50Plus.Name = "RVT50Plus"
        RVT50Plus.Size = New System.Drawing.Size(71, 22)
        RVT50Plus.TabIndex = 4082
        RVT50Plus.TabStop = False
        RVT50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVTF50Plus
        '
        RVTF50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        RVTF50Plus.Location = New System.Drawing.Point(840, 565)
        RVTF50Plus.Margin = New System.Windows.Forms.Padding(4)
        RVTF50Plus.MaxLength = 20
        RVTF50Plus.Name = "RVTF50Plus"
        RVTF50Plus.Size = New System.Drawing.Size(71, 22)
        RVTF50Plus.TabIndex = 10094
        RVTF50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVTM50Plus
        '
        RVTM50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        RVTM50Plus.Location = New System.Drawing.Point(758, 565)
        RVTM50Plus.Margin = New System.Windows.Forms.Padding(4)
        RVTM50Plus.MaxLength = 20
        RVTM50Plus.Name = "RVTM50Plus"
        RVTM50Plus.Size = New System.Drawing.Size(71, 22)
        RVTM50Plus.TabIndex = 10093
        RVTM50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RTVS50Plus_Total
        '
        RTVS50Plus_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        RTVS50Plus_Total.BackColor = System.Drawing.SystemColors.Info
        RTVS50Plus_Total.Enabled = False
        RTVS50Plus_Total.Location = New System.Drawing.Point(659, 565)
        RTVS50Plus_Total.Margin = New System.Windows.Forms.Padding(4)
        RTVS50Plus_Total.MaxLength = 20
        RTVS50Plus_Total.Name = "RTVS50Plus_Total"
        RTVS50Plus_Total.Size = New System.Drawing.Size(71, 22)
        RTVS50Plus_Total.TabIndex = 4079
        RTVS50Plus_Total.TabStop = False
        RTVS50Plus_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVS50Plus
        '
        TVS50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        TVS50Plus.BackColor = System.Drawing.SystemColors.Info
        TVS50Plus.Enabled = False
        TVS50Plus.Location = New System.Drawing.Point(577, 565)
        TVS50Plus.Margin = New System.Windows.Forms.Padding(4)
        TVS50Plus.MaxLength = 20
        TVS50Plus.Name = "TVS50Plus"
        TVS50Plus.Size = New System.Drawing.Size(71, 22)
        TVS50Plus.TabIndex = 4078
        TVS50Plus.TabStop = False
        TVS50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVSF50Plus
        '
        TVSF50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        TVSF50Plus.Location = New System.Drawing.Point(495, 565)
        TVSF50Plus.Margin = New System.Windows.Forms.Padding(4)
        TVSF50Plus.MaxLength = 20
        TVSF50Plus.Name = "TVSF50Plus"
        TVSF50Plus.Size = New System.Drawing.Size(71, 22)
        TVSF50Plus.TabIndex = 10092
        TVSF50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVSM50Plus
        '
        TVSM50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        TVSM50Plus.Location = New System.Drawing.Point(413, 565)
        TVSM50Plus.Margin = New System.Windows.Forms.Padding(4)
        TVSM50Plus.MaxLength = 20
        TVSM50Plus.Name = "TVSM50Plus"
        TVSM50Plus.Size = New System.Drawing.Size(71, 22)
        TVSM50Plus.TabIndex = 10091
        TVSM50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVS50Plus
        '
        RVS50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        RVS50Plus.BackColor = System.Drawing.SystemColors.Info
        RVS50Plus.Enabled = False
        RVS50Plus.Location = New System.Drawing.Point(331, 565)
        RVS50Plus.Margin = New System.Windows.Forms.Padding(4)
        RVS50Plus.MaxLength = 20
        RVS50Plus.Name = "RVS50Plus"
        RVS50Plus.Size = New System.Drawing.Size(71, 22)
        RVS50Plus.TabIndex = 4075
        RVS50Plus.TabStop = False
        RVS50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVSF50Plus
        '
        RVSF50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        RVSF50Plus.Location = New System.Drawing.Point(249, 565)
        RVSF50Plus.Margin = New System.Windows.Forms.Padding(4)
        RVSF50Plus.MaxLength = 20
        RVSF50Plus.Name = "RVSF50Plus"
        RVSF50Plus.Size = New System.Drawing.Size(71, 22)
        RVSF50Plus.TabIndex = 10090
        RVSF50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVSM50Plus
        '
        RVSM50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        RVSM50Plus.Location = New System.Drawing.Point(167, 565)
        RVSM50Plus.Margin = New System.Windows.Forms.Padding(4)
        RVSM50Plus.MaxLength = 20
        RVSM50Plus.Name = "RVSM50Plus"
        RVSM50Plus.Size = New System.Drawing.Size(71, 22)
        RVSM50Plus.TabIndex = 10089
        RVSM50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Suppressed45to49
        '
        Suppressed45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Suppressed45to49.BackColor = System.Drawing.SystemColors.Info
        Suppressed45to49.Enabled = False
        Suppressed45to49.Location = New System.Drawing.Point(1374, 527)
        Suppressed45to49.Margin = New System.Windows.Forms.Padding(4)
        Suppressed45to49.MaxLength = 20
        Suppressed45to49.Name = "Suppressed45to49"
        Suppressed45to49.Size = New System.Drawing.Size(71, 22)
        Suppressed45to49.TabIndex = 4072
        Suppressed45to49.TabStop = False
        Suppressed45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RTVT45to49_Total
        '
        RTVT45to49_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        RTVT45to49_Total.BackColor = System.Drawing.SystemColors.Info
        RTVT45to49_Total.Enabled = False
        RTVT45to49_Total.Location = New System.Drawing.Point(1250, 527)
        RTVT45to49_Total.Margin = New System.Windows.Forms.Padding(4)
        RTVT45to49_Total.MaxLength = 20
        RTVT45to49_Total.Name = "RTVT45to49_Total"
        RTVT45to49_Total.Size = New System.Drawing.Size(71, 22)
        RTVT45to49_Total.TabIndex = 4071
        RTVT45to49_Total.TabStop = False
        RTVT45to49_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVT45to49
        '
        TVT45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        TVT45to49.BackColor = System.Drawing.SystemColors.Info
        TVT45to49.Enabled = False
        TVT45to49.Location = New System.Drawing.Point(1168, 527)
        TVT45to49.Margin = New System.Windows.Forms.Padding(4)
        TVT45to49.MaxLength = 20
        TVT45to49.Name = "TVT45to49"
        TVT45to49.Size = New System.Drawing.Size(71, 22)
        TVT45to49.TabIndex = 4070
        TVT45to49.TabStop = False
        TVT45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVTF45to49
        '
        TVTF45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        TVTF45to49.Location = New System.Drawing.Point(1086, 527)
        TVTF45to49.Margin = New System.Windows.Forms.Padding(4)
        TVTF45to49.MaxLength = 20
        TVTF45to49.Name = "TVTF45to49"
        TVTF45to49.Size = New System.Drawing.Size(71, 22)
        TVTF45to49.TabIndex = 10088
        TVTF45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVTM45to49
        '
        TVTM45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        TVTM45to49.Location = New System.Drawing.Point(1004, 527)
        TVTM45to49.Margin = New System.Windows.Forms.Padding(4)
        TVTM45to49.MaxLength = 20
        TVTM45to49.Name = "TVTM45to49"
        TVTM45to49.Size = New System.Drawing.Size(71, 22)
        TVTM45to49.TabIndex = 10087
        TVTM45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVT45to49
        '
        RVT45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        RVT45to49.BackColor = System.Drawing.SystemColors.Info
        RVT45to49.Enabled = False
        RVT45to49.Location = New System.Drawing.Point(922, 527)
        RVT45to49.Margin = New System.Windows.Forms.Padding(4)
        RVT45to49.MaxLength = 20
        RVT45to49.Name = "RVT45to49"
        RVT45to49.Size = New System.Drawing.Size(71, 22)
        RVT45to49.TabIndex = 4067
        RVT45to49.TabStop = False
        RVT45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVTF45to49
        '
        RVTF45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        RVTF45to49.Location = New System.Drawing.Point(840, 527)
        RVTF45to49.Margin = New System.Windows.Forms.Padding(4)
        RVTF45to49.MaxLength = 20
        RVTF45to49.Name = "RVTF45to49"
        RVTF45to49.Size = New System.Drawing.Size(71, 22)
        RVTF45to49.TabIndex = 10086
        RVTF45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVTM45to49
        '
        RVTM45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        RVTM45to49.Location = New System.Drawing.Point(758, 527)
        RVTM45to49.Margin = New System.Windows.Forms.Padding(4)
        RVTM45to49.MaxLength = 20
        RVTM45to49.Name = "RVTM45to49"
        RVTM45to49.Size = New System.Drawing.Size(71, 22)
        RVTM45to49.TabIndex = 10085
        RVTM45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RTVS45to49_Total
        '
        RTVS45to49_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        RTVS45to49_Total.BackColor = System.Drawing.SystemColors.Info
        RTVS45to49_Total.Enabled = False
        RTVS45to49_Total.Location = New System.Drawing.Point(659, 527)
        RTVS45to49_Total.Margin = New System.Windows.Forms.Padding(4)
        RTVS45to49_Total.MaxLength = 20
        RTVS45to49_Total.Name = "RTVS45to49_Total"
        RTVS45to49_Total.Size = New System.Drawing.Size(71, 22)
        RTVS45to49_Total.TabIndex = 4064
        RTVS45to49_Total.TabStop = False
        RTVS45to49_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVS45to49
        '
        TVS45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        TVS45to49.BackColor = System.Drawing.SystemColors.Info
        TVS45to49.Enabled = False
        TVS45to49.Location = New System.Drawing.Point(577, 527)
        TVS45to49.Margin = New System.Windows.Forms.Padding(4)
        TVS45to49.MaxLength = 20
        TVS45to49.Name = "TVS45to49"
        TVS45to49.Size = New System.Drawing.Size(71, 22)
        TVS45to49.TabIndex = 4063
        TVS45to49.TabStop = False
        TVS45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVSF45to49
        '
        TVSF45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        TVSF45to49.Location = New System.Drawing.Point(495, 527)
        TVSF45to49.Margin = New System.Windows.Forms.Padding(4)
        TVSF45to49.MaxLength = 20
        TVSF45to49.Name = "TVSF45to49"
        TVSF45to49.Size = New System.Drawing.Size(71, 22)
        TVSF45to49.TabIndex = 10084
        TVSF45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVSM45to49
        '
        TVSM45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        TVSM45to49.Location = New System.Drawing.Point(413, 527)
        TVSM45to49.Margin = New System.Windows.Forms.Padding(4)
        TVSM45to49.MaxLength = 20
        TVSM45to49.Name = "TVSM45to49"
        TVSM45to49.Size = New System.Drawing.Size(71, 22)
        TVSM45to49.TabIndex = 10083
        TVSM45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVS45to49
        '
        RVS45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        RVS45to49.BackColor = System.Drawing.SystemColors.Info
        RVS45to49.Enabled = False
        RVS45to49.Location = New System.Drawing.Point(331, 527)
        RVS45to49.Margin = New System.Windows.Forms.Padding(4)
        RVS45to49.MaxLength = 20
        RVS45to49.Name = "RVS45to49"
        RVS45to49.Size = New System.Drawing.Size(71, 22)
        RVS45to49.TabIndex = 100831
        RVS45to49.TabStop = False
        RVS45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVSF45to49
        '
        RVSF45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        RVSF45to49.Location = New System.Drawing.Point(249, 527)
        RVSF45to49.Margin = New System.Windows.Forms.Padding(4)
        RVSF45to49.MaxLength = 20
        RVSF45to49.Name = "RVSF45to49"
        RVSF45to49.Size = New System.Drawing.Size(71, 22)
        RVSF45to49.TabIndex = 10082
        RVSF45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVSM45to49
        '
        RVSM45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        RVSM45to49.Location = New System.Drawing.Point(167, 527)
        RVSM45to49.Margin = New System.Windows.Forms.Padding(4)
        RVSM45to49.MaxLength = 20
        RVSM45to49.Name = "RVSM45to49"
        RVSM45to49.Size = New System.Drawing.Size(71, 22)
        RVSM45to49.TabIndex = 10081
        RVSM45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Suppressed40to44
        '
        Suppressed40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Suppressed40to44.BackColor = System.Drawing.SystemColors.Info
        Suppressed40to44.Enabled = False
        Suppressed40to44.Location = New System.Drawing.Point(1374, 491)
        Suppressed40to44.Margin = New System.Windows.Forms.Padding(4)
        Suppressed40to44.MaxLength = 20
        Suppressed40to44.Name = "Suppressed40to44"
        Suppressed40to44.Size = New System.Drawing.Size(71, 22)
        Suppressed40to44.TabIndex = 4057
        Suppressed40to44.TabStop = False
        Suppressed40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RTVT40to44_Total
        '
        RTVT40to44_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        RTVT40to44_Total.BackColor = System.Drawing.SystemColors.Info
        RTVT40to44_Total.Enabled = False
        RTVT40to44_Total.Location = New System.Drawing.Point(1250, 491)
        RTVT40to44_Total.Margin = New System.Windows.Forms.Padding(4)
        RTVT40to44_Total.MaxLength = 20
        RTVT40to44_Total.Name = "RTVT40to44_Total"
        RTVT40to44_Total.Size = New System.Drawing.Size(71, 22)
        RTVT40to44_Total.TabIndex = 4056
        RTVT40to44_Total.TabStop = False
        RTVT40to44_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVT40to44
        '
        TVT40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        TVT40to44.BackColor = System.Drawing.SystemColors.Info
        TVT40to44.Enabled = False
        TVT40to44.Location = New System.Drawing.Point(1168, 491)
        TVT40to44.Margin = New System.Windows.Forms.Padding(4)
        TVT40to44.MaxLength = 20
        TVT40to44.Name = "TVT40to44"
        TVT40to44.Size = New System.Drawing.Size(71, 22)
        TVT40to44.TabIndex = 4055
        TVT40to44.TabStop = False
        TVT40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVTF40to44
        '
        TVTF40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        TVTF40to44.Location = New System.Drawing.Point(1086, 491)
        TVTF40to44.Margin = New System.Windows.Forms.Padding(4)
        TVTF40to44.MaxLength = 20
        TVTF40to44.Name = "TVTF40to44"
        TVTF40to44.Size = New System.Drawing.Size(71, 22)
        TVTF40to44.TabIndex = 10080
        TVTF40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVTM40to44
        '
        TVTM40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        TVTM40to44.Location = New System.Drawing.Point(1004, 491)
        TVTM40to44.Margin = New System.Windows.Forms.Padding(4)
        TVTM40to44.MaxLength = 20
        TVTM40to44.Name = "TVTM40to44"
        TVTM40to44.Size = New System.Drawing.Size(71, 22)
        TVTM40to44.TabIndex = 10079
        TVTM40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVT40to44
        '
        RVT40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        RVT40to44.BackColor = System.Drawing.SystemColors.Info
        RVT40to44.Enabled = False
        RVT40to44.Location = New System.Drawing.Point(922, 491)
        RVT40to44.Margin = New System.Windows.Forms.Padding(4)
        RVT40to44.MaxLength = 20
        RVT40to44.Name = "RVT40to44"
        RVT40to44.Size = New System.Drawing.Size(71, 22)
        RVT40to44.TabIndex = 4052
        RVT40to44.TabStop = False
        RVT40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVTF40to44
        '
        RVTF40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        RVTF40to44.Location = New System.Drawing.Point(840, 491)
        RVTF40to44.Margin = New System.Windows.Forms.Padding(4)
        RVTF40to44.MaxLength = 20
        RVTF40to44.Name = "RVTF40to44"
        RVTF40to44.Size = New System.Drawing.Size(71, 22)
        RVTF40to44.TabIndex = 10078
        RVTF40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVTM40to44
        '
        RVTM40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        RVTM40to44.Location = New System.Drawing.Point(758, 491)
        RVTM40to44.Margin = New System.Windows.Forms.Padding(4)
        RVTM40to44.MaxLength = 20
        RVTM40to44.Name = "RVTM40to44"
        RVTM40to44.Size = New System.Drawing.Size(71, 22)
        RVTM40to44.TabIndex = 10077
        RVTM40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RTVS40to44_Total
        '
        RTVS40to44_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        RTVS40to44_Total.BackColor = System.Drawing.SystemColors.Info
        RTVS40to44_Total.Enabled = False
        RTVS40to44_Total.Location = New System.Drawing.Point(659, 491)
        RTVS40to44_Total.Margin = New System.Windows.Forms.Padding(4)
        RTVS40to44_Total.MaxLength = 20
        RTVS40to44_Total.Name = "RTVS40to44_Total"
        RTVS40to44_Total.Size = New System.Drawing.Size(71, 22)
        RTVS40to44_Total.TabIndex = 4049
        RTVS40to44_Total.TabStop = False
        RTVS40to44_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVS40to44
        '
        TVS40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        TVS40to44.BackColor = System.Drawing.SystemColors.Info
        TVS40to44.Enabled = False
        TVS40to44.Location = New System.Drawing.Point(577, 491)
        TVS40to44.Margin = New System.Windows.Forms.Padding(4)
        TVS40to44.MaxLength = 20
        TVS40to44.Name = "TVS40to44"
        TVS40to44.Size = New System.Drawing.Size(71, 22)
        TVS40to44.TabIndex = 4048
        TVS40to44.TabStop = False
        TVS40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVSF40to44
        '
        TVSF40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        TVSF40to44.Location = New System.Drawing.Point(495, 491)
        TVSF40to44.Margin = New System.Windows.Forms.Padding(4)
        TVSF40to44.MaxLength = 20
        TVSF40to44.Name = "TVSF40to44"
        TVSF40to44.Size = New System.Drawing.Size(71, 22)
        TVSF40to44.TabIndex = 10076
        TVSF40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVSM40to44
        '
        TVSM40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        TVSM40to44.Location = New System.Drawing.Point(413, 491)
        TVSM40to44.Margin = New System.Windows.Forms.Padding(4)
        TVSM40to44.MaxLength = 20
        TVSM40to44.Name = "TVSM40to44"
        TVSM40to44.Size = New System.Drawing.Size(71, 22)
        TVSM40to44.TabIndex = 10075
        TVSM40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVS40to44
        '
        RVS40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        RVS40to44.BackColor = System.Drawing.SystemColors.Info
        RVS40to44.Enabled = False
        RVS40to44.Location = New System.Drawing.Point(331, 491)
        RVS40to44.Margin = New System.Windows.Forms.Padding(4)
        RVS40to44.MaxLength = 20
        RVS40to44.Name = "RVS40to44"
        RVS40to44.Size = New System.Drawing.Size(71, 22)
        RVS40to44.TabIndex = 4045
        RVS40to44.TabStop = False
        RVS40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVSF40to44
        '
        RVSF40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        RVSF40to44.Location = New System.Drawing.Point(249, 491)
        RVSF40to44.Margin = New System.Windows.Forms.Padding(4)
        RVSF40to44.MaxLength = 20
        RVSF40to44.Name = "RVSF40to44"
        RVSF40to44.Size = New System.Drawing.Size(71, 22)
        RVSF40to44.TabIndex = 10074
        RVSF40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVSM40to44
        '
        RVSM40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        RVSM40to44.Location = New System.Drawing.Point(167, 491)
        RVSM40to44.Margin = New System.Windows.Forms.Padding(4)
        RVSM40to44.MaxLength = 20
        RVSM40to44.Name = "RVSM40to44"
        RVSM40to44.Size = New System.Drawing.Size(71, 22)
        RVSM40to44.TabIndex = 10073
        RVSM40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Suppressed35to39
        '
        Suppressed35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Suppressed35to39.BackColor = System.Drawing.SystemColors.Info
        Suppressed35to39.Enabled = False
        Suppressed35to39.Location = New System.Drawing.Point(1374, 453)
        Suppressed35to39.Margin = New System.Windows.Forms.Padding(4)
        Suppressed35to39.MaxLength = 20
        Suppressed35to39.Name = "Suppressed35to39"
        Suppressed35to39.Size = New System.Drawing.Size(71, 22)
        Suppressed35to39.TabIndex = 4042
        Suppressed35to39.TabStop = False
        Suppressed35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RTVT35to39_Total
        '
        RTVT35to39_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        RTVT35to39_Total.BackColor = System.Drawing.SystemColors.Info
        RTVT35to39_Total.Enabled = False
        RTVT35to39_Total.Location = New System.Drawing.Point(1250, 453)
        RTVT35to39_Total.Margin = New System.Windows.Forms.Padding(4)
        RTVT35to39_Total.MaxLength = 20
        RTVT35to39_Total.Name = "RTVT35to39_Total"
        RTVT35to39_Total.Size = New System.Drawing.Size(71, 22)
        RTVT35to39_Total.TabIndex = 4041
        RTVT35to39_Total.TabStop = False
        RTVT35to39_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVT35to39
        '
        TVT35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        TVT35to39.BackColor = System.Drawing.SystemColors.Info
        TVT35to39.Enabled = False
        TVT35to39.Location = New System.Drawing.Point(1168, 453)
        TVT35to39.Margin = New System.Windows.Forms.Padding(4)
        TVT35to39.MaxLength = 20
        TVT35to39.Name = "TVT35to39"
        TVT35to39.Size = New System.Drawing.Size(71, 22)
        TVT35to39.TabIndex = 4040
        TVT35to39.TabStop = False
        TVT35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVTF35to39
        '
        TVTF35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        TVTF35to39.Location = New System.Drawing.Point(1086, 453)
        TVTF35to39.Margin = New System.Windows.Forms.Padding(4)
        TVTF35to39.MaxLength = 20
        TVTF35to39.Name = "TVTF35to39"
        TVTF35to39.Size = New System.Drawing.Size(71, 22)
        TVTF35to39.TabIndex = 10072
        TVTF35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVTM35to39
        '
        TVTM35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        TVTM35to39.Location = New System.Drawing.Point(1004, 453)
        TVTM35to39.Margin = New System.Windows.Forms.Padding(4)
        TVTM35to39.MaxLength = 20
        TVTM35to39.Name = "TVTM35to39"
        TVTM35to39.Size = New System.Drawing.Size(71, 22)
        TVTM35to39.TabIndex = 10071
        TVTM35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVT35to39
        '
        RVT35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        RVT35to39.BackColor = System.Drawing.SystemColors.Info
        RVT35to39.Enabled = False
        RVT35to39.Location = New System.Drawing.Point(922, 453)
        RVT35to39.Margin = New System.Windows.Forms.Padding(4)
        RVT35to39.MaxLength = 20
        RVT35to39.Name = "RVT35to39"
        RVT35to39.Size = New System.Drawing.Size(71, 22)
        RVT35to39.TabIndex = 4037
        RVT35to39.TabStop = False
        RVT35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVTF35to39
        '
        RVTF35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        RVTF35to39.Location = New System.Drawing.Point(840, 453)
        RVTF35to39.Margin = New System.Windows.Forms.Padding(4)
        RVTF35to39.MaxLength = 20
        RVTF35to39.Name = "RVTF35to39"
        RVTF35to39.Size = New System.Drawing.Size(71, 22)
        RVTF35to39.TabIndex = 10070
        RVTF35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVTM35to39
        '
        RVTM35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        RVTM35to39.Location = New System.Drawing.Point(758, 453)
        RVTM35to39.Margin = New System.Windows.Forms.Padding(4)
        RVTM35to39.MaxLength = 20
        RVTM35to39.Name = "RVTM35to39"
        RVTM35to39.Size = New System.Drawing.Size(71, 22)
        RVTM35to39.TabIndex = 10069
        RVTM35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RTVS35to39_Total
        '
        RTVS35to39_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        RTVS35to39_Total.BackColor = System.Drawing.SystemColors.Info
        RTVS35to39_Total.Enabled = False
        RTVS35to39_Total.Location = New System.Drawing.Point(659, 453)
        RTVS35to39_Total.Margin = New System.Windows.Forms.Padding(4)
        RTVS35to39_Total.MaxLength = 20
        RTVS35to39_Total.Name = "RTVS35to39_Total"
        RTVS35to39_Total.Size = New System.Drawing.Size(71, 22)
        RTVS35to39_Total.TabIndex = 4034
        RTVS35to39_Total.TabStop = False
        RTVS35to39_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVS35to39
        '
        TVS35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        TVS35to39.BackColor = System.Drawing.SystemColors.Info
        TVS35to39.Enabled = False
        TVS35to39.Location = New System.Drawing.Point(577, 453)
        TVS35to39.Margin = New System.Windows.Forms.Padding(4)
        TVS35to39.MaxLength = 20
        TVS35to39.Name = "TVS35to39"
        TVS35to39.Size = New System.Drawing.Size(71, 22)
        TVS35to39.TabIndex = 4033
        TVS35to39.TabStop = False
        TVS35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVSF35to39
        '
        TVSF35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        TVSF35to39.Location = New System.Drawing.Point(495, 453)
        TVSF35to39.Margin = New System.Windows.Forms.Padding(4)
        TVSF35to39.MaxLength = 20
        TVSF35to39.Name = "TVSF35to39"
        TVSF35to39.Size = New System.Drawing.Size(71, 22)
        TVSF35to39.TabIndex = 10068
        TVSF35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TVSM35to39
        '
        TVSM35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        TVSM35to39.Location = New System.Drawing.Point(413, 453)
        TVSM35to39.Margin = New System.Windows.Forms.Padding(4)
        TVSM35to39.MaxLength = 20
        TVSM35to39.Name = "TVSM35to39"
        TVSM35to39.Size = New System.Drawing.Size(71, 22)
        TVSM35to39.TabIndex = 10067
        TVSM35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RVS35to39
        '
        RVS35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        RVS35to39.BackColor = System.Drawing.SystemColors.Info
        RVS35to39.Enabled = False
        RVS35to39.Location = New System.Drawing.Point(331, 453)
        RVS35to39.Margin = New System.Windows.Forms.Padding(4)
        RVS35to39.MaxLength = 20
        RVS35to39.Name = "RVS35to39"

    End Sub

End Class
