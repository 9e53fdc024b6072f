Partial Class frmKP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart33()
        '
        'HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M45to49
        '
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M45to49.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M40to44
        '
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M40to44.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M40to44.BackColor = Color.White
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M40to44.Location = New Point(1137, 391)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M40to44.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M40to44.Name = "HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M40to44"
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M40to44.ReadOnly = True
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M40to44.Size = New Size(129, 46)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M40to44.TabIndex = 21254
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M40to44.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M35to39
        '
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M35to39.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M35to39.BackColor = Color.White
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M35to39.Location = New Point(996, 391)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M35to39.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M35to39.Name = "HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M35to39"
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M35to39.ReadOnly = True
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M35to39.Size = New Size(129, 46)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M35to39.TabIndex = 21253
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M35to39.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M30to34
        '
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M30to34.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M30to34.BackColor = Color.White
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M30to34.Location = New Point(855, 391)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M30to34.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M30to34.Name = "HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M30to34"
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M30to34.ReadOnly = True
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M30to34.Size = New Size(129, 46)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M30to34.TabIndex = 21252
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M30to34.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M25to29
        '
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M25to29.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M25to29.BackColor = Color.White
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M25to29.Location = New Point(714, 391)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M25to29.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M25to29.Name = "HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M25to29"
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M25to29.ReadOnly = True
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M25to29.Size = New Size(129, 46)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M25to29.TabIndex = 21251
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M25to29.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M20to24
        '
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M20to24.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M20to24.BackColor = Color.White
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M20to24.Location = New Point(573, 391)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M20to24.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M20to24.Name = "HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M20to24"
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M20to24.ReadOnly = True
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M20to24.Size = New Size(129, 46)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M20to24.TabIndex = 21250
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M20to24.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M15to19
        '
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M15to19.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M15to19.BackColor = Color.White
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M15to19.Location = New Point(432, 391)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M15to19.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M15to19.Name = "HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M15to19"
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M15to19.ReadOnly = True
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M15to19.Size = New Size(129, 46)
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M15to19.TabIndex = 21249
        HTS_SELF_SexPartner_KitsDistributed_Un_Assisted_M15to19.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Assisted_F50Plus
        '
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F50Plus.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F50Plus.BackColor = Color.White
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F50Plus.Location = New Point(2688, 320)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F50Plus.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F50Plus.Name = "HTS_SELF_SexPartner_KitsDistributed_Assisted_F50Plus"
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F50Plus.ReadOnly = True
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F50Plus.Size = New Size(129, 46)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F50Plus.TabIndex = 21248
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F50Plus.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Assisted_F45to49
        '
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F45to49.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F45to49.BackColor = Color.White
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F45to49.Location = New Point(2547, 320)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F45to49.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F45to49.Name = "HTS_SELF_SexPartner_KitsDistributed_Assisted_F45to49"
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F45to49.ReadOnly = True
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F45to49.Size = New Size(129, 46)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F45to49.TabIndex = 21247
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F45to49.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Assisted_F40to44
        '
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F40to44.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F40to44.BackColor = Color.White
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F40to44.Location = New Point(2406, 320)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F40to44.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F40to44.Name = "HTS_SELF_SexPartner_KitsDistributed_Assisted_F40to44"
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F40to44.ReadOnly = True
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F40to44.Size = New Size(129, 46)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F40to44.TabIndex = 21246
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F40to44.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Assisted_F35to39
        '
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F35to39.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F35to39.BackColor = Color.White
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F35to39.Location = New Point(2265, 320)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F35to39.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F35to39.Name = "HTS_SELF_SexPartner_KitsDistributed_Assisted_F35to39"
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F35to39.ReadOnly = True
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F35to39.Size = New Size(129, 46)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F35to39.TabIndex = 21245
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F35to39.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Assisted_F30to34
        '
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F30to34.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F30to34.BackColor = Color.White
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F30to34.Location = New Point(2124, 320)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F30to34.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F30to34.Name = "HTS_SELF_SexPartner_KitsDistributed_Assisted_F30to34"
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F30to34.ReadOnly = True
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F30to34.Size = New Size(129, 46)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F30to34.TabIndex = 21244
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F30to34.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Assisted_F25to29
        '
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F25to29.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F25to29.BackColor = Color.White
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F25to29.Location = New Point(1983, 320)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F25to29.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F25to29.Name = "HTS_SELF_SexPartner_KitsDistributed_Assisted_F25to29"
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F25to29.ReadOnly = True
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F25to29.Size = New Size(129, 46)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F25to29.TabIndex = 21243
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F25to29.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Assisted_F20to24
        '
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F20to24.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F20to24.BackColor = Color.White
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F20to24.Location = New Point(1842, 320)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F20to24.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F20to24.Name = "HTS_SELF_SexPartner_KitsDistributed_Assisted_F20to24"
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F20to24.ReadOnly = True
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F20to24.Size = New Size(129, 46)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F20to24.TabIndex = 21242
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F20to24.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Assisted_F15to19
        '
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F15to19.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F15to19.BackColor = Color.White
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F15to19.Location = New Point(1701, 320)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F15to19.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F15to19.Name = "HTS_SELF_SexPartner_KitsDistributed_Assisted_F15to19"
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F15to19.ReadOnly = True
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F15to19.Size = New Size(129, 46)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F15to19.TabIndex = 21241
        HTS_SELF_SexPartner_KitsDistributed_Assisted_F15to19.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Assisted_M50Plus
        '
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M50Plus.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M50Plus.BackColor = Color.White
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M50Plus.Location = New Point(1419, 320)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M50Plus.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M50Plus.Name = "HTS_SELF_SexPartner_KitsDistributed_Assisted_M50Plus"
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M50Plus.ReadOnly = True
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M50Plus.Size = New Size(129, 46)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M50Plus.TabIndex = 21240
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M50Plus.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Assisted_M45to49
        '
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M45to49.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M45to49.BackColor = Color.White
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M45to49.Location = New Point(1278, 320)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M45to49.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M45to49.Name = "HTS_SELF_SexPartner_KitsDistributed_Assisted_M45to49"
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M45to49.ReadOnly = True
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M45to49.Size = New Size(129, 46)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M45to49.TabIndex = 21239
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M45to49.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Assisted_M40to44
        '
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M40to44.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M40to44.BackColor = Color.White
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M40to44.Location = New Point(1137, 320)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M40to44.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M40to44.Name = "HTS_SELF_SexPartner_KitsDistributed_Assisted_M40to44"
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M40to44.ReadOnly = True
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M40to44.Size = New Size(129, 46)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M40to44.TabIndex = 21238
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M40to44.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Assisted_M35to39
        '
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M35to39.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M35to39.BackColor = Color.White
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M35to39.Location = New Point(996, 320)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M35to39.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M35to39.Name = "HTS_SELF_SexPartner_KitsDistributed_Assisted_M35to39"
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M35to39.ReadOnly = True
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M35to39.Size = New Size(129, 46)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M35to39.TabIndex = 21237
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M35to39.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Assisted_M30to34
        '
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M30to34.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M30to34.BackColor = Color.White
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M30to34.Location = New Point(855, 320)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M30to34.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M30to34.Name = "HTS_SELF_SexPartner_KitsDistributed_Assisted_M30to34"
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M30to34.ReadOnly = True
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M30to34.Size = New Size(129, 46)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M30to34.TabIndex = 21236
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M30to34.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Assisted_M25to29
        '
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M25to29.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M25to29.BackColor = Color.White
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M25to29.Location = New Point(714, 320)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M25to29.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M25to29.Name = "HTS_SELF_SexPartner_KitsDistributed_Assisted_M25to29"
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M25to29.ReadOnly = True
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M25to29.Size = New Size(129, 46)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M25to29.TabIndex = 21235
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M25to29.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Assisted_M20to24
        '
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M20to24.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M20to24.BackColor = Color.White
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M20to24.Location = New Point(573, 320)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M20to24.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M20to24.Name = "HTS_SELF_SexPartner_KitsDistributed_Assisted_M20to24"
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M20to24.ReadOnly = True
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M20to24.Size = New Size(129, 46)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M20to24.TabIndex = 21234
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M20to24.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_SexPartner_KitsDistributed_Assisted_M15to19
        '
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M15to19.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M15to19.BackColor = Color.White
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M15to19.Location = New Point(432, 320)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M15to19.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M15to19.Name = "HTS_SELF_SexPartner_KitsDistributed_Assisted_M15to19"
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M15to19.ReadOnly = True
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M15to19.Size = New Size(129, 46)
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M15to19.TabIndex = 21233
        HTS_SELF_SexPartner_KitsDistributed_Assisted_M15to19.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Un_Assisted_F50Plus
        '
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F50Plus.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F50Plus.BackColor = Color.White
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F50Plus.Location = New Point(2688, 249)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F50Plus.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F50Plus.Name = "HTS_SELF_Self_KitsDistributed_Un_Assisted_F50Plus"
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F50Plus.ReadOnly = True
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F50Plus.Size = New Size(129, 46)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F50Plus.TabIndex = 21232
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F50Plus.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Un_Assisted_F45to49
        '
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F45to49.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F45to49.BackColor = Color.White
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F45to49.Location = New Point(2547, 249)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F45to49.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F45to49.Name = "HTS_SELF_Self_KitsDistributed_Un_Assisted_F45to49"
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F45to49.ReadOnly = True
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F45to49.Size = New Size(129, 46)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F45to49.TabIndex = 21231
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F45to49.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Un_Assisted_F40to44
        '
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F40to44.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F40to44.BackColor = Color.White
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F40to44.Location = New Point(2406, 249)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F40to44.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F40to44.Name = "HTS_SELF_Self_KitsDistributed_Un_Assisted_F40to44"
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F40to44.ReadOnly = True
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F40to44.Size = New Size(129, 46)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F40to44.TabIndex = 21230
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F40to44.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Un_Assisted_F35to39
        '
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F35to39.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F35to39.BackColor = Color.White
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F35to39.Location = New Point(2265, 249)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F35to39.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F35to39.Name = "HTS_SELF_Self_KitsDistributed_Un_Assisted_F35to39"
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F35to39.ReadOnly = True
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F35to39.Size = New Size(129, 46)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F35to39.TabIndex = 21229
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F35to39.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Un_Assisted_F30to34
        '
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F30to34.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F30to34.BackColor = Color.White
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F30to34.Location = New Point(2124, 249)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F30to34.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F30to34.Name = "HTS_SELF_Self_KitsDistributed_Un_Assisted_F30to34"
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F30to34.ReadOnly = True
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F30to34.Size = New Size(129, 46)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F30to34.TabIndex = 21228
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F30to34.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Un_Assisted_F25to29
        '
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F25to29.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F25to29.BackColor = Color.White
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F25to29.Location = New Point(1983, 249)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F25to29.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F25to29.Name = "HTS_SELF_Self_KitsDistributed_Un_Assisted_F25to29"
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F25to29.ReadOnly = True
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F25to29.Size = New Size(129, 46)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F25to29.TabIndex = 21227
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F25to29.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Un_Assisted_F20to24
        '
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F20to24.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F20to24.BackColor = Color.White
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F20to24.Location = New Point(1842, 249)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F20to24.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F20to24.Name = "HTS_SELF_Self_KitsDistributed_Un_Assisted_F20to24"
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F20to24.ReadOnly = True
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F20to24.Size = New Size(129, 46)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F20to24.TabIndex = 21226
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F20to24.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Un_Assisted_F15to19
        '
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F15to19.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F15to19.BackColor = Color.White
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F15to19.Location = New Point(1701, 249)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F15to19.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F15to19.Name = "HTS_SELF_Self_KitsDistributed_Un_Assisted_F15to19"
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F15to19.ReadOnly = True
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F15to19.Size = New Size(129, 46)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F15to19.TabIndex = 21225
        HTS_SELF_Self_KitsDistributed_Un_Assisted_F15to19.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Un_Assisted_M50Plus
        '
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M50Plus.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M50Plus.BackColor = Color.White
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M50Plus.Location = New Point(1419, 249)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M50Plus.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M50Plus.Name = "HTS_SELF_Self_KitsDistributed_Un_Assisted_M50Plus"
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M50Plus.ReadOnly = True
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M50Plus.Size = New Size(129, 46)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M50Plus.TabIndex = 21224
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M50Plus.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Un_Assisted_M45to49
        '
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M45to49.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M45to49.BackColor = Color.White
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M45to49.Location = New Point(1278, 249)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M45to49.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M45to49.Name = "HTS_SELF_Self_KitsDistributed_Un_Assisted_M45to49"
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M45to49.ReadOnly = True
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M45to49.Size = New Size(129, 46)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M45to49.TabIndex = 21223
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M45to49.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Un_Assisted_M40to44
        '
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M40to44.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M40to44.BackColor = Color.White
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M40to44.Location = New Point(1137, 249)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M40to44.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M40to44.Name = "HTS_SELF_Self_KitsDistributed_Un_Assisted_M40to44"
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M40to44.ReadOnly = True
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M40to44.Size = New Size(129, 46)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M40to44.TabIndex = 21222
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M40to44.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Un_Assisted_M35to39
        '
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M35to39.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M35to39.BackColor = Color.White
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M35to39.Location = New Point(996, 249)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M35to39.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M35to39.Name = "HTS_SELF_Self_KitsDistributed_Un_Assisted_M35to39"
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M35to39.ReadOnly = True
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M35to39.Size = New Size(129, 46)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M35to39.TabIndex = 21221
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M35to39.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Un_Assisted_M30to34
        '
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M30to34.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M30to34.BackColor = Color.White
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M30to34.Location = New Point(855, 249)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M30to34.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M30to34.Name = "HTS_SELF_Self_KitsDistributed_Un_Assisted_M30to34"
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M30to34.ReadOnly = True
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M30to34.Size = New Size(129, 46)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M30to34.TabIndex = 21220
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M30to34.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Un_Assisted_M25to29
        '
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M25to29.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M25to29.BackColor = Color.White
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M25to29.Location = New Point(714, 249)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M25to29.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M25to29.Name = "HTS_SELF_Self_KitsDistributed_Un_Assisted_M25to29"
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M25to29.ReadOnly = True
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M25to29.Size = New Size(129, 46)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M25to29.TabIndex = 21219
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M25to29.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Un_Assisted_M20to24
        '
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M20to24.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M20to24.BackColor = Color.White
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M20to24.Location = New Point(573, 249)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M20to24.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M20to24.Name = "HTS_SELF_Self_KitsDistributed_Un_Assisted_M20to24"
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M20to24.ReadOnly = True
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M20to24.Size = New Size(129, 46)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M20to24.TabIndex = 21218
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M20to24.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Un_Assisted_M15to19
        '
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M15to19.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M15to19.BackColor = Color.White
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M15to19.Location = New Point(432, 249)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M15to19.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M15to19.Name = "HTS_SELF_Self_KitsDistributed_Un_Assisted_M15to19"
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M15to19.ReadOnly = True
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M15to19.Size = New Size(129, 46)
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M15to19.TabIndex = 21217
        HTS_SELF_Self_KitsDistributed_Un_Assisted_M15to19.TextAlign = HorizontalAlignment.Center
        '
        'Label283
        '
        Label283.AutoSize = True
        Label283.BackColor = SystemColors.ButtonFace
        Label283.Dock = DockStyle.Fill
        Label283.Font = New Font("Microsoft Sans Serif", 10.2!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label283.Location = New Point(185, 526)
        Label283.Margin = New Padding(0)
        Label283.Name = "Label283"
        Label283.Size = New Size(240, 69)
        Label283.TabIndex = 3
        Label283.Text = "Un-Assisted"
        Label283.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label286
        '
        Label286.AutoSize = True
        Label286.BackColor = SystemColors.ButtonFace
        Label286.Dock = DockStyle.Fill
        Label286.Font = New Font("Microsoft Sans Serif", 10.2!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label286.Location = New Point(185, 455)
        Label286.Margin = New Padding(0)
        Label286.Name = "Label286"
        Label286.Size = New Size(240, 69)
        Label286.TabIndex = 9
        Label286.Text = "Assisted"
        Label286.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label287
        '
        Label287.AutoSize = True
        Label287.BackColor = SystemColors.ButtonFace
        Label287.Dock = DockStyle.Fill
        Label287.Font = New Font("Microsoft Sans Serif", 10.2!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label287.Location = New Point(2, 313)
        Label287.Margin = New Padding(0)
        Label287.Name = "Label287"
        TableLayoutPanel_HTS_SELF.SetRowSpan(Label287, 2)
        Label287.Size = New Size(181, 140)
        Label287.TabIndex = 4
        Label287.Text = "Sex Partner"
        Label287.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label290
        '
        Label290.AutoSize = True
        Label290.BackColor = SystemColors.ButtonFace
        Label290.Dock = DockStyle.Fill
        Label290.Font = New Font("Microsoft Sans Serif", 10.2!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label290.Location = New Point(185, 242)
        Label290.Margin = New Padding(0)
        Label290.Name = "Label290"
        Label290.Size = New Size(240, 69)
        Label290.TabIndex = 5
        Label290.Text = "Un-Assisted"
        Label290.TextAlign = ContentAlignment.MiddleCenter
        '
        'HTS_SELF_Self_KitsDistributed_Assisted_F50Plus
        '
        HTS_SELF_Self_KitsDistributed_Assisted_F50Plus.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_Self_KitsDistributed_Assisted_F50Plus.BackColor = Color.White
        HTS_SELF_Self_KitsDistributed_Assisted_F50Plus.Location = New Point(2688, 178)
        HTS_SELF_Self_KitsDistributed_Assisted_F50Plus.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Assisted_F50Plus.Name = "HTS_SELF_Self_KitsDistributed_Assisted_F50Plus"
        HTS_SELF_Self_KitsDistributed_Assisted_F50Plus.ReadOnly = True
        HTS_SELF_Self_KitsDistributed_Assisted_F50Plus.Size = New Size(129, 46)
        HTS_SELF_Self_KitsDistributed_Assisted_F50Plus.TabIndex = 21216
        HTS_SELF_Self_KitsDistributed_Assisted_F50Plus.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Assisted_F45to49
        '
        HTS_SELF_Self_KitsDistributed_Assisted_F45to49.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_Self_KitsDistributed_Assisted_F45to49.BackColor = Color.White
        HTS_SELF_Self_KitsDistributed_Assisted_F45to49.Location = New Point(2547, 178)
        HTS_SELF_Self_KitsDistributed_Assisted_F45to49.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Assisted_F45to49.Name = "HTS_SELF_Self_KitsDistributed_Assisted_F45to49"
        HTS_SELF_Self_KitsDistributed_Assisted_F45to49.ReadOnly = True
        HTS_SELF_Self_KitsDistributed_Assisted_F45to49.Size = New Size(129, 46)
        HTS_SELF_Self_KitsDistributed_Assisted_F45to49.TabIndex = 21215
        HTS_SELF_Self_KitsDistributed_Assisted_F45to49.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Assisted_F40to44
        '
        HTS_SELF_Self_KitsDistributed_Assisted_F40to44.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_Self_KitsDistributed_Assisted_F40to44.BackColor = Color.White
        HTS_SELF_Self_KitsDistributed_Assisted_F40to44.Location = New Point(2406, 178)
        HTS_SELF_Self_KitsDistributed_Assisted_F40to44.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Assisted_F40to44.Name = "HTS_SELF_Self_KitsDistributed_Assisted_F40to44"
        HTS_SELF_Self_KitsDistributed_Assisted_F40to44.ReadOnly = True
        HTS_SELF_Self_KitsDistributed_Assisted_F40to44.Size = New Size(129, 46)
        HTS_SELF_Self_KitsDistributed_Assisted_F40to44.TabIndex = 21214
        HTS_SELF_Self_KitsDistributed_Assisted_F40to44.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Assisted_F35to39
        '
        HTS_SELF_Self_KitsDistributed_Assisted_F35to39.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_Self_KitsDistributed_Assisted_F35to39.BackColor = Color.White
        HTS_SELF_Self_KitsDistributed_Assisted_F35to39.Location = New Point(2265, 178)
        HTS_SELF_Self_KitsDistributed_Assisted_F35to39.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Assisted_F35to39.Name = "HTS_SELF_Self_KitsDistributed_Assisted_F35to39"
        HTS_SELF_Self_KitsDistributed_Assisted_F35to39.ReadOnly = True
        HTS_SELF_Self_KitsDistributed_Assisted_F35to39.Size = New Size(129, 46)
        HTS_SELF_Self_KitsDistributed_Assisted_F35to39.TabIndex = 21213
        HTS_SELF_Self_KitsDistributed_Assisted_F35to39.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Assisted_F30to34
        '
        HTS_SELF_Self_KitsDistributed_Assisted_F30to34.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_Self_KitsDistributed_Assisted_F30to34.BackColor = Color.White
        HTS_SELF_Self_KitsDistributed_Assisted_F30to34.Location = New Point(2124, 178)
        HTS_SELF_Self_KitsDistributed_Assisted_F30to34.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Assisted_F30to34.Name = "HTS_SELF_Self_KitsDistributed_Assisted_F30to34"
        HTS_SELF_Self_KitsDistributed_Assisted_F30to34.ReadOnly = True
        HTS_SELF_Self_KitsDistributed_Assisted_F30to34.Size = New Size(129, 46)
        HTS_SELF_Self_KitsDistributed_Assisted_F30to34.TabIndex = 21212
        HTS_SELF_Self_KitsDistributed_Assisted_F30to34.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Assisted_F25to29
        '
        HTS_SELF_Self_KitsDistributed_Assisted_F25to29.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_Self_KitsDistributed_Assisted_F25to29.BackColor = Color.White
        HTS_SELF_Self_KitsDistributed_Assisted_F25to29.Location = New Point(1983, 178)
        HTS_SELF_Self_KitsDistributed_Assisted_F25to29.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Assisted_F25to29.Name = "HTS_SELF_Self_KitsDistributed_Assisted_F25to29"
        HTS_SELF_Self_KitsDistributed_Assisted_F25to29.ReadOnly = True
        HTS_SELF_Self_KitsDistributed_Assisted_F25to29.Size = New Size(129, 46)
        HTS_SELF_Self_KitsDistributed_Assisted_F25to29.TabIndex = 21211
        HTS_SELF_Self_KitsDistributed_Assisted_F25to29.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Assisted_F20to24
        '
        HTS_SELF_Self_KitsDistributed_Assisted_F20to24.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_Self_KitsDistributed_Assisted_F20to24.BackColor = Color.White
        HTS_SELF_Self_KitsDistributed_Assisted_F20to24.Location = New Point(1842, 178)
        HTS_SELF_Self_KitsDistributed_Assisted_F20to24.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Assisted_F20to24.Name = "HTS_SELF_Self_KitsDistributed_Assisted_F20to24"
        HTS_SELF_Self_KitsDistributed_Assisted_F20to24.ReadOnly = True
        HTS_SELF_Self_KitsDistributed_Assisted_F20to24.Size = New Size(129, 46)
        HTS_SELF_Self_KitsDistributed_Assisted_F20to24.TabIndex = 21210
        HTS_SELF_Self_KitsDistributed_Assisted_F20to24.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Assisted_F15to19
        '
        HTS_SELF_Self_KitsDistributed_Assisted_F15to19.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_Self_KitsDistributed_Assisted_F15to19.BackColor = Color.White
        HTS_SELF_Self_KitsDistributed_Assisted_F15to19.Location = New Point(1701, 178)
        HTS_SELF_Self_KitsDistributed_Assisted_F15to19.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Assisted_F15to19.Name = "HTS_SELF_Self_KitsDistributed_Assisted_F15to19"
        HTS_SELF_Self_KitsDistributed_Assisted_F15to19.ReadOnly = True
        HTS_SELF_Self_KitsDistributed_Assisted_F15to19.Size = New Size(129, 46)
        HTS_SELF_Self_KitsDistributed_Assisted_F15to19.TabIndex = 21209
        HTS_SELF_Self_KitsDistributed_Assisted_F15to19.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Assisted_M50Plus
        '
        HTS_SELF_Self_KitsDistributed_Assisted_M50Plus.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_Self_KitsDistributed_Assisted_M50Plus.BackColor = Color.White
        HTS_SELF_Self_KitsDistributed_Assisted_M50Plus.Location = New Point(1419, 178)
        HTS_SELF_Self_KitsDistributed_Assisted_M50Plus.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Assisted_M50Plus.Name = "HTS_SELF_Self_KitsDistributed_Assisted_M50Plus"
        HTS_SELF_Self_KitsDistributed_Assisted_M50Plus.ReadOnly = True
        HTS_SELF_Self_KitsDistributed_Assisted_M50Plus.Size = New Size(129, 46)
        HTS_SELF_Self_KitsDistributed_Assisted_M50Plus.TabIndex = 21208
        HTS_SELF_Self_KitsDistributed_Assisted_M50Plus.TextAlign = HorizontalAlignment.Center
        '
        'HTS_SELF_Self_KitsDistributed_Assisted_M45to49
        '
        HTS_SELF_Self_KitsDistributed_Assisted_M45to49.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        HTS_SELF_Self_KitsDistributed_Assisted_M45to49.BackColor = Color.White
        HTS_SELF_Self_KitsDistributed_Assisted_M45to49.Location = New Point(1278, 178)
        HTS_SELF_Self_KitsDistributed_Assisted_M45to49.Margin = New Padding(5, 7, 5, 7)
        HTS_SELF_Self_KitsDistributed_Assisted_M45to49.Name = "HTS_SELF_Self_KitsDistributed_Assisted_M45to49"
    End Sub
End Class
