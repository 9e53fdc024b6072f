Partial Class frmKP
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        PP_PREV_NonInjectDrugUsers_F20to24.Size = New Drawing.Size(165, 46)
        PP_PREV_NonInjectDrugUsers_F20to24.TabIndex = 20870
        PP_PREV_NonInjectDrugUsers_F20to24.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_MobilePop_FTotal
        '
        PP_PREV_MobilePop_FTotal.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_MobilePop_FTotal.BackColor = SystemColors.Info
        PP_PREV_MobilePop_FTotal.Location = New Point(2379, 2851)
        PP_PREV_MobilePop_FTotal.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_MobilePop_FTotal.Name = "PP_PREV_MobilePop_FTotal"
        PP_PREV_MobilePop_FTotal.Size = New Drawing.Size(211, 46)
        PP_PREV_MobilePop_FTotal.TabIndex = 4016
        PP_PREV_MobilePop_FTotal.TabStop = False
        PP_PREV_MobilePop_FTotal.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_MobilePop_F50Plus
        '
        PP_PREV_MobilePop_F50Plus.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_MobilePop_F50Plus.BackColor = SystemColors.HighlightText
        PP_PREV_MobilePop_F50Plus.Location = New Point(2196, 2851)
        PP_PREV_MobilePop_F50Plus.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_MobilePop_F50Plus.Name = "PP_PREV_MobilePop_F50Plus"
        PP_PREV_MobilePop_F50Plus.ReadOnly = True
        PP_PREV_MobilePop_F50Plus.Size = New Drawing.Size(165, 46)
        PP_PREV_MobilePop_F50Plus.TabIndex = 20868
        PP_PREV_MobilePop_F50Plus.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_MobilePop_F45to49
        '
        PP_PREV_MobilePop_F45to49.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_MobilePop_F45to49.BackColor = SystemColors.HighlightText
        PP_PREV_MobilePop_F45to49.Location = New Point(2013, 2851)
        PP_PREV_MobilePop_F45to49.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_MobilePop_F45to49.Name = "PP_PREV_MobilePop_F45to49"
        PP_PREV_MobilePop_F45to49.ReadOnly = True
        PP_PREV_MobilePop_F45to49.Size = New Drawing.Size(165, 46)
        PP_PREV_MobilePop_F45to49.TabIndex = 20867
        PP_PREV_MobilePop_F45to49.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_MobilePop_F40to44
        '
        PP_PREV_MobilePop_F40to44.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_MobilePop_F40to44.BackColor = SystemColors.HighlightText
        PP_PREV_MobilePop_F40to44.Location = New Point(1830, 2851)
        PP_PREV_MobilePop_F40to44.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_MobilePop_F40to44.Name = "PP_PREV_MobilePop_F40to44"
        PP_PREV_MobilePop_F40to44.ReadOnly = True
        PP_PREV_MobilePop_F40to44.Size = New Drawing.Size(165, 46)
        PP_PREV_MobilePop_F40to44.TabIndex = 20866
        PP_PREV_MobilePop_F40to44.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_MobilePop_F35to39
        '
        PP_PREV_MobilePop_F35to39.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_MobilePop_F35to39.BackColor = SystemColors.HighlightText
        PP_PREV_MobilePop_F35to39.Location = New Point(1647, 2851)
        PP_PREV_MobilePop_F35to39.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_MobilePop_F35to39.Name = "PP_PREV_MobilePop_F35to39"
        PP_PREV_MobilePop_F35to39.ReadOnly = True
        PP_PREV_MobilePop_F35to39.Size = New Drawing.Size(165, 46)
        PP_PREV_MobilePop_F35to39.TabIndex = 20865
        PP_PREV_MobilePop_F35to39.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_MobilePop_F30to34
        '
        PP_PREV_MobilePop_F30to34.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_MobilePop_F30to34.BackColor = SystemColors.HighlightText
        PP_PREV_MobilePop_F30to34.Location = New Point(1464, 2851)
        PP_PREV_MobilePop_F30to34.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_MobilePop_F30to34.Name = "PP_PREV_MobilePop_F30to34"
        PP_PREV_MobilePop_F30to34.ReadOnly = True
        PP_PREV_MobilePop_F30to34.Size = New Drawing.Size(165, 46)
        PP_PREV_MobilePop_F30to34.TabIndex = 20864
        PP_PREV_MobilePop_F30to34.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_MobilePop_F25to29
        '
        PP_PREV_MobilePop_F25to29.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_MobilePop_F25to29.BackColor = SystemColors.HighlightText
        PP_PREV_MobilePop_F25to29.Location = New Point(1281, 2851)
        PP_PREV_MobilePop_F25to29.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_MobilePop_F25to29.Name = "PP_PREV_MobilePop_F25to29"
        PP_PREV_MobilePop_F25to29.ReadOnly = True
        PP_PREV_MobilePop_F25to29.Size = New Drawing.Size(165, 46)
        PP_PREV_MobilePop_F25to29.TabIndex = 20863
        PP_PREV_MobilePop_F25to29.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_MobilePop_F20to24
        '
        PP_PREV_MobilePop_F20to24.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_MobilePop_F20to24.BackColor = SystemColors.HighlightText
        PP_PREV_MobilePop_F20to24.Location = New Point(1098, 2851)
        PP_PREV_MobilePop_F20to24.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_MobilePop_F20to24.Name = "PP_PREV_MobilePop_F20to24"
        PP_PREV_MobilePop_F20to24.ReadOnly = True
        PP_PREV_MobilePop_F20to24.Size = New Drawing.Size(165, 46)
        PP_PREV_MobilePop_F20to24.TabIndex = 20862
        PP_PREV_MobilePop_F20to24.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_MobilePop_F15to19
        '
        PP_PREV_MobilePop_F15to19.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_MobilePop_F15to19.BackColor = SystemColors.HighlightText
        PP_PREV_MobilePop_F15to19.Location = New Point(920, 2851)
        PP_PREV_MobilePop_F15to19.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_MobilePop_F15to19.Name = "PP_PREV_MobilePop_F15to19"
        PP_PREV_MobilePop_F15to19.ReadOnly = True
        PP_PREV_MobilePop_F15to19.Size = New Drawing.Size(160, 46)
        PP_PREV_MobilePop_F15to19.TabIndex = 20861
        PP_PREV_MobilePop_F15to19.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_Military_FTotal
        '
        PP_PREV_Military_FTotal.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_Military_FTotal.BackColor = SystemColors.Info
        PP_PREV_Military_FTotal.Location = New Point(2379, 2689)
        PP_PREV_Military_FTotal.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_Military_FTotal.Name = "PP_PREV_Military_FTotal"
        PP_PREV_Military_FTotal.Size = New Drawing.Size(211, 46)
        PP_PREV_Military_FTotal.TabIndex = 4007
        PP_PREV_Military_FTotal.TabStop = False
        PP_PREV_Military_FTotal.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_Military_F50Plus
        '
        PP_PREV_Military_F50Plus.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_Military_F50Plus.BackColor = SystemColors.HighlightText
        PP_PREV_Military_F50Plus.Location = New Point(2196, 2689)
        PP_PREV_Military_F50Plus.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_Military_F50Plus.Name = "PP_PREV_Military_F50Plus"
        PP_PREV_Military_F50Plus.ReadOnly = True
        PP_PREV_Military_F50Plus.Size = New Drawing.Size(165, 46)
        PP_PREV_Military_F50Plus.TabIndex = 20860
        PP_PREV_Military_F50Plus.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_Military_F45to49
        '
        PP_PREV_Military_F45to49.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
        Or AnchorStyles.Left) _
        Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_Military_F45to49.BackColor = SystemColors.HighlightText
        PP_PREV_Military_F45to49.Location = New Point(2013, 2689)
        PP_PREV_Military_F45to49.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_Military_F45to49.Name = "PP_PREV_Military_F45to49"
        PP_PREV_Military_F45to49.ReadOnly = True
        PP_PREV_Military_F45to49.Size = New Drawing.Size(165, 46)
        PP_PREV_Military_F45to49.TabIndex = 20859
        PP_PREV_Military_F45to49.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_Military_F40to44
        '
        PP_PREV_Military_F40to44.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
           Or AnchorStyles.Left) _
           Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_Military_F40to44.BackColor = SystemColors.HighlightText
        PP_PREV_Military_F40to44.Location = New Point(1830, 2689)
        PP_PREV_Military_F40to44.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_Military_F40to44.Name = "PP_PREV_Military_F40to44"
        PP_PREV_Military_F40to44.ReadOnly = True
        PP_PREV_Military_F40to44.Size = New Drawing.Size(165, 46)
        PP_PREV_Military_F40to44.TabIndex = 20858
        PP_PREV_Military_F40to44.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_Military_F35to39
        '
        PP_PREV_Military_F35to39.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_Military_F35to39.BackColor = SystemColors.HighlightText
        PP_PREV_Military_F35to39.Location = New Point(1647, 2689)
        PP_PREV_Military_F35to39.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_Military_F35to39.Name = "PP_PREV_Military_F35to39"
        PP_PREV_Military_F35to39.ReadOnly = True
        PP_PREV_Military_F35to39.Size = New Drawing.Size(165, 46)
        PP_PREV_Military_F35to39.TabIndex = 20857
        PP_PREV_Military_F35to39.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_Military_F30to34
        '
        PP_PREV_Military_F30to34.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
                   Or AnchorStyles.Left) _
                   Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_Military_F30to34.BackColor = SystemColors.HighlightText
        PP_PREV_Military_F30to34.Location = New Point(1464, 2689)
        PP_PREV_Military_F30to34.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_Military_F30to34.Name = "PP_PREV_Military_F30to34"
        PP_PREV_Military_F30to34.ReadOnly = True
        PP_PREV_Military_F30to34.Size = New Drawing.Size(165, 46)
        PP_PREV_Military_F30to34.TabIndex = 20856
        PP_PREV_Military_F30to34.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_Military_F25to29
        '
        PP_PREV_Military_F25to29.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_Military_F25to29.BackColor = SystemColors.HighlightText
        PP_PREV_Military_F25to29.Location = New Point(1281, 2689)
        PP_PREV_Military_F25to29.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_Military_F25to29.Name = "PP_PREV_Military_F25to29"
        PP_PREV_Military_F25to29.ReadOnly = True
        PP_PREV_Military_F25to29.Size = New Drawing.Size(165, 46)
        PP_PREV_Military_F25to29.TabIndex = 20855
        PP_PREV_Military_F25to29.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_Military_F20to24
        '
        PP_PREV_Military_F20to24.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
           Or AnchorStyles.Left) _
           Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_Military_F20to24.BackColor = SystemColors.HighlightText
        PP_PREV_Military_F20to24.Location = New Point(1098, 2689)
        PP_PREV_Military_F20to24.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_Military_F20to24.Name = "PP_PREV_Military_F20to24"
        PP_PREV_Military_F20to24.ReadOnly = True
        PP_PREV_Military_F20to24.Size = New Drawing.Size(165, 46)
        PP_PREV_Military_F20to24.TabIndex = 20854
        PP_PREV_Military_F20to24.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_FishComm_FTotal
        '
        PP_PREV_FishComm_FTotal.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_FishComm_FTotal.BackColor = SystemColors.Info
        PP_PREV_FishComm_FTotal.Location = New Point(2379, 2527)
        PP_PREV_FishComm_FTotal.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_FishComm_FTotal.Name = "PP_PREV_FishComm_FTotal"
        PP_PREV_FishComm_FTotal.Size = New Drawing.Size(211, 46)
        PP_PREV_FishComm_FTotal.TabIndex = 3999
        PP_PREV_FishComm_FTotal.TabStop = False
        PP_PREV_FishComm_FTotal.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_FishComm_F50Plus
        '
        PP_PREV_FishComm_F50Plus.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
        Or AnchorStyles.Left) _
        Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_FishComm_F50Plus.BackColor = SystemColors.HighlightText
        PP_PREV_FishComm_F50Plus.Location = New Point(2196, 2527)
        PP_PREV_FishComm_F50Plus.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_FishComm_F50Plus.Name = "PP_PREV_FishComm_F50Plus"
        PP_PREV_FishComm_F50Plus.ReadOnly = True
        PP_PREV_FishComm_F50Plus.Size = New Drawing.Size(165, 46)
        PP_PREV_FishComm_F50Plus.TabIndex = 20852
        PP_PREV_FishComm_F50Plus.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_FishComm_F45to49
        '
        PP_PREV_FishComm_F45to49.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_FishComm_F45to49.BackColor = SystemColors.HighlightText
        PP_PREV_FishComm_F45to49.Location = New Point(2013, 2527)
        PP_PREV_FishComm_F45to49.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_FishComm_F45to49.Name = "PP_PREV_FishComm_F45to49"
        PP_PREV_FishComm_F45to49.ReadOnly = True
        PP_PREV_FishComm_F45to49.Size = New Drawing.Size(165, 46)
        PP_PREV_FishComm_F45to49.TabIndex = 20851
        PP_PREV_FishComm_F45to49.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_FishComm_F40to44
        '
        PP_PREV_FishComm_F40to44.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_FishComm_F40to44.BackColor = SystemColors.HighlightText
        PP_PREV_FishComm_F40to44.Location = New Point(1830, 2527)
        PP_PREV_FishComm_F40to44.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_FishComm_F40to44.Name = "PP_PREV_FishComm_F40to44"
        PP_PREV_FishComm_F40to44.ReadOnly = True
        PP_PREV_FishComm_F40to44.Size = New Drawing.Size(165, 46)
        PP_PREV_FishComm_F40to44.TabIndex = 20850
        PP_PREV_FishComm_F40to44.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_FishComm_F35to39
        '
        PP_PREV_FishComm_F35to39.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
           Or AnchorStyles.Left) _
           Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_FishComm_F35to39.BackColor = SystemColors.HighlightText
        PP_PREV_FishComm_F35to39.Location = New Point(1647, 2527)
        PP_PREV_FishComm_F35to39.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_FishComm_F35to39.Name = "PP_PREV_FishComm_F35to39"
        PP_PREV_FishComm_F35to39.ReadOnly = True
        PP_PREV_FishComm_F35to39.Size = New Drawing.Size(165, 46)
        PP_PREV_FishComm_F35to39.TabIndex = 20849
        PP_PREV_FishComm_F35to39.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_FishComm_F30to34
        '
        PP_PREV_FishComm_F30to34.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_FishComm_F30to34.BackColor = SystemColors.HighlightText
        PP_PREV_FishComm_F30to34.Location = New Point(1464, 2527)
        PP_PREV_FishComm_F30to34.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_FishComm_F30to34.Name = "PP_PREV_FishComm_F30to34"
        PP_PREV_FishComm_F30to34.ReadOnly = True
        PP_PREV_FishComm_F30to34.Size = New Drawing.Size(165, 46)
        PP_PREV_FishComm_F30to34.TabIndex = 20848
        PP_PREV_FishComm_F30to34.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_DispPersons_F35to39
        '
        PP_PREV_DispPersons_F35to39.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_DispPersons_F35to39.BackColor = SystemColors.HighlightText
        PP_PREV_DispPersons_F35to39.Location = New Point(1647, 2365)
        PP_PREV_DispPersons_F35to39.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_DispPersons_F35to39.Name = "PP_PREV_DispPersons_F35to39"
        PP_PREV_DispPersons_F35to39.ReadOnly = True
        PP_PREV_DispPersons_F35to39.Size = New Drawing.Size(165, 46)
        PP_PREV_DispPersons_F35to39.TabIndex = 20841
        PP_PREV_DispPersons_F35to39.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_DispPersons_F30to34
        '
        PP_PREV_DispPersons_F30to34.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_DispPersons_F30to34.BackColor = SystemColors.HighlightText
        PP_PREV_DispPersons_F30to34.Location = New Point(1464, 2365)
        PP_PREV_DispPersons_F30to34.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_DispPersons_F30to34.Name = "PP_PREV_DispPersons_F30to34"
        PP_PREV_DispPersons_F30to34.ReadOnly = True
        PP_PREV_DispPersons_F30to34.Size = New Drawing.Size(165, 46)
        PP_PREV_DispPersons_F30to34.TabIndex = 20840
        PP_PREV_DispPersons_F30to34.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_DispPersons_F25to29
        '
        PP_PREV_DispPersons_F25to29.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
                 Or AnchorStyles.Left) _
                 Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_DispPersons_F25to29.BackColor = SystemColors.HighlightText
        PP_PREV_DispPersons_F25to29.Location = New Point(1281, 2365)
        PP_PREV_DispPersons_F25to29.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_DispPersons_F25to29.Name = "PP_PREV_DispPersons_F25to29"
        PP_PREV_DispPersons_F25to29.ReadOnly = True
        PP_PREV_DispPersons_F25to29.Size = New Drawing.Size(165, 46)
        PP_PREV_DispPersons_F25to29.TabIndex = 20839
        PP_PREV_DispPersons_F25to29.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_SexWorkers_F40to44
        '
        PP_PREV_SexWorkers_F40to44.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_SexWorkers_F40to44.BackColor = SystemColors.HighlightText
        PP_PREV_SexWorkers_F40to44.Location = New Point(1830, 2203)
        PP_PREV_SexWorkers_F40to44.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_SexWorkers_F40to44.Name = "PP_PREV_SexWorkers_F40to44"
        PP_PREV_SexWorkers_F40to44.ReadOnly = True
        PP_PREV_SexWorkers_F40to44.Size = New Drawing.Size(165, 46)
        PP_PREV_SexWorkers_F40to44.TabIndex = 20834
        PP_PREV_SexWorkers_F40to44.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_SexWorkers_F35to39
        '
        PP_PREV_SexWorkers_F35to39.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_SexWorkers_F35to39.BackColor = SystemColors.HighlightText
        PP_PREV_SexWorkers_F35to39.Location = New Point(1647, 2203)
        PP_PREV_SexWorkers_F35to39.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_SexWorkers_F35to39.Name = "PP_PREV_SexWorkers_F35to39"
        PP_PREV_SexWorkers_F35to39.ReadOnly = True
        PP_PREV_SexWorkers_F35to39.Size = New Drawing.Size(165, 46)
        PP_PREV_SexWorkers_F35to39.TabIndex = 20833
        PP_PREV_SexWorkers_F35to39.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_SexWorkers_F25to29
        '
        PP_PREV_SexWorkers_F25to29.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_SexWorkers_F25to29.BackColor = SystemColors.HighlightText
        PP_PREV_SexWorkers_F25to29.Location = New Point(1281, 2203)
        PP_PREV_SexWorkers_F25to29.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_SexWorkers_F25to29.Name = "PP_PREV_SexWorkers_F25to29"
        PP_PREV_SexWorkers_F25to29.ReadOnly = True
        PP_PREV_SexWorkers_F25to29.Size = New Drawing.Size(165, 46)
        PP_PREV_SexWorkers_F25to29.TabIndex = 20831
        PP_PREV_SexWorkers_F25to29.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_SexWorkers_F20to24
        '
        PP_PREV_SexWorkers_F20to24.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_SexWorkers_F20to24.BackColor = SystemColors.HighlightText
        PP_PREV_SexWorkers_F20to24.Location = New Point(1098, 2203)
        PP_PREV_SexWorkers_F20to24.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_SexWorkers_F20to24.Name = "PP_PREV_SexWorkers_F20to24"
        PP_PREV_SexWorkers_F20to24.ReadOnly = True
        PP_PREV_SexWorkers_F20to24.Size = New Drawing.Size(165, 46)
        PP_PREV_SexWorkers_F20to24.TabIndex = 20830
        PP_PREV_SexWorkers_F20to24.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_TestNotRequired_F35to39
        '
        PP_PREV_TestNotRequired_F35to39.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_TestNotRequired_F35to39.BackColor = SystemColors.HighlightText
        PP_PREV_TestNotRequired_F35to39.Location = New Point(1647, 1960)
        PP_PREV_TestNotRequired_F35to39.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_TestNotRequired_F35to39.Name = "PP_PREV_TestNotRequired_F35to39"
        PP_PREV_TestNotRequired_F35to39.ReadOnly = True
        PP_PREV_TestNotRequired_F35to39.Size = New Drawing.Size(165, 46)
        PP_PREV_TestNotRequired_F35to39.TabIndex = 20825
        PP_PREV_TestNotRequired_F35to39.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_KnewTest_F15to19
        '
        PP_PREV_KnewTest_F15to19.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_KnewTest_F15to19.BackColor = SystemColors.HighlightText
        PP_PREV_KnewTest_F15to19.Location = New Point(920, 1636)
        PP_PREV_KnewTest_F15to19.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_KnewTest_F15to19.Name = "PP_PREV_KnewTest_F15to19"
        PP_PREV_KnewTest_F15to19.ReadOnly = True
        PP_PREV_KnewTest_F15to19.Size = New Drawing.Size(160, 46)
        PP_PREV_KnewTest_F15to19.TabIndex = 20805
        PP_PREV_KnewTest_F15to19.TextAlign = HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_MSM_M15to19
        '
        KP_PREV_DeclineTest_MSM_M15to19.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        KP_PREV_DeclineTest_MSM_M15to19.BackColor = SystemColors.HighlightText
        KP_PREV_DeclineTest_MSM_M15to19.Location = New Point(920, 907)
        KP_PREV_DeclineTest_MSM_M15to19.Margin = New Padding(8, 7, 8, 7)
        KP_PREV_DeclineTest_MSM_M15to19.Name = "KP_PREV_DeclineTest_MSM_M15to19"
        KP_PREV_DeclineTest_MSM_M15to19.ReadOnly = True
        KP_PREV_DeclineTest_MSM_M15to19.Size = New Drawing.Size(160, 46)
        KP_PREV_DeclineTest_MSM_M15to19.TabIndex = 20773
        KP_PREV_DeclineTest_MSM_M15to19.TextAlign = HorizontalAlignment.Center
        '
        'Label69
        '
        Label69.AutoSize = True
        Label69.Dock = DockStyle.Fill
        Label69.Font = New Drawing.Font("Microsoft Sans Serif", 10.2!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label69.Location = New Point(2, 4302)
        Label69.Margin = New Padding(0)
        Label69.Name = "Label69"
        TableLayoutPanel_KVP.SetRowSpan(Label69, 2)
        Label69.Size = New Drawing.Size(571, 160)
        Label69.TabIndex = 314
        Label69.Text = "PWID"
        Label69.TextAlign = Drawing.ContentAlignment.MiddleLeft
        '
        'PP_PREV_TestNotRequired_F30to34
        '
        PP_PREV_TestNotRequired_F30to34.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_TestNotRequired_F30to34.BackColor = SystemColors.HighlightText
        PP_PREV_TestNotRequired_F30to34.Location = New Point(1464, 1960)
        PP_PREV_TestNotRequired_F30to34.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_TestNotRequired_F30to34.Name = "PP_PREV_TestNotRequired_F30to34"
        PP_PREV_TestNotRequired_F30to34.ReadOnly = True
        PP_PREV_TestNotRequired_F30to34.Size = New Drawing.Size(165, 46)
        PP_PREV_TestNotRequired_F30to34.TabIndex = 20824
        PP_PREV_TestNotRequired_F30to34.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_TestNotRequired_F25to29
        '
        PP_PREV_TestNotRequired_F25to29.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_TestNotRequired_F25to29.BackColor = SystemColors.HighlightText
        PP_PREV_TestNotRequired_F25to29.Location = New Point(1281, 1960)
        PP_PREV_TestNotRequired_F25to29.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_TestNotRequired_F25to29.Name = "PP_PREV_TestNotRequired_F25to29"
        PP_PREV_TestNotRequired_F25to29.ReadOnly = True
        PP_PREV_TestNotRequired_F25to29.Size = New Drawing.Size(165, 46)
        PP_PREV_TestNotRequired_F25to29.TabIndex = 20823
        PP_PREV_TestNotRequired_F25to29.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_FishComm_F25to29
        '
        PP_PREV_FishComm_F25to29.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_FishComm_F25to29.BackColor = SystemColors.HighlightText
        PP_PREV_FishComm_F25to29.Location = New Point(1281, 2527)
        PP_PREV_FishComm_F25to29.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_FishComm_F25to29.Name = "PP_PREV_FishComm_F25to29"
        PP_PREV_FishComm_F25to29.ReadOnly = True
        PP_PREV_FishComm_F25to29.Size = New Drawing.Size(165, 46)
        PP_PREV_FishComm_F25to29.TabIndex = 20847
        PP_PREV_FishComm_F25to29.TextAlign = HorizontalAlignment.Center
        '
        'Label70
        '
        Label70.AutoSize = True
        Label70.Dock = DockStyle.Fill
        Label70.Font = New Drawing.Font("Microsoft Sans Serif", 10.2!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label70.Location = New Point(575, 4383)
        Label70.Margin = New Padding(0)
        Label70.Name = "Label70"
        Label70.Size = New Drawing.Size(335, 79)
        Label70.TabIndex = 304
        Label70.Text = "Female"
        Label70.TextAlign = Drawing.ContentAlignment.MiddleRight
        '
        'PP_PREV_FishComm_F20to24
        '
        PP_PREV_FishComm_F20to24.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_FishComm_F20to24.BackColor = SystemColors.HighlightText
        PP_PREV_FishComm_F20to24.Location = New Point(1098, 2527)
        PP_PREV_FishComm_F20to24.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_FishComm_F20to24.Name = "PP_PREV_FishComm_F20to24"
        PP_PREV_FishComm_F20to24.ReadOnly = True
        PP_PREV_FishComm_F20to24.Size = New Drawing.Size(165, 46)
        PP_PREV_FishComm_F20to24.TabIndex = 20846
        PP_PREV_FishComm_F20to24.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_DispPersons_FTotal
        '
        PP_PREV_DispPersons_FTotal.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_DispPersons_FTotal.BackColor = SystemColors.Info
        PP_PREV_DispPersons_FTotal.Location = New Point(2379, 2365)
        PP_PREV_DispPersons_FTotal.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_DispPersons_FTotal.Name = "PP_PREV_DispPersons_FTotal"
        PP_PREV_DispPersons_FTotal.Size = New Drawing.Size(211, 46)
        PP_PREV_DispPersons_FTotal.TabIndex = 3978
        PP_PREV_DispPersons_FTotal.TabStop = False
        PP_PREV_DispPersons_FTotal.TextAlign = HorizontalAlignment.Center
        '
        'Label71
        '
        Label71.AutoSize = True
        TableLayoutPanel_KVP.SetColumnSpan(Label71, 2)
        Label71.Dock = DockStyle.Fill
        Label71.Font = New Drawing.Font("Microsoft Sans Serif", 10.2!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label71.Location = New Point(2, 4221)
        Label71.Margin = New Padding(0)
        Label71.Name = "Label71"
        Label71.Size = New Drawing.Size(908, 79)
        Label71.TabIndex = 305
        Label71.Text = "MSM"
        Label71.TextAlign = Drawing.ContentAlignment.MiddleLeft
        '
        'Label72
        '
        Label72.AutoSize = True
        Label72.BackColor = SystemColors.ActiveBorder
        TableLayoutPanel_KVP.SetColumnSpan(Label72, 11)
        Label72.Dock = DockStyle.Fill
        Label72.Font = New Drawing.Font("Microsoft Sans Serif", 10.2!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label72.Location = New Point(2, 4059)
        Label72.Margin = New Padding(0)
        Label72.Name = "Label72"
        Label72.Size = New Drawing.Size(2596, 79)
        Label72.TabIndex = 306
        Label72.Text = "Number of KVP clients tested HIV positive and Initiated on ART"
        Label72.TextAlign = Drawing.ContentAlignment.MiddleLeft
        '
        'PP_PREV_DispPersons_F50Plus
        '
        PP_PREV_DispPersons_F50Plus.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_DispPersons_F50Plus.BackColor = SystemColors.HighlightText
        PP_PREV_DispPersons_F50Plus.Location = New Point(2196, 2365)
        PP_PREV_DispPersons_F50Plus.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_DispPersons_F50Plus.Name = "PP_PREV_DispPersons_F50Plus"
        PP_PREV_DispPersons_F50Plus.ReadOnly = True
        PP_PREV_DispPersons_F50Plus.Size = New Drawing.Size(165, 46)
        PP_PREV_DispPersons_F50Plus.TabIndex = 20844
        PP_PREV_DispPersons_F50Plus.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_DispPersons_F45to49
        '
        PP_PREV_DispPersons_F45to49.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
           Or AnchorStyles.Left) _
           Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_DispPersons_F45to49.BackColor = SystemColors.HighlightText
        PP_PREV_DispPersons_F45to49.Location = New Point(2013, 2365)
        PP_PREV_DispPersons_F45to49.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_DispPersons_F45to49.Name = "PP_PREV_DispPersons_F45to49"
        PP_PREV_DispPersons_F45to49.ReadOnly = True
        PP_PREV_DispPersons_F45to49.Size = New Drawing.Size(165, 46)
        PP_PREV_DispPersons_F45to49.TabIndex = 20843
        PP_PREV_DispPersons_F45to49.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_DispPersons_F40to44
        '
        PP_PREV_DispPersons_F40to44.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_DispPersons_F40to44.BackColor = SystemColors.HighlightText
        PP_PREV_DispPersons_F40to44.Location = New Point(1830, 2365)
        PP_PREV_DispPersons_F40to44.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_DispPersons_F40to44.Name = "PP_PREV_DispPersons_F40to44"
        PP_PREV_DispPersons_F40to44.ReadOnly = True
        PP_PREV_DispPersons_F40to44.Size = New Drawing.Size(165, 46)
        PP_PREV_DispPersons_F40to44.TabIndex = 20842
        PP_PREV_DispPersons_F40to44.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_DispPersons_F20to24
        '
        PP_PREV_DispPersons_F20to24.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_DispPersons_F20to24.BackColor = SystemColors.HighlightText
        PP_PREV_DispPersons_F20to24.Location = New Point(1098, 2365)
        PP_PREV_DispPersons_F20to24.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_DispPersons_F20to24.Name = "PP_PREV_DispPersons_F20to24"
        PP_PREV_DispPersons_F20to24.ReadOnly = True
        PP_PREV_DispPersons_F20to24.Size = New Drawing.Size(165, 46)
        PP_PREV_DispPersons_F20to24.TabIndex = 20838
        PP_PREV_DispPersons_F20to24.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_DispPersons_F15to19
        '
        PP_PREV_DispPersons_F15to19.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_DispPersons_F15to19.BackColor = SystemColors.HighlightText
        PP_PREV_DispPersons_F15to19.Location = New Point(920, 2365)
        PP_PREV_DispPersons_F15to19.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_DispPersons_F15to19.Name = "PP_PREV_DispPersons_F15to19"
        PP_PREV_DispPersons_F15to19.ReadOnly = True
        PP_PREV_DispPersons_F15to19.Size = New Drawing.Size(160, 46)
        PP_PREV_DispPersons_F15to19.TabIndex = 20837
        PP_PREV_DispPersons_F15to19.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_SexWorkers_FTotal
        '
        PP_PREV_SexWorkers_FTotal.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_SexWorkers_FTotal.BackColor = SystemColors.Info
        PP_PREV_SexWorkers_FTotal.Location = New Point(2379, 2203)
        PP_PREV_SexWorkers_FTotal.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_SexWorkers_FTotal.Name = "PP_PREV_SexWorkers_FTotal"
        PP_PREV_SexWorkers_FTotal.Size = New Drawing.Size(211, 46)
        PP_PREV_SexWorkers_FTotal.TabIndex = 3971
        PP_PREV_SexWorkers_FTotal.TabStop = False
        PP_PREV_SexWorkers_FTotal.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_SexWorkers_F50Plus
        '
        PP_PREV_SexWorkers_F50Plus.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_SexWorkers_F50Plus.BackColor = SystemColors.HighlightText
        PP_PREV_SexWorkers_F50Plus.Location = New Point(2196, 2203)
        PP_PREV_SexWorkers_F50Plus.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_SexWorkers_F50Plus.Name = "PP_PREV_SexWorkers_F50Plus"
        PP_PREV_SexWorkers_F50Plus.ReadOnly = True
        PP_PREV_SexWorkers_F50Plus.Size = New Drawing.Size(165, 46)
        PP_PREV_SexWorkers_F50Plus.TabIndex = 20836
        PP_PREV_SexWorkers_F50Plus.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_SexWorkers_F45to49
        '
        PP_PREV_SexWorkers_F45to49.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_SexWorkers_F45to49.BackColor = SystemColors.HighlightText
        PP_PREV_SexWorkers_F45to49.Location = New Point(2013, 2203)
        PP_PREV_SexWorkers_F45to49.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_SexWorkers_F45to49.Name = "PP_PREV_SexWorkers_F45to49"
        PP_PREV_SexWorkers_F45to49.ReadOnly = True
        PP_PREV_SexWorkers_F45to49.Size = New Drawing.Size(165, 46)
        PP_PREV_SexWorkers_F45to49.TabIndex = 20835
        PP_PREV_SexWorkers_F45to49.TextAlign = HorizontalAlignment.Center
        '
        'KP_PREV_TestNotRequired_FTotal
        '
        KP_PREV_TestNotRequired_FTotal.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        KP_PREV_TestNotRequired_FTotal.BackColor = SystemColors.Info
        KP_PREV_TestNotRequired_FTotal.Location = New Point(2379, 1960)
        KP_PREV_TestNotRequired_FTotal.Margin = New Padding(8, 7, 8, 7)
        KP_PREV_TestNotRequired_FTotal.Name = "KP_PREV_TestNotRequired_FTotal"
        KP_PREV_TestNotRequired_FTotal.Size = New Drawing.Size(211, 46)
        KP_PREV_TestNotRequired_FTotal.TabIndex = 3968
        KP_PREV_TestNotRequired_FTotal.TabStop = False
        KP_PREV_TestNotRequired_FTotal.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_TestNotRequired_F50Plus
        '
        PP_PREV_TestNotRequired_F50Plus.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_TestNotRequired_F50Plus.BackColor = SystemColors.HighlightText
        PP_PREV_TestNotRequired_F50Plus.Location = New Point(2196, 1960)
        PP_PREV_TestNotRequired_F50Plus.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_TestNotRequired_F50Plus.Name = "PP_PREV_TestNotRequired_F50Plus"
        PP_PREV_TestNotRequired_F50Plus.ReadOnly = True
        PP_PREV_TestNotRequired_F50Plus.Size = New Drawing.Size(165, 46)
        PP_PREV_TestNotRequired_F50Plus.TabIndex = 20828
        PP_PREV_TestNotRequired_F50Plus.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_TestNotRequired_F45to49
        '
        PP_PREV_TestNotRequired_F45to49.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_TestNotRequired_F45to49.BackColor = SystemColors.HighlightText
        PP_PREV_TestNotRequired_F45to49.Location = New Point(2013, 1960)
        PP_PREV_TestNotRequired_F45to49.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_TestNotRequired_F45to49.Name = "PP_PREV_TestNotRequired_F45to49"
        PP_PREV_TestNotRequired_F45to49.ReadOnly = True
        PP_PREV_TestNotRequired_F45to49.Size = New Drawing.Size(165, 46)
        PP_PREV_TestNotRequired_F45to49.TabIndex = 20827
        PP_PREV_TestNotRequired_F45to49.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_TestNotRequired_F40to44
        '
        PP_PREV_TestNotRequired_F40to44.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_TestNotRequired_F40to44.BackColor = SystemColors.HighlightText
        PP_PREV_TestNotRequired_F40to44.Location = New Point(1830, 1960)
        PP_PREV_TestNotRequired_F40to44.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_TestNotRequired_F40to44.Name = "PP_PREV_TestNotRequired_F40to44"
        PP_PREV_TestNotRequired_F40to44.ReadOnly = True
        PP_PREV_TestNotRequired_F40to44.Size = New Drawing.Size(165, 46)
        PP_PREV_TestNotRequired_F40to44.TabIndex = 20826
        PP_PREV_TestNotRequired_F40to44.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_TestNotRequired_F20to24
        '
        PP_PREV_TestNotRequired_F20to24.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
                Or AnchorStyles.Left) _
                Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_TestNotRequired_F20to24.BackColor = SystemColors.HighlightText
        PP_PREV_TestNotRequired_F20to24.Location = New Point(1098, 1960)
        PP_PREV_TestNotRequired_F20to24.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_TestNotRequired_F20to24.Name = "PP_PREV_TestNotRequired_F20to24"
        PP_PREV_TestNotRequired_F20to24.ReadOnly = True
        PP_PREV_TestNotRequired_F20to24.Size = New Drawing.Size(165, 46)
        PP_PREV_TestNotRequired_F20to24.TabIndex = 20822
        PP_PREV_TestNotRequired_F20to24.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_DeclineTest_FTotal
        '
        PP_PREV_DeclineTest_FTotal.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
                         Or AnchorStyles.Left) _
                         Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_DeclineTest_FTotal.BackColor = SystemColors.Info
        PP_PREV_DeclineTest_FTotal.Location = New Point(2379, 1798)
        PP_PREV_DeclineTest_FTotal.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_DeclineTest_FTotal.Name = "PP_PREV_DeclineTest_FTotal"
        PP_PREV_DeclineTest_FTotal.Size = New Drawing.Size(211, 46)
        PP_PREV_DeclineTest_FTotal.TabIndex = 3963
        PP_PREV_DeclineTest_FTotal.TabStop = False
        PP_PREV_DeclineTest_FTotal.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_DeclineTest_F15to19
        '
        PP_PREV_DeclineTest_F15to19.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_DeclineTest_F15to19.BackColor = SystemColors.HighlightText
        PP_PREV_DeclineTest_F15to19.Location = New Point(920, 1798)
        PP_PREV_DeclineTest_F15to19.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_DeclineTest_F15to19.Name = "PP_PREV_DeclineTest_F15to19"
        PP_PREV_DeclineTest_F15to19.ReadOnly = True
        PP_PREV_DeclineTest_F15to19.Size = New Drawing.Size(160, 46)
        PP_PREV_DeclineTest_F15to19.TabIndex = 20813
        PP_PREV_DeclineTest_F15to19.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_KnewTest_FTotal
        '
        PP_PREV_KnewTest_FTotal.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_KnewTest_FTotal.BackColor = SystemColors.Info
        PP_PREV_KnewTest_FTotal.Location = New Point(2379, 1636)
        PP_PREV_KnewTest_FTotal.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_KnewTest_FTotal.Name = "PP_PREV_KnewTest_FTotal"
        PP_PREV_KnewTest_FTotal.Size = New Drawing.Size(211, 46)
        PP_PREV_KnewTest_FTotal.TabIndex = 3961
        PP_PREV_KnewTest_FTotal.TabStop = False
        PP_PREV_KnewTest_FTotal.TextAlign = HorizontalAlignment.Center
        '
        'PP_PREV_Known_FTotal
        '
        PP_PREV_Known_FTotal.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        PP_PREV_Known_FTotal.BackColor = SystemColors.Info
        PP_PREV_Known_FTotal.Location = New Point(2379, 1474)
        PP_PREV_Known_FTotal.Margin = New Padding(8, 7, 8, 7)
        PP_PREV_Known_FTotal.Name = "PP_PREV_Known_FTotal"
        PP_PREV_Known_FTotal.Size = New Drawing.Size(211, 46)
        PP_PREV_Known_FTotal.TabIndex = 3960
        PP_PREV_Known_FTotal.TabStop = False
        PP_PREV_Known_FTotal.TextAlign = HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_PWID_FTotal
        '
        KP_PREV_DeclineTest_PWID_FTotal.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        KP_PREV_DeclineTest_PWID_FTotal.BackColor = SystemColors.Info
        KP_PREV_DeclineTest_PWID_FTotal.Location = New Point(2379, 1069)
        KP_PREV_DeclineTest_PWID_FTotal.Margin = New Padding(8, 7, 8, 7)
        KP_PREV_DeclineTest_PWID_FTotal.Name = "KP_PREV_DeclineTest_PWID_FTotal"
        KP_PREV_DeclineTest_PWID_FTotal.Size = New Drawing.Size(211, 46)
        KP_PREV_DeclineTest_PWID_FTotal.TabIndex = 3959
        KP_PREV_DeclineTest_PWID_FTotal.TabStop = False
        KP_PREV_DeclineTest_PWID_FTotal.TextAlign = HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_PWID_MTotal
        '
        KP_PREV_DeclineTest_PWID_MTotal.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        KP_PREV_DeclineTest_PWID_MTotal.BackColor = SystemColors.Info
        KP_PREV_DeclineTest_PWID_MTotal.Location = New Point(2379, 988)
        KP_PREV_DeclineTest_PWID_MTotal.Margin = New Padding(8, 7, 8, 7)
        KP_PREV_DeclineTest_PWID_MTotal.Name = "KP_PREV_DeclineTest_PWID_MTotal"
        KP_PREV_DeclineTest_PWID_MTotal.Size = New Drawing.Size(211, 46)
        KP_PREV_DeclineTest_PWID_MTotal.TabIndex = 3958
        KP_PREV_DeclineTest_PWID_MTotal.TabStop = False
        KP_PREV_DeclineTest_PWID_MTotal.TextAlign = HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_PWID_M15to19
        '
        KP_PREV_DeclineTest_PWID_M15to19.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        KP_PREV_DeclineTest_PWID_M15to19.BackColor = SystemColors.HighlightText
        KP_PREV_DeclineTest_PWID_M15to19.Location = New Point(920, 988)
        KP_PREV_DeclineTest_PWID_M15to19.Margin = New Padding(8, 7, 8, 7)
        KP_PREV_DeclineTest_PWID_M15to19.Name = "KP_PREV_DeclineTest_PWID_M15to19"
        KP_PREV_DeclineTest_PWID_M15to19.ReadOnly = True
        KP_PREV_DeclineTest_PWID_M15to19.Size = New Drawing.Size(160, 46)
        KP_PREV_DeclineTest_PWID_M15to19.TabIndex = 20781
        KP_PREV_DeclineTest_PWID_M15to19.TextAlign = HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_MSM_MTotal
        '
        KP_PREV_DeclineTest_MSM_MTotal.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        KP_PREV_DeclineTest_MSM_MTotal.BackColor = SystemColors.Info
        KP_PREV_DeclineTest_MSM_MTotal.Location = New Point(2379, 907)
        KP_PREV_DeclineTest_MSM_MTotal.Margin = New Padding(8, 7, 8, 7)
        KP_PREV_DeclineTest_MSM_MTotal.Name = "KP_PREV_DeclineTest_MSM_MTotal"
        KP_PREV_DeclineTest_MSM_MTotal.Size = New Drawing.Size(211, 46)
        KP_PREV_DeclineTest_MSM_MTotal.TabIndex = 3956
        KP_PREV_DeclineTest_MSM_MTotal.TabStop = False
        KP_PREV_DeclineTest_MSM_MTotal.TextAlign = HorizontalAlignment.Center
        '
        'KP_PREV_DeclineTest_FSW_F15to19
        '
        KP_PREV_DeclineTest_FSW_F15to19.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        KP_PREV_DeclineTest_FSW_F15to19.BackColor = SystemColors.HighlightText
        KP_PREV_DeclineTest_FSW_F15to19.Location = New Point(920, 826)
        KP_PREV_DeclineTest_FSW_F15to19.Margin = New Padding(8, 7, 8, 7)
        KP_PREV_DeclineTest_FSW_F15to19.Name = "KP_PREV_DeclineTest_FSW_F15to19"
        KP_PREV_DeclineTest_FSW_F15to19.ReadOnly = True
        KP_PREV_DeclineTest_FSW_F15to19.Size = New Drawing.Size(160, 46)
        KP_PREV_DeclineTest_FSW_F15to19.TabIndex = 20765
    End Sub

End Class
