Partial Class frmPE
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'NonNaturalDeath_M5to9
        '
        Me.NonNaturalDeath_M5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NonNaturalDeath_M5to9.Location = New System.Drawing.Point(1584, 877)
        Me.NonNaturalDeath_M5to9.Name = "NonNaturalDeath_M5to9"
        Me.NonNaturalDeath_M5to9.Size = New System.Drawing.Size(60, 22)
        Me.NonNaturalDeath_M5to9.TabIndex = 7050
        Me.NonNaturalDeath_M5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDeath_M35to39
        '
        Me.TBDeath_M35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TBDeath_M35to39.Location = New System.Drawing.Point(2010, 672)
        Me.TBDeath_M35to39.Name = "TBDeath_M35to39"
        Me.TBDeath_M35to39.Size = New System.Drawing.Size(60, 22)
        Me.TBDeath_M35to39.TabIndex = 375
        Me.TBDeath_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NonNaturalDeath_M1to4
        '
        Me.NonNaturalDeath_M1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NonNaturalDeath_M1to4.Location = New System.Drawing.Point(1513, 877)
        Me.NonNaturalDeath_M1to4.Name = "NonNaturalDeath_M1to4"
        Me.NonNaturalDeath_M1to4.Size = New System.Drawing.Size(60, 22)
        Me.NonNaturalDeath_M1to4.TabIndex = 7049
        Me.NonNaturalDeath_M1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherNaturalDeath_F50Plus
        '
        Me.OtherNaturalDeath_F50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherNaturalDeath_F50Plus.Location = New System.Drawing.Point(1300, 836)
        Me.OtherNaturalDeath_F50Plus.Name = "OtherNaturalDeath_F50Plus"
        Me.OtherNaturalDeath_F50Plus.Size = New System.Drawing.Size(60, 22)
        Me.OtherNaturalDeath_F50Plus.TabIndex = 7074
        Me.OtherNaturalDeath_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NonNaturalDeath_MLT1
        '
        Me.NonNaturalDeath_MLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NonNaturalDeath_MLT1.Location = New System.Drawing.Point(1442, 877)
        Me.NonNaturalDeath_MLT1.Name = "NonNaturalDeath_MLT1"
        Me.NonNaturalDeath_MLT1.Size = New System.Drawing.Size(60, 22)
        Me.NonNaturalDeath_MLT1.TabIndex = 7058
        Me.NonNaturalDeath_MLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label61.ForeColor = System.Drawing.Color.Blue
        Me.Label61.Location = New System.Drawing.Point(2150, 27)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(64, 40)
        Me.Label61.TabIndex = 6378
        Me.Label61.Text = "45-49 years"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OtherNaturalDeath_F45to49
        '
        Me.OtherNaturalDeath_F45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherNaturalDeath_F45to49.Location = New System.Drawing.Point(1229, 836)
        Me.OtherNaturalDeath_F45to49.Name = "OtherNaturalDeath_F45to49"
        Me.OtherNaturalDeath_F45to49.Size = New System.Drawing.Size(60, 22)
        Me.OtherNaturalDeath_F45to49.TabIndex = 7072
        Me.OtherNaturalDeath_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDeath_M30to34
        '
        Me.TBDeath_M30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TBDeath_M30to34.Location = New System.Drawing.Point(1939, 672)
        Me.TBDeath_M30to34.Name = "TBDeath_M30to34"
        Me.TBDeath_M30to34.Size = New System.Drawing.Size(60, 22)
        Me.TBDeath_M30to34.TabIndex = 374
        Me.TBDeath_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NonNaturalDeath_F45to49
        '
        Me.NonNaturalDeath_F45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NonNaturalDeath_F45to49.Location = New System.Drawing.Point(1229, 877)
        Me.NonNaturalDeath_F45to49.Name = "NonNaturalDeath_F45to49"
        Me.NonNaturalDeath_F45to49.Size = New System.Drawing.Size(60, 22)
        Me.NonNaturalDeath_F45to49.TabIndex = 7041
        Me.NonNaturalDeath_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherNaturalDeath_F40to44
        '
        Me.OtherNaturalDeath_F40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherNaturalDeath_F40to44.Location = New System.Drawing.Point(1158, 836)
        Me.OtherNaturalDeath_F40to44.Name = "OtherNaturalDeath_F40to44"
        Me.OtherNaturalDeath_F40to44.Size = New System.Drawing.Size(60, 22)
        Me.OtherNaturalDeath_F40to44.TabIndex = 7063
        Me.OtherNaturalDeath_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NonNaturalDeath_F40to44
        '
        Me.NonNaturalDeath_F40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NonNaturalDeath_F40to44.Location = New System.Drawing.Point(1158, 877)
        Me.NonNaturalDeath_F40to44.Name = "NonNaturalDeath_F40to44"
        Me.NonNaturalDeath_F40to44.Size = New System.Drawing.Size(60, 22)
        Me.NonNaturalDeath_F40to44.TabIndex = 7048
        Me.NonNaturalDeath_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegisteredAsNew_M30to34
        '
        Me.RegisteredAsNew_M30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegisteredAsNew_M30to34.Location = New System.Drawing.Point(1939, 487)
        Me.RegisteredAsNew_M30to34.Name = "RegisteredAsNew_M30to34"
        Me.RegisteredAsNew_M30to34.Size = New System.Drawing.Size(60, 22)
        Me.RegisteredAsNew_M30to34.TabIndex = 293
        Me.RegisteredAsNew_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NonNaturalDeath_F35to39
        '
        Me.NonNaturalDeath_F35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NonNaturalDeath_F35to39.Location = New System.Drawing.Point(1087, 877)
        Me.NonNaturalDeath_F35to39.Name = "NonNaturalDeath_F35to39"
        Me.NonNaturalDeath_F35to39.Size = New System.Drawing.Size(60, 22)
        Me.NonNaturalDeath_F35to39.TabIndex = 7042
        Me.NonNaturalDeath_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherNaturalDeath_F35to39
        '
        Me.OtherNaturalDeath_F35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherNaturalDeath_F35to39.Location = New System.Drawing.Point(1087, 836)
        Me.OtherNaturalDeath_F35to39.Name = "OtherNaturalDeath_F35to39"
        Me.OtherNaturalDeath_F35to39.Size = New System.Drawing.Size(60, 22)
        Me.OtherNaturalDeath_F35to39.TabIndex = 7062
        Me.OtherNaturalDeath_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NonNaturalDeath_F30to34
        '
        Me.NonNaturalDeath_F30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NonNaturalDeath_F30to34.Location = New System.Drawing.Point(1016, 877)
        Me.NonNaturalDeath_F30to34.Name = "NonNaturalDeath_F30to34"
        Me.NonNaturalDeath_F30to34.Size = New System.Drawing.Size(60, 22)
        Me.NonNaturalDeath_F30to34.TabIndex = 7043
        Me.NonNaturalDeath_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnableToLocate_FLT1
        '
        Me.UnableToLocate_FLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnableToLocate_FLT1.Location = New System.Drawing.Point(519, 569)
        Me.UnableToLocate_FLT1.Name = "UnableToLocate_FLT1"
        Me.UnableToLocate_FLT1.Size = New System.Drawing.Size(60, 22)
        Me.UnableToLocate_FLT1.TabIndex = 327
        Me.UnableToLocate_FLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NonNaturalDeath_F25to29
        '
        Me.NonNaturalDeath_F25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NonNaturalDeath_F25to29.Location = New System.Drawing.Point(945, 877)
        Me.NonNaturalDeath_F25to29.Name = "NonNaturalDeath_F25to29"
        Me.NonNaturalDeath_F25to29.Size = New System.Drawing.Size(60, 22)
        Me.NonNaturalDeath_F25to29.TabIndex = 7067
        Me.NonNaturalDeath_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherNaturalDeath_F30to34
        '
        Me.OtherNaturalDeath_F30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherNaturalDeath_F30to34.Location = New System.Drawing.Point(1016, 836)
        Me.OtherNaturalDeath_F30to34.Name = "OtherNaturalDeath_F30to34"
        Me.OtherNaturalDeath_F30to34.Size = New System.Drawing.Size(60, 22)
        Me.OtherNaturalDeath_F30to34.TabIndex = 7061
        Me.OtherNaturalDeath_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NonNaturalDeath_F20to24
        '
        Me.NonNaturalDeath_F20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NonNaturalDeath_F20to24.Location = New System.Drawing.Point(874, 877)
        Me.NonNaturalDeath_F20to24.Name = "NonNaturalDeath_F20to24"
        Me.NonNaturalDeath_F20to24.Size = New System.Drawing.Size(60, 22)
        Me.NonNaturalDeath_F20to24.TabIndex = 7070
        Me.NonNaturalDeath_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDeath_F45to49
        '
        Me.TBDeath_F45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TBDeath_F45to49.Location = New System.Drawing.Point(1229, 672)
        Me.TBDeath_F45to49.Name = "TBDeath_F45to49"
        Me.TBDeath_F45to49.Size = New System.Drawing.Size(60, 22)
        Me.TBDeath_F45to49.TabIndex = 364
        Me.TBDeath_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NonNaturalDeath_F15to19
        '
        Me.NonNaturalDeath_F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NonNaturalDeath_F15to19.Location = New System.Drawing.Point(803, 877)
        Me.NonNaturalDeath_F15to19.Name = "NonNaturalDeath_F15to19"
        Me.NonNaturalDeath_F15to19.Size = New System.Drawing.Size(60, 22)
        Me.NonNaturalDeath_F15to19.TabIndex = 7057
        Me.NonNaturalDeath_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherNaturalDeath_F25to29
        '
        Me.OtherNaturalDeath_F25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherNaturalDeath_F25to29.Location = New System.Drawing.Point(945, 836)
        Me.OtherNaturalDeath_F25to29.Name = "OtherNaturalDeath_F25to29"
        Me.OtherNaturalDeath_F25to29.Size = New System.Drawing.Size(60, 22)
        Me.OtherNaturalDeath_F25to29.TabIndex = 7060
        Me.OtherNaturalDeath_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NonNaturalDeath_F10to14
        '
        Me.NonNaturalDeath_F10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NonNaturalDeath_F10to14.Location = New System.Drawing.Point(732, 877)
        Me.NonNaturalDeath_F10to14.Name = "NonNaturalDeath_F10to14"
        Me.NonNaturalDeath_F10to14.Size = New System.Drawing.Size(60, 22)
        Me.NonNaturalDeath_F10to14.TabIndex = 7059
        Me.NonNaturalDeath_F10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PromiseToCome_M40to44
        '
        Me.PromiseToCome_M40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PromiseToCome_M40to44.Location = New System.Drawing.Point(2081, 241)
        Me.PromiseToCome_M40to44.Name = "PromiseToCome_M40to44"
        Me.PromiseToCome_M40to44.Size = New System.Drawing.Size(60, 22)
        Me.PromiseToCome_M40to44.TabIndex = 133
        Me.PromiseToCome_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherNaturalDeath_F20to24
        '
        Me.OtherNaturalDeath_F20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherNaturalDeath_F20to24.Location = New System.Drawing.Point(874, 836)
        Me.OtherNaturalDeath_F20to24.Name = "OtherNaturalDeath_F20to24"
        Me.OtherNaturalDeath_F20to24.Size = New System.Drawing.Size(60, 22)
        Me.OtherNaturalDeath_F20to24.TabIndex = 7055
        Me.OtherNaturalDeath_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NonNaturalDeath_F1to4
        '
        Me.NonNaturalDeath_F1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NonNaturalDeath_F1to4.Location = New System.Drawing.Point(590, 877)
        Me.NonNaturalDeath_F1to4.Name = "NonNaturalDeath_F1to4"
        Me.NonNaturalDeath_F1to4.Size = New System.Drawing.Size(60, 22)
        Me.NonNaturalDeath_F1to4.TabIndex = 7069
        Me.NonNaturalDeath_F1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDeath_F40to44
        '
        Me.TBDeath_F40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TBDeath_F40to44.Location = New System.Drawing.Point(1158, 672)
        Me.TBDeath_F40to44.Name = "TBDeath_F40to44"
        Me.TBDeath_F40to44.Size = New System.Drawing.Size(60, 22)
        Me.TBDeath_F40to44.TabIndex = 363
        Me.TBDeath_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NonNaturalDeath_FLT1
        '
        Me.NonNaturalDeath_FLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NonNaturalDeath_FLT1.Location = New System.Drawing.Point(519, 877)
        Me.NonNaturalDeath_FLT1.Name = "NonNaturalDeath_FLT1"
        Me.NonNaturalDeath_FLT1.Size = New System.Drawing.Size(60, 22)
        Me.NonNaturalDeath_FLT1.TabIndex = 7056
        Me.NonNaturalDeath_FLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherNaturalDeath_F15to19
        '
        Me.OtherNaturalDeath_F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherNaturalDeath_F15to19.Location = New System.Drawing.Point(803, 836)
        Me.OtherNaturalDeath_F15to19.Name = "OtherNaturalDeath_F15to19"
        Me.OtherNaturalDeath_F15to19.Size = New System.Drawing.Size(60, 22)
        Me.OtherNaturalDeath_F15to19.TabIndex = 7054
        Me.OtherNaturalDeath_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegisteredAsNew_F45to49
        '
        Me.RegisteredAsNew_F45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegisteredAsNew_F45to49.Location = New System.Drawing.Point(1229, 487)
        Me.RegisteredAsNew_F45to49.Name = "RegisteredAsNew_F45to49"
        Me.RegisteredAsNew_F45to49.Size = New System.Drawing.Size(60, 22)
        Me.RegisteredAsNew_F45to49.TabIndex = 283
        Me.RegisteredAsNew_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherNaturalDeath_F10to14
        '
        Me.OtherNaturalDeath_F10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherNaturalDeath_F10to14.Location = New System.Drawing.Point(732, 836)
        Me.OtherNaturalDeath_F10to14.Name = "OtherNaturalDeath_F10to14"
        Me.OtherNaturalDeath_F10to14.Size = New System.Drawing.Size(60, 22)
        Me.OtherNaturalDeath_F10to14.TabIndex = 7053
        Me.OtherNaturalDeath_F10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDeath_F35to39
        '
        Me.TBDeath_F35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TBDeath_F35to39.Location = New System.Drawing.Point(1087, 672)
        Me.TBDeath_F35to39.Name = "TBDeath_F35to39"
        Me.TBDeath_F35to39.Size = New System.Drawing.Size(60, 22)
        Me.TBDeath_F35to39.TabIndex = 362
        Me.TBDeath_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherNaturalDeath_F5to9
        '
        Me.OtherNaturalDeath_F5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherNaturalDeath_F5to9.Location = New System.Drawing.Point(661, 836)
        Me.OtherNaturalDeath_F5to9.Name = "OtherNaturalDeath_F5to9"
        Me.OtherNaturalDeath_F5to9.Size = New System.Drawing.Size(60, 22)
        Me.OtherNaturalDeath_F5to9.TabIndex = 7052
        Me.OtherNaturalDeath_F5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ConfirmTO_M30to34
        '
        Me.ConfirmTO_M30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ConfirmTO_M30to34.Location = New System.Drawing.Point(1939, 118)
        Me.ConfirmTO_M30to34.Name = "ConfirmTO_M30to34"
        Me.ConfirmTO_M30to34.Size = New System.Drawing.Size(60, 22)
        Me.ConfirmTO_M30to34.TabIndex = 50
        Me.ConfirmTO_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherNaturalDeath_F1to4
        '
        Me.OtherNaturalDeath_F1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherNaturalDeath_F1to4.Location = New System.Drawing.Point(590, 836)
        Me.OtherNaturalDeath_F1to4.Name = "OtherNaturalDeath_F1to4"
        Me.OtherNaturalDeath_F1to4.Size = New System.Drawing.Size(60, 22)
        Me.OtherNaturalDeath_F1to4.TabIndex = 7047
        Me.OtherNaturalDeath_F1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDeath_F30to34
        '
        Me.TBDeath_F30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TBDeath_F30to34.Location = New System.Drawing.Point(1016, 672)
        Me.TBDeath_F30to34.Name = "TBDeath_F30to34"
        Me.TBDeath_F30to34.Size = New System.Drawing.Size(60, 22)
        Me.TBDeath_F30to34.TabIndex = 361
        Me.TBDeath_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherNaturalDeath_FLT1
        '
        Me.OtherNaturalDeath_FLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherNaturalDeath_FLT1.Location = New System.Drawing.Point(519, 836)
        Me.OtherNaturalDeath_FLT1.Name = "OtherNaturalDeath_FLT1"
        Me.OtherNaturalDeath_FLT1.Size = New System.Drawing.Size(60, 22)
        Me.OtherNaturalDeath_FLT1.TabIndex = 7046
        Me.OtherNaturalDeath_FLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegisteredAsNew_F40to44
        '
        Me.RegisteredAsNew_F40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegisteredAsNew_F40to44.Location = New System.Drawing.Point(1158, 487)
        Me.RegisteredAsNew_F40to44.Name = "RegisteredAsNew_F40to44"
        Me.RegisteredAsNew_F40to44.Size = New System.Drawing.Size(60, 22)
        Me.RegisteredAsNew_F40to44.TabIndex = 282
        Me.RegisteredAsNew_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PromiseToCome_M35to39
        '
        Me.PromiseToCome_M35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PromiseToCome_M35to39.Location = New System.Drawing.Point(2010, 241)
        Me.PromiseToCome_M35to39.Name = "PromiseToCome_M35to39"
        Me.PromiseToCome_M35to39.Size = New System.Drawing.Size(60, 22)
        Me.PromiseToCome_M35to39.TabIndex = 132
        Me.PromiseToCome_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherDiseasesDeath_M45to49
        '
        Me.OtherDiseasesDeath_M45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherDiseasesDeath_M45to49.Location = New System.Drawing.Point(2152, 795)
        Me.OtherDiseasesDeath_M45to49.Name = "OtherDiseasesDeath_M45to49"
        Me.OtherDiseasesDeath_M45to49.Size = New System.Drawing.Size(60, 22)
        Me.OtherDiseasesDeath_M45to49.TabIndex = 7051
        Me.OtherDiseasesDeath_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnableToLocate_M50Plus
        '
        Me.UnableToLocate_M50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnableToLocate_M50Plus.Location = New System.Drawing.Point(2254, 569)
        Me.UnableToLocate_M50Plus.Name = "UnableToLocate_M50Plus"
        Me.UnableToLocate_M50Plus.Size = New System.Drawing.Size(60, 22)
        Me.UnableToLocate_M50Plus.TabIndex = 351
        Me.UnableToLocate_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherDiseasesDeath_M40to44
        '
        Me.OtherDiseasesDeath_M40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherDiseasesDeath_M40to44.Location = New System.Drawing.Point(2081, 795)
        Me.OtherDiseasesDeath_M40to44.Name = "OtherDiseasesDeath_M40to44"
        Me.OtherDiseasesDeath_M40to44.Size = New System.Drawing.Size(60, 22)
        Me.OtherDiseasesDeath_M40to44.TabIndex = 7050
        Me.OtherDiseasesDeath_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegisteredAsNew_F35to39
        '
        Me.RegisteredAsNew_F35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegisteredAsNew_F35to39.Location = New System.Drawing.Point(1087, 487)
        Me.RegisteredAsNew_F35to39.Name = "RegisteredAsNew_F35to39"
        Me.RegisteredAsNew_F35to39.Size = New System.Drawing.Size(60, 22)
        Me.RegisteredAsNew_F35to39.TabIndex = 281
        Me.RegisteredAsNew_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherDiseasesDeath_M35to39
        '
        Me.OtherDiseasesDeath_M35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherDiseasesDeath_M35to39.Location = New System.Drawing.Point(2010, 795)
        Me.OtherDiseasesDeath_M35to39.Name = "OtherDiseasesDeath_M35to39"
        Me.OtherDiseasesDeath_M35to39.Size = New System.Drawing.Size(60, 22)
        Me.OtherDiseasesDeath_M35to39.TabIndex = 7049
        Me.OtherDiseasesDeath_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnableToLocate_M45to49
        '
        Me.UnableToLocate_M45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnableToLocate_M45to49.Location = New System.Drawing.Point(2152, 569)
        Me.UnableToLocate_M45to49.Name = "UnableToLocate_M45to49"
        Me.UnableToLocate_M45to49.Size = New System.Drawing.Size(60, 22)
        Me.UnableToLocate_M45to49.TabIndex = 350
        Me.UnableToLocate_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherDiseasesDeath_M30to34
        '
        Me.OtherDiseasesDeath_M30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherDiseasesDeath_M30to34.Location = New System.Drawing.Point(1939, 795)
        Me.OtherDiseasesDeath_M30to34.Name = "OtherDiseasesDeath_M30to34"
        Me.OtherDiseasesDeath_M30to34.Size = New System.Drawing.Size(60, 22)
        Me.OtherDiseasesDeath_M30to34.TabIndex = 7058
        Me.OtherDiseasesDeath_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label57.ForeColor = System.Drawing.Color.Blue
        Me.Label57.Location = New System.Drawing.Point(1227, 27)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(64, 40)
        Me.Label57.TabIndex = 6378
        Me.Label57.Text = "45-49 years"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OtherDiseasesDeath_F45to49
        '
        Me.OtherDiseasesDeath_F45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherDiseasesDeath_F45to49.Location = New System.Drawing.Point(1229, 795)
        Me.OtherDiseasesDeath_F45to49.Name = "OtherDiseasesDeath_F45to49"
        Me.OtherDiseasesDeath_F45to49.Size = New System.Drawing.Size(60, 22)
        Me.OtherDiseasesDeath_F45to49.TabIndex = 7064
        Me.OtherDiseasesDeath_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnableToLocate_M40to44
        '
        Me.UnableToLocate_M40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnableToLocate_M40to44.Location = New System.Drawing.Point(2081, 569)
        Me.UnableToLocate_M40to44.Name = "UnableToLocate_M40to44"
        Me.UnableToLocate_M40to44.Size = New System.Drawing.Size(60, 22)
        Me.UnableToLocate_M40to44.TabIndex = 349
        Me.UnableToLocate_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegisteredAsNew_F30to34
        '
        Me.RegisteredAsNew_F30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegisteredAsNew_F30to34.Location = New System.Drawing.Point(1016, 487)
        Me.RegisteredAsNew_F30to34.Name = "RegisteredAsNew_F30to34"
        Me.RegisteredAsNew_F30to34.Size = New System.Drawing.Size(60, 22)
        Me.RegisteredAsNew_F30to34.TabIndex = 280
        Me.RegisteredAsNew_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherDiseasesDeath_F35to39
        '
        Me.OtherDiseasesDeath_F35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherDiseasesDeath_F35to39.Location = New System.Drawing.Point(1087, 795)
        Me.OtherDiseasesDeath_F35to39.Name = "OtherDiseasesDeath_F35to39"
        Me.OtherDiseasesDeath_F35to39.Size = New System.Drawing.Size(60, 22)
        Me.OtherDiseasesDeath_F35to39.TabIndex = 7041
        Me.OtherDiseasesDeath_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnableToLocate_M35to39
        '
        Me.UnableToLocate_M35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnableToLocate_M35to39.Location = New System.Drawing.Point(2010, 569)
        Me.UnableToLocate_M35to39.Name = "UnableToLocate_M35to39"
        Me.UnableToLocate_M35to39.Size = New System.Drawing.Size(60, 22)
        Me.UnableToLocate_M35to39.TabIndex = 348
        Me.UnableToLocate_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherDiseasesDeath_F30to34
        '
        Me.OtherDiseasesDeath_F30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherDiseasesDeath_F30to34.Location = New System.Drawing.Point(1016, 795)
        Me.OtherDiseasesDeath_F30to34.Name = "OtherDiseasesDeath_F30to34"
        Me.OtherDiseasesDeath_F30to34.Size = New System.Drawing.Size(60, 22)
        Me.OtherDiseasesDeath_F30to34.TabIndex = 7048
        Me.OtherDiseasesDeath_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PromiseToCome_M30to34
        '
        Me.PromiseToCome_M30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PromiseToCome_M30to34.Location = New System.Drawing.Point(1939, 241)
        Me.PromiseToCome_M30to34.Name = "PromiseToCome_M30to34"
        Me.PromiseToCome_M30to34.Size = New System.Drawing.Size(60, 22)
        Me.PromiseToCome_M30to34.TabIndex = 131
        Me.PromiseToCome_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherInfectiousDeath_M45to49
        '
        Me.OtherInfectiousDeath_M45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherInfectiousDeath_M45to49.Location = New System.Drawing.Point(2152, 754)
        Me.OtherInfectiousDeath_M45to49.Name = "OtherInfectiousDeath_M45to49"
        Me.OtherInfectiousDeath_M45to49.Size = New System.Drawing.Size(60, 22)
        Me.OtherInfectiousDeath_M45to49.TabIndex = 7042
        Me.OtherInfectiousDeath_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnableToLocate_M30to34
        '
        Me.UnableToLocate_M30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnableToLocate_M30to34.Location = New System.Drawing.Point(1939, 569)
        Me.UnableToLocate_M30to34.Name = "UnableToLocate_M30to34"
        Me.UnableToLocate_M30to34.Size = New System.Drawing.Size(60, 22)
        Me.UnableToLocate_M30to34.TabIndex = 347
        Me.UnableToLocate_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherInfectiousDeath_M40to44
        '
        Me.OtherInfectiousDeath_M40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherInfectiousDeath_M40to44.Location = New System.Drawing.Point(2081, 754)
        Me.OtherInfectiousDeath_M40to44.Name = "OtherInfectiousDeath_M40to44"
        Me.OtherInfectiousDeath_M40to44.Size = New System.Drawing.Size(60, 22)
        Me.OtherInfectiousDeath_M40to44.TabIndex = 7043
        Me.OtherInfectiousDeath_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Death_M45to49
        '
        Me.Death_M45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Death_M45to49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Death_M45to49.Location = New System.Drawing.Point(2152, 446)
        Me.Death_M45to49.Name = "Death_M45to49"
        Me.Death_M45to49.ReadOnly = True
        Me.Death_M45to49.Size = New System.Drawing.Size(60, 22)
        Me.Death_M45to49.TabIndex = 269
        Me.Death_M45to49.TabStop = False
        Me.Death_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherInfectiousDeath_M35to39
        '
        Me.OtherInfectiousDeath_M35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherInfectiousDeath_M35to39.Location = New System.Drawing.Point(2010, 754)
        Me.OtherInfectiousDeath_M35to39.Name = "OtherInfectiousDeath_M35to39"
        Me.OtherInfectiousDeath_M35to39.Size = New System.Drawing.Size(60, 22)
        Me.OtherInfectiousDeath_M35to39.TabIndex = 7067
        Me.OtherInfectiousDeath_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnableToLocate_M25to29
        '
        Me.UnableToLocate_M25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnableToLocate_M25to29.Location = New System.Drawing.Point(1868, 569)
        Me.UnableToLocate_M25to29.Name = "UnableToLocate_M25to29"
        Me.UnableToLocate_M25to29.Size = New System.Drawing.Size(60, 22)
        Me.UnableToLocate_M25to29.TabIndex = 346
        Me.UnableToLocate_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherInfectiousDeath_M30to34
        '
        Me.OtherInfectiousDeath_M30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherInfectiousDeath_M30to34.Location = New System.Drawing.Point(1939, 754)
        Me.OtherInfectiousDeath_M30to34.Name = "OtherInfectiousDeath_M30to34"
        Me.OtherInfectiousDeath_M30to34.Size = New System.Drawing.Size(60, 22)
        Me.OtherInfectiousDeath_M30to34.TabIndex = 7070
        Me.OtherInfectiousDeath_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ConfirmTO_F45to49
        '
        Me.ConfirmTO_F45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ConfirmTO_F45to49.Location = New System.Drawing.Point(1229, 118)
        Me.ConfirmTO_F45to49.Name = "ConfirmTO_F45to49"
        Me.ConfirmTO_F45to49.Size = New System.Drawing.Size(60, 22)
        Me.ConfirmTO_F45to49.TabIndex = 40
        Me.ConfirmTO_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherInfectiousDeath_F45to49
        '
        Me.OtherInfectiousDeath_F45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherInfectiousDeath_F45to49.Location = New System.Drawing.Point(1229, 754)
        Me.OtherInfectiousDeath_F45to49.Name = "OtherInfectiousDeath_F45to49"
        Me.OtherInfectiousDeath_F45to49.Size = New System.Drawing.Size(60, 22)
        Me.OtherInfectiousDeath_F45to49.TabIndex = 7057
        Me.OtherInfectiousDeath_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnableToLocate_M20to24
        '
        Me.UnableToLocate_M20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnableToLocate_M20to24.Location = New System.Drawing.Point(1797, 569)
        Me.UnableToLocate_M20to24.Name = "UnableToLocate_M20to24"
        Me.UnableToLocate_M20to24.Size = New System.Drawing.Size(60, 22)
        Me.UnableToLocate_M20to24.TabIndex = 345
        Me.UnableToLocate_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherInfectiousDeath_F40to44
        '
        Me.OtherInfectiousDeath_F40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OtherInfectiousDeath_F40to44.Location = New System.Drawing.Point(1158, 754)
        Me.OtherInfectiousDeath_F40to44.Name = "OtherInfectiousDeath_F40to44"
        Me.OtherInfectiousDeath_F40to44.Size = New System.Drawing.Size(60, 22)
        Me.OtherInfectiousDeath_F40to44.TabIndex = 7059
        Me.OtherInfectiousDeath_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Death_M40to44
        '
        Me.Death_M40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Death_M40to44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Death_M40to44.Location = New System.Drawing.Point(2081, 446)
        Me.Death_M40to44.Name = "Death_M40to44"
        Me.Death_M40to44.ReadOnly = True
        Me.Death_M40to44.Size = New System.Drawing.Size(60, 22)
        Me.Death_M40to44.TabIndex = 268
        Me.Death_M40to44.TabStop = False
        Me.Death_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnableToLocate_M15to19
        '
        Me.UnableToLocate_M15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnableToLocate_M15to19.Location = New System.Drawing.Point(1726, 569)
        Me.UnableToLocate_M15to19.Name = "UnableToLocate_M15to19"
        Me.UnableToLocate_M15to19.Size = New System.Drawing.Size(60, 22)
        Me.UnableToLocate_M15to19.TabIndex = 344
        Me.UnableToLocate_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CancerDeath_M45to49
        '
        Me.CancerDeath_M45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CancerDeath_M45to49.Location = New System.Drawing.Point(2152, 713)
        Me.CancerDeath_M45to49.Name = "CancerDeath_M45to49"
        Me.CancerDeath_M45to49.Size = New System.Drawing.Size(60, 22)
        Me.CancerDeath_M45to49.TabIndex = 7069
        Me.CancerDeath_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PromiseToCome_F45to49
        '
        Me.PromiseToCome_F45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PromiseToCome_F45to49.Location = New System.Drawing.Point(1229, 241)
        Me.PromiseToCome_F45to49.Name = "PromiseToCome_F45to49"
        Me.PromiseToCome_F45to49.Size = New System.Drawing.Size(60, 22)
        Me.PromiseToCome_F45to49.TabIndex = 121
        Me.PromiseToCome_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CancerDeath_M40to44
        '
        Me.CancerDeath_M40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CancerDeath_M40to44.Location = New System.Drawing.Point(2081, 713)
        Me.CancerDeath_M40to44.Name = "CancerDeath_M40to44"
        Me.CancerDeath_M40to44.Size = New System.Drawing.Size(60, 22)
        Me.CancerDeath_M40to44.TabIndex = 7056
        Me.CancerDeath_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnableToLocate_M10to14
        '
        Me.UnableToLocate_M10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnableToLocate_M10to14.Location = New System.Drawing.Point(1655, 569)
        Me.UnableToLocate_M10to14.Name = "UnableToLocate_M10to14"
        Me.UnableToLocate_M10to14.Size = New System.Drawing.Size(60, 22)
        Me.UnableToLocate_M10to14.TabIndex = 343
        Me.UnableToLocate_M10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CancerDeath_M35to39
        '
        Me.CancerDeath_M35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CancerDeath_M35to39.Location = New System.Drawing.Point(2010, 713)
        Me.CancerDeath_M35to39.Name = "CancerDeath_M35to39"
        Me.CancerDeath_M35to39.Size = New System.Drawing.Size(60, 22)
        Me.CancerDeath_M35to39.TabIndex = 7080
        Me.CancerDeath_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegularAttend_F35to39
        '
        Me.RegularAttend_F35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegularAttend_F35to39.Location = New System.Drawing.Point(1087, 282)
        Me.RegularAttend_F35to39.Name = "RegularAttend_F35to39"
        Me.RegularAttend_F35to39.Size = New System.Drawing.Size(60, 22)
        Me.RegularAttend_F35to39.TabIndex = 146
        Me.RegularAttend_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnableToLocate_M5to9
        '
        Me.UnableToLocate_M5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnableToLocate_M5to9.Location = New System.Drawing.Point(1584, 569)
        Me.UnableToLocate_M5to9.Name = "UnableToLocate_M5to9"
        Me.UnableToLocate_M5to9.Size = New System.Drawing.Size(60, 22)
        Me.UnableToLocate_M5to9.TabIndex = 342
        Me.UnableToLocate_M5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Death_M35to39
        '
        Me.Death_M35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Death_M35to39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Death_M35to39.Location = New System.Drawing.Point(2010, 446)
        Me.Death_M35to39.Name = "Death_M35to39"
        Me.Death_M35to39.ReadOnly = True
        Me.Death_M35to39.Size = New System.Drawing.Size(60, 22)
        Me.Death_M35to39.TabIndex = 267
        Me.Death_M35to39.TabStop = False
        Me.Death_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnableToLocate_M1to4
        '
        Me.UnableToLocate_M1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnableToLocate_M1to4.Location = New System.Drawing.Point(1513, 569)
        Me.UnableToLocate_M1to4.Name = "UnableToLocate_M1to4"
        Me.UnableToLocate_M1to4.Size = New System.Drawing.Size(60, 22)
        Me.UnableToLocate_M1to4.TabIndex = 341
        Me.UnableToLocate_M1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label62.ForeColor = System.Drawing.Color.Blue
        Me.Label62.Location = New System.Drawing.Point(2079, 27)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(64, 40)
        Me.Label62.TabIndex = 6379
        Me.Label62.Text = "40-44 years"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UnableToLocate_MLT1
        '
        Me.UnableToLocate_MLT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnableToLocate_MLT1.Location = New System.Drawing.Point(1442, 569)
        Me.UnableToLocate_MLT1.Name = "UnableToLocate_MLT1"
        Me.UnableToLocate_MLT1.Size = New System.Drawing.Size(60, 22)
        Me.UnableToLocate_MLT1.TabIndex = 340
        Me.UnableToLocate_MLT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Death_M30to34
        '
        Me.Death_M30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Death_M30to34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Death_M30to34.Location = New System.Drawing.Point(1939, 446)
        Me.Death_M30to34.Name = "Death_M30to34"
        Me.Death_M30to34.ReadOnly = True
        Me.Death_M30to34.Size = New System.Drawing.Size(60, 22)
        Me.Death_M30to34.TabIndex = 266
        Me.Death_M30to34.TabStop = False
        Me.Death_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PromiseToCome_F40to44
        '
        Me.PromiseToCome_F40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PromiseToCome_F40to44.Location = New System.Drawing.Point(1158, 241)
        Me.PromiseToCome_F40to44.Name = "PromiseToCome_F40to44"
        Me.PromiseToCome_F40to44.Size = New System.Drawing.Size(60, 22)
        Me.PromiseToCome_F40to44.TabIndex = 120
        Me.PromiseToCome_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnableToLocate_F50Plus
        '
        Me.UnableToLocate_F50Plus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnableToLocate_F50Plus.Location = New System.Drawing.Point(1300, 569)
        Me.UnableToLocate_F50Plus.Name = "UnableToLocate_F50Plus"
        Me.UnableToLocate_F50Plus.Size = New System.Drawing.Size(60, 22)
        Me.UnableToLocate_F50Plus.TabIndex = 338
        Me.UnableToLocate_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Death_F45to49
        '
        Me.Death_F45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Death_F45to49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Death_F45to49.Location = New System.Drawing.Point(1229, 446)
        Me.Death_F45to49.Name = "Death_F45to49"
        Me.Death_F45to49.ReadOnly = True
        Me.Death_F45to49.Size = New System.Drawing.Size(60, 22)
        Me.Death_F45to49.TabIndex = 256
        Me.Death_F45to49.TabStop = False
        Me.Death_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnableToLocate_F45to49
        '
        Me.UnableToLocate_F45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnableToLocate_F45to49.Location = New System.Drawing.Point(1229, 569)
        Me.UnableToLocate_F45to49.Name = "UnableToLocate_F45to49"
        Me.UnableToLocate_F45to49.Size = New System.Drawing.Size(60, 22)
        Me.UnableToLocate_F45to49.TabIndex = 337
        Me.UnableToLocate_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ConfirmTO_F40to44
        '
        Me.ConfirmTO_F40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ConfirmTO_F40to44.Location = New System.Drawing.Point(1158, 118)
        Me.ConfirmTO_F40to44.Name = "ConfirmTO_F40to44"
        Me.ConfirmTO_F40to44.Size = New System.Drawing.Size(60, 22)
        Me.ConfirmTO_F40to44.TabIndex = 39
        Me.ConfirmTO_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnableToLocate_F40to44
        '
        Me.UnableToLocate_F40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnableToLocate_F40to44.Location = New System.Drawing.Point(1158, 569)
        Me.UnableToLocate_F40to44.Name = "UnableToLocate_F40to44"
        Me.UnableToLocate_F40to44.Size = New System.Drawing.Size(60, 22)
        Me.UnableToLocate_F40to44.TabIndex = 336
        Me.UnableToLocate_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Death_F40to44
        '
        Me.Death_F40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Death_F40to44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Death_F40to44.Location = New System.Drawing.Point(1158, 446)
        Me.Death_F40to44.Name = "Death_F40to44"
        Me.Death_F40to44.ReadOnly = True
        Me.Death_F40to44.Size = New System.Drawing.Size(60, 22)
        Me.Death_F40to44.TabIndex = 255
        Me.Death_F40to44.TabStop = False
        Me.Death_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnableToLocate_F35to39
        '
        Me.UnableToLocate_F35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnableToLocate_F35to39.Location = New System.Drawing.Point(1087, 569)
        Me.UnableToLocate_F35to39.Name = "UnableToLocate_F35to39"
        Me.UnableToLocate_F35to39.Size = New System.Drawing.Size(60, 22)
        Me.UnableToLocate_F35to39.TabIndex = 335
        Me.UnableToLocate_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PromiseToCome_F35to39
        '
        Me.PromiseToCome_F35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PromiseToCome_F35to39.Location = New System.Drawing.Point(1087, 241)
        Me.PromiseToCome_F35to39.Name = "PromiseToCome_F35to39"
        Me.PromiseToCome_F35to39.Size = New System.Drawing.Size(60, 22)
        Me.PromiseToCome_F35to39.TabIndex = 119
        Me.PromiseToCome_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnableToLocate_F30to34
        '
        Me.UnableToLocate_F30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnableToLocate_F30to34.Location = New System.Drawing.Point(1016, 569)
        Me.UnableToLocate_F30to34.Name = "UnableToLocate_F30to34"
        Me.UnableToLocate_F30to34.Size = New System.Drawing.Size(60, 22)
        Me.UnableToLocate_F30to34.TabIndex = 334
        Me.UnableToLocate_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Death_F35to39
        '
        Me.Death_F35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Death_F35to39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Death_F35to39.Location = New System.Drawing.Point(1087, 446)
        Me.Death_F35to39.Name = "Death_F35to39"
        Me.Death_F35to39.ReadOnly = True
        Me.Death_F35to39.Size = New System.Drawing.Size(60, 22)
        Me.Death_F35to39.TabIndex = 254
        Me.Death_F35to39.TabStop = False
        Me.Death_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnableToLocate_F25to29
        '
        Me.UnableToLocate_F25to29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnableToLocate_F25to29.Location = New System.Drawing.Point(945, 569)
        Me.UnableToLocate_F25to29.Name = "UnableToLocate_F25to29"
        Me.UnableToLocate_F25to29.Size = New System.Drawing.Size(60, 22)
        Me.UnableToLocate_F25to29.TabIndex = 333
        Me.UnableToLocate_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label53.ForeColor = System.Drawing.Color.Blue
        Me.Label53.Location = New System.Drawing.Point(2150, 622)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(64, 40)
        Me.Label53.TabIndex = 6378
        Me.Label53.Text = "45-49 years"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UnableToLocate_F20to24
        '
        Me.UnableToLocate_F20to24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnableToLocate_F20to24.Location = New System.Drawing.Point(874, 569)
        Me.UnableToLocate_F20to24.Name = "UnableToLocate_F20to24"
        Me.UnableToLocate_F20to24.Size = New System.Drawing.Size(60, 22)
        Me.UnableToLocate_F20to24.TabIndex = 332
        Me.UnableToLocate_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Death_F30to34
        '
        Me.Death_F30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Death_F30to34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Death_F30to34.Location = New System.Drawing.Point(1016, 446)
        Me.Death_F30to34.Name = "Death_F30to34"
        Me.Death_F30to34.ReadOnly = True
        Me.Death_F30to34.Size = New System.Drawing.Size(60, 22)
        Me.Death_F30to34.TabIndex = 253
        Me.Death_F30to34.TabStop = False
        Me.Death_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnableToLocate_F15to19
        '
        Me.UnableToLocate_F15to19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnableToLocate_F15to19.BackColor = System.Drawing.Color.White
        Me.UnableToLocate_F15to19.Location = New System.Drawing.Point(803, 569)
        Me.UnableToLocate_F15to19.Name = "UnableToLocate_F15to19"
        Me.UnableToLocate_F15to19.Size = New System.Drawing.Size(60, 22)
        Me.UnableToLocate_F15to19.TabIndex = 331
        Me.UnableToLocate_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PromiseToCome_F30to34
        '
        Me.PromiseToCome_F30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PromiseToCome_F30to34.Location = New System.Drawing.Point(1016, 241)
        Me.PromiseToCome_F30to34.Name = "PromiseToCome_F30to34"
        Me.PromiseToCome_F30to34.Size = New System.Drawing.Size(60, 22)
        Me.PromiseToCome_F30to34.TabIndex = 118
        Me.PromiseToCome_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnableToLocate_F10to14
        '
        Me.UnableToLocate_F10to14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnableToLocate_F10to14.Location = New System.Drawing.Point(732, 569)
        Me.UnableToLocate_F10to14.Name = "UnableToLocate_F10to14"
        Me.UnableToLocate_F10to14.Size = New System.Drawing.Size(60, 22)
        Me.UnableToLocate_F10to14.TabIndex = 330
        Me.UnableToLocate_F10to14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotHIVPos_M45to49
        '
        Me.NotHIVPos_M45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotHIVPos_M45to49.Location = New System.Drawing.Point(2152, 405)
        Me.NotHIVPos_M45to49.Name = "NotHIVPos_M45to49"
        Me.NotHIVPos_M45to49.Size = New System.Drawing.Size(60, 22)
        Me.NotHIVPos_M45to49.TabIndex = 242
        Me.NotHIVPos_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnableToLocate_F5to9
        '
        Me.UnableToLocate_F5to9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnableToLocate_F5to9.Location = New System.Drawing.Point(661, 569)
        Me.UnableToLocate_F5to9.Name = "UnableToLocate_F5to9"
        Me.UnableToLocate_F5to9.Size = New System.Drawing.Size(60, 22)
        Me.UnableToLocate_F5to9.TabIndex = 329
        Me.UnableToLocate_F5to9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ConfirmTO_F35to39
        '
        Me.ConfirmTO_F35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ConfirmTO_F35to39.Location = New System.Drawing.Point(1087, 118)
        Me.ConfirmTO_F35to39.Name = "ConfirmTO_F35to39"
        Me.ConfirmTO_F35to39.Size = New System.Drawing.Size(60, 22)
        Me.ConfirmTO_F35to39.TabIndex = 38
        Me.ConfirmTO_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnableToLocate_F1to4
        '
        Me.UnableToLocate_F1to4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnableToLocate_F1to4.Location = New System.Drawing.Point(590, 569)
        Me.UnableToLocate_F1to4.Name = "UnableToLocate_F1to4"
        Me.UnableToLocate_F1to4.Size = New System.Drawing.Size(60, 22)
        Me.UnableToLocate_F1to4.TabIndex = 328
        Me.UnableToLocate_F1to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotHIVPos_M40to44
        '
        Me.NotHIVPos_M40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotHIVPos_M40to44.Location = New System.Drawing.Point(2081, 405)
        Me.NotHIVPos_M40to44.Name = "NotHIVPos_M40to44"
        Me.NotHIVPos_M40to44.Size = New System.Drawing.Size(60, 22)
        Me.NotHIVPos_M40to44.TabIndex = 241
        Me.NotHIVPos_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnableToLocate_FTotal
        '
        Me.UnableToLocate_FTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnableToLocate_FTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UnableToLocate_FTotal.Location = New System.Drawing.Point(448, 569)
        Me.UnableToLocate_FTotal.Name = "UnableToLocate_FTotal"
        Me.UnableToLocate_FTotal.ReadOnly = True
        Me.UnableToLocate_FTotal.Size = New System.Drawing.Size(60, 22)
        Me.UnableToLocate_FTotal.TabIndex = 326
        Me.UnableToLocate_FTotal.TabStop = False
        Me.UnableToLocate_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SelfTO_M45to49
        '
        Me.SelfTO_M45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelfTO_M45to49.Location = New System.Drawing.Point(2152, 200)
        Me.SelfTO_M45to49.Name = "SelfTO_M45to49"
        Me.SelfTO_M45to49.Size = New System.Drawing.Size(60, 22)
        Me.SelfTO_M45to49.TabIndex = 107
        Me.SelfTO_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotHIVPos_M35to39
        '
        Me.NotHIVPos_M35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotHIVPos_M35to39.Location = New System.Drawing.Point(2010, 405)
        Me.NotHIVPos_M35to39.Name = "NotHIVPos_M35to39"
        Me.NotHIVPos_M35to39.Size = New System.Drawing.Size(60, 22)
        Me.NotHIVPos_M35to39.TabIndex = 240
        Me.NotHIVPos_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotTracked_M45to49
        '
        Me.NotTracked_M45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotTracked_M45to49.Location = New System.Drawing.Point(2152, 528)
        Me.NotTracked_M45to49.Name = "NotTracked_M45to49"
        Me.NotTracked_M45to49.Size = New System.Drawing.Size(60, 22)
        Me.NotTracked_M45to49.TabIndex = 323
        Me.NotTracked_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label63.ForeColor = System.Drawing.Color.Blue
        Me.Label63.Location = New System.Drawing.Point(2008, 27)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(64, 40)
        Me.Label63.TabIndex = 6380
        Me.Label63.Text = "35-39 years"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NotTracked_M40to44
        '
        Me.NotTracked_M40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotTracked_M40to44.Location = New System.Drawing.Point(2081, 528)
        Me.NotTracked_M40to44.Name = "NotTracked_M40to44"
        Me.NotTracked_M40to44.Size = New System.Drawing.Size(60, 22)
        Me.NotTracked_M40to44.TabIndex = 322
        Me.NotTracked_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotHIVPos_M30to34
        '
        Me.NotHIVPos_M30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotHIVPos_M30to34.Location = New System.Drawing.Point(1939, 405)
        Me.NotHIVPos_M30to34.Name = "NotHIVPos_M30to34"
        Me.NotHIVPos_M30to34.Size = New System.Drawing.Size(60, 22)
        Me.NotHIVPos_M30to34.TabIndex = 239
        Me.NotHIVPos_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotTracked_M35to39
        '
        Me.NotTracked_M35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotTracked_M35to39.Location = New System.Drawing.Point(2010, 528)
        Me.NotTracked_M35to39.Name = "NotTracked_M35to39"
        Me.NotTracked_M35to39.Size = New System.Drawing.Size(60, 22)
        Me.NotTracked_M35to39.TabIndex = 321
        Me.NotTracked_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SelfTO_M40to44
        '
        Me.SelfTO_M40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelfTO_M40to44.Location = New System.Drawing.Point(2081, 200)
        Me.SelfTO_M40to44.Name = "SelfTO_M40to44"
        Me.SelfTO_M40to44.Size = New System.Drawing.Size(60, 22)
        Me.SelfTO_M40to44.TabIndex = 106
        Me.SelfTO_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotHIVPos_F45to49
        '
        Me.NotHIVPos_F45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotHIVPos_F45to49.Location = New System.Drawing.Point(1229, 405)
        Me.NotHIVPos_F45to49.Name = "NotHIVPos_F45to49"
        Me.NotHIVPos_F45to49.Size = New System.Drawing.Size(60, 22)
        Me.NotHIVPos_F45to49.TabIndex = 229
        Me.NotHIVPos_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotTracked_F45to49
        '
        Me.NotTracked_F45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotTracked_F45to49.Location = New System.Drawing.Point(1229, 528)
        Me.NotTracked_F45to49.Name = "NotTracked_F45to49"
        Me.NotTracked_F45to49.Size = New System.Drawing.Size(60, 22)
        Me.NotTracked_F45to49.TabIndex = 310
        Me.NotTracked_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ConfirmTO_F30to34
        '
        Me.ConfirmTO_F30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ConfirmTO_F30to34.Location = New System.Drawing.Point(1016, 118)
        Me.ConfirmTO_F30to34.Name = "ConfirmTO_F30to34"
        Me.ConfirmTO_F30to34.Size = New System.Drawing.Size(60, 22)
        Me.ConfirmTO_F30to34.TabIndex = 37
        Me.ConfirmTO_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotTracked_F40to44
        '
        Me.NotTracked_F40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotTracked_F40to44.Location = New System.Drawing.Point(1158, 528)
        Me.NotTracked_F40to44.Name = "NotTracked_F40to44"
        Me.NotTracked_F40to44.Size = New System.Drawing.Size(60, 22)
        Me.NotTracked_F40to44.TabIndex = 309
        Me.NotTracked_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotHIVPos_F40to44
        '
        Me.NotHIVPos_F40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotHIVPos_F40to44.Location = New System.Drawing.Point(1158, 405)
        Me.NotHIVPos_F40to44.Name = "NotHIVPos_F40to44"
        Me.NotHIVPos_F40to44.Size = New System.Drawing.Size(60, 22)
        Me.NotHIVPos_F40to44.TabIndex = 228
        Me.NotHIVPos_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotTracked_F35to39
        '
        Me.NotTracked_F35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotTracked_F35to39.Location = New System.Drawing.Point(1087, 528)
        Me.NotTracked_F35to39.Name = "NotTracked_F35to39"
        Me.NotTracked_F35to39.Size = New System.Drawing.Size(60, 22)
        Me.NotTracked_F35to39.TabIndex = 308
        Me.NotTracked_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SelfTO_M35to39
        '
        Me.SelfTO_M35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelfTO_M35to39.Location = New System.Drawing.Point(2010, 200)
        Me.SelfTO_M35to39.Name = "SelfTO_M35to39"
        Me.SelfTO_M35to39.Size = New System.Drawing.Size(60, 22)
        Me.SelfTO_M35to39.TabIndex = 105
        Me.SelfTO_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotHIVPos_F35to39
        '
        Me.NotHIVPos_F35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotHIVPos_F35to39.Location = New System.Drawing.Point(1087, 405)
        Me.NotHIVPos_F35to39.Name = "NotHIVPos_F35to39"
        Me.NotHIVPos_F35to39.Size = New System.Drawing.Size(60, 22)
        Me.NotHIVPos_F35to39.TabIndex = 227
        Me.NotHIVPos_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label58.ForeColor = System.Drawing.Color.Blue
        Me.Label58.Location = New System.Drawing.Point(1156, 27)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(64, 40)
        Me.Label58.TabIndex = 6379
        Me.Label58.Text = "40-44 years"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NotHIVPos_F30to34
        '
        Me.NotHIVPos_F30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotHIVPos_F30to34.Location = New System.Drawing.Point(1016, 405)
        Me.NotHIVPos_F30to34.Name = "NotHIVPos_F30to34"
        Me.NotHIVPos_F30to34.Size = New System.Drawing.Size(60, 22)
        Me.NotHIVPos_F30to34.TabIndex = 226
        Me.NotHIVPos_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NotConfirmTO_F30to34
        '
        Me.NotConfirmTO_F30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotConfirmTO_F30to34.Location = New System.Drawing.Point(1016, 159)
        Me.NotConfirmTO_F30to34.Name = "NotConfirmTO_F30to34"
        Me.NotConfirmTO_F30to34.Size = New System.Drawing.Size(60, 22)
        Me.NotConfirmTO_F30to34.TabIndex = 64
        Me.NotConfirmTO_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OptOut_M45to49
        '
        Me.OptOut_M45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OptOut_M45to49.Location = New System.Drawing.Point(2152, 364)
        Me.OptOut_M45to49.Name = "OptOut_M45to49"
        Me.OptOut_M45to49.Size = New System.Drawing.Size(60, 22)
        Me.OptOut_M45to49.TabIndex = 215
        Me.OptOut_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SelfTO_M30to34
        '
        Me.SelfTO_M30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelfTO_M30to34.Location = New System.Drawing.Point(1939, 200)
        Me.SelfTO_M30to34.Name = "SelfTO_M30to34"
        Me.SelfTO_M30to34.Size = New System.Drawing.Size(60, 22)
        Me.SelfTO_M30to34.TabIndex = 104
        Me.SelfTO_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OptOut_M40to44
        '
        Me.OptOut_M40to44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OptOut_M40to44.Location = New System.Drawing.Point(2081, 364)
        Me.OptOut_M40to44.Name = "OptOut_M40to44"
        Me.OptOut_M40to44.Size = New System.Drawing.Size(60, 22)
        Me.OptOut_M40to44.TabIndex = 214
        Me.OptOut_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NetLoss_M45to49
        '
        Me.NetLoss_M45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NetLoss_M45to49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NetLoss_M45to49.Location = New System.Drawing.Point(2152, 77)
        Me.NetLoss_M45to49.Name = "NetLoss_M45to49"
        Me.NetLoss_M45to49.ReadOnly = True
        Me.NetLoss_M45to49.Size = New System.Drawing.Size(60, 22)
        Me.NetLoss_M45to49.TabIndex = 26
        Me.NetLoss_M45to49.TabStop = False
        Me.NetLoss_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OptOut_M35to39
        '
        Me.OptOut_M35to39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OptOut_M35to39.Location = New System.Drawing.Point(2010, 364)
        Me.OptOut_M35to39.Name = "OptOut_M35to39"
        Me.OptOut_M35to39.Size = New System.Drawing.Size(60, 22)
        Me.OptOut_M35to39.TabIndex = 213
        Me.OptOut_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SelfTO_F45to49
        '
        Me.SelfTO_F45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelfTO_F45to49.Location = New System.Drawing.Point(1229, 200)
        Me.SelfTO_F45to49.Name = "SelfTO_F45to49"
        Me.SelfTO_F45to49.Size = New System.Drawing.Size(60, 22)
        Me.SelfTO_F45to49.TabIndex = 94
        Me.SelfTO_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OptOut_M30to34
        '
        Me.OptOut_M30to34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OptOut_M30to34.Location = New System.Drawing.Point(1939, 364)
        Me.OptOut_M30to34.Name = "OptOut_M30to34"
        Me.OptOut_M30to34.Size = New System.Drawing.Size(60, 22)
        Me.OptOut_M30to34.TabIndex = 212
        Me.OptOut_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label64.ForeColor = System.Drawing.Color.Blue
        Me.Label64.Location = New System.Drawing.Point(1937, 27)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(64, 40)
        Me.Label64.TabIndex = 6381
        Me.Label64.Text = "30-34 years"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OptOut_F45to49
        '
        Me.OptOut_F45to49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OptOut_F45to49.Location = New System.Drawing.Point(1229, 364)
        Me.OptOut_F45to49.Name = "OptOut_F45to49"
        Me.OptOut_F45to49.Size = New System.Drawing.Size(60, 22)
    End Sub

End Class
