Partial Class frmKP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        KP_PREV_DeclineTest_FSW_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_PWID_FTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_PWID_FTotal.BackColor = System.Drawing.SystemColors.Info
        KP_PREV_KnewTest_PWID_FTotal.Location = New System.Drawing.Point(2379, 745)
        KP_PREV_KnewTest_PWID_FTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_PWID_FTotal.Name = "KP_PREV_KnewTest_PWID_FTotal"
        KP_PREV_KnewTest_PWID_FTotal.Size = New System.Drawing.Size(211, 46)
        KP_PREV_KnewTest_PWID_FTotal.TabIndex = 3954
        KP_PREV_KnewTest_PWID_FTotal.TabStop = False
        KP_PREV_KnewTest_PWID_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_PWID_MTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_PWID_MTotal.BackColor = System.Drawing.SystemColors.Info
        KP_PREV_KnewTest_PWID_MTotal.Location = New System.Drawing.Point(2379, 664)
        KP_PREV_KnewTest_PWID_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_PWID_MTotal.Name = "KP_PREV_KnewTest_PWID_MTotal"
        KP_PREV_KnewTest_PWID_MTotal.Size = New System.Drawing.Size(211, 46)
        KP_PREV_KnewTest_PWID_MTotal.TabIndex = 3953
        KP_PREV_KnewTest_PWID_MTotal.TabStop = False
        KP_PREV_KnewTest_PWID_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_MSM_MTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_MSM_MTotal.BackColor = System.Drawing.SystemColors.Info
        KP_PREV_KnewTest_MSM_MTotal.Location = New System.Drawing.Point(2379, 583)
        KP_PREV_KnewTest_MSM_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_MSM_MTotal.Name = "KP_PREV_KnewTest_MSM_MTotal"
        KP_PREV_KnewTest_MSM_MTotal.Size = New System.Drawing.Size(211, 46)
        KP_PREV_KnewTest_MSM_MTotal.TabIndex = 3952
        KP_PREV_KnewTest_MSM_MTotal.TabStop = False
        KP_PREV_KnewTest_MSM_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_FSW_FTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_FSW_FTotal.BackColor = System.Drawing.SystemColors.Info
        KP_PREV_KnewTest_FSW_FTotal.Location = New System.Drawing.Point(2379, 502)
        KP_PREV_KnewTest_FSW_FTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_FSW_FTotal.Name = "KP_PREV_KnewTest_FSW_FTotal"
        KP_PREV_KnewTest_FSW_FTotal.Size = New System.Drawing.Size(211, 46)
        KP_PREV_KnewTest_FSW_FTotal.TabIndex = 3951
        KP_PREV_KnewTest_FSW_FTotal.TabStop = False
        KP_PREV_KnewTest_FSW_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_Known_PWID_FTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_Known_PWID_FTotal.BackColor = System.Drawing.SystemColors.Info
        KP_PREV_Known_PWID_FTotal.Location = New System.Drawing.Point(2379, 421)
        KP_PREV_Known_PWID_FTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_Known_PWID_FTotal.Name = "KP_PREV_Known_PWID_FTotal"
        KP_PREV_Known_PWID_FTotal.Size = New System.Drawing.Size(211, 46)
        KP_PREV_Known_PWID_FTotal.TabIndex = 3950
        KP_PREV_Known_PWID_FTotal.TabStop = False
        KP_PREV_Known_PWID_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_Known_PWID_MTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_Known_PWID_MTotal.BackColor = System.Drawing.SystemColors.Info
        KP_PREV_Known_PWID_MTotal.Location = New System.Drawing.Point(2379, 340)
        KP_PREV_Known_PWID_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_Known_PWID_MTotal.Name = "KP_PREV_Known_PWID_MTotal"
        KP_PREV_Known_PWID_MTotal.Size = New System.Drawing.Size(211, 46)
        KP_PREV_Known_PWID_MTotal.TabIndex = 3949
        KP_PREV_Known_PWID_MTotal.TabStop = False
        KP_PREV_Known_PWID_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_Known_MSM_MTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_Known_MSM_MTotal.BackColor = System.Drawing.SystemColors.Info
        KP_PREV_Known_MSM_MTotal.Location = New System.Drawing.Point(2379, 259)
        KP_PREV_Known_MSM_MTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_Known_MSM_MTotal.Name = "KP_PREV_Known_MSM_MTotal"
        KP_PREV_Known_MSM_MTotal.Size = New System.Drawing.Size(211, 46)
        KP_PREV_Known_MSM_MTotal.TabIndex = 3948
        KP_PREV_Known_MSM_MTotal.TabStop = False
        KP_PREV_Known_MSM_MTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_Known_FSW_FTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_Known_FSW_FTotal.BackColor = System.Drawing.SystemColors.Info
        KP_PREV_Known_FSW_FTotal.Location = New System.Drawing.Point(2379, 178)
        KP_PREV_Known_FSW_FTotal.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_Known_FSW_FTotal.Name = "KP_PREV_Known_FSW_FTotal"
        KP_PREV_Known_FSW_FTotal.Size = New System.Drawing.Size(211, 46)
        KP_PREV_Known_FSW_FTotal.TabIndex = 3947
        KP_PREV_Known_FSW_FTotal.TabStop = False
        KP_PREV_Known_FSW_FTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        PP_PREV_SexWorkers_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        PP_PREV_SexWorkers_F30to34.BackColor = System.Drawing.SystemColors.HighlightText
        PP_PREV_SexWorkers_F30to34.Location = New System.Drawing.Point(1464, 2203)
        PP_PREV_SexWorkers_F30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        PP_PREV_SexWorkers_F30to34.Name = "PP_PREV_SexWorkers_F30to34"
        PP_PREV_SexWorkers_F30to34.ReadOnly = True
        PP_PREV_SexWorkers_F30to34.Size = New System.Drawing.Size(165, 46)
        PP_PREV_SexWorkers_F30to34.TabIndex = 20832
        PP_PREV_SexWorkers_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_Known_MSM_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_Known_MSM_M50Plus.BackColor = System.Drawing.SystemColors.ButtonHighlight
        KP_PREV_Known_MSM_M50Plus.Location = New System.Drawing.Point(2196, 259)
        KP_PREV_Known_MSM_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_Known_MSM_M50Plus.Name = "KP_PREV_Known_MSM_M50Plus"
        KP_PREV_Known_MSM_M50Plus.ReadOnly = True
        KP_PREV_Known_MSM_M50Plus.Size = New System.Drawing.Size(165, 46)
        KP_PREV_Known_MSM_M50Plus.TabIndex = 20716
        KP_PREV_Known_MSM_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_Known_MSM_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_Known_MSM_M45to49.BackColor = System.Drawing.SystemColors.ButtonHighlight
        KP_PREV_Known_MSM_M45to49.Location = New System.Drawing.Point(2013, 259)
        KP_PREV_Known_MSM_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_Known_MSM_M45to49.Name = "KP_PREV_Known_MSM_M45to49"
        KP_PREV_Known_MSM_M45to49.ReadOnly = True
        KP_PREV_Known_MSM_M45to49.Size = New System.Drawing.Size(165, 46)
        KP_PREV_Known_MSM_M45to49.TabIndex = 20715
        KP_PREV_Known_MSM_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_Known_MSM_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_Known_MSM_M40to44.BackColor = System.Drawing.SystemColors.ButtonHighlight
        KP_PREV_Known_MSM_M40to44.Location = New System.Drawing.Point(1830, 259)
        KP_PREV_Known_MSM_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_Known_MSM_M40to44.Name = "KP_PREV_Known_MSM_M40to44"
        KP_PREV_Known_MSM_M40to44.ReadOnly = True
        KP_PREV_Known_MSM_M40to44.Size = New System.Drawing.Size(165, 46)
        KP_PREV_Known_MSM_M40to44.TabIndex = 20714
        KP_PREV_Known_MSM_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_Known_MSM_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_Known_MSM_M35to39.BackColor = System.Drawing.SystemColors.ButtonHighlight
        KP_PREV_Known_MSM_M35to39.Location = New System.Drawing.Point(1647, 259)
        KP_PREV_Known_MSM_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_Known_MSM_M35to39.Name = "KP_PREV_Known_MSM_M35to39"
        KP_PREV_Known_MSM_M35to39.ReadOnly = True
        KP_PREV_Known_MSM_M35to39.Size = New System.Drawing.Size(165, 46)
        KP_PREV_Known_MSM_M35to39.TabIndex = 20713
        KP_PREV_Known_MSM_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_Known_MSM_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_Known_MSM_M30to34.BackColor = System.Drawing.SystemColors.ButtonHighlight
        KP_PREV_Known_MSM_M30to34.Location = New System.Drawing.Point(1464, 259)
        KP_PREV_Known_MSM_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_Known_MSM_M30to34.Name = "KP_PREV_Known_MSM_M30to34"
        KP_PREV_Known_MSM_M30to34.ReadOnly = True
        KP_PREV_Known_MSM_M30to34.Size = New System.Drawing.Size(165, 46)
        KP_PREV_Known_MSM_M30to34.TabIndex = 20712
        KP_PREV_Known_MSM_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_Known_MSM_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_Known_MSM_M25to29.BackColor = System.Drawing.SystemColors.ButtonHighlight
        KP_PREV_Known_MSM_M25to29.Location = New System.Drawing.Point(1281, 259)
        KP_PREV_Known_MSM_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_Known_MSM_M25to29.Name = "KP_PREV_Known_MSM_M25to29"
        KP_PREV_Known_MSM_M25to29.ReadOnly = True
        KP_PREV_Known_MSM_M25to29.Size = New System.Drawing.Size(165, 46)
        KP_PREV_Known_MSM_M25to29.TabIndex = 20711
        KP_PREV_Known_MSM_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_Known_MSM_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_Known_MSM_M20to24.BackColor = System.Drawing.SystemColors.ButtonHighlight
        KP_PREV_Known_MSM_M20to24.Location = New System.Drawing.Point(1098, 259)
        KP_PREV_Known_MSM_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_Known_MSM_M20to24.Name = "KP_PREV_Known_MSM_M20to24"
        KP_PREV_Known_MSM_M20to24.ReadOnly = True
        KP_PREV_Known_MSM_M20to24.Size = New System.Drawing.Size(165, 46)
        KP_PREV_Known_MSM_M20to24.TabIndex = 20710
        KP_PREV_Known_MSM_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_Known_PWID_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_Known_PWID_M50Plus.BackColor = System.Drawing.SystemColors.ButtonHighlight
        KP_PREV_Known_PWID_M50Plus.Location = New System.Drawing.Point(2196, 340)
        KP_PREV_Known_PWID_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_Known_PWID_M50Plus.Name = "KP_PREV_Known_PWID_M50Plus"
        KP_PREV_Known_PWID_M50Plus.ReadOnly = True
        KP_PREV_Known_PWID_M50Plus.Size = New System.Drawing.Size(165, 46)
        KP_PREV_Known_PWID_M50Plus.TabIndex = 20724
        KP_PREV_Known_PWID_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_Known_PWID_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_Known_PWID_M45to49.BackColor = System.Drawing.SystemColors.ButtonHighlight
        KP_PREV_Known_PWID_M45to49.Location = New System.Drawing.Point(2013, 340)
        KP_PREV_Known_PWID_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_Known_PWID_M45to49.Name = "KP_PREV_Known_PWID_M45to49"
        KP_PREV_Known_PWID_M45to49.ReadOnly = True
        KP_PREV_Known_PWID_M45to49.Size = New System.Drawing.Size(165, 46)
        KP_PREV_Known_PWID_M45to49.TabIndex = 20723
        KP_PREV_Known_PWID_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_Known_PWID_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_Known_PWID_M40to44.BackColor = System.Drawing.SystemColors.ButtonHighlight
        KP_PREV_Known_PWID_M40to44.Location = New System.Drawing.Point(1830, 340)
        KP_PREV_Known_PWID_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_Known_PWID_M40to44.Name = "KP_PREV_Known_PWID_M40to44"
        KP_PREV_Known_PWID_M40to44.ReadOnly = True
        KP_PREV_Known_PWID_M40to44.Size = New System.Drawing.Size(165, 46)
        KP_PREV_Known_PWID_M40to44.TabIndex = 20722
        KP_PREV_Known_PWID_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_Known_PWID_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_Known_PWID_M35to39.BackColor = System.Drawing.SystemColors.ButtonHighlight
        KP_PREV_Known_PWID_M35to39.Location = New System.Drawing.Point(1647, 340)
        KP_PREV_Known_PWID_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_Known_PWID_M35to39.Name = "KP_PREV_Known_PWID_M35to39"
        KP_PREV_Known_PWID_M35to39.ReadOnly = True
        KP_PREV_Known_PWID_M35to39.Size = New System.Drawing.Size(165, 46)
        KP_PREV_Known_PWID_M35to39.TabIndex = 20721
        KP_PREV_Known_PWID_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_Known_PWID_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_Known_PWID_M30to34.BackColor = System.Drawing.SystemColors.ButtonHighlight
        KP_PREV_Known_PWID_M30to34.Location = New System.Drawing.Point(1464, 340)
        KP_PREV_Known_PWID_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_Known_PWID_M30to34.Name = "KP_PREV_Known_PWID_M30to34"
        KP_PREV_Known_PWID_M30to34.ReadOnly = True
        KP_PREV_Known_PWID_M30to34.Size = New System.Drawing.Size(165, 46)
        KP_PREV_Known_PWID_M30to34.TabIndex = 20720
        KP_PREV_Known_PWID_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_Known_PWID_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_Known_PWID_M25to29.BackColor = System.Drawing.SystemColors.ButtonHighlight
        KP_PREV_Known_PWID_M25to29.Location = New System.Drawing.Point(1281, 340)
        KP_PREV_Known_PWID_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_Known_PWID_M25to29.Name = "KP_PREV_Known_PWID_M25to29"
        KP_PREV_Known_PWID_M25to29.ReadOnly = True
        KP_PREV_Known_PWID_M25to29.Size = New System.Drawing.Size(165, 46)
        KP_PREV_Known_PWID_M25to29.TabIndex = 20719
        KP_PREV_Known_PWID_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_Known_PWID_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_Known_PWID_M20to24.BackColor = System.Drawing.SystemColors.ButtonHighlight
        KP_PREV_Known_PWID_M20to24.Location = New System.Drawing.Point(1098, 340)
        KP_PREV_Known_PWID_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_Known_PWID_M20to24.Name = "KP_PREV_Known_PWID_M20to24"
        KP_PREV_Known_PWID_M20to24.ReadOnly = True
        KP_PREV_Known_PWID_M20to24.Size = New System.Drawing.Size(165, 46)
        KP_PREV_Known_PWID_M20to24.TabIndex = 20718
        KP_PREV_Known_PWID_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_Known_PWID_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_Known_PWID_F50Plus.BackColor = System.Drawing.SystemColors.ButtonHighlight
        KP_PREV_Known_PWID_F50Plus.Location = New System.Drawing.Point(2196, 421)
        KP_PREV_Known_PWID_F50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_Known_PWID_F50Plus.Name = "KP_PREV_Known_PWID_F50Plus"
        KP_PREV_Known_PWID_F50Plus.ReadOnly = True
        KP_PREV_Known_PWID_F50Plus.Size = New System.Drawing.Size(165, 46)
        KP_PREV_Known_PWID_F50Plus.TabIndex = 20732
        KP_PREV_Known_PWID_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_Known_PWID_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_Known_PWID_F45to49.BackColor = System.Drawing.SystemColors.ButtonHighlight
        KP_PREV_Known_PWID_F45to49.Location = New System.Drawing.Point(2013, 421)
        KP_PREV_Known_PWID_F45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_Known_PWID_F45to49.Name = "KP_PREV_Known_PWID_F45to49"
        KP_PREV_Known_PWID_F45to49.ReadOnly = True
        KP_PREV_Known_PWID_F45to49.Size = New System.Drawing.Size(165, 46)
        KP_PREV_Known_PWID_F45to49.TabIndex = 20731
        KP_PREV_Known_PWID_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_Known_PWID_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_Known_PWID_F40to44.BackColor = System.Drawing.SystemColors.ButtonHighlight
        KP_PREV_Known_PWID_F40to44.Location = New System.Drawing.Point(1830, 421)
        KP_PREV_Known_PWID_F40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_Known_PWID_F40to44.Name = "KP_PREV_Known_PWID_F40to44"
        KP_PREV_Known_PWID_F40to44.ReadOnly = True
        KP_PREV_Known_PWID_F40to44.Size = New System.Drawing.Size(165, 46)
        KP_PREV_Known_PWID_F40to44.TabIndex = 20730
        KP_PREV_Known_PWID_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_Known_PWID_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_Known_PWID_F35to39.BackColor = System.Drawing.SystemColors.ButtonHighlight
        KP_PREV_Known_PWID_F35to39.Location = New System.Drawing.Point(1647, 421)
        KP_PREV_Known_PWID_F35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_Known_PWID_F35to39.Name = "KP_PREV_Known_PWID_F35to39"
        KP_PREV_Known_PWID_F35to39.ReadOnly = True
        KP_PREV_Known_PWID_F35to39.Size = New System.Drawing.Size(165, 46)
        KP_PREV_Known_PWID_F35to39.TabIndex = 20729
        KP_PREV_Known_PWID_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_Known_PWID_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_Known_PWID_F30to34.BackColor = System.Drawing.SystemColors.ButtonHighlight
        KP_PREV_Known_PWID_F30to34.Location = New System.Drawing.Point(1464, 421)
        KP_PREV_Known_PWID_F30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_Known_PWID_F30to34.Name = "KP_PREV_Known_PWID_F30to34"
        KP_PREV_Known_PWID_F30to34.ReadOnly = True
        KP_PREV_Known_PWID_F30to34.Size = New System.Drawing.Size(165, 46)
        KP_PREV_Known_PWID_F30to34.TabIndex = 20728
        KP_PREV_Known_PWID_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_FSW_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_FSW_F50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_FSW_F50Plus.Location = New System.Drawing.Point(2196, 502)
        KP_PREV_KnewTest_FSW_F50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_FSW_F50Plus.Name = "KP_PREV_KnewTest_FSW_F50Plus"
        KP_PREV_KnewTest_FSW_F50Plus.ReadOnly = True
        KP_PREV_KnewTest_FSW_F50Plus.Size = New System.Drawing.Size(165, 46)
        KP_PREV_KnewTest_FSW_F50Plus.TabIndex = 20740
        KP_PREV_KnewTest_FSW_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_FSW_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_FSW_F45to49.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_FSW_F45to49.Location = New System.Drawing.Point(2013, 502)
        KP_PREV_KnewTest_FSW_F45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_FSW_F45to49.Name = "KP_PREV_KnewTest_FSW_F45to49"
        KP_PREV_KnewTest_FSW_F45to49.ReadOnly = True
        KP_PREV_KnewTest_FSW_F45to49.Size = New System.Drawing.Size(165, 46)
        KP_PREV_KnewTest_FSW_F45to49.TabIndex = 20739
        KP_PREV_KnewTest_FSW_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_FSW_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_FSW_F40to44.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_FSW_F40to44.Location = New System.Drawing.Point(1830, 502)
        KP_PREV_KnewTest_FSW_F40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_FSW_F40to44.Name = "KP_PREV_KnewTest_FSW_F40to44"
        KP_PREV_KnewTest_FSW_F40to44.ReadOnly = True
        KP_PREV_KnewTest_FSW_F40to44.Size = New System.Drawing.Size(165, 46)
        KP_PREV_KnewTest_FSW_F40to44.TabIndex = 20738
        KP_PREV_KnewTest_FSW_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_Known_PWID_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_Known_PWID_F25to29.BackColor = System.Drawing.SystemColors.ButtonHighlight
        KP_PREV_Known_PWID_F25to29.Location = New System.Drawing.Point(1281, 421)
        KP_PREV_Known_PWID_F25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_Known_PWID_F25to29.Name = "KP_PREV_Known_PWID_F25to29"
        KP_PREV_Known_PWID_F25to29.ReadOnly = True
        KP_PREV_Known_PWID_F25to29.Size = New System.Drawing.Size(165, 46)
        KP_PREV_Known_PWID_F25to29.TabIndex = 20727
        KP_PREV_Known_PWID_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_FSW_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_FSW_F35to39.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_FSW_F35to39.Location = New System.Drawing.Point(1647, 502)
        KP_PREV_KnewTest_FSW_F35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_FSW_F35to39.Name = "KP_PREV_KnewTest_FSW_F35to39"
        KP_PREV_KnewTest_FSW_F35to39.ReadOnly = True
        KP_PREV_KnewTest_FSW_F35to39.Size = New System.Drawing.Size(165, 46)
        KP_PREV_KnewTest_FSW_F35to39.TabIndex = 20737
        KP_PREV_KnewTest_FSW_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_FSW_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_FSW_F30to34.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_FSW_F30to34.Location = New System.Drawing.Point(1464, 502)
        KP_PREV_KnewTest_FSW_F30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_FSW_F30to34.Name = "KP_PREV_KnewTest_FSW_F30to34"
        KP_PREV_KnewTest_FSW_F30to34.ReadOnly = True
        KP_PREV_KnewTest_FSW_F30to34.Size = New System.Drawing.Size(165, 46)
        KP_PREV_KnewTest_FSW_F30to34.TabIndex = 20736
        KP_PREV_KnewTest_FSW_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_FSW_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_FSW_F25to29.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_FSW_F25to29.Location = New System.Drawing.Point(1281, 502)
        KP_PREV_KnewTest_FSW_F25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_FSW_F25to29.Name = "KP_PREV_KnewTest_FSW_F25to29"
        KP_PREV_KnewTest_FSW_F25to29.ReadOnly = True
        KP_PREV_KnewTest_FSW_F25to29.Size = New System.Drawing.Size(165, 46)
        KP_PREV_KnewTest_FSW_F25to29.TabIndex = 20735
        KP_PREV_KnewTest_FSW_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_FSW_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_FSW_F20to24.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_FSW_F20to24.Location = New System.Drawing.Point(1098, 502)
        KP_PREV_KnewTest_FSW_F20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_FSW_F20to24.Name = "KP_PREV_KnewTest_FSW_F20to24"
        KP_PREV_KnewTest_FSW_F20to24.ReadOnly = True
        KP_PREV_KnewTest_FSW_F20to24.Size = New System.Drawing.Size(165, 46)
        KP_PREV_KnewTest_FSW_F20to24.TabIndex = 20734
        KP_PREV_KnewTest_FSW_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_MSM_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_MSM_M50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_MSM_M50Plus.Location = New System.Drawing.Point(2196, 583)
        KP_PREV_KnewTest_MSM_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_MSM_M50Plus.Name = "KP_PREV_KnewTest_MSM_M50Plus"
        KP_PREV_KnewTest_MSM_M50Plus.ReadOnly = True
        KP_PREV_KnewTest_MSM_M50Plus.Size = New System.Drawing.Size(165, 46)
        KP_PREV_KnewTest_MSM_M50Plus.TabIndex = 20748
        KP_PREV_KnewTest_MSM_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_MSM_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_MSM_M45to49.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_MSM_M45to49.Location = New System.Drawing.Point(2013, 583)
        KP_PREV_KnewTest_MSM_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_MSM_M45to49.Name = "KP_PREV_KnewTest_MSM_M45to49"
        KP_PREV_KnewTest_MSM_M45to49.ReadOnly = True
        KP_PREV_KnewTest_MSM_M45to49.Size = New System.Drawing.Size(165, 46)
        KP_PREV_KnewTest_MSM_M45to49.TabIndex = 20747
        KP_PREV_KnewTest_MSM_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_MSM_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_MSM_M40to44.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_MSM_M40to44.Location = New System.Drawing.Point(1830, 583)
        KP_PREV_KnewTest_MSM_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_MSM_M40to44.Name = "KP_PREV_KnewTest_MSM_M40to44"
        KP_PREV_KnewTest_MSM_M40to44.ReadOnly = True
        KP_PREV_KnewTest_MSM_M40to44.Size = New System.Drawing.Size(165, 46)
        KP_PREV_KnewTest_MSM_M40to44.TabIndex = 20746
        KP_PREV_KnewTest_MSM_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_MSM_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_MSM_M35to39.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_MSM_M35to39.Location = New System.Drawing.Point(1647, 583)
        KP_PREV_KnewTest_MSM_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_MSM_M35to39.Name = "KP_PREV_KnewTest_MSM_M35to39"
        KP_PREV_KnewTest_MSM_M35to39.ReadOnly = True
        KP_PREV_KnewTest_MSM_M35to39.Size = New System.Drawing.Size(165, 46)
        KP_PREV_KnewTest_MSM_M35to39.TabIndex = 20745
        KP_PREV_KnewTest_MSM_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_MSM_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_MSM_M30to34.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_MSM_M30to34.Location = New System.Drawing.Point(1464, 583)
        KP_PREV_KnewTest_MSM_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_MSM_M30to34.Name = "KP_PREV_KnewTest_MSM_M30to34"
        KP_PREV_KnewTest_MSM_M30to34.ReadOnly = True
        KP_PREV_KnewTest_MSM_M30to34.Size = New System.Drawing.Size(165, 46)
        KP_PREV_KnewTest_MSM_M30to34.TabIndex = 20744
        KP_PREV_KnewTest_MSM_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_MSM_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_MSM_M25to29.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_MSM_M25to29.Location = New System.Drawing.Point(1281, 583)
        KP_PREV_KnewTest_MSM_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_MSM_M25to29.Name = "KP_PREV_KnewTest_MSM_M25to29"
        KP_PREV_KnewTest_MSM_M25to29.ReadOnly = True
        KP_PREV_KnewTest_MSM_M25to29.Size = New System.Drawing.Size(165, 46)
        KP_PREV_KnewTest_MSM_M25to29.TabIndex = 20743
        KP_PREV_KnewTest_MSM_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_MSM_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_MSM_M20to24.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_MSM_M20to24.Location = New System.Drawing.Point(1098, 583)
        KP_PREV_KnewTest_MSM_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_MSM_M20to24.Name = "KP_PREV_KnewTest_MSM_M20to24"
        KP_PREV_KnewTest_MSM_M20to24.ReadOnly = True
        KP_PREV_KnewTest_MSM_M20to24.Size = New System.Drawing.Size(165, 46)
        KP_PREV_KnewTest_MSM_M20to24.TabIndex = 20742
        KP_PREV_KnewTest_MSM_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_PWID_M50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_PWID_M50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_PWID_M50Plus.Location = New System.Drawing.Point(2196, 664)
        KP_PREV_KnewTest_PWID_M50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_PWID_M50Plus.Name = "KP_PREV_KnewTest_PWID_M50Plus"
        KP_PREV_KnewTest_PWID_M50Plus.ReadOnly = True
        KP_PREV_KnewTest_PWID_M50Plus.Size = New System.Drawing.Size(165, 46)
        KP_PREV_KnewTest_PWID_M50Plus.TabIndex = 20756
        KP_PREV_KnewTest_PWID_M50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_PWID_M45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_PWID_M45to49.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_PWID_M45to49.Location = New System.Drawing.Point(2013, 664)
        KP_PREV_KnewTest_PWID_M45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_PWID_M45to49.Name = "KP_PREV_KnewTest_PWID_M45to49"
        KP_PREV_KnewTest_PWID_M45to49.ReadOnly = True
        KP_PREV_KnewTest_PWID_M45to49.Size = New System.Drawing.Size(165, 46)
        KP_PREV_KnewTest_PWID_M45to49.TabIndex = 20755
        KP_PREV_KnewTest_PWID_M45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_PWID_M40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_PWID_M40to44.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_PWID_M40to44.Location = New System.Drawing.Point(1830, 664)
        KP_PREV_KnewTest_PWID_M40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_PWID_M40to44.Name = "KP_PREV_KnewTest_PWID_M40to44"
        KP_PREV_KnewTest_PWID_M40to44.ReadOnly = True
        KP_PREV_KnewTest_PWID_M40to44.Size = New System.Drawing.Size(165, 46)
        KP_PREV_KnewTest_PWID_M40to44.TabIndex = 20754
        KP_PREV_KnewTest_PWID_M40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_PWID_M35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_PWID_M35to39.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_PWID_M35to39.Location = New System.Drawing.Point(1647, 664)
        KP_PREV_KnewTest_PWID_M35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_PWID_M35to39.Name = "KP_PREV_KnewTest_PWID_M35to39"
        KP_PREV_KnewTest_PWID_M35to39.ReadOnly = True
        KP_PREV_KnewTest_PWID_M35to39.Size = New System.Drawing.Size(165, 46)
        KP_PREV_KnewTest_PWID_M35to39.TabIndex = 20753
        KP_PREV_KnewTest_PWID_M35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_PWID_M30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_PWID_M30to34.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_PWID_M30to34.Location = New System.Drawing.Point(1464, 664)
        KP_PREV_KnewTest_PWID_M30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_PWID_M30to34.Name = "KP_PREV_KnewTest_PWID_M30to34"
        KP_PREV_KnewTest_PWID_M30to34.ReadOnly = True
        KP_PREV_KnewTest_PWID_M30to34.Size = New System.Drawing.Size(165, 46)
        KP_PREV_KnewTest_PWID_M30to34.TabIndex = 20752
        KP_PREV_KnewTest_PWID_M30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_PWID_M25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_PWID_M25to29.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_PWID_M25to29.Location = New System.Drawing.Point(1281, 664)
        KP_PREV_KnewTest_PWID_M25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_PWID_M25to29.Name = "KP_PREV_KnewTest_PWID_M25to29"
        KP_PREV_KnewTest_PWID_M25to29.ReadOnly = True
        KP_PREV_KnewTest_PWID_M25to29.Size = New System.Drawing.Size(165, 46)
        KP_PREV_KnewTest_PWID_M25to29.TabIndex = 20751
        KP_PREV_KnewTest_PWID_M25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_PWID_M20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_PWID_M20to24.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_PWID_M20to24.Location = New System.Drawing.Point(1098, 664)
        KP_PREV_KnewTest_PWID_M20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_PWID_M20to24.Name = "KP_PREV_KnewTest_PWID_M20to24"
        KP_PREV_KnewTest_PWID_M20to24.ReadOnly = True
        KP_PREV_KnewTest_PWID_M20to24.Size = New System.Drawing.Size(165, 46)
        KP_PREV_KnewTest_PWID_M20to24.TabIndex = 20750
        KP_PREV_KnewTest_PWID_M20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_PWID_F50Plus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_PWID_F50Plus.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_PWID_F50Plus.Location = New System.Drawing.Point(2196, 745)
        KP_PREV_KnewTest_PWID_F50Plus.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_PWID_F50Plus.Name = "KP_PREV_KnewTest_PWID_F50Plus"
        KP_PREV_KnewTest_PWID_F50Plus.ReadOnly = True
        KP_PREV_KnewTest_PWID_F50Plus.Size = New System.Drawing.Size(165, 46)
        KP_PREV_KnewTest_PWID_F50Plus.TabIndex = 20764
        KP_PREV_KnewTest_PWID_F50Plus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_PWID_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_PWID_F45to49.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_PWID_F45to49.Location = New System.Drawing.Point(2013, 745)
        KP_PREV_KnewTest_PWID_F45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_PWID_F45to49.Name = "KP_PREV_KnewTest_PWID_F45to49"
        KP_PREV_KnewTest_PWID_F45to49.ReadOnly = True
        KP_PREV_KnewTest_PWID_F45to49.Size = New System.Drawing.Size(165, 46)
        KP_PREV_KnewTest_PWID_F45to49.TabIndex = 20763
        KP_PREV_KnewTest_PWID_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_PWID_F40to44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_PWID_F40to44.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_PWID_F40to44.Location = New System.Drawing.Point(1830, 745)
        KP_PREV_KnewTest_PWID_F40to44.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_PWID_F40to44.Name = "KP_PREV_KnewTest_PWID_F40to44"
        KP_PREV_KnewTest_PWID_F40to44.ReadOnly = True
        KP_PREV_KnewTest_PWID_F40to44.Size = New System.Drawing.Size(165, 46)
        KP_PREV_KnewTest_PWID_F40to44.TabIndex = 20762
        KP_PREV_KnewTest_PWID_F40to44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_PWID_F35to39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_PWID_F35to39.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_PWID_F35to39.Location = New System.Drawing.Point(1647, 745)
        KP_PREV_KnewTest_PWID_F35to39.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_PWID_F35to39.Name = "KP_PREV_KnewTest_PWID_F35to39"
        KP_PREV_KnewTest_PWID_F35to39.ReadOnly = True
        KP_PREV_KnewTest_PWID_F35to39.Size = New System.Drawing.Size(165, 46)
        KP_PREV_KnewTest_PWID_F35to39.TabIndex = 20761
        KP_PREV_KnewTest_PWID_F35to39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_PWID_F30to34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_PWID_F30to34.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_PWID_F30to34.Location = New System.Drawing.Point(1464, 745)
        KP_PREV_KnewTest_PWID_F30to34.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_PWID_F30to34.Name = "KP_PREV_KnewTest_PWID_F30to34"
        KP_PREV_KnewTest_PWID_F30to34.ReadOnly = True
        KP_PREV_KnewTest_PWID_F30to34.Size = New System.Drawing.Size(165, 46)
        KP_PREV_KnewTest_PWID_F30to34.TabIndex = 20760
        KP_PREV_KnewTest_PWID_F30to34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_PWID_F25to29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_PWID_F25to29.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_PWID_F25to29.Location = New System.Drawing.Point(1281, 745)
        KP_PREV_KnewTest_PWID_F25to29.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_PWID_F25to29.Name = "KP_PREV_KnewTest_PWID_F25to29"
        KP_PREV_KnewTest_PWID_F25to29.ReadOnly = True
        KP_PREV_KnewTest_PWID_F25to29.Size = New System.Drawing.Size(165, 46)
        KP_PREV_KnewTest_PWID_F25to29.TabIndex = 20759
        KP_PREV_KnewTest_PWID_F25to29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_PWID_F20to24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_PWID_F20to24.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_PWID_F20to24.Location = New System.Drawing.Point(1098, 745)
        KP_PREV_KnewTest_PWID_F20to24.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_PWID_F20to24.Name = "KP_PREV_KnewTest_PWID_F20to24"
        KP_PREV_KnewTest_PWID_F20to24.ReadOnly = True
        KP_PREV_KnewTest_PWID_F20to24.Size = New System.Drawing.Size(165, 46)
        KP_PREV_KnewTest_PWID_F20to24.TabIndex = 20758
        KP_PREV_KnewTest_PWID_F20to24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_PWID_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_PWID_F15to19.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_PWID_F15to19.Location = New System.Drawing.Point(920, 745)
        KP_PREV_KnewTest_PWID_F15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_PWID_F15to19.Name = "KP_PREV_KnewTest_PWID_F15to19"
        KP_PREV_KnewTest_PWID_F15to19.ReadOnly = True
        KP_PREV_KnewTest_PWID_F15to19.Size = New System.Drawing.Size(160, 46)
        KP_PREV_KnewTest_PWID_F15to19.TabIndex = 20757
        KP_PREV_KnewTest_PWID_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_PWID_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_PWID_M15to19.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_PWID_M15to19.Location = New System.Drawing.Point(920, 664)
        KP_PREV_KnewTest_PWID_M15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_PWID_M15to19.Name = "KP_PREV_KnewTest_PWID_M15to19"
        KP_PREV_KnewTest_PWID_M15to19.ReadOnly = True
        KP_PREV_KnewTest_PWID_M15to19.Size = New System.Drawing.Size(160, 46)
        KP_PREV_KnewTest_PWID_M15to19.TabIndex = 20749
        KP_PREV_KnewTest_PWID_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_MSM_M15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_MSM_M15to19.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_MSM_M15to19.Location = New System.Drawing.Point(920, 583)
        KP_PREV_KnewTest_MSM_M15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_MSM_M15to19.Name = "KP_PREV_KnewTest_MSM_M15to19"
        KP_PREV_KnewTest_MSM_M15to19.ReadOnly = True
        KP_PREV_KnewTest_MSM_M15to19.Size = New System.Drawing.Size(160, 46)
        KP_PREV_KnewTest_MSM_M15to19.TabIndex = 20741
        KP_PREV_KnewTest_MSM_M15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_KnewTest_FSW_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_KnewTest_FSW_F15to19.BackColor = System.Drawing.SystemColors.HighlightText
        KP_PREV_KnewTest_FSW_F15to19.Location = New System.Drawing.Point(920, 502)
        KP_PREV_KnewTest_FSW_F15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_KnewTest_FSW_F15to19.Name = "KP_PREV_KnewTest_FSW_F15to19"
        KP_PREV_KnewTest_FSW_F15to19.ReadOnly = True
        KP_PREV_KnewTest_FSW_F15to19.Size = New System.Drawing.Size(160, 46)
        KP_PREV_KnewTest_FSW_F15to19.TabIndex = 20733
        KP_PREV_KnewTest_FSW_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_Known_PWID_F15to19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_Known_PWID_F15to19.BackColor = System.Drawing.SystemColors.ButtonHighlight
        KP_PREV_Known_PWID_F15to19.Location = New System.Drawing.Point(920, 421)
        KP_PREV_Known_PWID_F15to19.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_Known_PWID_F15to19.Name = "KP_PREV_Known_PWID_F15to19"
        KP_PREV_Known_PWID_F15to19.ReadOnly = True
        KP_PREV_Known_PWID_F15to19.Size = New System.Drawing.Size(160, 46)
        KP_PREV_Known_PWID_F15to19.TabIndex = 20725
        KP_PREV_Known_PWID_F15to19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        KP_PREV_Known_FSW_F45to49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KP_PREV_Known_FSW_F45to49.BackColor = System.Drawing.SystemColors.ButtonHighlight
        KP_PREV_Known_FSW_F45to49.Location = New System.Drawing.Point(2013, 178)
        KP_PREV_Known_FSW_F45to49.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        KP_PREV_Known_FSW_F45to49.Name = "KP_PREV_Known_FSW_F45to49"
        KP_PREV_Known_FSW_F45to49.ReadOnly = True
        KP_PREV_Known_FSW_F45to49.Size = New System.Drawing.Size(165, 46)
        KP_PREV_Known_FSW_F45to49.TabIndex = 20707
        KP_PREV_Known_FSW_F45to49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub

End Class
